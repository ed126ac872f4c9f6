' Drives the image and video result pages of the Result_view form. Each page shows a block of
' checkbox-and-panel slots drawn from one of two grids, and the skin checkbox decides which grid
' and arrays a handler uses. Most menu handlers turn the page number in their label into a slot
' range and then act on the checked slots in it. For those handlers, slot k and grid row k are
' read as the same file. Image actions add or remove paths in GlobarVar.ImageSafelist and then
' rebuild the page through fill_image_skin. Video actions page through results, open a checked
' video in Player, or copy checked videos to a chosen folder, while video_result_sort lays out the
' thumbnails.
Imports System.IO

Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a multi-line text summary of one result row. The type comes from cell 1, the size
    ''' from cell 5 and the modified time from cell 4, while the created and accessed times are read
    ''' from the file at the path in cell 3 when this runs. The name and path lines carry fixed text
    ''' rather than row values.
    ''' </summary>
    Public Function properties(ByVal row As DataGridViewRow) As String
        Dim filename As String = row.Cells(0).Value.ToString
        filename = filename.Substring(0, filename.LastIndexOf("."))
        Dim possition As String = row.Cells(3).Value.ToString
        possition = possition.Substring(0, possition.LastIndexOf("\"))
        Try

            If row.Cells(6).Value.ToString <> "" Then
                Dim quote() As Char = {""""}
                Dim t() As String = row.Cells(6).Value.ToString.Split(quote)
                For k As Integer = 0 To t.Length - 2
                    possition = possition & " And " & t(k)
                Next

            End If
        Catch ex As Exception

        End Try

        ' Drops the first character and upper-cases the rest, so a value such as ".avi" becomes
        ' "AVI".
        Dim type As String = row.Cells(1).Value.ToString.Substring(1).ToUpper
        Dim path As String = row.Cells(3).Value.ToString
        Dim obs As Single = CType(row.Cells(2).Value, Single)
        Dim obscenity As String
        ' A score of exactly 0 marks a row picked by its file name, and a positive score is shown
        ' as the number itself.
        Select Case obs
            Case 0
                obscenity = "Selected as porn by file name."
            Case Is > 0
                obscenity = obs.ToString
        End Select
        Return " File Name         Shown in Full version" + Environment.NewLine + _
        " Path                 " + "Shown in Full version" + Environment.NewLine + Environment.NewLine + _
        " Type                " + type + Environment.NewLine + _
        " Size                 " + row.Cells(5).Value.ToString + " Byte" + Environment.NewLine + _
        Environment.NewLine + _
        " Created           " + File.GetCreationTime(path).ToString + Environment.NewLine + _
        " Modefied         " + row.Cells(4).Value + Environment.NewLine + _
        " Accessed         " + File.GetLastAccessTime(path).ToString + Environment.NewLine + Environment.NewLine + _
        " Obscenity       " + obscenity


    End Function

#Region "view images"
    ''' <summary>
    ''' Checks every slot on the current page and paints its panel red. With 4 pictures per line and
    ''' 3 per column, page 2 gives from = 12 and too = 24, so slots 12 to 23 are touched. too is
    ''' then clamped to the array length so a partly filled last page stays in bounds.
    ''' </summary>
    Private Sub menu_image_select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_select.Click
        If Label_image_page_no.Text = Nothing Then Exit Sub
        Dim checks() As CheckBox
        Dim from As Integer = CType(Label_image_page_no.Text, Integer)
        from = (from - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim too As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + from
        Dim panels() As Panel
        ' The skin checkbox picks the first set of arrays; otherwise the second set is used.
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            panels = panels_image1
        Else
            checks = checks_image2
            panels = panels_image2
        End If

        If too > checks.Length Then too = checks.Length
        For k As Integer = from To too - 1
            If checks(k) IsNot Nothing Then
                checks(k).Checked = True
            End If
            If panels(k) IsNot Nothing Then
                panels(k).BackColor = Color.Red
            End If

        Next

    End Sub

    ''' <summary>
    ''' Reverses the select handler over the same slot range, unchecking each slot and setting its
    ''' panel back to transparent, but only for slots whose checkbox exists.
    ''' </summary>
    Private Sub menu_image_selectnon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_selectnon.Click
        If Label_image_page_no.Text = Nothing Then Exit Sub
        Dim checks() As CheckBox
        Dim from As Integer = CType(Label_image_page_no.Text, Integer)
        from = (from - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim too As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + from
        Dim panels() As Panel
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            panels = panels_image1
        Else
            checks = checks_image2
            panels = panels_image2
        End If

        If too > checks.Length Then too = checks.Length
        For k As Integer = from To too - 1
            If checks(k) IsNot Nothing Then
                checks(k).Checked = False
                panels(k).BackColor = Color.Transparent
            End If

        Next

    End Sub

    ''' <summary>
    ''' Adds the path in cell 3 of each checked row on the current page to GlobarVar.ImageSafelist.
    ''' It also renames cell 0 to "Safe List*", which is the marker the remove handler later tests
    ''' for.
    ''' </summary>
    Private Sub menu_image_safe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_safe.Click
        If Label_image_page_no.Text = Nothing Then Exit Sub
        Dim checks() As CheckBox
        Dim grid As DataGridView
        Dim from As Integer = CType(Label_image_page_no.Text, Integer)
        from = (from - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim too As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + from

        Dim no_of_page As Integer
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            grid = datagrid_image1
            no_of_page = no_of_image_pages_skin
        Else
            checks = checks_image2
            grid = datagrid_image2
            no_of_page = no_of_image_pages_name
        End If

        If too > checks.Length Then too = checks.Length
        ' exsist_checks takes an inclusive end, hence too - 1.
        If Not exsist_checks(checks, from, too - 1) Then
            MessageBox.Show("Select an image to add to the safe list..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Nothing changes unless the user confirms.
        If MessageBox.Show("Are you sure you want to add the selected files to the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


            Dim path As String
            For k As Integer = from To too - 1
                If checks(k) IsNot Nothing AndAlso checks(k).Checked Then
                    ' An error on one row is swallowed, so the remaining checked rows are still
                    ' processed.
                    Try
                        path = grid.Rows(k).Cells(3).Value.ToString
                        GlobarVar.ImageSafelist.Add(path)
                        grid.Rows(k).Cells(0).Value = "Safe List*"
                    Catch ex As Exception

                    End Try
                End If
            Next
            ' The panel is emptied and fill_image_skin is called with the same grid, page count
            ' and page label, so the user stays on the page they were on.
            Panel_image_view.Controls.Clear()
            fill_image_skin(grid, no_of_page, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)

        End If
    End Sub

    ''' <summary>
    ''' Undoes the safe-list step for checked rows whose cell 0 still reads "Safe List*". The path
    ''' is removed from GlobarVar.ImageSafelist, and cell 0 gets back the file name after the last
    ''' backslash, so "C:\clips\a.jpg" becomes "a.jpg". Checked rows without the marker are left as
    ''' they are.
    ''' </summary>
    Private Sub menu_image_removesafe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_image_removesafe.Click
        If Label_image_page_no.Text = Nothing Then Exit Sub




        Dim checks() As CheckBox
        Dim grid As DataGridView
        Dim from As Integer = CType(Label_image_page_no.Text, Integer)
        from = (from - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim too As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + from

        Dim no_of_page As Integer
        If CheckBox_image_skin.Checked Then
            checks = checks_image1
            grid = datagrid_image1
            no_of_page = no_of_image_pages_skin
        Else
            checks = checks_image2
            grid = datagrid_image2
            no_of_page = no_of_image_pages_name
        End If

        If too > checks.Length Then too = checks.Length

        If Not exsist_checks(checks, from, too - 1) Then
            MessageBox.Show("Select an image to remove from the safe list..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            Exit Sub
        End If

        If MessageBox.Show("Are you sure you want to remove the selected files from the safe list?", "Message", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


            Dim path As String
            For k As Integer = from To too - 1
                ' AndAlso binds looser than And, so the null test guards both the Checked read and
                ' the cell comparison.
                If checks(k) IsNot Nothing AndAlso checks(k).Checked And grid.Rows(k).Cells(0).Value = "Safe List*" Then
                    Try
                        path = grid.Rows(k).Cells(3).Value.ToString
                        GlobarVar.ImageSafelist.Remove(path)
                        path = path.Substring(path.LastIndexOf("\") + 1)

                        grid.Rows(k).Cells(0).Value = path
                    Catch ex As Exception

                    End Try
                End If
            Next

            Panel_image_view.Controls.Clear()
            fill_image_skin(grid, no_of_page, Label_image_page_no, Panel_image_view, checks, Label_image_page_count)

        End If
    End Sub

    ''' <summary>
    ''' Returns True as soon as a non-null, checked box is found between from and too, with both
    ''' ends included. When from is greater than too the loop does not run and the result is False.
    ''' </summary>
    Public Function exsist_checks(ByVal checks() As CheckBox, ByVal from As Integer, ByVal too As Integer) As Boolean
        exsist_checks = False
        For k As Integer = from To too
            If checks(k) IsNot Nothing AndAlso checks(k).Checked Then
                exsist_checks = True
                Exit Function
            End If
        Next
    End Function
#End Region

#Region "view vidoes"
    ''' <summary>
    ''' Moves one page forward. The page label is updated before fill_video_skin runs because the
    ''' label itself is passed in. Next and Last are disabled once the new page equals the page
    ''' count of whichever grid is showing.
    ''' </summary>
    Private Sub Button_video_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_next.Click
        Panel_video_view.Controls.Clear()
        Dim x As Integer = CType(Label_video_page_no.Text, Integer) + 1
        Label_video_page_no.Text = x.ToString
        Button_video_previas.Enabled = True
        Button_video_first.Enabled = True
        If CheckBox_video_skin.Checked Then
            fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, checks_video1, Label_video_page_count)
            If x = no_of_video_pages_skin Then
                Button_video_next.Enabled = False
                Button_video_last.Enabled = False
            End If
        Else
            fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, checks_video2, Label_video_page_count)
            If x = no_of_video_pages_name Then
                Button_video_last.Enabled = False
                Button_video_next.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Jumps to the page count of the active grid and disables the forward buttons, since no page
    ''' lies beyond it.
    ''' </summary>
    Private Sub Button_video_last_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_last.Click
        Panel_video_view.Controls.Clear()
        Button_video_previas.Enabled = True
        Button_video_first.Enabled = True
        Button_video_next.Enabled = False
        Button_video_last.Enabled = False

        If CheckBox_video_skin.Checked Then
            Dim x As Integer = no_of_video_pages_skin
            Label_video_page_no.Text = x.ToString
            fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, checks_video1, Label_video_page_count)

        Else
            Dim x As Integer = no_of_video_pages_name
            Label_video_page_no.Text = x.ToString
            fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, checks_video2, Label_video_page_count)

        End If
    End Sub

    ''' <summary>
    ''' Moves one page back, and reaching page 1 disables First and Previous. Next and Last are
    ''' re-enabled because a page now lies ahead.
    ''' </summary>
    Private Sub Button_video_previas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_previas.Click
        Panel_video_view.Controls.Clear()
        Dim x As Integer = CType(Label_video_page_no.Text, Integer) - 1
        Label_video_page_no.Text = x.ToString
        Button_video_next.Enabled = True
        Button_video_last.Enabled = True
        If x = 1 Then
            Button_video_first.Enabled = False
            Button_video_previas.Enabled = False
        End If
        If CheckBox_video_skin.Checked Then
            fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, checks_video1, Label_video_page_count)

        Else
            fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, checks_video2, Label_video_page_count)

        End If

    End Sub

    ''' <summary>
    ''' Resets to page 1, enabling Next and Last and disabling First and Previous before the page is
    ''' refilled.
    ''' </summary>
    Private Sub Button_video_first_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_first.Click
        Panel_video_view.Controls.Clear()
        Label_video_page_no.Text = 1.ToString
        Button_video_next.Enabled = True
        Button_video_last.Enabled = True
        Button_video_first.Enabled = False
        Button_video_previas.Enabled = False
        If CheckBox_video_skin.Checked Then
            fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, checks_video1, Label_video_page_count)

        Else
            fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, checks_video2, Label_video_page_count)

        End If

    End Sub

    ''' <summary>
    ''' The skin and name checkboxes work as a pair in which one stays checked: checking one clears
    ''' the other, and clicking the checked one again re-checks it. Switching shows page 1 of the
    ''' first grid, with Next and Last enabled only when it has more than one page.
    ''' </summary>
    Private Sub CheckBox_video_skin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_skin.Click
        If CheckBox_video_skin.Checked Then

            CheckBox_video_name.Checked = False
            Panel_video_view.Controls.Clear()
            If datagrid_video1.Rows.Count > 0 Then
                Label_video_page_no.Text = 1.ToString
                If no_of_video_pages_skin = 1 Then
                    Button_video_next.Enabled = False
                    Button_video_last.Enabled = False
                Else
                    Button_video_next.Enabled = True
                    Button_video_last.Enabled = True

                End If
                Button_video_first.Enabled = False
                Button_video_previas.Enabled = False


                fill_video_skin(datagrid_video1, no_of_video_pages_skin, Label_video_page_no, Panel_video_view, checks_video1, Label_video_page_count)

            Else
                ' An empty grid blanks both page labels. The menu handlers compare the page label
                ' with Nothing, which in Visual Basic matches an empty string, so they do nothing
                ' while it is blank.
                Button_video_next.Enabled = False
                Button_video_last.Enabled = False
                Button_video_first.Enabled = False
                Button_video_previas.Enabled = False
                Label_video_page_count.Text = ""
                Label_video_page_no.Text = ""
            End If
        Else
            CheckBox_video_skin.Checked = True


        End If
    End Sub

    ''' <summary>
    ''' Mirror of the skin handler for the second grid and its page count.
    ''' </summary>
    Private Sub CheckBox_video_name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_name.Click
        If CheckBox_video_name.Checked Then
            CheckBox_video_skin.Checked = False
            Panel_video_view.Controls.Clear()
            If datagrid_video2.Rows.Count > 0 Then
                Label_video_page_no.Text = 1.ToString
                If no_of_video_pages_name = 1 Then
                    Button_video_next.Enabled = False
                    Button_video_last.Enabled = False
                Else
                    Button_video_next.Enabled = True
                    Button_video_last.Enabled = True

                End If
                Button_video_first.Enabled = False
                Button_video_previas.Enabled = False


                fill_video_skin(datagrid_video2, no_of_video_pages_name, Label_video_page_no, Panel_video_view, checks_video2, Label_video_page_count)
            Else
                Button_video_next.Enabled = False
                Button_video_last.Enabled = False
                Button_video_first.Enabled = False
                Button_video_previas.Enabled = False
                Label_video_page_count.Text = ""
                Label_video_page_no.Text = ""
            End If
        Else
            CheckBox_video_name.Checked = True

        End If
    End Sub
    ''' <summary>
    ''' Lays out thumbnails in Panel_video_view in two groups. Rows of datagrid1 come first, counted
    ''' by GlobarVar.PornVideoFile, and rows of datagrid2 follow under a second heading, counted by
    ''' GlobarVar.PornVideoFileName. Thumbnails sit on a 150-pixel grid. The index i walks the grid
    ''' rows and is passed to add_image with the matching checks and panels arrays. The number of
    ''' thumbnails comes from the GlobarVar counts, so each grid needs at least that many rows.
    ''' </summary>
    Public Sub video_result_sort(ByVal datagrid1 As DataGridView, ByVal datagrid2 As DataGridView)

        Me.add_label(Panel_video_view, New Point(20, 10), GlobarVar.VideoFile.Count.ToString & " videos were scaned and " & (GlobarVar.PornVideoFile.Count + GlobarVar.PornVideoFileName.Count).ToString & " were detected as porn videos", Panel_video_view.Width - 45, 23)

        ' This local shadows the class-level no_of_pic_atline that the menu handlers use, and it
        ' is computed from the panel width. A 640-pixel panel with pic_width 130 gives Floor(640 /
        ' 150) = 4 per line.
        Dim no_of_pic_atline As Integer = Math.Floor(Panel_video_view.Width / (pic_width + 20))
        Dim x As Integer = 40

        Static i As Integer = 0

        Dim oDexter As New DexterLib.MediaDet

        Dim no As Integer
        ' no is the top of the last row: the first row starts at 40 and each further row adds 150.
        ' For 7 videos at 3 per line, Floor(7 / 3) = 2 gives 340, so rows sit at 40, 190 and 340.
        ' For 6 videos that would leave an empty extra row, so 150 is taken off and rows sit at 40
        ' and 190. With no videos, no drops below 40 and the loop does not run.
        no = Math.Floor(GlobarVar.PornVideoFile.Count / no_of_pic_atline) * 150 + x
        If GlobarVar.PornVideoFile.Count Mod no_of_pic_atline = 0 Then no = no - 150
        i = 0
        Dim line As Integer
        For line = x To no Step 150
            ' Columns start at 20 and step 150 up to perLine * 150, which gives exactly perLine
            ' positions; with 3 per line they are 20, 170 and 320.
            For column As Integer = 20 To no_of_pic_atline * 150 Step 150
                ' On a partly filled last row, Floor(column / 150) is the number of images already
                ' placed on that row. With 7 videos at 3 per line, the row stops after its first
                ' image, at column 170.
                If line = no AndAlso GlobarVar.PornVideoFile.Count Mod no_of_pic_atline > 0 Then
                    If Math.Floor(column / 150) = (GlobarVar.PornVideoFile.Count Mod no_of_pic_atline) Then
                        Exit For
                    End If
                End If
                Dim image As System.Drawing.Image = Nothing
                ' A frame that cannot be grabbed leaves image as Nothing, and the slot is still
                ' added, so i stays in step with the grid rows.
                Try
                    image = JockerSoft.Media.FrameGrabber.GetFrameFromVideo(datagrid1.Rows(i).Cells(3).Value.ToString, 0.01)
                Catch ex As Exception

                End Try


                add_image(Panel_video_view, column, line, pic_width, pic_height, CType(image, Bitmap), datagrid1.Rows(i).Cells(0).Value.ToString, Color.Black, CType(datagrid1.Rows(i).Cells(2).Value, Single), i, checks_video1, panels_video1)
                i = i + 1

            Next

        Next


        ' After the loops, line is one step past the last row drawn (490 when the last row was at
        ' 340), or 40 when the first group was empty, so the heading lands below the first group.
        If GlobarVar.PornVideoFileName.Count > 0 Then
            add_label(Panel_video_view, New Point(20, line + 10), GlobarVar.VideoFile.Count.ToString & " videos were scaned and " & GlobarVar.PornVideoFileName.Count.ToString & " were detected as porn videos by it's name", Panel_video_view.Width - 45, 23)
        End If

        ' i restarts at 0 because the second group indexes datagrid2 and the second checks and
        ' panels arrays from their start.
        i = 0

        ' The second group uses the same row arithmetic, starting 40 pixels below where the first
        ' group ended.
        x = line + 40
        no = Math.Floor(GlobarVar.PornVideoFileName.Count / no_of_pic_atline) * 150 + x
        If GlobarVar.PornVideoFileName.Count Mod no_of_pic_atline = 0 Then no = no - 150
        For line = x To no Step 150
            For column As Integer = 20 To no_of_pic_atline * 150 Step 150
                If line = no AndAlso GlobarVar.PornVideoFileName.Count Mod no_of_pic_atline > 0 Then
                    If Math.Floor(column / 150) = (GlobarVar.PornVideoFileName.Count Mod no_of_pic_atline) Then
                        Exit For
                    End If
                End If
                Dim image As System.Drawing.Image = Nothing
                Try
                    image = JockerSoft.Media.FrameGrabber.GetFrameFromVideo(datagrid2.Rows(i).Cells(3).Value.ToString, 0.01)

                Catch ex As Exception

                End Try


                add_image(Panel_video_view, column, line, pic_width, pic_height, CType(image, Bitmap), datagrid2.Rows(i).Cells(0).Value.ToString, Color.Black, CType(datagrid2.Rows(i).Cells(2).Value, Single), i, checks_video2, panels_video2)
                i = i + 1

            Next

        Next

    End Sub

    ''' <summary>
    ''' Each sort menu item and the action button only call getMessage.
    ''' </summary>
    Private Sub sort_alph_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_alph_video.Click
        getMessage()

    End Sub

    Private Sub sort_date_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_date_video.Click
        getMessage()

    End Sub

    Private Sub sort_obsc_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_obsc_video.Click
        getMessage()

    End Sub

    Private Sub sort_path_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_path_video.Click
        getMessage()

    End Sub

    Private Sub sort_size_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_size_video.Click
        getMessage()

    End Sub

    Private Sub sort_type_video_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sort_type_video.Click
        getMessage()

    End Sub

    Private Sub Button_video_action_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_action.Click
        getMessage()

    End Sub

    ''' <summary>
    ''' Clicking the empty panel gives it focus.
    ''' </summary>
    Private Sub Panel_video_view_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel_video_view.Click
        Panel_video_view.Select()
    End Sub

    Private Sub Panel_video_view_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_video_view.MouseClick

        If e.Button = Windows.Forms.MouseButtons.Right Then

        End If
    End Sub

    ''' <summary>
    ''' Opens only the first checked video found from the start of the current page onward, showing
    ''' it in Player as a modal dialog; other checked videos are ignored.
    ''' </summary>
    Private Sub menu_video_open_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_open.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim checks() As CheckBox
        Dim grid As DataGridView
        Dim from As Integer = 0
        Dim too As Integer = CType(Label_video_page_no.Text, Integer)
        ' Any failure while picking or opening the video is shown in a message.
        Try

            If CheckBox_video_skin.Checked Then
                checks = checks_video1
                grid = datagrid_video1
            Else
                checks = checks_video2
                grid = datagrid_video2
            End If
            ' Too becomes the index of the first slot on the current page, and the search then
            ' runs on to the end of the array. If nothing is checked from there on, the user is
            ' asked to select a video.
            too = (too - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
            If exsist_checks(checks, too, checks.Length - 1) = False Then
                MessageBox.Show("Select an video to Open..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' exsist_checks has already confirmed a checked slot in this range, so this loop stops
            ' on one and too ends up as its index.
            For k As Integer = too To checks.Length - 1
                If checks(k) IsNot Nothing AndAlso checks(k).Checked Then
                    too = k
                    Exit For
                End If
            Next

            Dim frm As New Player(grid.Rows(too).Cells(3).Value.ToString, False)
            frm.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    ''' <summary>
    ''' Copies each checked video on the current page into a folder the user picks, naming the copy
    ''' after cell 0 of its row. total counts checked rows and copied counts finished copies. A
    ''' declined replace or a failed copy therefore turns the final message into a partial count,
    ''' such as 2 out of 3.
    ''' </summary>
    Private Sub menu_video_copy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles menu_video_copy.Click
        If Label_video_page_no.Text = Nothing Then Exit Sub
        Dim checks() As CheckBox
        Dim grid As DataGridView
        Dim from As Integer = CType(Label_video_page_no.Text, Integer)
        from = (from - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
        Dim too As Integer = (no_of_pic_atline * no_of_pic_atcolumn) + from


        If CheckBox_video_skin.Checked Then
            checks = checks_video1
            grid = datagrid_video1
        Else
            checks = checks_video2
            grid = datagrid_video2
        End If

        If too > checks.Length Then too = checks.Length
        If Not exsist_checks(checks, from, too - 1) Then
            MessageBox.Show("Select an video to Copy to..!", "Message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        FolderBrowserDialog1.Description = "Please select the Destination"
        Dim copied As Integer = 0
        Dim total As Integer = 0
        If (FolderBrowserDialog1.ShowDialog() = DialogResult.OK) Then
            ' Panel_del_video and its label show a Copying notice while the loop runs and are
            ' hidden again afterwards.
            Panel_del_video.Visible = True
            Label_del_video.Text = "Copying..."
            Dim part As String
            For k As Integer = from To too - 1
                If checks(k) IsNot Nothing AndAlso checks(k).Checked Then
                    total = total + 1
                    Try
                        Dim from_path As String = grid.Rows(k).Cells(3).Value.ToString
                        Dim to_path As String = FolderBrowserDialog1.SelectedPath & "\" & grid.Rows(k).Cells(0).Value.ToString
                        part = grid.Rows(k).Cells(0).Value.ToString
                        ' When the target exists the user is asked first. On Yes its attributes
                        ' are cleared so a read-only file does not block the overwrite, and a
                        ' failure there is ignored before File.Copy is tried anyway.
                        If File.Exists(to_path) Then
                            If MessageBox.Show("This folder already contains a file named '" & part & "'." & Environment.NewLine & _
                     "Would you like to replace the existing file with the new one?", "Confirm File Replace", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                                Try
                                    File.SetAttributes(to_path, CType(0, FileAttributes))
                                Catch ex As Exception

                                End Try

                                File.Copy(from_path, to_path, True)
                                copied = copied + 1
                            End If
                        Else
                            File.Copy(from_path, to_path)
                            copied = copied + 1
                        End If
                    Catch ex As Exception
                        ' Each file's error is shown on its own, and the loop goes on with the
                        ' next checked row.
                        MsgBox(ex.Message)
                    End Try

                End If

            Next
            Panel_del_video.Visible = False
            If total = copied Then
                MessageBox.Show("Process completed Successfully.", "Message", MessageBoxButtons.OK, MessageBoxIcon.None)
            Else
                MessageBox.Show(copied.ToString & " file is copied from " & total.ToString & " files", "message", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        End If
    End Sub
#End Region

End Class
