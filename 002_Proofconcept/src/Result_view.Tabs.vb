' Lays out the result form's tabs and handles its custom title-bar buttons. On its first
' activation, the video tab builds a grid of thumbnails, one per row of datagrid_video1, for the
' first page only; each thumbnail is a frame taken by extractVideoFrame. Each tab activation
' records the selected tab index and moves the shared help button onto that tab. It then shows or
' hides the shared selection buttons for that tab. The button_delete_all button is hidden on every
' path in these handlers.
Imports DexterLib
Imports JockerSoft.Media
Imports System.ComponentModel
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Drawing.Imaging

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

#Region " Definitions "


    ''' <summary>
    ''' Horizontal gap between thumbnails, and also the left margin of the first column.
    ''' </summary>
    Private Const horsuntal_space As Integer = 15
    ''' <summary>
    ''' Vertical distance from one thumbnail row to the next.
    ''' </summary>
    Private Const vertical_space As Integer = 165

    ''' <summary>
    ''' Matches the argument list of add_image; the ByRef arrays let the callee replace the check
    ''' box and panel arrays it fills.
    ''' </summary>
    Public Delegate Sub add_image_delegate(ByVal panel As System.Windows.Forms.Panel, ByVal i As Integer, ByVal j As Integer, ByVal w As Integer, ByVal h As Integer, ByVal img As System.Drawing.Bitmap, ByVal name As String, ByVal col As System.Drawing.Color, ByVal rat As Single, ByVal index As Integer, ByRef checks() As System.Windows.Forms.CheckBox, ByRef panels() As System.Windows.Forms.Panel)
    Public Delegate Sub add_label_delegate(ByVal p As System.Windows.Forms.Panel, ByVal location As System.Drawing.Point, ByVal txt As String, ByVal w As Integer, ByVal h As Integer)
    Public Delegate Sub delegate_load_thumbnails()
#End Region

