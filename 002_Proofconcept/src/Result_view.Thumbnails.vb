' Lays out paged thumbnail grids of flagged images and videos on a results form. Each tile is
' built from a DataGridView row, where column 0 gives the tile's name, column 2 the rating value
' and column 3 a file path. load_thumbnails draws the first page of image results, and
' fill_image_skin and fill_video_skin redraw whichever page the page-number label names and set
' the navigation buttons to match. add_image and add_image_demo build each tile as five controls
' added in a fixed order, and image_rightClick relies on that count of five to map a clicked tile
' back to its row index. load_thumbnails, add_image, add_image_demo and add_label re-run
' themselves through Invoke when called off the UI thread.
Imports System.Data.Odbc
Imports Skin.Imaging
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class Result_view
    Inherits System.Windows.Forms.Form
#Region "Document Form Controls"
    'the following functoin is modified to with treading 
    Public Sub load_thumbnails()
        ' The button's InvokeRequired tells whether this call is off the UI thread; if so the
        ' whole method is re-run on the form's thread and this call does nothing more.
        If Button_image_previas.InvokeRequired = True Then
            Dim d As New delegate_load_thumbnails(AddressOf load_thumbnails)
            Me.Invoke(d, New Object() {})
        Else
            ' Tiles are spaced 145 pixels apart horizontally, so a 600-pixel-wide panel gives
            ' Math.Floor(600 / 145) = 4 tiles per line; the row count comes from the image panel's
            ' usable height divided by the row pitch.
            no_of_pic_atline = Math.Floor(Panel_video_view.Width / 145)
            no_of_pic_atcolumn = Math.Floor((Panel_image_view.Height - first_vertical_location + 20) / vertical_space)
            ' Being Static, this counter keeps its value between calls and is the index into
            ' image_view1, the check and frame arrays and the grid rows; it is not reset anywhere
            ' in this method.
            Static flag_p0 As Integer = 0
            Dim pi As New PornOpject.PornImage
            ' Page count is rows divided by tiles per page, rounded up: 30 rows at 4 per line and
            ' 3 lines is Math.Ceiling(30 / 12) = 3 pages. Both grids are counted, but only
            ' datagrid_image1 is drawn below.
            no_of_image_pages_skin = Math.Ceiling(datagrid_image1.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))
            no_of_image_pages_name = Math.Ceiling(datagrid_image2.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))
            ' The view always opens on page 1, so there is no earlier page to go to.
            Button_image_previas.Enabled = False
            Button_image_first.Enabled = False
            If datagrid_image1.Rows.Count > 0 Then
                Label_image_page_count.Text = "Page 1 of " & no_of_image_pages_skin.ToString
                Label_image_page_no.Text = "1"

                Dim j As Integer
                Dim k As Integer
                Dim i2 As Integer
                ' j is how many tiles to draw and k is the top coordinate of the last row to draw;
                ' for a multi-page result that is the last row of a full page.
                j = no_of_pic_atcolumn * no_of_pic_atline
                If no_of_image_pages_skin > 1 Then
                    k = no_of_pic_atcolumn * vertical_space + first_vertical_location - vertical_space
                Else
                    Button_image_last.Enabled = False
                    Button_image_next.Enabled = False
                    j = datagrid_image1.Rows.Count
                    ' On a single page the last row depends on the row count: with 10 rows at 4
                    ' per line, Floor(2.5) = 2 gives three rows whose last holds 2 tiles. With 8
                    ' rows the exact multiple would add an empty row, so one row pitch is taken
                    ' back.
                    k = Math.Floor(datagrid_image1.Rows.Count / no_of_pic_atline) * vertical_space + first_vertical_location
                    If datagrid_image1.Rows.Count Mod no_of_pic_atline = 0 Then
                        k -= vertical_space
                    End If
                End If
                ' Rows are ordered by the column 2 value, highest first, before the loop reads
                ' them by position, so the strongest matches fill the first tiles.
                datagrid_image1.Sort(datagrid_image1.Columns(2), System.ComponentModel.ListSortDirection.Descending)
                For i = first_vertical_location To k Step vertical_space

                    For i2 = horsuntal_space To no_of_pic_atline * 145 Step 145

                        ' Only the last row can be partial: when j Mod tiles-per-line is, say, 2,
                        ' the column loop stops once the column index Math.Floor(i2 / 145) reaches
                        ' 2, which lines up when horsuntal_space is under 145.
                        If i = k Then
                            If j Mod no_of_pic_atline > 0 Then
                                If Math.Floor(i2 / 145) = j Mod no_of_pic_atline Then
                                    Exit For
                                End If
                            End If
                        End If
                        Try
                            ' The bitmap array grows by one slot per tile so its index always
                            ' matches the row index.
                            ReDim Preserve image_view1(flag_p0)
                            Try
                                ' If the image cannot be loaded from the path in column 3, the
                                ' built-in default picture stands in so the tile still appears.
                                image_view1(flag_p0) = image(datagrid_image1.Rows(flag_p0).Cells(3).Value.ToString)
                            Catch ex As Exception
                                image_view1(flag_p0) = My.Resources.default1
                            End Try
                            add_image(Panel_image_view, i2, i, pic_width, pic_height, image_view1(flag_p0), datagrid_image1.Rows(flag_p0).Cells(0).Value.ToString, SystemColors.Control, datagrid_image1.Rows(flag_p0).Cells(2).Value, flag_p0, checks_image1, panels_image1)
                        Catch ex As Exception
                        End Try
                        ' The counter advances even when the tile failed, so the next tile still
                        ' reads the next row.
                        flag_p0 += 1
                    Next
                Next
            Else
                Button_image_last.Enabled = False
                Button_image_next.Enabled = False
            End If
        End If

    End Sub
    Public Sub fill_image_skin(ByVal datagrid As DataGridView, ByRef no_of_pages As Integer, ByVal page_no_label As Label, ByVal panel As Panel, ByRef checks() As CheckBox, ByVal page_count As Label)
        ' If any slot holds a bitmap, every bitmap held in image_view1 is disposed before the page
        ' is reloaded; slots left empty are skipped.
        For i = 0 To image_view1.Length - 1
            If image_view1(i) Is Nothing Then
            Else
                image_view1(i).Dispose()
                For k = 0 To image_view1.Length - 1
                    If image_view1(k) Is Nothing Then
                    Else
                        image_view1(k).Dispose()
                    End If

                Next
            End If
        Next
        ' The summary label goes in first, ahead of the tiles, so each tile's controls sit one
        ' place later in the panel's control list.
        add_label(Panel_image_view, New Point(20, 10), GlobarVar.ImagFile.Count.ToString & " images were scanned and " & GlobarVar.PornImagFile.Count.ToString & " were detected as porn images", Panel_image_view.Width - 45, 23)
        no_of_pages = Math.Ceiling(datagrid.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))
        ' With one page or none, all four navigation buttons are turned off; with none there is
        ' nothing to draw after the summary.
        If no_of_pages < 2 Then
            Button_image_first.Enabled = False
            Button_image_last.Enabled = False
            Button_image_next.Enabled = False
            Button_image_previas.Enabled = False
            If no_of_pages = 0 Then
                Exit Sub
            End If
        End If
        Dim page_no As Integer
        ' The requested page comes from the label text and is clamped to the last page, and never
        ' below 1. Asking for page 5 of 3 draws page 3.
        page_no = CInt(page_no_label.Text)
        If page_no > no_of_pages Then
            page_no = no_of_pages
            If page_no = 0 Then
                page_no = 1
            End If
        End If
        If page_no = no_of_pages Then
            Button_image_last.Enabled = False
            Button_image_next.Enabled = False
        End If
        page_no_label.Text = page_no.ToString
        page_count.Text = "Page " & page_no_label.Text & " of " & no_of_pages.ToString
        Dim h As Integer
        Dim v As Integer
        Dim j As Integer
        ' h starts as the number of tiles up to and including this page, to test whether the page
        ' is full.
        h = no_of_pic_atcolumn * no_of_pic_atline * page_no
        Static flag_image_final_porn As Integer = (page_no - 1) * (no_of_pic_atcolumn * no_of_pic_atline)
        ' Reassigned on every call, so the Static initializer above only affects the first call;
        ' the counter starts at the first row of the requested page.
        flag_image_final_porn = (page_no - 1) * (no_of_pic_atcolumn * no_of_pic_atline)
        If h < datagrid.Rows.Count Or h = datagrid.Rows.Count Then
            v = no_of_pic_atcolumn * vertical_space + first_vertical_location - vertical_space
        Else
            ' On a partial last page h becomes the tiles left: 30 rows, 12 per page, page 3 gives
            ' 30 - 24 = 6. That is Ceiling(6 / 4) = 2 rows, so v is the second row's top and the
            ' last row stops after 6 Mod 4 = 2 tiles.
            h = datagrid.Rows.Count - flag_image_final_porn
            v = Math.Ceiling(h / no_of_pic_atline) * vertical_space + first_vertical_location - vertical_space
        End If
        For i = first_vertical_location To v Step vertical_space
            For j = horsuntal_space To no_of_pic_atline * 145 Step 145
                If i = v Then
                    If h Mod no_of_pic_atline > 0 Then
                        If Math.Floor(j / 145) = h Mod no_of_pic_atline Then
                            Exit For
                        End If
                    End If
                End If
                Try
                    ReDim Preserve image_view1(flag_image_final_porn)
                    Try
                        ' Backslashes in the stored path are swapped for the platform's directory
                        ' separator before the file is opened, and the loaded image is cast to
                        ' Bitmap.
                        image_view1(flag_image_final_porn) = CType(System.Drawing.Image.FromFile(datagrid.Rows(flag_image_final_porn).Cells(3).Value.ToString.Replace("\"c, IO.Path.DirectorySeparatorChar)), Bitmap)
                    Catch ex As Exception
                        image_view1(flag_image_final_porn) = My.Resources.default1
                    End Try
                    ' Pages 1 and 2 get full tiles; from page 3 on, add_image_demo draws tiles
                    ' that show the expired picture in place of the image.
                    If page_no < 3 Then
                        add_image(panel, j, i, pic_width, pic_height, image_view1(flag_image_final_porn), datagrid.Rows(flag_image_final_porn).Cells(0).Value.ToString, SystemColors.Control, datagrid.Rows(flag_image_final_porn).Cells(2).Value, flag_image_final_porn, checks_image1, panels_image1)
                    Else
                        add_image_demo(panel, j, i, pic_width, pic_height, image_view1(flag_image_final_porn), datagrid.Rows(flag_image_final_porn).Cells(0).Value.ToString, SystemColors.Control, datagrid.Rows(flag_image_final_porn).Cells(2).Value, flag_image_final_porn, checks_image1, panels_image1)

                    End If
                Catch ex As Exception
                End Try
                flag_image_final_porn += 1
            Next
        Next
    End Sub
    Public Sub fill_video_skin(ByVal datagrid As DataGridView, ByRef no_of_pages As Integer, ByVal page_no_label As Label, ByVal panel As Panel, ByVal checks() As CheckBox, ByVal page_count As Label)
        ' The detected count adds the two detected-video lists together, against the count of
        ' scanned videos.
        add_label(Panel_video_view, New Point(20, 10), GlobarVar.VideoFile.Count.ToString & " videos were scanned and " & (GlobarVar.PornVideoFile.Count + GlobarVar.PornVideoFileName.Count).ToString & " were detected as porn videos", Panel_video_view.Width - 45, 23)
        no_of_pages = Math.Ceiling(datagrid.Rows.Count / (no_of_pic_atline * no_of_pic_atcolumn))
        Dim page_no As Integer
        page_no = CInt(page_no_label.Text)
        If no_of_pages < 2 Then
            Button_video_first.Enabled = False
            Button_video_last.Enabled = False
            Button_video_next.Enabled = False
            Button_video_previas.Enabled = False
            If no_of_pages = 0 Then
                Exit Sub
            End If
        End If
        ' Same clamping as for images: the label's page is cut to the last page and never goes
        ' below 1.
        If page_no > no_of_pages Then
            page_no = no_of_pages
            If page_no = 0 Then
                page_no = 1
            End If
        End If
        If page_no = no_of_pages Then
            Button_video_last.Enabled = False
            Button_video_next.Enabled = False
        End If
        page_no_label.Text = page_no.ToString

        page_count.Text = "Page " & page_no_label.Text & " of " & no_of_pages.ToString
        Dim page_h As Integer
        Dim page_v As Integer
        Dim j As Integer
        page_h = no_of_pic_atcolumn * no_of_pic_atline * page_no
        Static flag_video_final_porn As Integer = (page_no - 1) * (no_of_pic_atcolumn * no_of_pic_atline)

        flag_video_final_porn = (page_no - 1) * (no_of_pic_atcolumn * no_of_pic_atline)

        ' Same full-or-partial page test as in fill_image_skin, using page_h and page_v for the
        ' video grid.
        If page_h < datagrid.Rows.Count Or page_h = datagrid.Rows.Count Then
            page_v = no_of_pic_atcolumn * vertical_space + first_vertical_location - vertical_space
        Else
            page_h = datagrid.Rows.Count - flag_video_final_porn
            page_v = Math.Ceiling(page_h / no_of_pic_atline) * vertical_space + first_vertical_location - vertical_space
        End If

        For i = first_vertical_location To page_v Step vertical_space
            For j = horsuntal_space To no_of_pic_atline * 145 Step 145
                If i = page_v Then
                    If page_h Mod no_of_pic_atline > 0 Then
                        If Math.Floor(j / 145) = page_h Mod no_of_pic_atline Then
                            Exit For
                        End If
                    End If
                End If
                Dim img As Bitmap
                ' Only page 1 extracts a frame from the video file to show; later pages go to
                ' add_image_demo, which shows the expired picture whatever bitmap it is given.
                If page_no < 2 Then
                    Try
                        img = extractVideoFrame(datagrid.Rows(flag_video_final_porn).Cells(3).Value.ToString)
                    Catch ex As Exception
                        img = My.Resources.default1
                    End Try
                    add_image(panel, j, i, pic_width, pic_height, img, datagrid.Rows(flag_video_final_porn).Cells(0).Value.ToString, SystemColors.Control, datagrid.Rows(flag_video_final_porn).Cells(2).Value, flag_video_final_porn, checks_video1, panels_video1)
                Else
                    add_image_demo(panel, j, i, pic_width, pic_height, img, datagrid.Rows(flag_video_final_porn).Cells(0).Value.ToString, SystemColors.Control, datagrid.Rows(flag_video_final_porn).Cells(2).Value, flag_video_final_porn, checks_video1, panels_video1)
                End If
                flag_video_final_porn += 1
            Next
        Next
    End Sub
    Public Sub image_rightClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' This handler is attached to each tile's image panel, so the sender is that panel.
        Dim sender2 As Panel = sender
        Dim check_flag As CheckBox()
        Dim panels_() As Panel
        ' Which check and frame arrays apply depends on the selected tab and whether its skin
        ' results or name results are showing.
        If SimpleTabControl1.SelectedItem Is p_image Then
            If CheckBox_image_skin.Checked Then
                check_flag = checks_image1
                panels_ = panels_image1
            Else
                check_flag = checks_image2
                panels_ = panels_image2
            End If
            Panel_image_view.Select()
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' The click point is relative to the tile, so the tile's own location is added to
                ' place the menu in the view panel's coordinates.
                menu_image.Show(Panel_image_view, New Point(e.Location.X + sender2.Location.X, e.Location.Y + sender2.Location.Y))
                Dim i As Integer
                ' Each tile adds five controls, with the image panel second, so integer division
                ' by 5 gives the tile's place on the page. This holds with or without the single
                ' summary label placed before the tiles.
                i = Math.Floor(Panel_image_view.Controls.IndexOf(sender) / 5)
                ' Adding the earlier pages turns the place on the page into a row index: tile 3 on
                ' page 2 with 12 per page is row 15.
                i += (CInt(Label_image_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
                ' Checking the box raises CheckedChanged, which add_image wired to combo_check.
                check_flag(i).Checked = True
                Dim ind As Integer
                ind = i
                ' All other tiles are unchecked and lose their frame colour, so after a
                ' right-click only the clicked tile stays selected.
                If CheckBox_image_skin.Checked Then
                    For i = 0 To checks_image1.Length - 1
                        If (Not checks_image1(i) Is Nothing) And i <> ind Then
                            checks_image1(i).Checked = False
                            panels_image1(i).BackColor = Color.Transparent
                        End If
                    Next
                Else
                    For i = 0 To checks_image2.Length - 1
                        If (Not checks_image2(i) Is Nothing) And i <> ind Then
                            checks_image2(i).Checked = False
                            panels_image2(i).BackColor = Color.Transparent
                        End If
                    Next
                End If
            End If
        ElseIf SimpleTabControl1.SelectedItem Is p_video Then
            If CheckBox_video_skin.Checked Then
                check_flag = checks_video1
                panels_ = panels_video1
            Else
                check_flag = checks_video2
                panels_ = panels_video2
            End If
            Panel_video_view.Select()
            If e.Button = Windows.Forms.MouseButtons.Right Then
                menu_video.Show(Panel_video_view, New Point(e.Location.X + sender2.Location.X, e.Location.Y + sender2.Location.Y))
                Dim i As Integer
                i = Math.Floor(Panel_video_view.Controls.IndexOf(sender) / 5)
                i += (CInt(Label_video_page_no.Text) - 1) * (no_of_pic_atline * no_of_pic_atcolumn)
                check_flag(i).Checked = True
                Dim ind As Integer
                ind = i
                If CheckBox_video_skin.Checked Then
                    For i = 0 To checks_video1.Length - 1
                        If (Not checks_video1(i) Is Nothing) And i <> ind Then
                            checks_video1(i).Checked = False
                            panels_video1(i).BackColor = Color.Transparent
                        End If
                    Next
                Else
                    For i = 0 To checks_video2.Length - 1
                        If (Not checks_video2(i) Is Nothing) And i <> ind Then
                            checks_video2(i).Checked = False
                            panels_video2(i).BackColor = Color.Transparent
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub Panel_image_view_ControlRemoved(ByVal sender As Object, ByVal e As System.Windows.Forms.ControlEventArgs) Handles Panel_image_view.ControlRemoved
        ' A tile taken off the page is never shown again. Disposing it keeps Mono from painting it
        ' once its picture has been disposed.
        e.Control.Dispose()
    End Sub

    Private Sub Panel_image_view_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel_image_view.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        End If
    End Sub
    ''' <summary>
    ''' Each tile is five controls: a rating badge, the image panel, a frame panel 2 pixels larger
    ''' on every side, a caption below the image and a checkbox at the caption's right edge. The
    ''' check and frame arrays are passed ByRef and grow to index, so the caller's array fields are
    ''' replaced.
    ''' </summary>
    Public Sub add_image(ByVal panel As Panel, ByVal i As Integer, ByVal j As Integer, ByVal w As Integer, ByVal h As Integer, ByVal img As Bitmap, ByVal name As String, ByVal col As Color, ByVal rat As Single, ByVal index As Integer, ByRef checks() As CheckBox, ByRef panels() As Panel)
        Dim panel0 As New Panel
        Dim pictur As Label

        Dim label As New Label
        ReDim Preserve checks(index)
        ReDim Preserve panels(index)
        checks(index) = New CheckBox
        panels(index) = New Panel
        checks(index).Name = "check Box" & index.ToString
        pictur = New Label
        ' Clicks, double-clicks and right-clicks on the image panel, and changes to the checkbox,
        ' are routed to the form's shared handlers.
        AddHandler panel0.Click, AddressOf image_click
        AddHandler panel0.DoubleClick, AddressOf image_doubleClick
        AddHandler panel0.MouseClick, AddressOf image_rightClick
        AddHandler checks(index).CheckedChanged, AddressOf combo_check
        Dim d As add_image_delegate
        panels(index).Location = New Point(i - 2, j - 2)
        panel0.Location = New Point(i, j)
        label.Location = New Point(i, j + h + 5)
        checks(index).Location = New Point(i + w - horsuntal_space, j + h + 5)
        pictur.Location = New Point(i, j)
        pictur.Font = New Font("Tahoma", 7.7)
        pictur.AutoSize = False
        pictur.Width = 30
        pictur.Height = 12
        panels(index).Width = w + 4
        panel0.Width = w
        label.Width = w - 17
        checks(index).Width = horsuntal_space
        panels(index).Height = h + 4
        panel0.Height = h
        label.Height = 18
        checks(index).Height = horsuntal_space
        panels(index).BackColor = Color.Transparent
        panel0.BackColor = col
        panel0.BackgroundImage = img
        panel0.BackgroundImageLayout = ImageLayout.Zoom
        label.BorderStyle = BorderStyle.Fixed3D
        label.BackColor = Color.AliceBlue
        ' Off the UI thread the controls built above are dropped, and the call is repeated through
        ' Invoke with the same arguments, so new controls are built on the form's thread.
        If panel.InvokeRequired = True Then
            d = New add_image_delegate(AddressOf add_image)
            Me.Invoke(d, New Object() {panel, i, j, w, h, img, name, col, rat, index, checks, panels})
        Else
            ' The add order sets the stacking, since WinForms draws earlier children on top. The
            ' badge sits over the image and the frame panel behind it, showing only as a 2-pixel
            ' border.
            panel.Controls.Add(pictur)
            panel.Controls.Add(panel0)
            panel.Controls.Add(panels(index))
            panel.Controls.Add(label)
            panel.Controls.Add(checks(index))
            label.Text = "Shown in Full ver."

            ' The rating value picks the badge text: 0.995 shows High, 0.8 shows Med, and exactly
            ' 0.64 shows Low because both tests are strict.
            If rat > 0.99 Then
                pictur.Text = "High"
            ElseIf rat > 0.64 Then
                pictur.Text = "Med"
            Else
                pictur.Text = "Low"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Lays out a tile exactly like add_image, but the given bitmap is always replaced by the
    ''' expired picture. Double-click goes to image_doubleClick_demo, and the caption shows the row
    ''' name.
    ''' </summary>
    Public Sub add_image_demo(ByVal panel As Panel, ByVal i As Integer, ByVal j As Integer, ByVal w As Integer, ByVal h As Integer, ByVal img As Bitmap, ByVal name As String, ByVal col As Color, ByVal rat As Single, ByVal index As Integer, ByRef checks() As CheckBox, ByRef panels() As Panel)
        Dim panel0 As New Panel
        Dim pictur As Label
        Dim label As New Label
        img = My.Resources.expired
        ReDim Preserve checks(index)
        ReDim Preserve panels(index)
        checks(index) = New CheckBox
        panels(index) = New Panel
        checks(index).Name = "check Box" & index.ToString
        pictur = New Label
        AddHandler panel0.Click, AddressOf image_click
        AddHandler panel0.DoubleClick, AddressOf image_doubleClick_demo
        AddHandler panel0.MouseClick, AddressOf image_rightClick
        AddHandler checks(index).CheckedChanged, AddressOf combo_check
        Dim d As add_image_delegate
        panels(index).Location = New Point(i - 2, j - 2)
        panel0.Location = New Point(i, j)
        label.Location = New Point(i, j + h + 5)
        checks(index).Location = New Point(i + w - horsuntal_space, j + h + 5)
        pictur.Location = New Point(i, j)
        pictur.Font = New Font("Tahoma", 7.7)
        pictur.AutoSize = False
        pictur.Width = 30
        pictur.Height = 12
        panels(index).Width = w + 4
        panel0.Width = w
        label.Width = w - 17
        checks(index).Width = horsuntal_space
        panels(index).Height = h + 4
        panel0.Height = h
        label.Height = 18
        checks(index).Height = horsuntal_space
        panels(index).BackColor = Color.Transparent
        panel0.BackColor = col
        panel0.BackgroundImage = img
        panel0.BackgroundImageLayout = ImageLayout.Zoom
        label.BorderStyle = BorderStyle.Fixed3D
        label.BackColor = Color.AliceBlue
        If panel.InvokeRequired = True Then
            d = New add_image_delegate(AddressOf add_image_demo)
            Me.Invoke(d, New Object() {panel, i, j, w, h, img, name, col, rat, index, checks, panels})
        Else
            panel.Controls.Add(pictur)
            panel.Controls.Add(panel0)
            panel.Controls.Add(panels(index))
            panel.Controls.Add(label)
            panel.Controls.Add(checks(index))
            label.Text = name

            If rat > 0.99 Then
                pictur.Text = "High"
            ElseIf rat > 0.64 Then
                pictur.Text = "Med"
            Else
                pictur.Text = "Low"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Adds a bordered, transparent 9-point text label to the given panel, re-running itself
    ''' through Invoke when called off the UI thread.
    ''' </summary>
    Public Sub add_label(ByVal p As Panel, ByVal location As Point, ByVal txt As String, ByVal w As Integer, ByVal h As Integer)
        Dim l As New Label
        l.Font = New Font("Tahoma", 9)
        l.BorderStyle = BorderStyle.FixedSingle
        l.ForeColor = Color.Black
        l.Location = location
        l.Text = txt
        l.BackColor = Color.Transparent
        l.Height = h
        l.Width = w
        If p.InvokeRequired = True Then
            Dim D As add_label_delegate
            D = New add_label_delegate(AddressOf add_label)
            Me.Invoke(D, New Object() {p, location, txt, w, h})
        Else
            p.Controls.Add(l)
        End If

    End Sub
#End Region
    Public Sub text_panale_resulution()
        ' The text results grid is sized to match the image view panel and selects whole rows.
        DataGridView1.Width = (Panel_image_view.Width)
        DataGridView1.Height = (Panel_image_view.Height)
        DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
    End Sub

    Private Sub p_text_ActivatedTab(ByVal sender As Object, ByVal e As System.EventArgs) Handles p_text.ActivatedTab
        ' After getMessage runs, the tab control is set back to the index held in tabIndex.
        getMessage()
        SimpleTabControl1.SelectedIndex = tabIndex
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The menu opens 19 pixels below the button's top-left corner, so it drops down just under
        ' the button.
        ContextMenuStrip1.Show(Button1, New Point(0, 19))
    End Sub
End Class
