''' <summary>
''' Splash window whose back colour becomes its transparency key when it loads, so background pixels
''' are see-through.
''' </summary>
Public Class Loading
    Inherits System.Windows.Forms.Form
    Sub New(Optional ByVal is_result As Boolean = False)
        Me.InitializeComponent()
        If is_result = True Then
        End If
    End Sub
    Private Sub Loading_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.TransparencyKey = Me.BackColor
    End Sub
End Class
