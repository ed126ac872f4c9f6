' Handles the results form's deferred file deletion, the disguised-file grid, the one-time load of
' internet-history results and the form's buttons. deleting_image and deleting_video record a path
' and a kind in delete_path and del_type, show a progress panel and start Timer1. The first tick
' of Timer1 deletes the file or files, removes the matching grid row and, for images and videos,
' refills the page through fill_image_skin or fill_video_skin. Timer_load runs once to fill the
' history grid from history_list and GlobarVar.history_list_text and to total the internet
' findings for the summary labels. Buttons swap background images on hover, and their clicks close
' the form, open the help file or call getMessage.
Imports Class1
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Collections
Imports System.Threading
Imports UrlHistoryLibrary

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Schedules an image deletion rather than doing it. It stores the path and the kind, puts up a
    ''' progress panel and starts Timer1, whose tick does the real work about one second later. For
    ''' ordinary images, path may hold several file names, each ended by a double quote (see the
    ''' tick). With is_disguised, the path is a single file and the image view is left alone.
    ''' </summary>
    Sub deleting_image(ByVal path As String, Optional ByVal is_disguised As Boolean = False)
        ' Reset so that the next Timer1 tick brings the counter to 1, the value the tick acts on.
        delete_counter = 0
        Me.delete_path = path

        If is_disguised Then
            Me.del_type = "disg"
            Panel_del_disguised.Visible = True
            Label_del_disguised.Text = "Deleting..."
        Else
            Me.del_type = "image"
            Me.Panel_image_view.Controls.Clear()

            Panel_del_image.Visible = True
            Label_del_image.Text = "Performing Image Deletion  …"
            ' Disposes every Bitmap held in image_view1 so that none of them still holds its file
            ' while the deletion runs. The view panel is cleared both before and after this.
            For Index As Integer = 0 To image_view1.Length - 1
                If image_view1(Index) Is Nothing Then
                Else
                    image_view1(Index).Dispose()
                    For i As Integer = 0 To image_view1.Length - 1
                        If image_view1(i) Is Nothing Then
                        Else
                            image_view1(i).Dispose()
                            For j As Integer = 0 To 100000
                            Next
                        End If
                    Next
                End If
            Next
            Me.Panel_image_view.Controls.Clear()

        End If
        ' With an interval of 1000, the first tick fires about one second after Start, after the
        ' panel text has had a chance to paint.
        Timer1.Enabled = True
        Timer1.Interval = 1000
        Timer1.Start()

    End Sub
    ''' <summary>
    ''' Same scheduling as deleting_image, but for a single video file. No bitmaps are released
    ''' here; only the video view panel is cleared.
    ''' </summary>
    Sub deleting_video(ByVal path As String, Optional ByVal is_disguised As Boolean = False)
        delete_counter = 0
        Me.delete_path = path
        If is_disguised Then

            Me.del_type = "disg"
            Panel_del_disguised.Visible = True
            Label_del_disguised.Text = "Deleting..."
        Else
            Me.del_type = "video"
            Me.Panel_video_view.Controls.Clear()
            Panel_del_video.Visible = True
            Label_del_video.Text = "Performing Video Deletion …"
            Me.Panel_video_view.Controls.Clear()

        End If
        Timer1.Enabled = True
        Timer1.Interval = 1000
        Timer1.Start()


    End Sub
    ''' <summary>
    ''' Counts the ticks seen since a deletion was scheduled. Both scheduling methods and the tick
    ''' itself set it back to 0.
    ''' </summary>
    Private delete_counter As Integer = 0
    Dim delete_path As String = ""

    ''' <summary>
    ''' Performs the deletion scheduled by deleting_image or deleting_video on the first tick, then
    ''' stops the timer so it runs once per request. del_type picks the branch: "video", "image",
    ''' and anything else goes to the disguised-file branch. Each branch hides its panel, deletes,
    ''' drops the matching row and reports through a message box. On an exception, the message is
    ''' shown instead and the row is kept.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        delete_counter += 1
        If delete_counter = -10 Then
            Timer1.Stop()

            delete_images()
        End If
        If delete_counter = 1 Then
            Timer1.Stop()
            delete_counter = 0
            If Me.del_type = "video" Then
                Try
                    Panel_del_video.Visible = False
                    File.Delete(delete_path)


                    ' Video rows keep the full path in column 3, and only the first matching row
                    ' is removed.
                    For file_no As Integer = 0 To datagrid_video1.Rows.Count - 1
                        If delete_path = datagrid_video1.Rows(file_no).Cells(3).Value Then
                            datagrid_video1.Rows.Remove(datagrid_video1.Rows(file_no))
                            Exit For
                        End If
                    Next
                    MsgBox("Deletion performed successfully.", , "Porn Terminator")
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                ' Runs after the Try whether or not the deletion succeeded, so the video page is
                ' rebuilt from the grid's current rows.
                fill_video_skin(datagrid_video1, no_of_video_pages_skin, Me.Label_video_page_no, Me.Panel_video_view, Me.checks_video1, Me.Label_video_page_count)

            ElseIf Me.del_type = "image" Then
                Try
                    Panel_del_image.Visible = False
                    ' delete_path is a list of file names, each followed by a double quote.
                    ' Example: a.jpg"b.jpg" splits into a.jpg, b.jpg and a trailing empty part,
                    ' and the loop to Length - 2 visits only the first two. Names whose file is
                    ' missing are passed over by File.Exists.
                    Dim dot() As Char = {""""c}
                    Dim parts As String() = delete_path.Split(dot)
                    ' The Catch is outside the loop, so the first failing delete stops the
                    ' remaining parts; its error goes on to the outer Catch, and the row stays.
                    Try
                        For k As Integer = 0 To parts.Length - 2
                            If File.Exists(parts(k)) Then
                                File.Delete(parts(k))
                            End If
                        Next
                    Catch ex As Exception
                        Throw
                    End Try
                    ' Only the row whose column 3 equals the first file name, trimmed, is removed,
                    ' so the first name in the list identifies the row.
                    For file_no As Integer = 0 To datagrid_image1.Rows.Count - 1
                        If parts(0).Trim = datagrid_image1.Rows(file_no).Cells(3).Value Then
                            datagrid_image1.Rows.Remove(datagrid_image1.Rows(file_no))
                            Exit For
                        End If
                    Next
                    MsgBox("Deletion performed successfully.", , "Porn Terminator")
                Catch ex As Exception
                    MsgBox(ex.Message)

                End Try
                ' Rebuilds the image page after the attempt, as the video branch does.
                fill_image_skin(datagrid_image1, no_of_image_pages_skin, Me.Label_image_page_no, Me.Panel_image_view, Me.checks_image1, Me.Label_image_page_count)
            Else
                Try
                    Panel_del_disguised.Visible = False
                    File.Delete(delete_path)
                    ' Disguised rows store the folder in column 2 and the file name in column 0.
                    ' Joined with a backslash, they must equal delete_path exactly for the row to
                    ' be removed.
                    For file_no As Integer = 0 To DataGridView_disguised.Rows.Count - 1
                        If delete_path = DataGridView_disguised.Rows(file_no).Cells(2).Value + "\" + DataGridView_disguised.Rows(file_no).Cells(0).Value Then
                            DataGridView_disguised.Rows.Remove(DataGridView_disguised.Rows(file_no))
                            Exit For
                        End If
                    Next
                    MsgBox("Deletion performed successfully.", , "Porn Terminator")
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If

    End Sub

    ''' <summary>
    ''' Creates the URL-history wrapper and its enumerator. history_list becomes an empty list only
    ''' if no list exists yet, so a list that is already filled is kept.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()


        urlHistory = New UrlHistoryWrapperClass
        enumerator = urlHistory.GetEnumerator

        If history_list Is Nothing Then
            history_list = New ArrayList()

        End If

    End Sub

    ''' <summary>
    ''' Right-clicking a data row selects only that row and opens ContextMenuStrip1 near the
    ''' pointer.
    ''' </summary>
    Private Sub DataGridView_disguised_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_disguised.CellMouseClick
        If (e.RowIndex > -1) Then

            If e.Button = MouseButtons.Right Then
                Dim width As Integer = 0
                ' e.X is relative to the clicked cell, so the widths of all columns to its left
                ' are added, and then the horizontal scroll offset is taken off. Example: with
                ' columns of 100 and 80 px, a click at X 5 in column 2 with 30 px scrolled gives
                ' 155.
                For i As Integer = 0 To e.ColumnIndex - 1
                    width += DataGridView_disguised.Columns(i).Width
                Next
                DataGridView_disguised.ClearSelection()
                DataGridView_disguised.Rows(e.RowIndex).Selected = True
                ' The vertical offset is the selected row's height times (RowIndex + 1), less the
                ' rows scrolled out of view. This treats every row above, and the header, as that
                ' same height. Example: row 3 at 22 px in an unscrolled list gives e.Y + 88.
                ContextMenuStrip1.Show(DataGridView_disguised, e.X + width - DataGridView_disguised.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView_disguised.FirstDisplayedScrollingRowIndex) * DataGridView_disguised.Rows.GetRowsHeight(DataGridViewElementStates.Selected))

            End If
        End If
    End Sub
  
    ''' <summary>
    ''' Opens a double-clicked disguised file. Rows whose column 1 is .jpg, .gif, .png or .bmp open
    ''' in the Image form, and every other type opens in Player. Any error, including one from
    ''' reading the file's times, is shown in a message box instead.
    ''' </summary>
    Private Sub DataGridView_disguised_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_disguised.CellDoubleClick
        If e.RowIndex < DataGridView_disguised.Rows.Count Then
            If e.RowIndex > -1 Then
                Try
                    Dim isIMage As Boolean
                    Dim selectString As Object = DataGridView_disguised.Rows(e.RowIndex).Cells(1).Value 'retrive 1.selected value and 2.corresponding row
                    ' The comparison is exact, so an extension in another letter case, such as
                    ' .JPG, goes to Player.
                    If selectString = ".jpg" Then isIMage = True Else If selectString = ".gif" Then isIMage = True Else If selectString = ".png" Then isIMage = True Else If selectString = ".bmp" Then isIMage = True Else isIMage = False

                    If isIMage Then
                        Dim path As String = DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value
                        Dim name As String = DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value

                        ' The third argument is a text block with the file name, folder and type,
                        ' plus the creation, last write and last access times, read from disk when
                        ' the form opens.
                        Dim frm1 As New Image(path, name, System.Environment.NewLine + " File Name         " + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value + System.Environment.NewLine + " Path                 " + DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + System.Environment.NewLine + System.Environment.NewLine + " Type                " + DataGridView_disguised.Rows(e.RowIndex).Cells(1).Value + System.Environment.NewLine + System.Environment.NewLine + " Created           " + System.IO.File.GetCreationTime(DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value).ToString + System.Environment.NewLine + " Modefied         " + System.IO.File.GetLastWriteTime(DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value).ToString + System.Environment.NewLine + " Accessed         " + System.IO.File.GetLastAccessTime(DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value).ToString + System.Environment.NewLine + System.Environment.NewLine, True)
                        frm1.ShowDialog()
                    Else
                        Dim name As New Player(DataGridView_disguised.Rows(e.RowIndex).Cells(2).Value + "\" + DataGridView_disguised.Rows(e.RowIndex).Cells(0).Value, True)
                        name.ShowDialog()
                    End If

                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Can not open the file...")
                End Try
            End If
        End If
    End Sub

    Private thrdlist As New ThreadList
    ''' <summary>
    ''' checks_image1 and checks_video1 start with one slot and are passed to fill_image_skin and
    ''' fill_video_skin whenever a page is rebuilt after a deletion.
    ''' </summary>
    Dim checks_image1(0) As CheckBox
    Dim checks_image2(0) As CheckBox
    Dim checks_video1(0) As CheckBox
    Dim checks_video2(0) As CheckBox

    ''' <summary>
    ''' Stops itself on the first tick so that it runs once. If option 11 is set, it fills the
    ''' history grid from history_list. It then counts the internet findings and writes the totals
    ''' into p_enternet and Label_internet.
    ''' </summary>
    Private Sub Timer_load_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_load.Tick
        Timer_load.Stop()
        Dim no_of_page As Integer = 0
        If config2.fileType(11) And (Not history_list Is Nothing) Then
            If history_list.Count > 0 Then
                Dim file As STATURL

                ' Every history item gets a row. GlobarVar.history_list_text holds two strings per
                ' item: the one at Index * 2 goes to column 6 and the one at Index * 2 + 1 to
                ' column 3. From the 21st item on, column 1 shows the 20-result notice instead of
                ' the URL, and no_of_page still counts these rows.
                For Index As Integer = 0 To history_list.Count - 1
                    file = CType(history_list(Index), STATURL)
                    Try
                        If (no_of_page < 20) Then
                            DataGridView_internet_history.Rows.Add()
                            DataGridView_internet_history.Rows(no_of_page).Cells(1).Value = file.URL
                            DataGridView_internet_history.Rows(no_of_page).Cells(2).Value = file.Title
                            DataGridView_internet_history.Rows(no_of_page).Cells(3).Value = GlobarVar.history_list_text(Index * 2 + 1)
                            DataGridView_internet_history.Rows(no_of_page).Cells(4).Value = file.LastVisited
                            DataGridView_internet_history.Rows(no_of_page).Cells(5).Value = file.Expires
                            DataGridView_internet_history.Rows(no_of_page).Cells(6).Value = GlobarVar.history_list_text(Index * 2)
                            no_of_page += 1
                        Else
                            DataGridView_internet_history.Rows.Add()
                            DataGridView_internet_history.Rows(no_of_page).Cells(1).Value = "The Free Scan is limited to displaying the first 20 results"
                            DataGridView_internet_history.Rows(no_of_page).Cells(2).Value = file.Title
                            DataGridView_internet_history.Rows(no_of_page).Cells(3).Value = GlobarVar.history_list_text(Index * 2 + 1)
                            DataGridView_internet_history.Rows(no_of_page).Cells(4).Value = file.LastVisited
                            DataGridView_internet_history.Rows(no_of_page).Cells(5).Value = file.Expires
                            DataGridView_internet_history.Rows(no_of_page).Cells(6).Value = GlobarVar.history_list_text(Index * 2)
                            no_of_page += 1
                        End If

                    Catch
                    End Try


                Next

            End If

        End If
        ' The total adds one for each url entry from index 1 that has at least one existing file,
        ' since Exit For stops at the first. It adds one for each existing cookie file from index
        ' 1, plus the favourites, the typed URLs and every history row added above. Example: 2
        ' such url entries, 3 cookies, 1 favourite, 0 typed URLs and 25 history rows give 31.
        Dim total_number_of_files As Integer = 0
        Dim file_type As Boolean = False
        Dim fileList As FileName

        ' An exception anywhere in here ends the counting, and the labels then show the total
        ' reached so far.
        Try
            For urlRset As Integer = 1 To urls.Length - 1
                For idx As Integer = 0 To urls(urlRset).files.Count - 1
                    fileList = urls(urlRset).files(idx)
                    file_type = File.Exists(fileList.folder_name + "\" + fileList.file_name)
                    If (file_type = True) Then
                        total_number_of_files += 1
                        Exit For
                    End If
                Next
            Next
            For idx As Integer = 1 To cooki.Length - 1
                file_type = File.Exists(cooki(idx).location + "\" + cooki(idx).file_name)
                If (file_type = True) Then
                    total_number_of_files += 1
                End If
            Next
            total_number_of_files += Porn_favs.Count
            total_number_of_files += PornTypedUrls.Count
            total_number_of_files += no_of_page
        Catch
        End Try
        ' Any of options 3, 4, 5, 6 or 11 counts as an internet scan; otherwise the labels say the
        ' scan was not done.
        If config2.fileType(3) Or config2.fileType(4) Or config2.fileType(5) Or config2.fileType(6) Or config2.fileType(11) Then
            Me.p_enternet.Text = Me.p_enternet.Text + System.Environment.NewLine + " (" + total_number_of_files.ToString() + " Detected)"
            Label_internet.Text = total_number_of_files.ToString + " Porn webs are found"
        Else
            Me.p_enternet.Text = Me.p_enternet.Text + System.Environment.NewLine + " (Not Scanned)"
            Label_internet.Text = "Internet Scan was not selected.  To scan for Internet files, Please click on the New Search button followed by " + System.Environment.NewLine + "the CONFIG button to access the configuration menu and select Internet Scan"
        End If

    End Sub


    ''' <summary>
    ''' Each button's hover and leave handlers swap its background between the hover image and the
    ''' normal one. MouseHover fires once the pointer rests on the control, not when it enters.
    ''' </summary>
    Private Sub B_result_help_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_result_help.MouseHover
        Me.B_result_help.BackgroundImage = My.Resources.bt_results_help_hover
    End Sub
    Private Sub B_result_help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles B_result_help.MouseLeave
        Me.B_result_help.BackgroundImage = My.Resources.bt_results_help
    End Sub
    Private Sub b_save_result_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_save_result.MouseHover
        Me.b_save_result.BackgroundImage = My.Resources.bt_save_results_hover
    End Sub
    Private Sub b_save_result_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles b_save_result.MouseLeave
        Me.b_save_result.BackgroundImage = My.Resources.bt_save_results
    End Sub
    Private Sub button_delete_all_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_delete_all.MouseHover
        Me.button_delete_all.BackgroundImage = My.Resources.bt_delete_all_hover
    End Sub
    Private Sub button_delete_all_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_delete_all.MouseLeave
        Me.button_delete_all.BackgroundImage = My.Resources.bt_delete_all
    End Sub
    Private Sub button_delete_select_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_delete_select.MouseHover
        Me.button_delete_select.BackgroundImage = My.Resources.bt_delet_sel_hover
    End Sub
    Private Sub button_delete_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_delete_select.MouseLeave
        Me.button_delete_select.BackgroundImage = My.Resources.bt_delet_sel
    End Sub
    Private Sub button_deselect_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_deselect.MouseHover
        Me.button_deselect.BackgroundImage = My.Resources.bt_deselectall_hover
    End Sub
    Private Sub button_deselect_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_deselect.MouseLeave
        Me.button_deselect.BackgroundImage = My.Resources.bt_deselectall
    End Sub
    Private Sub Button_new_search_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_new_search.MouseHover
        Me.Button_new_search.BackgroundImage = My.Resources.bt_new_search_hover
    End Sub
    Private Sub Button_new_search_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_new_search.MouseLeave
        Me.Button_new_search.BackgroundImage = My.Resources.bt_new_search
    End Sub

    Private Sub button_select_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_select.MouseHover
        Me.button_select.BackgroundImage = My.Resources.bt_selectall_hover
    End Sub
    Private Sub button_select_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_select.MouseLeave
        Me.button_select.BackgroundImage = My.Resources.bt_selectall
    End Sub

    Private Sub Button_new_search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_new_search.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Chooses a help topic from the first of the internet, image, text and video panels that can
    ''' take focus, checked in that order, falling back to the general topic. hh.exe opens the topic
    ''' from sbooks.chm, next to the executable, through an ms-its: address.
    ''' </summary>
    Private Sub B_result_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_result_help.Click
        Dim thrd_help As String
        Dim path As String
        path = "ms-its:" + exe_path + "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\What is Porn Terminator\sbookh.htm"
        If Me.p_enternet.CanFocus Then
            path = "ms-its:" + exe_path + "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\Internet Results\sbookh.htm"
        ElseIf Me.p_image.CanFocus Then
            path = "ms-its:" + exe_path + "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\Image Results\sbookh.htm"
        ElseIf Me.p_text.CanFocus Then
            path = "ms-its:" + exe_path + "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\Text Results\sbookh.htm"
        ElseIf Me.p_video.CanFocus Then
            path = "ms-its:" + exe_path + "\sbooks.chm::Porn Terminator Help\What is Porn Terminator\Books\Video Results\sbookh.htm"
        End If

        thrd_help = "hh.exe"
        Try
            Process.Start(thrd_help, path)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' This handler, like those of the select, deselect, delete selected and delete all buttons,
    ''' routes its click to getMessage.
    ''' </summary>
    Private Sub b_save_result_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b_save_result.Click
        getMessage()
    End Sub

    Dim first_video As Boolean = True
    Dim first_vertical_location As Integer = 50
    ''' <summary>
    ''' image_view1 and image_view2 start with one slot. deleting_image disposes every Bitmap found
    ''' in image_view1.
    ''' </summary>
    Dim image_view1(0) As Bitmap
    Dim image_view2(0) As Bitmap




    Private Sub button_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_select.Click
        getMessage()


    End Sub

    Private Sub button_deselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_deselect.Click
        getMessage()


    End Sub

    Private Sub button_delete_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_delete_select.Click
        getMessage()


    End Sub

    Private Sub button_delete_all_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_delete_all.Click
        getMessage()
    End Sub

    ''' <summary>
    ''' Constructed with datagrid as its entry point. A Thread does not run until Start is called on
    ''' it.
    ''' </summary>
    Private OT As New System.Threading.Thread(AddressOf datagrid)

    ''' <summary>
    ''' Clicking column 0 of a data row flips that row's check value. Clicking row 0 also sets
    ''' column 0 of every row in DataGridView_url_info to True, whatever the new value of row 0.
    ''' </summary>
    Private Sub DataGridView_url_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridView_url.CellMouseClick

        If (e.ColumnIndex = 0) AndAlso (e.RowIndex > -1) Then
            DataGridView_url.Rows(e.RowIndex).Cells(0).Value = Not DataGridView_url.Rows(e.RowIndex).Cells(0).Value
            If e.RowIndex = 0 Then
                For i As Integer = 0 To DataGridView_url_info.Rows.Count - 1
                    DataGridView_url_info.Rows(i).Cells(0).Value = True
                Next
            End If


        End If
    End Sub

    Private tabIndex As Integer = 1
    Dim videoCounter As Integer = 0


End Class
