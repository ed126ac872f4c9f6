' Builds the results screen that follows a scan, using per-category result lists and the
' config2.fileType flags set before the scan. On Load the form hides and minimizes Main, then
' fills the per-category tab captions and summary labels through result_sumary and picks the first
' enabled category's tab. Each category either gets a summary and the selection buttons, a large
' red "no results" label, or a "not scanned" notice, and its sort, paging and filter controls are
' disabled when it found nothing. datagrid fills the image and video grids from the same lists. On
' close the five safe lists are written to a single binary file and Main is restored.
Partial Public Class Result_view
    Inherits System.Windows.Forms.Form

    Public Sub result_sumary()

        ' File_count and time are shared values filled by the scan, so this must run after the
        ' scan has finished.
        Label_summary.Text = "Files Scanned is: " + File_count.ToString + " files. " + Environment.NewLine + "The Scanning Time is " + time + Environment.NewLine
        ' Totals content matches and name-only matches, for example 3 + 2 = 5; every image branch
        ' below and the control disabling after them depend on this sum.
        Dim Scan_pic_len As Integer = PornImagFile.Count() + PornImagFileName.Count()
        Dim Scan_vid_len As Integer = PornVideoFile.Count() + PornVideoFileName.Count()

        ' Index 0 of fileType gates the image summary. The label counts only content matches,
        ' while the tab caption adds the name matches as well.
        If config2.fileType(0) = True Then
            Label_image.Text = counts(0).ToString + " Images scanned in the selected path." + Environment.NewLine + PornImagFile.Count.ToString + " were detected as porn images"

            p_image.Text = p_image.Text + Environment.NewLine + " (" + (PornImagFile.Count + PornImagFileName.Count).ToString + " Detected)"
            ' The red label is added to the tab page itself rather than to Panel_image_view,
            ' because that panel is hidden further down when nothing was found.
            If Scan_pic_len = 0 Then
                Dim no_results As New Label
                no_results.AutoSize = True
                no_results.BackColor = Drawing.Color.Transparent
                no_results.Text = "No Image Results"
                no_results.Font = New Drawing.Font("Verdana", 30, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                no_results.ForeColor = Drawing.Color.Red

                p_image.Controls.Add(no_results)

                ' Centres the label a little right of the form's middle. With a form 1000 by 700
                ' and a label 300 by 48 this gives (500 + 50 - 150, 350 - 48) = (400, 302); the
                ' label's Width and Height are read after its text and font are set.
                no_results.Location = New Point(((Me.Width / 2) + 50) - (no_results.Width / 2), (Me.Height / 2) - (no_results.Height))
            Else
                ' The three shared selection buttons are only ever made visible here and in the
                ' other categories, never hidden, so they show if any enabled category has
                ' results.
                button_select.Visible = True
                button_deselect.Visible = True
                button_delete_select.Visible = True

                add_label(Panel_image_view, New Point(20, 10), ImagFile.Count.ToString + " images were scanned and " + Scan_pic_len.ToString + " were detected as porn images", Panel_image_view.Width - 45, 23)
            End If
        Else
            ' When image scanning was off but the lists still hold matches, the summary is still
            ' written into the panel and the "not scanned" notice is skipped.
            If Scan_pic_len > 0 Then
                add_label(Panel_image_view, New Point(20, 10), ImagFile.Count.ToString + " images were scanned and " + Scan_pic_len.ToString + " were detected as porn images", (Panel_image_view.Width - 45), 23)
            Else
                p_image.Text = p_image.Text + Environment.NewLine + " (Not Scanned)"
                Label_image.Text = "Images Scan was not selected.  To scan for images, Please click on the New Search button followed by" + Environment.NewLine + "the CONFIG button to access the configuration menu and select Image File Scanning."

                Dim A As New Label
                A.AutoSize = True
                A.BackColor = Drawing.Color.Transparent
                A.Text = "Images Scan was not selected.  To scan for images, Please click on the New Search button followed" + Environment.NewLine + "by the CONFIG button to access the configuration menu and select Image File Scanning."
                A.Font = New Drawing.Font("Verdana", 11, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                A.ForeColor = Drawing.Color.Black

                p_image.Controls.Add(A)

                A.Location = New Point((Me.Width / 2) - (A.Width / 2) + 40, (Me.Height / 2) - (A.Height))
            End If
        End If

        ' Runs whether or not images were scanned, so an empty image category always leaves its
        ' sorting, filter checkboxes, paging and view panel unusable.
        If Scan_pic_len = 0 Then
            Button_image_action.Enabled = False
            sort_type_image.Enabled = False
            sort_size_image.Enabled = False
            sort_path_image.Enabled = False
            sort_obsc_image.Enabled = False
            sort_data_image.Enabled = False
            sort_alph_image.Enabled = False

            Panel_image_view.Visible = False

            CheckBox_image_skin.Enabled = False
            CheckBox_image_name.Enabled = False

            Label_image_page_no.Enabled = False
            Label_image_page_count.Enabled = False

            Button_image_first.Enabled = False
            Button_image_last.Enabled = False
            Button_image_next.Enabled = False
            Button_image_previas.Enabled = False
        End If

        ' Index 1 gates the video summary, which mirrors the image logic, including counting only
        ' content matches in the label text.
        If config2.fileType(1) = True Then
            p_video.Text = p_video.Text + Environment.NewLine + " (" + (PornVideoFile.Count + PornVideoFileName.Count).ToString + " Detected)"

            Label_video.Text = counts(1).ToString + " Videos scanned in the selected path." + Environment.NewLine + PornVideoFile.Count.ToString + " were detected as porn videos"
            If Scan_vid_len = 0 Then
                Dim no_results As New Label
                no_results.AutoSize = True
                no_results.BackColor = Drawing.Color.Transparent
                no_results.Text = "No Video Results"
                no_results.Font = New Drawing.Font("Verdana", 30, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                no_results.ForeColor = Drawing.Color.Red

                p_video.Controls.Add(no_results)

                no_results.Location = New Point(((Me.Width / 2) + 50) - (no_results.Width / 2), (Me.Height / 2) - (no_results.Height))
            Else
                add_label(Panel_video_view, New Point(20, 10), VideoFile.Count.ToString + " videos were scanned and " + Scan_vid_len.ToString + " were detected as porn videos", Panel_video_view.Width - 45, 23)
                button_select.Visible = True
                button_deselect.Visible = True
                button_delete_select.Visible = True
            End If
        Else
            If Scan_vid_len > 0 Then
                add_label(Panel_video_view, New Point(20, 10), VideoFile.Count.ToString + " videos were scanned and " + Scan_vid_len.ToString + " were detected as porn videos", Panel_video_view.Width - 45, 23)
            Else
                p_video.Text = p_video.Text + Environment.NewLine + " (Not Scanned)"
                Label_video.Text = "Video Scan was not selected.  To scan for Video files, Please click on the New Search button followed by" + Environment.NewLine + "the CONFIG button to access the configuration menu and select Video File Scanning."

                Dim A As New Label
                A.AutoSize = True
                A.BackColor = Drawing.Color.Transparent
                A.Text = "Video Scan was not selected.  To scan for Video files, Please click on the New Search button followed " + Environment.NewLine + "by the CONFIG button to access the configuration menu and select Video File Scanning."
                A.Font = New Drawing.Font("Verdana", 11, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                A.ForeColor = Drawing.Color.Black
                p_video.Controls.Add(A)
                A.Location = New Point((Me.Width / 2) - (A.Width / 2) + 40, (Me.Height / 2) - (A.Height))
            End If
        End If
        ' Same disabling rule as for images, keyed on the combined video total.
        If Scan_vid_len = 0 Then
            Button_video_action.Enabled = False
            sort_alph_video.Enabled = False
            sort_date_video.Enabled = False
            sort_obsc_video.Enabled = False
            sort_path_video.Enabled = False
            sort_size_video.Enabled = False
            sort_type_video.Enabled = False

            Panel_video_view.Visible = False

            CheckBox_video_name.Enabled = False
            CheckBox_video_skin.Enabled = False
            Label_video_page_count.Enabled = False
            Label_video_page_no.Enabled = False
            Button_video_first.Enabled = False
            Button_video_last.Enabled = False
            Button_video_next.Enabled = False
            Button_video_previas.Enabled = False

        End If

        ' Index 2 gates audio, which has only a name-match list, so the detected count is just
        ' PornAudioFileName.Count. Unlike images and video, no grid controls are disabled for an
        ' empty audio result.
        If config2.fileType(2) = True Then
            Label1_audio.Text = counts(2).ToString + " Audeo files scanned in the selected path." + Environment.NewLine + PornAudioFileName.Count.ToString + " Selected as porn audeo by file name "
            p_audio.Text = p_audio.Text + Environment.NewLine + " (" + (PornAudioFileName.Count).ToString + " Detected)"

            If PornAudioFileName.Count = 0 Then
                Dim no_results As New Label
                no_results.AutoSize = True
                no_results.BackColor = Drawing.Color.Transparent
                no_results.Text = "No Audio Results"
                no_results.Font = New Drawing.Font("Verdana", 30, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                no_results.ForeColor = Drawing.Color.Red

                p_audio.Controls.Add(no_results)

                no_results.Location = New Point(((Me.Width / 2) + 50) - (no_results.Width / 2), (Me.Height / 2) - (no_results.Height))
            Else
                button_select.Visible = True
                button_deselect.Visible = True
                button_delete_select.Visible = True
            End If
        Else
            p_audio.Text = p_audio.Text + Environment.NewLine + " (Not Scanned)"
            Dim A As New Label
            A.AutoSize = True
            A.BackColor = Drawing.Color.Transparent
            A.Text = "Audio Scan was not selected.  To scan for Audio files, Please click on the New Search button followed" + Environment.NewLine + "by the CONFIG button to access the configuration menu and select Audio File Scanning."
            A.Font = New Drawing.Font("Verdana", 11, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            A.ForeColor = Drawing.Color.Black

            p_audio.Controls.Add(A)
            A.Location = New Point((Me.Width / 2) - (A.Width / 2) + 40, (Me.Height / 2) - (A.Height))
            Label1_audio.Text = "Audio Scan was not selected.  To scan for Audio files, Please click on the New Search button followed by " + Environment.NewLine + "the CONFIG button to access the configuration menu and select Audio File Scanning."
        End If

        ' Tallies text matches by how they were flagged: port counts name only, porc counts
        ' content only, and pors counts both.
        Dim port As Integer = 0
        Dim porc As Integer = 0
        Dim pors As Integer = 0
        Dim p As New PornOpject.Porn
        For n = 0 To PornTextFile.Count - 1
            p = PornTextFile(n)
            ' The comparison is exact and case-sensitive; any other obscene value is counted in
            ' none of the three tallies. For Name, Content, "Name,Content", Name the tallies are
            ' port 2, porc 1 and pors 1, so 4 are shown as detected.
            Select Case p.obscene
                Case "Name"
                    port += 1
                Case "Content"
                    porc += 1
                Case "Name,Content"
                    pors += 1
            End Select
        Next

        ' Index 12 gates the text summary; index 3 of counts holds the number of text files
        ' scanned.
        If config2.fileType(12) = True Then
            Label_text.Text = counts(3).ToString + " Texts scanned in the selected path." + Environment.NewLine + porc.ToString + " Selected as porn texts by Contents and " + pors.ToString + " selected as porn texts by Contents and file name " _
                            + "and " + port.ToString + " selected as porn texts by file name."
            p_text.Text = p_text.Text + Environment.NewLine + " (" + (porc + pors + port).ToString + " Detected)"

            ' The empty case is decided by the list size, not by the three tallies, so entries
            ' with an unmatched obscene value still count as results here.
            If PornTextFile.Count = 0 Then
                Dim no_results As New Label
                no_results.AutoSize = True
                no_results.BackColor = Drawing.Color.Transparent
                no_results.Text = "No Text Results"
                no_results.Font = New Drawing.Font("Verdana", 30, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                no_results.ForeColor = Drawing.Color.Red

                p_text.Controls.Add(no_results)

                no_results.Location = New Point(((Me.Width / 2) + 50) - (no_results.Width / 2), (Me.Height / 2) - (no_results.Height))
            Else

                button_select.Visible = True
                button_deselect.Visible = True
                button_delete_select.Visible = True

            End If

        Else
            p_text.Text = p_text.Text + Environment.NewLine + " (Not Scanned)"
            Label_text.Text = "Text File Scan was not selected.  To scan for Text files, Please click on the New Search button followed by" + Environment.NewLine + "the CONFIG button to access the configuration menu and select Text File Scanning."

            Dim A As New Label
            A.AutoSize = True
            A.BackColor = Drawing.Color.Transparent
            A.Text = "Text File Scan was not selected.  To scan for Text files, Please click on the New Search button followed" + Environment.NewLine + "by the CONFIG button to access the configuration menu and select Text File Scanning."
            A.Font = New Drawing.Font("Verdana", 11, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            A.ForeColor = Drawing.Color.Black

            p_text.Controls.Add(A)
            A.Location = New Point((Me.Width / 2) - (A.Width / 2) + 40, (Me.Height / 2) - (A.Height))
        End If
        ' DisguisedFile holds two entries per disguised file, so its count is halved for display;
        ' 6 entries give "3". The division is floating-point, and the empty case is spelled out as
        ' "0".
        Dim s As String
        If DisguisedFile.Count = 0 Then
            s = "0"
        Else
            s = (DisguisedFile.Count / 2).ToString
        End If
        ' Index 9 gates the disguised-file summary.
        If config2.fileType(9) = True Then
            Label_disguised.Text = s + " Disguised Files were found."

            p_disguised.Text = p_disguised.Text + Environment.NewLine + " (" + s.ToString + " Detected)"

            If DisguisedFile.Count = 0 Then

                Dim no_results As New Label
                no_results.AutoSize = True
                no_results.BackColor = Drawing.Color.Transparent
                no_results.Text = "No Disguised Files Result"
                no_results.Font = New Drawing.Font("Verdana", 30, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
                no_results.ForeColor = Drawing.Color.Red

                p_disguised.Controls.Add(no_results)

                no_results.Location = New Point(((Me.Width / 2) + 50) - (no_results.Width / 2), (Me.Height / 2) - (no_results.Height))
            Else

                button_select.Visible = True
                button_deselect.Visible = True
                button_delete_select.Visible = True
            End If

        Else
            Label_disguised.Text = "Disguised File Scan was not selected.  To scan for Disguised files, Please click on the New Search button followed by " + Environment.NewLine + "the CONFIG button to access the configuration menu and select Disguised File Scanning."

            p_disguised.Text = p_disguised.Text + Environment.NewLine + " (Not Scanned)"
            Dim A As New Label
            A.AutoSize = True
            A.BackColor = Drawing.Color.Transparent
            A.Text = "Disguised File Scan was not selected.  To scan for Disguised files, Please click on the New Search button" + Environment.NewLine + "followed by the CONFIG button to access the configuration menu and select Disguised File Scanning."
            A.Font = New Drawing.Font("Verdana", 11, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
            A.ForeColor = Drawing.Color.Black

            p_disguised.Controls.Add(A)
            A.Location = New Point((Me.Width / 2) - (A.Width / 2) + 40, (Me.Height / 2) - (A.Height))
        End If

    End Sub
#Region "Form"
    Private Sub Result_view_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Try
            ' aplication_data is a shared folder path; the file name is appended with a literal
            ' backslash.
            Dim filename1 As String = aplication_data + "\safe.dat"


            ' Any failure to open or write the file is shown, and closing still goes on to
            ' restore Main.
            Try
                ' FileMode.Create truncates any existing file, so each close rewrites all five
                ' lists. Whatever reads this file back must deserialize them in this same order:
                ' Saflist, ImageSafelist, VideoSafelist, AudioSafelist, DisguisedSafelist.
                Dim stream As System.IO.FileStream = System.IO.File.Open(filename1, System.IO.FileMode.Create)
                Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter()
                formatter.Serialize(stream, Saflist)
                formatter.Serialize(stream, ImageSafelist)
                formatter.Serialize(stream, VideoSafelist)
                formatter.Serialize(stream, AudioSafelist)
                formatter.Serialize(stream, DisguisedSafelist)
                stream.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Catch ex As Exception

        End Try

        ' Undoes the hiding and minimizing done in Load, and runs even when saving failed.
        Main.WindowState = FormWindowState.Normal
        Main.Show()

    End Sub
    Private Sub Result_view_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' In WinForms, parts of the form painted in the TransparencyKey colour are drawn
        ' transparent, so matching it to BackColor leaves only the controls visible.
        Me.TransparencyKey = Me.BackColor
        Me.Location = New Point(0, 0)
        ' Main is hidden and then minimized; FormClosed restores both.
        Main.Hide()

        Me.Activate()
        Me.Select()
        Main.WindowState = FormWindowState.Minimized

        reset_reselution()
        ' Summary labels are positioned from the form's Width and Height as they stand at this
        ' point, and the tab captions are appended to on each call, so it is called once per load.
        result_sumary()
        internet_reset()

        ' Major version 6 and above leave vista unchanged; only older systems set it to False.
        If Environment.OSVersion.Version.Major < 6 Then
            vista = False

        End If
        ' Visual Basic strings do not escape backslashes, so the separators are doubled exactly as
        ' written. The folder is created only if it is missing.
        storagePath = Windows.Forms.Application.StartupPath & "\\tmp\\"
        If Not (System.IO.Directory.Exists(storagePath)) Then
            System.IO.Directory.CreateDirectory(storagePath)
        End If

        ' Timer_load ticks every 1000 ms once started here.
        Timer_load.Enabled = True
        Timer_load.Interval = 1000
        Timer_load.Start()

        ' Chooses the first enabled category as the opening tab, in the order images, video,
        ' internet (indices 3, 4, 5, 6 or 11), text, audio, disguised. If no flag is set, the tab
        ' selection is left as it was.
        If config2.fileType(0) = True Then
            SimpleTabControl1.SelectedItem = p_image
        ElseIf config2.fileType(1) = True Then
            SimpleTabControl1.SelectedItem = p_video
        ElseIf (config2.fileType(3) = True) Or (config2.fileType(4) = True) Or (config2.fileType(5) = True) Or (config2.fileType(6) = True) Or (config2.fileType(11) = True) Then
            SimpleTabControl1.SelectedItem = p_enternet
        ElseIf config2.fileType(12) = True Then
            SimpleTabControl1.SelectedItem = p_text
        ElseIf config2.fileType(2) = True Then
            SimpleTabControl1.SelectedItem = p_audio
        ElseIf config2.fileType(9) = True Then
            SimpleTabControl1.SelectedItem = p_disguised
        End If
    End Sub
    Private Sub Result_view_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Started once the form is shown: Mono reports InvokeRequired only for a control whose
        ' handle is complete, and it can raise Load before the form's handle is.
        OT.Start()
    End Sub
#End Region
    ''' <summary>
    ''' Fills the image and video grids from both content matches and name-only matches, then
    ''' calls load_thumbnails.
    ''' </summary>
    Public Sub datagrid()
        Dim i As Integer = 0
        Dim c As New PornOpject.PornImage
        ' The shown file name is the part after the last backslash, for example "C:\a\b.jpg" gives
        ' "b.jpg". A path without a backslash gives LastIndexOf -1, so Substring(0) keeps the
        ' whole string.
        For i = 0 To PornImagFile.Count - 1
            c = PornImagFile(i)
            fill_datagrid(datagrid_image1, c.fileName.Substring(c.fileName.LastIndexOf("\") + 1), c.fileName, c.rat, c.repeated)
        Next

        For i = 0 To PornImagFileName.Count - 1
            ' Name-only matches have no score of their own, so they are entered with a fixed 0.99
            ' and an empty last column.
            fill_datagrid(datagrid_image1, PornImagFileName(i).substring(PornImagFileName(i).lastindexof("\") + 1), PornImagFileName(i), 0.99, "")
        Next

        ' The PornImage variable is reused for video entries, whose last column is always left
        ' empty.
        For i = 0 To PornVideoFile.Count - 1
            c = PornVideoFile(i)
            fill_datagrid(datagrid_video1, c.fileName.Substring(c.fileName.LastIndexOf("\") + 1), c.fileName, c.rat, "")
        Next

        For i = 0 To PornVideoFileName.Count - 1
            fill_datagrid(datagrid_video1, PornVideoFileName(i).substring(PornVideoFileName(i).lastindexof("\") + 1), PornVideoFileName(i), 0.99, "")
        Next
        load_thumbnails()
    End Sub
    Public Function image(ByVal file_name As String) As Bitmap
        ' Swapping backslashes for the platform separator changes nothing on Windows and lets the
        ' same stored paths open where the separator is "/".
        Dim t1 As New Bitmap(file_name.Replace("\"c, IO.Path.DirectorySeparatorChar))
        ' A Bitmap loaded from a file keeps that file locked until it is disposed, so the image is
        ' copied into a new Bitmap and the file-backed one is released. The caller owns and must
        ' dispose the returned copy.
        Dim t2 As New Bitmap(t1)
        t1.Dispose()
        Return t2
    End Function

End Class
