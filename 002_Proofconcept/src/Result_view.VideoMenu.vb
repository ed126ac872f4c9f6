' Handles the right-click menu actions on the video results page, plus a few audio-tab and
' internet-view handlers of the same form. CheckBox_video_skin chooses which set the video actions
' use: checks_video1, panels_video1 and datagrid_video1, or the matching "2" set. Checkbox slot x
' goes with grid row x, and cell 3 of that row holds the file's path. Each video action works only
' on the slots of the page named in Label_video_page_no, then clears Panel_video_view and rebuilds
' it through fill_video_skin. Most audio handlers only call getMessage.
Imports JockerSoft.Media.WinForms
Imports Skin.Imaging
Imports System.Data.OleDb

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    Private Sub menu_video_delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_delete.Click
        ' In VB, comparing a string with Nothing is also true for an empty string, so a blank page
        ' label ends the handler before CInt can fail.
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim starting_index As Integer = CInt(Label_video_page_no.Text)
        ' Page n covers slots (n-1)*perPage up to the next page's start. For example, 4 per line
        ' and 3 per column give 12 per page, so page 3 starts at slot 24 and ending_index is 36.
        starting_index = (starting_index - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim ending_index As Integer = no_of_pic_atline * no_of_pic_atcolumn + starting_index
        Dim check_array() As CheckBox
        Dim data_grid As DataGridView
        If CheckBox_video_skin.Checked = True Then
            check_array = checks_video1
            data_grid = datagrid_video1
        Else
            check_array = checks_video2
            data_grid = datagrid_video2
        End If

        ' The last page may be short. With 30 slots, page 3 is clamped to slots 24 to 29, so
        ' check_array(x) never runs past the end.
        If ending_index > check_array.Length Then ending_index = check_array.Length
        ' exsist_checks is given the page's last slot, not ending_index itself.
        If Not exsist_checks(check_array, starting_index, ending_index - 1) Then
            MessageBox.Show("Select an video to Delete..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myFilename As String
        ' dd counts the checked slots that were tried and count counts the files actually deleted.
        ' The final message compares the two.
        Dim x, dd, count As Integer
        count = 0
        dd = 0
        ' Only Yes deletes anything. No and Cancel fall through to the page rebuild below, so the
        ' view is refreshed whatever the answer.
        Select Case MessageBox.Show("Are you sure you want to delete the selected files?" _
                       , "Message", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case Windows.Forms.DialogResult.Yes
                Panel_del_video.Visible = True
                Label_del_video.Text = "Performing Video Deletion …"
                For x = starting_index To ending_index - 1
                    If check_array(x) IsNot Nothing Then
                        If check_array(x).Checked = True Then
                            dd += 1
                            Try
                                myFilename = data_grid.Rows(x).Cells(3).Value.ToString
                                ' A path that no longer exists is left alone. It counts in dd but
                                ' not in count, which leads to the warning message at the end.
                                If System.IO.File.Exists(myFilename) = True Then
                                    System.IO.File.Delete(myFilename)
                                    ' The path cell is overwritten with "0" once the file is gone.
                                    ' Both grids are passed to delete_mark_rows after the loop.
                                    data_grid.Rows(x).Cells(3).Value = "0"
                                    If CheckBox_video_skin.Checked = True Then
                                        Dim video As PornOpject.PornImage
                                        ' The loop bound is read once, so Exit For after Remove
                                        ' keeps it from indexing past the shortened list. Only the
                                        ' first entry whose fileName matches is removed.
                                        For i As Integer = 0 To GlobarVar.PornVideoFile.Count - 1
                                            video = GlobarVar.PornVideoFile(i)
                                            If video.fileName = myFilename Then
                                                GlobarVar.PornVideoFile.Remove(video)
                                                Exit For
                                            End If
                                        Next
                                        ' Setting the slot to Nothing makes every later IsNot
                                        ' Nothing check skip it.
                                        checks_video1(x) = Nothing
                                    Else
                                        ' The name-based set keeps bare paths in
                                        ' GlobarVar.PornVideoFileName, and any error from removing
                                        ' one is ignored.
                                        If GlobarVar.PornVideoFileName.Contains(myFilename) Then
                                            Try
                                                GlobarVar.PornVideoFileName.Remove(myFilename)
                                            Catch
                                            End Try
                                        End If
                                        checks_video2(x) = Nothing
                                    End If

                                    count += 1
                                End If
                            Catch ex As Exception
                                ' A failure is reported per file and the loop goes on with the
                                ' next slot. That slot still counts in dd but not in count.
                                MsgBox(ex.Message)
                            End Try
                        End If
                    End If
                Next
                Panel_del_video.Visible = False
                delete_mark_rows(datagrid_video1)
                delete_mark_rows(datagrid_video2)
            Case Windows.Forms.DialogResult.Cancel
        End Select
        Panel_video_view.Controls.Clear()
        If CheckBox_video_skin.Checked = True Then
            fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, check_array, Label_video_page_count)
        Else
            fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, check_array, Label_video_page_count)
        End If
        If dd > 0 Then
            ' With 3 checked and 2 deleted, the message reads "2 file is deleted from 3 files".
            If dd = count Then
                MessageBox.Show("Deletion performed successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
            Else
                MessageBox.Show(count.ToString & " file is deleted from " & dd.ToString & " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
    End Sub

    Private Sub menu_video_properties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_properties.Click

        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim i As Integer = 0
        Dim slot As Integer = CInt(Label_video_page_no.Text)
        Try
            Dim check_array() As CheckBox
            Dim data_grid As DataGridView
            If CheckBox_video_skin.Checked = True Then
                check_array = checks_video1
                data_grid = datagrid_video1
            Else
                check_array = checks_video2
                data_grid = datagrid_video2
            End If
            ' slot becomes the first index of the current page. The search then runs to the end of
            ' the array, not only to the page's end, so a later checked slot can be the one shown.
            slot = (slot - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
            If exsist_checks(check_array, slot, check_array.Length - 1) = False Then
                MessageBox.Show("Select an video to show its properties..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            For i = slot To check_array.Length - 1
                If check_array(i) IsNot Nothing Then
                    If check_array(i).Checked = True Then
                        slot = i
                        Exit For
                    End If
                End If
            Next i
            ' Nothing checked was turned away above, so slot is the first checked slot. Any
            ' exception here is ignored without a message.
            MessageBox.Show(properties(data_grid.Rows(slot)) _
                          , "Properties", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub menu_video_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_select.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim starting_index As Integer = CInt(Label_video_page_no.Text)
        starting_index = (starting_index - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim ending_index As Integer = no_of_pic_atline * no_of_pic_atcolumn + starting_index
        Dim check_array() As CheckBox
        Dim panel_array() As Panel
        If CheckBox_video_skin.Checked = True Then
            check_array = checks_video1
            panel_array = panels_video1
        Else
            check_array = checks_video2
            panel_array = panels_video2
        End If
        If ending_index > check_array.Length Then ending_index = check_array.Length
        ' Checking a box and painting its panel red go together. panel_array uses the same slot
        ' numbers as check_array.
        For i As Integer = starting_index To ending_index - 1
            If check_array(i) IsNot Nothing Then
                check_array(i).Checked = True
                panel_array(i).BackColor = Color.Red
            End If
        Next
    End Sub

    Private Sub menu_video_selectnon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_selectnon.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim starting_index As Integer = CInt(Label_video_page_no.Text)
        starting_index = (starting_index - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim ending_index As Integer = no_of_pic_atline * no_of_pic_atcolumn + starting_index
        Dim check_array() As CheckBox
        Dim panel_array() As Panel
        If CheckBox_video_skin.Checked = True Then
            check_array = checks_video1
            panel_array = panels_video1
        Else
            check_array = checks_video2
            panel_array = panels_video2
        End If
        If ending_index > check_array.Length Then ending_index = check_array.Length
        ' This undoes menu_video_select_Click, clearing each box and making its panel transparent
        ' again.
        For i As Integer = starting_index To ending_index - 1
            If check_array(i) IsNot Nothing Then
                check_array(i).Checked = False
                panel_array(i).BackColor = Color.Transparent
            End If
        Next
    End Sub

    Private Sub menu_video_safe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_safe.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim starting_index As Integer = CInt(Label_video_page_no.Text)
        starting_index = (starting_index - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim ending_index As Integer = no_of_pic_atline * no_of_pic_atcolumn + starting_index
        Dim check_array() As CheckBox
        Dim data_grid As DataGridView
        ' page_no is the page count for the chosen set, which fill_video_skin needs when the page
        ' is rebuilt.
        Dim page_no As Integer
        If CheckBox_video_skin.Checked = True Then
            check_array = checks_video1
            data_grid = datagrid_video1
            page_no = no_of_video_pages_skin
        Else
            check_array = checks_video2
            data_grid = datagrid_video2
            page_no = no_of_video_pages_name
        End If
        If ending_index > check_array.Length Then ending_index = check_array.Length
        If Not exsist_checks(check_array, starting_index, ending_index - 1) Then
            MessageBox.Show("Select an video to add to the safe list..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myFilename As String
        Dim x As Integer
        If MessageBox.Show("Are you sure you want to add the selected files to the safe list?" _
                 , "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For x = starting_index To ending_index - 1
                If check_array(x) IsNot Nothing Then
                    If check_array(x).Checked = True Then
                        Try
                            myFilename = data_grid.Rows(x).Cells(3).Value.ToString
                            ' The full path goes into GlobarVar.VideoSafelist. Cell 0 gets the
                            ' "Safe List*" marker, which menu_video_removesafe_Click looks for.
                            GlobarVar.VideoSafelist.Add(myFilename)
                            data_grid.Rows(x).Cells(0).Value = "Safe List*"
                        Catch ex As Exception

                        End Try

                    End If
                End If
            Next
            ' The page is rebuilt only after a Yes answer, so the new markers show.
            Panel_video_view.Controls.Clear()
            fill_video_skin(data_grid, page_no, Label_video_page_no, Panel_video_view, check_array, Label_video_page_count)
        End If
    End Sub

    Private Sub menu_video_removesafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_removesafe.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim starting_index As Integer = CInt(Label_video_page_no.Text)
        starting_index = (starting_index - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim ending_index As Integer = no_of_pic_atline * no_of_pic_atcolumn + starting_index
        Dim check_array() As CheckBox
        Dim data_grid As DataGridView
        Dim page_no As Integer
        If CheckBox_video_skin.Checked = True Then
            check_array = checks_video1
            data_grid = datagrid_video1
            page_no = no_of_video_pages_skin
        Else
            check_array = checks_video2
            data_grid = datagrid_video2
            page_no = no_of_video_pages_name
        End If
        If ending_index > check_array.Length Then ending_index = check_array.Length
        If Not exsist_checks(check_array, starting_index, ending_index - 1) Then
            MessageBox.Show("Select an video to remove from the safe list..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim myFilename As String
        Dim x As Integer
        If MessageBox.Show("Are you sure you want to remove the selected files from the safe list?" _
                 , "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            For x = starting_index To ending_index - 1
                ' Only checked rows that still carry the "Safe List*" marker in cell 0 are taken
                ' off the list.
                If check_array(x) IsNot Nothing AndAlso check_array(x).Checked = True And data_grid.Rows(x).Cells(0).Value = "Safe List*" Then
                    Try
                        myFilename = data_grid.Rows(x).Cells(3).Value.ToString
                        GlobarVar.VideoSafelist.Remove(myFilename)
                        ' Cell 0 gets back the part after the last "\", so "C:\v\clip.avi" becomes
                        ' "clip.avi". With no backslash, LastIndexOf gives -1 and the whole string
                        ' is kept.
                        myFilename = myFilename.Substring(myFilename.LastIndexOf("\") + 1)
                        data_grid.Rows(x).Cells(0).Value = myFilename
                    Catch ex As Exception

                    End Try
                End If
            Next
            Panel_video_view.Controls.Clear()
            fill_video_skin(data_grid, page_no, Label_video_page_no, Panel_video_view, check_array, Label_video_page_count)
        End If

    End Sub

    Private Sub Button_audio_action_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button_audio_action.Click
        ' The audio button and every audio sort item below do nothing but call getMessage.
        getMessage()
    End Sub

    Private Sub p_audio_ActivatedTab(ByVal sender As Object, ByVal e As EventArgs) Handles p_audio.ActivatedTab
        getMessage()
        ' After getMessage, SimpleTabControl1 is set to the index held in tabIndex.
        SimpleTabControl1.SelectedIndex = tabIndex
    End Sub

    Private Sub sort_alph_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_alph_audio.Click
        getMessage()
    End Sub

    Private Sub sort_date_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_date_audio.Click
        getMessage()
    End Sub

    Private Sub sort_obsc_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_obsc_audio.Click
        getMessage()
    End Sub

    Private Sub sort_path_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_path_audio.Click
        getMessage()
    End Sub

    Private Sub sort_size_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_size_audio.Click
        getMessage()
    End Sub

    Private Sub sort_type_audio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles sort_type_audio.Click
        getMessage()
    End Sub

    Private Sub DataGridView2_Audio_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles DataGridView2_Audio.CellDoubleClick
        ' Header cells report row -1, so only real rows open a file.
        If e.RowIndex < DataGridView2_Audio.Rows.Count Then
            If e.RowIndex > -1 Then
                Try
                    ' The path is built from folder, name and extension cells: "D:\music", "song"
                    ' and "mp3" give "D:\music\song.mp3". Process.Start opens it with the program
                    ' the shell links to that type.
                    Process.Start(DataGridView2_Audio.Rows(e.RowIndex).Cells(3).Value.ToString & "\" & DataGridView2_Audio.Rows(e.RowIndex).Cells(0).Value.ToString & "." & DataGridView2_Audio.Rows(e.RowIndex).Cells(1).Value.ToString)
                Catch ex As Exception
                    MessageBox.Show(ex.Message, "Can not open the file...")
                End Try
            End If
        End If
    End Sub

    Private Sub DataGridView2_Audio_CellMouseClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles DataGridView2_Audio.CellMouseClick
        If e.RowIndex > -1 Then
            If e.Button = MouseButtons.Right Then
                Dim wid As Integer = 0
                ' e.X is measured from the clicked cell, so the widths of all columns to its left
                ' are added. For columns of 100 and 80 pixels, a click 10 pixels into the third
                ' column gives 190, less the horizontal scroll.
                For i As Integer = 0 To e.ColumnIndex - 1
                    wid = wid + DataGridView2_Audio.Columns(i).Width
                Next
                ' Only the clicked row stays selected, so the menu's actions work on the row that
                ' was right-clicked.
                DataGridView2_Audio.ClearSelection()
                DataGridView2_Audio.Rows(e.RowIndex).Selected = True
                ' With one row selected, GetRowsHeight returns that row's height. The +1 leaves
                ' room for the header, so row 2 with 22-pixel rows drops the menu 66 pixels down
                ' when the list is not scrolled; rows scrolled out of view are taken off.
                ContextMenuStrip1.Show(DataGridView2_Audio, e.X + wid - DataGridView2_Audio.HorizontalScrollingOffset, e.Y + (e.RowIndex + 1 - DataGridView2_Audio.FirstDisplayedScrollingRowIndex) * DataGridView2_Audio.Rows.GetRowsHeight(DataGridViewElementStates.Selected))
            End If
        End If
    End Sub

    Public Sub internet_reset()
        ' Every internet view is sized like Panel_image_view and placed at (98,116), so they stack
        ' in the same spot. Only DataGridView_internet_history is left visible.
        Panel_temporary_internet.Width = Panel_image_view.Width
        Panel_temporary_internet.Height = Panel_image_view.Height
        Panel_temporary_internet.Visible = False
        DataGridView_cookie.Width = Panel_image_view.Width
        DataGridView_cookie.Height = Panel_image_view.Height
        DataGridView_cookie.Location = New Point(98, 116)
        Panel_temporary_internet.Location = New Point(98, 116)
        DataGridView_cookie.Visible = False

        DataGridView_fav.Width = Panel_image_view.Width
        DataGridView_fav.Height = Panel_image_view.Height
        DataGridView_fav.Location = New Point(98, 116)
        DataGridView_fav.Visible = False
        DataGridView_typed_urls.Width = Panel_image_view.Width
        DataGridView_typed_urls.Height = Panel_image_view.Height
        ' The text column fills the grid's width after the checkbox column, less 5 pixels. For
        ' example, a 600-pixel grid with a 40-pixel checkbox column gives it 555.
        DataGridViewTextBoxColumn27.Width = DataGridView_typed_urls.Width - DataGridViewCheckBoxColumn2.Width - 5
        DataGridView_typed_urls.Location = New Point(98, 116)
        DataGridView_typed_urls.Visible = False
        DataGridView_internet_history.Width = Panel_image_view.Width
        DataGridView_internet_history.Height = Panel_image_view.Height
        DataGridView_internet_history.Location = New Point(98, 116)
        DataGridView_internet_history.Visible = True
    End Sub
End Class
