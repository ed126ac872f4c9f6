''' <summary>
''' Window that shows a picture loaded from a file path, with a caption text and a second path kept
''' in source. The bitmap is owned by the form, and both closing paths clear the panel and dispose
''' it. The delete button closes the window and opens a FullVersion dialog with the argument 2.
''' </summary>
Public Class Image
#Region "Declerations"
    Dim source As String
    Dim is_disguised As Boolean
    Dim img As Bitmap
#End Region
#Region "Form"
    Private Sub Image_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Panel1.BackgroundImage = Nothing
        ' Clearing the background first keeps the panel from drawing a bitmap that has already
        ' been disposed.
        img.Dispose()
    End Sub
    Sub New(ByVal path As String, ByVal path2 As String, ByVal prop As String, Optional ByVal is_disg As Boolean = False)
        InitializeComponent()
        ' Backslashes become the platform's separator, so on Windows the path is unchanged.
        img = New Bitmap(path.Replace("\"c, IO.Path.DirectorySeparatorChar))
        Panel1.BackgroundImage = img
        Label1.Text = prop
        source = path2
        is_disguised = is_disg
    End Sub
#End Region
#Region "Closing Buttons"
    Private Sub Button_cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_cancel.Click
        Me.Close()
        Panel1.BackgroundImage = Nothing
        img.Dispose()
    End Sub
    Private Sub Button_delete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_delete.Click
        Me.Close()
        ' Nothing is removed here; the delete button only opens this modal dialog.
        Dim FullVersion As FullVersion = New FullVersion(2)
        FullVersion.ShowDialog()
    End Sub
#End Region
End Class
