''' <summary>
''' Plays the file at the given path in the embedded media player and titles the form with that
''' path; the close button closes the form, and closing by any route also closes the player.
''' </summary>
Public Class Player
#Region "Declerations"
    Dim is_disguised As Boolean
#End Region
#Region "Form"
    Sub New(ByVal path As String, ByVal is_disg As Boolean)
        InitializeComponent()
        Me.Text = path
        AxWindowsMediaPlayer1.URL = path
        is_disguised = is_disg
    End Sub
    Private Sub Player_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        AxWindowsMediaPlayer1.close()
    End Sub
#End Region
#Region "Closing Buttons"
    Private Sub Button_close_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_close.Click
        Me.Close()
    End Sub
#End Region
End Class
