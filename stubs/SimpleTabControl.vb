' Stand-in for the Boot.UI tab control (a third-party WinForms control that is not to be had):
' a working tab control built on WinForms' TabControl and TabPage, with only the members that
' the designers and Result_view use. ActivatedTab is raised when a page becomes the selected one,
' by a click on its header or by code; the selection made inside BeginInit/EndInit raises none.
Imports System.ComponentModel

Namespace Boot.UI

    Public Class SimpleTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private initializing, silent As Boolean
        Private pendingIndex As Integer = -1

        Public Property BorderColor As Color
        Public Property SelectedTabColor As Color
        Public Property SelectedTabFont As Font
        Public Property TabColor As Color
        Public Property TabGradientColor As Color
        Public Property TabsBackColor As Color
        Public Property DrawLeftRightBack As Boolean

        Public Property TabHeight As Integer
            Get
                Return ItemSize.Height
            End Get
            Set(ByVal value As Integer)
                ItemSize = New Size(ItemSize.Width, value)
            End Set
        End Property

        Public Property FixTabWidth As Integer
            Get
                Return ItemSize.Width
            End Get
            Set(ByVal value As Integer)
                SizeMode = TabSizeMode.Fixed
                ItemSize = New Size(value, ItemSize.Height)
            End Set
        End Property

        Public ReadOnly Property Tabs As TabPageCollection
            Get
                Return TabPages
            End Get
        End Property

        Public Shadows Property SelectedIndex As Integer
            Get
                If initializing Then Return pendingIndex
                Return MyBase.SelectedIndex
            End Get
            Set(ByVal value As Integer)
                If initializing Then
                    pendingIndex = value
                Else
                    MyBase.SelectedIndex = value
                End If
            End Set
        End Property

        Public Property SelectedItem As SimpleTabPage
            Get
                Return TryCast(SelectedTab, SimpleTabPage)
            End Get
            Set(ByVal value As SimpleTabPage)
                SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not initializing AndAlso Not silent AndAlso SelectedItem IsNot Nothing Then
                SelectedItem.OnActivatedTab(EventArgs.Empty)
            End If
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            initializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            initializing = False
            If pendingIndex >= 0 AndAlso pendingIndex < TabCount Then
                silent = True
                MyBase.SelectedIndex = pendingIndex
                silent = False
            End If
        End Sub
    End Class

    Public Class SimpleTabPage
        Inherits TabPage

        Public Event ActivatedTab As EventHandler

        Protected Friend Sub OnActivatedTab(ByVal e As EventArgs)
            RaiseEvent ActivatedTab(Me, e)
        End Sub
    End Class

End Namespace