#Region "Videos"

    ''' <summary>
    ''' Adding B_result_help to this tab takes it off the tab that previously held it, so one help
    ''' button follows the active tab.
    ''' </summary>
    Private Sub p_video_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_video.ActivatedTab
        tabIndex = SimpleTabControl1.SelectedIndex
        p_video.Controls.Add(B_result_help)

        Dim x_loc As Integer
        Dim y_loc As Integer
        Dim finish_y_loc As Integer
        Dim finish_x_loc As Integer
        Dim counter As Integer
        Dim row_counter As Integer
        Dim t_im As Bitmap
        Dim ex As Exception
        Dim i As Integer
        Dim j As Integer
        Dim temp As Integer
        Dim t As String

        ' The grid is built once, because first_video is cleared here; later activations only
        ' update button visibility.
        If first_video Then
            first_video = False
            If no_of_pic_atline = 0 Then
                ' Columns per row: with a 600-pixel panel and 100-pixel thumbnails, Floor(600 /
                ' 115) = 5.
                no_of_pic_atline = Math.Floor(Panel_video_view.Width / (pic_width + horsuntal_space))
            End If
            If no_of_pic_atcolumn = 0 Then
                no_of_pic_atcolumn = Math.Floor((Panel_image_view.Height - first_vertical_location + 20) / vertical_space)
            End If
            no_of_video_pages_name = Math.Ceiling(datagrid_video1.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))

            If datagrid_video1.Rows.Count > 0 Then
                Button_video_first.Enabled = False
                Button_video_previas.Enabled = False
                Label_video_page_no.Text = 1.ToString
                row_counter = 0
                no_of_video_pages_skin = Math.Ceiling(datagrid_video1.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))
                Label_video_page_count.Text = "Page 1 of " & no_of_video_pages_skin.ToString
                ' temp is the number of thumbnails to place: a full page, or every row when
                ' everything fits on one page.
                temp = no_of_pic_atcolumn * no_of_pic_atline
                If no_of_video_pages_skin > 1 Then
                    ' With more than one page, the last y is the top of row no_of_pic_atcolumn, so
                    ' exactly one full page is drawn.
                    finish_y_loc = (no_of_pic_atcolumn * vertical_space) + first_vertical_location - vertical_space
                Else
                    Button_video_last.Enabled = False
                    Button_video_next.Enabled = False
                    temp = datagrid_video1.Rows.Count
                    ' For 7 rows and 5 per line, Floor(7/5)*165 gives a second row at
                    ' first_vertical_location+165; for 10 rows, the Mod check below pulls the end
                    ' back to that same second row.
                    finish_y_loc = Math.Floor(datagrid_video1.Rows.Count / no_of_pic_atline) * (vertical_space) + first_vertical_location
                    If ((datagrid_video1.Rows.Count Mod no_of_pic_atline) = 0) Then
                        finish_y_loc = finish_y_loc - vertical_space
                    End If

                End If

                ' Sorts descending on column 2 so that thumbnails appear in that order; the same
                ' column is passed to add_image as rat.
                datagrid_video1.Sort(datagrid_video1.Columns(2), System.ComponentModel.ListSortDirection.Descending)

                For y_loc = first_vertical_location To finish_y_loc Step vertical_space

                    For x_loc = horsuntal_space To no_of_pic_atline * (pic_width + horsuntal_space) Step pic_width + horsuntal_space
                        ' On the last row, stop once the column index reaches the remainder. For 7
                        ' items at 5 per line, x = 245 gives Floor(245/115) = 2, so two thumbnails
                        ' go on that row.
                        If (y_loc = finish_y_loc) Then
                            If (temp Mod no_of_pic_atline > 0) Then
                                If (Math.Floor(x_loc / (pic_width + horsuntal_space)) = temp Mod no_of_pic_atline) Then Exit For
                            End If
                        End If
                        Try
                            ' Column 3 holds the video path. Any failure reading or grabbing the
                            ' frame falls back to the default resource image.
                            t_im = extractVideoFrame(datagrid_video1.Rows(row_counter).Cells(3).Value.ToString())
                        Catch ex
                            t_im = My.Resources.default1
                        End Try
                        add_image(Panel_video_view, x_loc, y_loc, pic_width, pic_height, t_im, datagrid_video1.Rows(row_counter).Cells(0).Value.ToString, SystemColors.Control, CType(datagrid_video1.Rows(row_counter).Cells(2).Value, Single), row_counter, checks_video1, panels_video1)
                        ' row_counter walks the sorted grid in step with the layout, so the nth
                        ' placed thumbnail is grid row n.
                        row_counter = row_counter + 1
                    Next
                Next
            Else
                Button_video_first.Enabled = False
                Button_video_last.Enabled = False
                Button_video_next.Enabled = False
                Button_video_previas.Enabled = False
            End If
        End If
        If datagrid_video1.Rows.Count > 0 Then
            button_select.Visible = True
            button_deselect.Visible = True
            button_delete_select.Visible = True
            button_delete_all.Visible = False
        Else
            button_select.Visible = False
            button_deselect.Visible = False
            button_delete_select.Visible = False
            button_delete_all.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' fileName is only read here.
    ''' </summary>
    Public Function extractVideoFrame(ByRef fileName As String) As Bitmap
        Dim p As Bitmap
        Dim det As MediaDet

        ' With vista set, MediaDet writes a frame at the thumbnail size to a bitmap file under
        ' storagePath and loads it back. Otherwise, FrameGrabber returns the frame directly.
        If vista Then
            det = New MediaDet
            det.Filename = fileName
            det.CurrentStream = 0
            ' The counter suffix gives each extracted frame its own file, even when two videos
            ' share a base name.
            Dim movieStoreFileName = storagePath & IO.Path.GetFileNameWithoutExtension(fileName) & "_" & videoCounter.ToString
            det.WriteBitmapBits(1, pic_width, pic_height, movieStoreFileName & ".bmp")
            p = System.Drawing.Bitmap.FromFile(movieStoreFileName & ".bmp")
            videoCounter = videoCounter + 1
        Else
            p = FrameGrabber.GetFrameFromVideo(fileName, 0.02)      'this line for xp windows 
        End If

        Return p
    End Function
#End Region

#Region " Image "

    Private Sub p_image_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_image.ActivatedTab
        tabIndex = SimpleTabControl1.SelectedIndex
        p_image.Controls.Add(B_result_help)
        ' Hides the selection buttons when the page label reads "0" or the image list is empty.
        If Label_image_page_no.Text = "0" Or GlobarVar.PornImagFile.Count = 0 Then
            button_select.Visible = False
            button_deselect.Visible = False
            button_delete_select.Visible = False
            button_delete_all.Visible = False
        Else
            button_select.Visible = True
            button_deselect.Visible = True
            button_delete_select.Visible = True
            button_delete_all.Visible = False
        End If

    End Sub
#End Region

#Region "result summary"

    ''' <summary>
    ''' The summary tab never offers selection or deletion, so all four buttons are hidden.
    ''' </summary>
    Private Sub p_resultsummary_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_resultsummary.ActivatedTab
        tabIndex = SimpleTabControl1.SelectedIndex
        p_resultsummary.Controls.Add(B_result_help)
        button_select.Visible = False
        button_deselect.Visible = False
        button_delete_select.Visible = False
        button_delete_all.Visible = False
    End Sub

#End Region

#Region "form header"

    Private Sub close_form_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles close_form.Click
        Me.Close()
    End Sub
    Private Sub minimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Result_view_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        ' Repaints the whole form after every move.
        Me.Refresh()
    End Sub
    Private Sub minimize_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles minimize.MouseHover
        minimize.BackgroundImage = My.Resources.bt_minimize2_hover
    End Sub
    Private Sub minimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles minimize.MouseLeave
        minimize.BackgroundImage = My.Resources.bt_minimize
    End Sub
    Private Sub close_form_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles close_form.MouseHover
        close_form.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub
    Private Sub close_form_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles close_form.MouseLeave
        close_form.BackgroundImage = My.Resources.bt_xclose
    End Sub

#End Region
End Class
