''' <summary>
''' Shows the application title and version from the assembly info, and shows Main again whenever
''' this form closes, whether through its button or any other way.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label_name.Text = My.Application.Info.Title
        ' Version.ToString gives all four parts, such as 1.0.0.0.
        Label_version.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub Button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_close.Click
        Me.Close()
    End Sub

    Private Sub About_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Main hid itself when it opened this form.
        Main.Show()
    End Sub
End Class
