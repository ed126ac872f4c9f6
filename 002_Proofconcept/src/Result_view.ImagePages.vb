' Handles the image tab of the result form, the click logic shared by image and video thumbnails,
' and removing entries from the safe lists on the text, audio and disguised tabs.
' image_result_sort lays out a grid of thumbnails in Panel_image_view from two grids: datagrid1
' holds files flagged by skin and datagrid2 holds files flagged by name. It stores the loaded
' bitmaps in image_view1 and image_view2. The first, previous, next and last buttons and the two
' mutually exclusive checkboxes keep the current page number as text in Label_image_page_no, and
' they redraw through fill_image_skin with the grid, page count and checkbox array that belong to
' the checked box. The thumbnail handlers turn the clicked control's position in its panel into a
' row index using that page number, while the sort, action and demo handlers all open the same
' FullVersion dialog through getMessage.
Imports System.IO

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

#Region " individual "


    ''' <summary>
    ''' Thumbnail size passed to add_image. The layout grid steps 150 pixels in both directions, so
    ''' each 130 by 120 tile leaves a 20 pixel horizontal and a 30 pixel vertical gap before the
    ''' next one.
    ''' </summary>
    Private Const pic_width As Integer = 130
    Private Const pic_height As Integer = 120

    ''' <summary>removes the files from the safe list</summary>
    Private Sub menu_removesafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_removesafe.Click
        ' Acts on whichever of the three list panels can take focus, tried in the order text,
        ' audio, disguised. CanFocus is true only for a visible, enabled control, so only the
        ' panel on show is handled. For each row the file path is rebuilt from grid cells, removed
        ' from the matching safe list, and a display cell is refreshed. An exception on one row is
        ' swallowed so the remaining rows are still processed.
        If p_text.CanFocus = True Then
            ' In the text grid the selection is rebuilt from column 0: a row is selected exactly
            ' when that cell holds True. The rows acted on are therefore the ticked ones, not the
            ' ones the user highlighted.
            For counter As Integer = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Rows(counter).Selected = DataGridView1.Rows(counter).Cells(0).Value
            Next
            ' When no row is ticked, the warning at the else branch is shown and no safe list
            ' changes.
            If DataGridView1.SelectedRows.Count > 0 Then
                If MessageBox.Show("Are you sure you want to remove the selected files from the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim safe_path As String
                    Dim p As PornOpject.Porn

                    For Each row As DataGridViewRow In DataGridView1.SelectedRows
                        Try
                            ' The path joins the folder (cell 5), name (cell 1) and extension
                            ' (cell 2). For example "C:\docs", "a" and "txt" give "C:\docs\a.txt".
                            ' It must match the stored text exactly for the removal and the lookup
                            ' below to hit.
                            safe_path = row.Cells(5).Value + "\" + row.Cells(1).Value + "." + row.Cells(2).Value

                            GlobarVar.Saflist.Remove(safe_path)
                            ' Linear scan of the flagged text files for the same path. The first
                            ' match copies its obscene value into column 3 and the search stops.
                            ' With no match the cell keeps its current value.
                            For counter As Integer = 0 To GlobarVar.PornTextFile.Count - 1
                                p = GlobarVar.PornTextFile(counter)
                                If safe_path = p.fileName Then
                                    row.Cells(3).Value = p.obscene
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Else
                MessageBox.Show("Select an item to remove from the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        ElseIf p_audio.CanFocus = True Then
            ' Unlike the text grid, the audio and disguised grids act on the rows the user has
            ' highlighted.
            If DataGridView2_Audio.SelectedRows.Count > 0 Then
                If MessageBox.Show("Are you sure you want to remove the selected files from the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim safe_path As String
                    Dim p As PornOpject.Porn
                    For Each row As DataGridViewRow In DataGridView2_Audio.SelectedRows
                        Try
                            ' Audio rows keep the folder in cell 3, the name in cell 0 and the
                            ' extension in cell 1. Cell 2 is refreshed from the first matching
                            ' entry in PornAudioFileName.
                            safe_path = row.Cells(3).Value + "\" + row.Cells(0).Value + "." + row.Cells(1).Value
                            GlobarVar.AudioSafelist.Remove(safe_path)
                            For counter As Integer = 0 To GlobarVar.PornAudioFileName.Count - 1
                                p = GlobarVar.PornAudioFileName(counter)
                                If safe_path = p.fileName Then
                                    row.Cells(2).Value = p.obscene
                                    Exit For
                                End If
                            Next
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Else
                MessageBox.Show("Select an item to remove from the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        ElseIf p_disguised.CanFocus = True Then
            If DataGridView_disguised.SelectedRows.Count > 0 Then
                If MessageBox.Show("Are you sure you want to remove the selected files from the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    For Each row As DataGridViewRow In DataGridView_disguised.SelectedRows
                        Dim safe_path As String
                        Try
                            ' Disguised rows hold the full file name, extension included, in cell
                            ' 0, so only folder and name are joined. After removal, column 3 is
                            ' refreshed with the file's last access time read from disk.
                            safe_path = row.Cells(2).Value + "\" + row.Cells(0).Value
                            GlobarVar.DisguisedSafelist.Remove(safe_path)
                            Dim f As New System.IO.FileInfo(safe_path)
                            row.Cells(3).Value = f.LastAccessTime
                        Catch ex As Exception
                        End Try
                    Next
                End If
            Else
                MessageBox.Show("Select an item to remove from the safe list!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End If
    End Sub

    ''' <summary>shows the full version message when ever the selected sorting property is changed</summary>
    Private Sub sort_alph_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_alph_text.Click
        getMessage()
    End Sub
    ''' <summary>
    ''' The remaining text sort items repeat the same single call, so none of them reorders the
    ''' grid.
    ''' </summary>
    Private Sub sort_data_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_data_text.Click
        getMessage()
    End Sub
    Private Sub sort_obsc_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_obsc_text.Click
        getMessage()
    End Sub
    Private Sub sort_path_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_path_text.Click
        getMessage()
    End Sub
    Private Sub sort_size_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_size_text.Click
        getMessage()
    End Sub
    Private Sub sort_type_text_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_type_text.Click
        getMessage()
    End Sub

    ''' <summary>clear the panel canvas and redraws the next set of image views</summary>
    Private Sub Button_image_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_image_next.Click
        ' The label text is the only place the current page is stored, so it is incremented and
        ' written before fill_image_skin reads it.
        Panel_image_view.Controls.Clear()
        Dim page As Integer = CInt(Label_image_page_no.Text) + 1
        Label_image_page_no.Text = page.ToString

        ' Any forward move leaves at least one page behind, so first and previous become usable.
        Button_image_previas.Enabled = True
        Button_image_first.Enabled = True
        If CheckBox_image_skin.Checked = True Then
            fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks_image1, Label_image_page_count)

            ' Reaching the page count, for example moving from page 2 to page 3 of 3, disables
            ' next and last so this button cannot move past it.
            If page = no_of_image_pages_skin Then
                Button_image_next.Enabled = False
                Button_image_last.Enabled = False
            End If
        Else
            fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks_image2, Label_image_page_count)

            If page = no_of_image_pages_name Then
                Button_image_last.Enabled = False
                Button_image_next.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>clear the panel canvas and places the last set of image views</summary>
    Private Sub Button_image_last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_image_last.Click
        ' Jumps straight to the page count of the checked set. The forward buttons are disabled
        ' before the redraw because the view is already on the final page.
        Panel_image_view.Controls.Clear()
        Button_image_previas.Enabled = True
        Button_image_first.Enabled = True

        Button_image_next.Enabled = False
        Button_image_last.Enabled = False

        Dim page As Integer
        If CheckBox_image_skin.Checked = True Then
            page = no_of_image_pages_skin
            Label_image_page_no.Text = page.ToString
            fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks_image1, Label_image_page_count)
        Else
            page = no_of_image_pages_name
            Label_image_page_no.Text = page.ToString
            fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks_image2, Label_image_page_count)
        End If
    End Sub

    ''' <summary>clear the panel canvas and redraws the previous set of image views</summary>
    Private Sub Button_image_previas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_image_previas.Click
        Panel_image_view.Controls.Clear()
        ' Mirror of the next handler: going from page 2 to page 1 disables first and previous, so
        ' these buttons never take the label below 1.
        Dim page As Integer = CInt(Label_image_page_no.Text) - 1
        Label_image_page_no.Text = page.ToString

        Button_image_next.Enabled = True
        Button_image_last.Enabled = True

        If page = 1 Then
            Button_image_first.Enabled = False
            Button_image_previas.Enabled = False
        End If
        If CheckBox_image_skin.Checked Then
            fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks_image1, Label_image_page_count)
        Else
            fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks_image2, Label_image_page_count)
        End If
    End Sub

    ''' <summary>clear the panel canvas and redraws the first set of image views</summary>
    Private Sub Button_image_first_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_image_first.Click
        ' The forward buttons are enabled without checking the count. First is only ever enabled
        ' by the other navigation buttons, and those are only enabled when there is more than one
        ' page.
        Panel_image_view.Controls.Clear()

        Label_image_page_no.Text = 1.ToString

        Button_image_next.Enabled = True
        Button_image_last.Enabled = True

        Button_image_first.Enabled = False
        Button_image_previas.Enabled = False

        If CheckBox_image_skin.Checked Then
            fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks_image1, Label_image_page_count)
        Else
            fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks_image2, Label_image_page_count)
        End If
    End Sub

    ''' <summary>mutual confirmation of the checkboxes regarding skinned image</summary>
    Private Sub CheckBox_image_skin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_image_skin.Click
        ' A Click on an already checked box unchecks it before this runs. Setting Checked back to
        ' True in the else branch keeps one of the two boxes checked at all times, so the pair
        ' behaves like radio buttons.
        If CheckBox_image_skin.Checked Then
            CheckBox_image_name.Checked = False
            Panel_image_view.Controls.Clear()
            ' With rows present the view restarts at page 1. A page count of 1 leaves next and
            ' last disabled, while a count of 3 enables them. With no rows every navigation button
            ' is disabled and both labels are blanked, so the CInt calls in the navigation
            ' handlers are never reached with an empty label.
            If datagrid_image1.Rows.Count > 0 Then
                Label_image_page_no.Text = 1.ToString
                If no_of_image_pages_skin = 1 Then
                    Button_image_next.Enabled = False
                    Button_image_last.Enabled = False
                Else
                    Button_image_next.Enabled = True
                    Button_image_last.Enabled = True
                End If
                Button_image_first.Enabled = False
                Button_image_previas.Enabled = False
                fill_image_skin(datagrid_image1, no_of_image_pages_skin, Label_image_page_no, Panel_image_view, checks_image1, Label_image_page_count)
            Else
                Button_image_next.Enabled = False
                Button_image_last.Enabled = False
                Button_image_first.Enabled = False
                Button_image_previas.Enabled = False
                Label_image_page_count.Text = ""
                Label_image_page_no.Text = ""
            End If
        Else
            CheckBox_image_skin.Checked = True
        End If
    End Sub

    ''' <summary>mutual confirmation of the checkboxes regarding name usage of the image</summary>
    Private Sub CheckBox_image_name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_image_name.Click
        ' Same logic as the skin checkbox, applied to datagrid_image2, no_of_image_pages_name and
        ' checks_image2.
        If CheckBox_image_name.Checked Then
            CheckBox_image_skin.Checked = False
            Panel_image_view.Controls.Clear()
            If datagrid_image2.Rows.Count > 0 Then
                Label_image_page_no.Text = 1.ToString
                If no_of_image_pages_name = 1 Then
                    Button_image_next.Enabled = False
                    Button_image_last.Enabled = False
                Else
                    Button_image_next.Enabled = True
                    Button_image_last.Enabled = True
                End If
                Button_image_first.Enabled = False
                Button_image_previas.Enabled = False
                fill_image_skin(datagrid_image2, no_of_image_pages_name, Label_image_page_no, Panel_image_view, checks_image2, Label_image_page_count)
            Else
                Button_image_next.Enabled = False
                Button_image_last.Enabled = False
                Button_image_first.Enabled = False
                Button_image_previas.Enabled = False
                Label_image_page_count.Text = ""
                Label_image_page_no.Text = ""
            End If
        Else
            CheckBox_image_name.Checked = True
        End If
    End Sub
    ''' <summary>
    ''' name	    :   image_result_sort
    ''' parameters  :   DataGridView datagrid1, DataGridView datagrid2
    ''' return typr :   nothing
    ''' function    :   checking how many porn image is there Then
    '''                 calculating the page no
    '''                 calling the skinned and unskinned result separately 
    ''' </summary>
    Public Sub image_result_sort(ByVal datagrid1 As System.Windows.Forms.DataGridView, ByVal datagrid2 As System.Windows.Forms.DataGridView)
        '###################################  skinned image 
        add_label(Panel_image_view, New Point(20, 10), GlobarVar.ImagFile.Count.ToString + " images were scanned and " + (GlobarVar.PornImagFile.Count + GlobarVar.PornImagFileName.Count).ToString + " were detected as porn images", Panel_image_view.Width - 45, 23)

        ' Number of 150-pixel columns that fit in the panel; a width of 620 gives 4 (620 / 150 =
        ' 4.13, floored). The panel must be at least 150 pixels wide, because this value is the
        ' divisor of the Mod operations below.
        Dim no_of_column As Integer = Math.Floor(Panel_image_view.Width / 150)

        Dim vert, vertcnt1 As Integer
        ' Top of the first thumbnail row, leaving room for the summary label placed at y = 10.
        vertcnt1 = 40
        ' Running index into datagrid1 and image_view1. Although it is Static, it is reset to 0
        ' before each loop, so earlier calls do not shift the indexes.
        Static c As Integer = 0

        ' Despite its name, this holds the y coordinate of the last row: 150 pixels per full row
        ' below the starting 40. With 10 images and 4 columns it is 2 * 150 + 40 = 340. When the
        ' count divides evenly, for example 8, the extra empty row is removed, giving 190.
        Dim no_of_pages As Integer = (Math.Floor(GlobarVar.PornImagFile.Count / no_of_column) * 150) + vertcnt1
        If ((GlobarVar.PornImagFile.Count) Mod no_of_column) = 0 Then
            no_of_pages = no_of_pages - 150
        End If

        c = 0
        ' Rows are drawn at y = 40, 190, 340 and so on. For four columns horz takes 20, 170, 320
        ' and 470, so Floor(horz / 150) is the column index. With zero images the end value is 40
        ' - 150 = -110 and no row is drawn.
        For vert = vertcnt1 To no_of_pages Step 150
            For horz As Integer = 20 To no_of_column * 150 Step 150
                ' On the last row, drawing stops at the column equal to the remainder. For 10
                ' images in 4 columns the remainder is 2, so only columns 0 and 1 are filled (4 +
                ' 4 + 2 = 10). The jump lands before Next, so vert still advances and ends one
                ' step past the last row drawn.
                If vert = no_of_pages Then
                    If GlobarVar.PornImagFile.Count Mod no_of_column > 0 Then
                        If Math.Floor(horz / 150) = GlobarVar.PornImagFile.Count Mod no_of_column Then
                            GoTo exit_loop1
                        End If
                    End If
                End If
                ' The bitmap array grows by one for each thumbnail, so image_view1(c) lines up
                ' with row c of datagrid1. Rows are read in grid order, with the file path taken
                ' from cell 3, the text from cell 0 and cell 2 passed alongside.
                ReDim Preserve image_view1(c)
                image_view1(c) = Bitmap.FromFile(datagrid1.Rows(c).Cells(3).Value.ToString)
                add_image(Panel_image_view, horz, vert, pic_width, pic_height, image_view1(c), datagrid1.Rows(c).Cells(0).Value.ToString, SystemColors.Control, datagrid1.Rows(c).Cells(2).Value, c, checks_image1, panels_image1)
                c = c + 1
            Next
