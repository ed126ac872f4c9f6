' Form that shows a text file with each match of the shared pattern coloured red. The constructor
' stores the path, which Load uses as the window title and then reads whole into the rich text
' box. Read errors go to a message box, and the reader is closed either way.
Imports System.IO
Imports System.Text.RegularExpressions

Public Class Text
    Dim fileName As String
    ''' <summary>
    ''' Same pattern as regex_check_name in Text_filter.
    ''' </summary>
    Dim regex As New Regex(GlobarVar.three, RegexOptions.Multiline Or RegexOptions.IgnoreCase)
    Dim mach As Match

    Public Sub New(ByVal nam As String)
        InitializeComponent()
        fileName = nam
    End Sub

    Private Sub Text_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = fileName
        Dim txtreader As StreamReader = Nothing
        Try
            txtreader = New StreamReader(fileName)
            RichTextBox1.Text = txtreader.ReadToEnd
            mach = regex.Match(" " + RichTextBox1.Text)
            While mach.Success
                ' The added leading space shifts every match index by one, so 1 is subtracted to
                ' select the same characters in the box.
                RichTextBox1.SelectionStart = mach.Index - 1
                RichTextBox1.SelectionLength = mach.Length
                RichTextBox1.SelectionColor = Color.Red
                mach = mach.NextMatch
            End While
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Can not open the file...")
        Finally
            If txtreader IsNot Nothing Then txtreader.Close()
        End Try
    End Sub
End Class