exit_loop1:
        Next


        '############################### unskinned image

        If GlobarVar.PornImagFileName.Count > 0 Then
            ' The second heading sits 10 pixels below where the first loop left vert; in the
            ' 10-image example vert ends at 490, so the heading goes at 500.
            add_label(Panel_image_view, New Point(20, vert + 10), GlobarVar.ImagFile.Count.ToString + " images were scanned and " + GlobarVar.PornImagFileName.Count.ToString + " were detected as porn images by it's name", Panel_image_view.Width - 45, 23)
        End If

        c = 0
        ' Thumbnails flagged by name start 40 pixels below that and use the same row arithmetic,
        ' driven by PornImagFileName.Count.
        vertcnt1 = vert + 40
        no_of_pages = (Math.Floor(GlobarVar.PornImagFileName.Count / no_of_column) * 150) + vertcnt1
        If ((GlobarVar.PornImagFileName.Count) Mod no_of_column) = 0 Then
            no_of_pages = no_of_pages - 150
        End If

        For vert = vertcnt1 To no_of_pages Step 150
            For horz As Integer = 20 To no_of_column * 150 Step 150
                If vert = no_of_pages Then
                    If GlobarVar.PornImagFileName.Count Mod no_of_column > 0 Then
                        If Math.Floor(horz / 150) = GlobarVar.PornImagFileName.Count Mod no_of_column Then
                            GoTo exit_loop2
                        End If
                    End If
                End If
                ' Each tile is guarded, so a file that fails to load leaves its slot empty.
                ' Finally still advances c, which keeps the later grid rows aligned with their
                ' positions.
                Try
                    ReDim Preserve image_view2(c)
                    image_view2(c) = Bitmap.FromFile(datagrid2.Rows(c).Cells(3).Value.ToString)
                    add_image(Panel_image_view, horz, vert, pic_width, pic_height, image_view2(c), datagrid2.Rows(c).Cells(0).Value.ToString, SystemColors.Control, datagrid2.Rows(c).Cells(2).Value, c, checks_image2, panels_image2)
                Catch ex As Exception
                Finally
                    c = c + 1
                End Try
            Next
exit_loop2:
        Next
    End Sub

#End Region

#Region "sort"
    ''' <summary>shows the full version message when sorting the image result is asked for</summary>
    Private Sub sort_alph_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_alph_image.Click
        getMessage()
    End Sub
    Private Sub sort_data_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_data_image.Click
        getMessage()
    End Sub
    Private Sub sort_obsc_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_obsc_image.Click
        getMessage()
    End Sub
    Private Sub sort_path_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_path_image.Click
        getMessage()
    End Sub
    Private Sub sort_size_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_size_image.Click
        getMessage()
    End Sub
    Private Sub sort_type_image_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles sort_type_image.Click
        getMessage()
    End Sub
#End Region


    ''' <summary>shows the full version message when an action on the image result is asked for</summary>
    Private Sub Button_image_action_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_image_action.Click
        getMessage()
    End Sub

    ''' <summary>
    ''' Clicking empty panel space moves focus to the panel itself, as image_click and combo_check
    ''' also do before working on a tile.
    ''' </summary>
    Private Sub Panel_image_view_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel_image_view.Click
        Panel_image_view.Select()
    End Sub

#Region "properties"
    ''' <summary> If a image is clicked then the corresponding checkbox is marked as selected and vice versa</summary>      
    Public Sub image_click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Works only while the image or video tab is selected. The tile index is the sender's
        ' position among the panel's controls divided by 5, plus the tiles on earlier pages. A
        ' sender at index 12 on page 2, with no_of_pic_atline * no_of_pic_atcolumn = 12, gives 2 +
        ' 12 = 14. Clicking the image then flips that tile's checkbox.
        If SimpleTabControl1.SelectedItem Is p_image Then
            Dim k As Integer
            Dim checks() As CheckBox
            Dim panels() As Panel
            Dim flag As Boolean
            ' The checkbox array follows the skin/name checkbox, so the index refers to the set
            ' currently shown.
            If CheckBox_image_skin.Checked Then
                checks = checks_image1
                panels = panels_image1
            Else
                checks = checks_image2
                panels = panels_image2
            End If
            Panel_image_view.Select()
            k = Math.Floor(Panel_image_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_image_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))
            flag = Not checks(k).Checked
            checks(k).Checked = flag
        ElseIf SimpleTabControl1.SelectedItem Is p_video Then
            Dim k As Integer
            Dim checks() As CheckBox
            Dim panels() As Panel
            Dim flag As Boolean

            If CheckBox_video_skin.Checked Then
                checks = checks_video1
                panels = panels_video1
            Else
                checks = checks_video2
                panels = panels_video2
            End If
            Panel_video_view.Select()
            k = Math.Floor(Panel_video_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_video_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))
            flag = Not checks(k).Checked
            checks(k).Checked = flag
        End If
    End Sub

    ''' <summary>Changes color of the message bar whenever the specific image is checked or unchecked</summary>
    Public Sub combo_check(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Runs when a tile's checkbox changes and colours the tile's panel red when checked and
        ' transparent when not. It always reads checks_image1 and panels_image1 (checks_video1 and
        ' panels_video1 on the video tab). Its index is one less than the one image_click computes
        ' for the same position: a sender at index 14 on page 1 gives 2 - 1 = 1.
        If SimpleTabControl1.SelectedItem Is p_image Then
            Dim checks() As CheckBox
            Dim panels() As Panel
            Dim k As Integer
            checks = checks_image1
            panels = panels_image1

            Panel_image_view.Select()
            k = Math.Floor(Panel_image_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_image_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))
            k = k - 1
            If checks(k).Checked Then
                panels(k).BackColor = Color.Red
            Else
                panels(k).BackColor = Color.Transparent
            End If

        ElseIf SimpleTabControl1.SelectedItem Is p_video Then
            Dim checks() As CheckBox
            Dim panels() As Panel
            Dim k As Integer
            checks = checks_video1
            panels = panels_video1

            Panel_video_view.Select()
            k = Math.Floor(Panel_video_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_video_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))
            k = k - 1
            If checks(k).Checked Then
                panels(k).BackColor = Color.Red
            Else
                panels(k).BackColor = Color.Transparent
            End If

        End If
    End Sub

    ''' <summary>When an image is double cliked, a new form is openeded with that selected image</summary>
    Public Sub image_doubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Resolves the row the same way as image_click. The Image dialog gets the path from cell
        ' 3, a title that joins that path with cell 6, and the properties built from the row.
        ' ShowDialog blocks until the dialog is closed.
        If SimpleTabControl1.SelectedItem Is p_image Then
            Dim datagrid As DataGridView
            If CheckBox_image_skin.Checked Then
                datagrid = datagrid_image1
            Else
                datagrid = datagrid_image2
            End If
            Dim k As Integer
            k = Math.Floor(Panel_image_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_image_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))

            Dim image_form As Image
            image_form = New Image(datagrid.Rows(k).Cells(3).Value.ToString, datagrid.Rows(k).Cells(3).Value.ToString + " "" " + datagrid.Rows(k).Cells(6).Value.ToString, properties(datagrid.Rows(k)), False)
            image_form.ShowDialog()

        ElseIf SimpleTabControl1.SelectedItem Is p_video Then
            Dim datagrid As DataGridView
            If CheckBox_video_skin.Checked Then
                datagrid = datagrid_video1
            Else
                datagrid = datagrid_video2
            End If
            Dim k As Integer
            k = Math.Floor(Panel_video_view.Controls.IndexOf(sender) / 5)
            k = k + ((CInt(Label_video_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn))
            ' An error while opening the video is shown in a message, and no player opens.
            Try
                Dim player_video As Player
                ' Cell 3 is passed as the raw cell value here, not converted to a string as in the
                ' image branch.
                player_video = New Player(datagrid.Rows(k).Cells(3).Value, False)
                player_video.ShowDialog()
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Can not open the file...")
            End Try
        End If
    End Sub
    ''' <summary>displays the demo version restriction </summary>
    Sub image_doubleClick_demo(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same signature as image_doubleClick, but it only shows the full-version dialog.
        getMessage()
    End Sub
    ''' <summary>
    ''' Shared by every sort, action and demo handler in this file. Each call builds a new
    ''' FullVersion dialog with argument 2 and waits modally until it closes.
    ''' </summary>
    Public Sub getMessage()
        Dim f As New FullVersion(2)
        f.ShowDialog()
    End Sub
#End Region

End Class
