' Loads the shared settings in GlobarVar.config into this form's controls, writes the controls
' back into GlobarVar.config, and saves the safelists to disk. When the form loads, it hides Main
' and calls convert to fill checkboxes, extension combo boxes, the skin-scan trackbar, size and
' dimension text boxes and date pickers from the shared config object. save_config reverses that
' mapping using the same fileType indices, sentinel values and unit conversions, so the two
' methods must be changed together. The safelist checkboxes and button empty chosen in-memory
' safelists. When the form closes, all five safelists are serialized in a fixed order to safe.dat
' and Main is shown again.
Partial Public Class Configration_form
    Inherits System.Windows.Forms.Form

#Region "UI Controls"

    ''' <summary>
    ''' Copies the master box's state onto all five safelist boxes, so checking it selects every
    ''' list and unchecking it deselects every list; individual boxes can still be changed
    ''' afterwards.
    ''' </summary>
    Private Sub CheckBox_safe_all_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_safe_all.CheckedChanged
        CheckBox_safe_audio.Checked = CheckBox_safe_all.Checked
        CheckBox_safe_image.Checked = CheckBox_safe_all.Checked
        CheckBox_safe_text.Checked = CheckBox_safe_all.Checked
        CheckBox_safe_video.Checked = CheckBox_safe_all.Checked
        CheckBox_safe_disguised.Checked = CheckBox_safe_all.Checked
    End Sub

    ''' <summary>
    ''' Only the in-memory lists are emptied here; the change reaches disk when FormClosed rewrites
    ''' safe.dat. The text checkbox maps to Saflist rather than a list named after text.
    ''' </summary>
    Private Sub Button_safe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_safe.Click
        If CheckBox_safe_audio.Checked Then GlobarVar.AudioSafelist.Clear()
        If CheckBox_safe_image.Checked Then GlobarVar.ImageSafelist.Clear()
        If CheckBox_safe_text.Checked Then GlobarVar.Saflist.Clear()
        If CheckBox_safe_video.Checked Then GlobarVar.VideoSafelist.Clear()
        If CheckBox_safe_disguised.Checked Then GlobarVar.DisguisedSafelist.Clear()
    End Sub

    Private Sub Configration_form_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Any failure while opening or writing is shown, and closing this form still reaches
        ' Main.Show.
        Try
            Dim DefaultSafelist As String = temporary.aplication_data & "\safe.dat"
            Try
                ' FileMode.Create truncates any existing safe.dat, so after a successful write the
                ' file holds only the five lists written below.
                Dim originalfilestream As System.IO.FileStream = System.IO.File.Open(DefaultSafelist, System.IO.FileMode.Create)
                Dim formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                ' The order of these five Serialize calls is the file layout: text, image, video,
                ' audio, disguised. Any reader must deserialize them in exactly this sequence.
                formatter.Serialize(originalfilestream, GlobarVar.Saflist)
                formatter.Serialize(originalfilestream, GlobarVar.ImageSafelist)
                formatter.Serialize(originalfilestream, GlobarVar.VideoSafelist)
                formatter.Serialize(originalfilestream, GlobarVar.AudioSafelist)
                formatter.Serialize(originalfilestream, GlobarVar.DisguisedSafelist)
                originalfilestream.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Catch ex As Exception
        End Try
        ' Pairs with Main.Hide in the Load handler, so the main window returns however this form
        ' is closed.
        Main.Show()
    End Sub

    Private Sub Configration_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any area painted in the form's own background colour becomes transparent.
        Me.TransparencyKey = Me.BackColor
        Main.Hide()
        ' convert runs after Main is hidden and fills every control from GlobarVar.config, so the
        ' form shows the config as it stood when it was opened.
        Call convert()
    End Sub

    ''' <summary>
    ''' The done, default, save-configuration and load-configuration buttons all route to the same
    ''' getMessage call.
    ''' </summary>
    Private Sub Button_done_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_done.Click
        getMessage()
    End Sub

    Private Sub Button_exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_exit.Click
        Me.Close()
    End Sub

    Private Sub Button_defult_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_defult.Click
        getMessage()
    End Sub

    Private Sub Button_save_configration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_save_configration.Click
        getMessage()
    End Sub

    Private Sub Button_load_configration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_load_configration.Click
        getMessage()
    End Sub

    Private Sub TrackBar1_image_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1_image.ValueChanged
        ' 20.ToString() is "20", which VB converts back to a number in the division, so the
        ' tooltip shows (Value + 4) / 20. For example, Value 6 shows 0.5. This is the same mapping
        ' save_config uses for skinScanRate.
        ToolTip1.SetToolTip(TrackBar1_image, (TrackBar1_image.Value + 4) / 20.ToString())
    End Sub

#End Region

#Region "Functions for configration"

    'Read value from global variable config and save it to UI controls.
    Sub convert()

        ' The fileType indices are 0 image, 1 video, 2 audio, 3 cookies, 4 temp, 5 typed URLs, 6
        ' favourites, 7 all-user, 8 file owner, 9 disguised, 10 word, 11 history, 12 text, 13 text
        ' content, 14 text file name and 15 text smaller. save_config writes the same indices.
        Me.CheckBox_image.Checked = _
            GlobarVar.config.fileType(0)
        Me.CheckBox_video.Checked = _
            GlobarVar.config.fileType(1)
        Me.CheckBox_audio.Checked = _
            GlobarVar.config.fileType(2)
        Me.CheckBox_internet_cookies.Checked = _
            GlobarVar.config.fileType(3)
        ' Both parent internet boxes are checked if any of indices 3, 4, 5, 6 or 11 is set.
        ' save_config ANDs each of those children with both parents, so unchecking a parent clears
        ' all five flags on save.
        Me.CheckBox_internet.Checked = _
            GlobarVar.config.fileType(3) Or _
            GlobarVar.config.fileType(4) Or _
            GlobarVar.config.fileType(5) Or _
            GlobarVar.config.fileType(6) Or _
            GlobarVar.config.fileType(11)
        Me.CheckBox_internet_explorer.Checked = _
            GlobarVar.config.fileType(3) Or _
            GlobarVar.config.fileType(4) Or _
            GlobarVar.config.fileType(5) Or _
            GlobarVar.config.fileType(6) Or _
            GlobarVar.config.fileType(11)
        Me.CheckBox_internet_temp.Checked = GlobarVar.config.fileType(4)
        Me.CheckBox_internet_typed_urls.Checked = _
            GlobarVar.config.fileType(5)
        Me.CheckBox_internet_history.Checked = GlobarVar.config.fileType(11)
        Me.CheckBox_internet_fav.Checked = GlobarVar.config.fileType(6)
        Me.CheckBox_internet_alluser.Checked = _
            GlobarVar.config.fileType(7)
        Me.CheckBox_internet_file_owner.Checked = _
            GlobarVar.config.fileType(8)
        Me.CheckBox_disguised.Checked = GlobarVar.config.fileType(9)
        Me.CheckBox_word.Checked = GlobarVar.config.fileType(10)
        Me.CheckBox_text.Checked = GlobarVar.config.fileType(12)
        Me.CheckBox_text_content.Checked = GlobarVar.config.fileType(13)
        Me.CheckBox_text_file_name.Checked = GlobarVar.config.fileType(14)
        Me.CheckBox_text_smaller.Checked = GlobarVar.config.fileType(15)

        ' The clone is a working copy. Removing the known extensions from it leaves only the
        ' "other" extensions, while GlobarVar.config.ImageType itself stays intact.
        Dim ImageType As ArrayList
        ImageType = CType(GlobarVar.config.ImageType.Clone, ArrayList)

        'covert data about image

        'Check box ui control
        Me.CheckBox12_image_jpeg.Checked = GlobarVar.config.ImageType.Contains(".jpg")
        ' The jpeg box reflects only ".jpg", but both spellings are removed so neither shows up
        ' under "other". save_config adds both when the box is checked.
        ImageType.Remove(".jpg")
        ImageType.Remove(".jpeg")

        Me.CheckBox13_image_bmp.Checked = GlobarVar.config.ImageType.Contains(".bmp")
        ImageType.Remove(".bmp")

        Me.CheckBox14_image_gif.Checked = GlobarVar.config.ImageType.Contains(".gif")
        ImageType.Remove(".gif")

        Me.CheckBox15_image_png.Checked = GlobarVar.config.ImageType.Contains(".png")
        ImageType.Remove(".png")

        ' Anything left is an unrecognised extension. For example, {".jpg", ".jpeg", ".tif"}
        ' checks jpeg and "other", and the combo box holds ".tif", which is also shown as its
        ' text.
        If ImageType.Count = 0 Then
            'if there is not extention
            Me.CheckBox16_image_other.Checked = False
            Me.ComboBox1_image_ext.Items.Clear()
            Me.ComboBox1_image_ext.Text = "Add Extintion Here"
        Else
            'if has some thing left. if has other extintions
            Me.CheckBox16_image_other.Checked = True
            Me.ComboBox1_image_ext.Items.Clear()
            Me.ComboBox1_image_ext.Text = ImageType(0)
            For i = 0 To ImageType.Count - 1
                Me.ComboBox1_image_ext.Items.Add(ImageType(i))
            Next
        End If

        'Check other unclassified option
        'Skin scan
        If GlobarVar.config.skinScanRate = 0 Then
            Me.CheckBox2_image_skinscan.Checked = False
        Else
            Me.CheckBox2_image_skinscan.Checked = True
            ' This is the inverse of save_config's (Value + 4) / 20 mapping: rate 0.5 gives 10 - 4
            ' = 6. The result must fall inside the trackbar's range. A rate of 0 means skin scan
            ' is off, and the trackbar is then left untouched.
            Me.TrackBar1_image.Value = (GlobarVar.config.skinScanRate * 20) - 4
        End If

        'side
        'this cing always execute first
        Me.CheckBox3_image_exclude.Checked = False
        'unknow file size in k
        If GlobarVar.config.imageSmaller = 0 Then
            'if not smaller than has value
            'default value, no change
            Me.CheckBox8_image_smaller.Checked = False
        Else
            ' imageSmaller is stored in bytes and shown in KB, so 51200 shows as 50. Any active
            ' size or dimension limit also checks the image exclude box, which starts unchecked
            ' above.
            Me.CheckBox8_image_smaller.Checked = True
            Me.CheckBox3_image_exclude.Checked = True
            Me.TextBox1_smaller.Text = (GlobarVar.config.imageSmaller) / 1024
        End If

        ' 20000000 is the value save_config writes when no upper size limit is chosen, so matching
        ' it means the limit is off.
        If GlobarVar.config.imageLarger = 20000000 Then
            'set the value to a big value. then it wound never show
            'if not larger than has
            Me.CheckBox9_image_larger.Checked = False
        Else
            Me.CheckBox9_image_larger.Checked = True
            Me.CheckBox3_image_exclude.Checked = True
            ' The byte count is shown divided by 1024. A value that is not a whole number of KB
            ' shows as a fraction, which save_config's CInt then rounds. For example, 1500 bytes
            ' shows as 1.46484375, which saves back as 1 KB, or 1024 bytes.
            Me.TextBox2_larger.Text = GlobarVar.config.imageLarger / 1024
        End If

        ' A height of 0 means no height limit, so the box is unchecked and the text is cleared.
        If GlobarVar.config.imageHeight = 0 Then
            'if image.height is not less than config.imageHeight show image
            'zero mean not important
            Me.CheckBox11_image_height.Checked = False
            Me.TextBox3_height.Text = ""
        Else
            Me.CheckBox11_image_height.Checked = True
            Me.CheckBox3_image_exclude.Checked = True
            Me.TextBox3_height.Text = GlobarVar.config.imageHeight
        End If

        ' As with height, a width of 0 means no width limit.
        If GlobarVar.config.imageWidth = 0 Then
            'if image.widt is less than config.widt show image
            'zero mean not important
            Me.CheckBox10_image_width.Checked = False
            Me.TextBox4_width.Text = ""
        Else
            Me.CheckBox10_image_width.Checked = True
            Me.CheckBox3_image_exclude.Checked = True
            Me.TextBox4_width.Text = GlobarVar.config.imageWidth
        End If

        'time 
        Me.CheckBox4_image_data.Checked = False
        ' Equal from and to values mean no date filter. save_config writes Nothing to both ends of
        ' a disabled range, and the two equal values read back here as disabled. The pickers are
        ' then reset to the current time.
        If GlobarVar.config.imageCreatedFrom = GlobarVar.config.imageCreatedTo Then
            'no change
            Me.CheckBox5_image_created.Checked = False
            Me.DateTimePicker1_image_created_from.Value = Date.Now
            Me.DateTimePicker2_image_created_to.Value = Date.Now
        Else
            Me.DateTimePicker1_image_created_from.Value = GlobarVar.config.imageCreatedFrom
            Me.DateTimePicker2_image_created_to.Value = GlobarVar.config.imageCreatedTo
            Me.CheckBox5_image_created.Checked = True
            ' The parent date box is checked when at least one of the created, accessed or
            ' modified ranges is active.
            Me.CheckBox4_image_data.Checked = True
        End If

        If GlobarVar.config.imageAccessedFrom = GlobarVar.config.imageAccessedTo Then
            'no change
            Me.CheckBox7_image_accessed.Checked = False
            Me.DateTimePicker_image_accessed_from.Value = Date.Now
            Me.DateTimePicker_image_accessed_to.Value = Date.Now
        Else
            Me.DateTimePicker_image_accessed_from.Value = GlobarVar.config.imageAccessedFrom
            Me.DateTimePicker_image_accessed_to.Value = GlobarVar.config.imageAccessedTo
            Me.CheckBox7_image_accessed.Checked = True
            Me.CheckBox4_image_data.Checked = True
        End If

        If GlobarVar.config.imageModifiedFrom = GlobarVar.config.imageModifiedTo Then
            'no change
            Me.CheckBox6_image_modified.Checked = False
            Me.DateTimePicker_image_modified_from.Value = Date.Now
            Me.DateTimePicker_image_modified_to.Value = Date.Now
        Else
            Me.DateTimePicker_image_modified_from.Value = GlobarVar.config.imageModifiedFrom
            Me.DateTimePicker_image_modified_to.Value = GlobarVar.config.imageModifiedTo
            Me.CheckBox6_image_modified.Checked = True
            Me.CheckBox4_image_data.Checked = True
        End If

        'covert data about video

        ImageType.Clear()
        ' The same variable is reused as a working copy of VideoType. The Clear above empties only
        ' the previous clone, not any config list.
        ImageType = CType(GlobarVar.config.VideoType.Clone, ArrayList)

        'Check box ui control for video
        Me.CheckBox_video_mpeg.Checked = GlobarVar.config.VideoType.Contains(".mpeg")
        ' The mpeg box reflects only ".mpeg", while both ".mpg" and ".mpeg" are removed from the
        ' leftovers. save_config adds both when the box is checked.
        ImageType.Remove(".mpg")
        ImageType.Remove(".mpeg")

        Me.CheckBox_video_asf.Checked = GlobarVar.config.VideoType.Contains(".asf")
        ImageType.Remove(".asf")

        Me.CheckBox_video_avi.Checked = GlobarVar.config.VideoType.Contains(".avi")
        ImageType.Remove(".avi")

        Me.CheckBox_video_mov.Checked = GlobarVar.config.VideoType.Contains(".mov")
        ImageType.Remove(".mov")

        Me.CheckBox_video_real.Checked = GlobarVar.config.VideoType.Contains(".rmvb")
        ImageType.Remove(".rmvb")

        Me.CheckBox_video_wmv.Checked = GlobarVar.config.VideoType.Contains(".wmv")
        ImageType.Remove(".wmv")

        ' Leftover video extensions fill the combo box the same way the image ones do.
        If ImageType.Count = 0 Then
            'if there is not extention
            Me.CheckBox_video_other.Checked = False
            Me.ComboBox1_video.Items.Clear()
            Me.ComboBox1_video.Text = "Add Extintion Here"
        Else
            'if has some thing left. if has other extintions
            Me.CheckBox_video_other.Checked = True
            Me.ComboBox1_video.Items.Clear()
            Me.ComboBox1_video.Text = ImageType(0)
            For i = 0 To ImageType.Count - 1
                Me.ComboBox1_video.Items.Add(ImageType(i))
            Next
        End If

        ' The frame count is copied whatever the skin-scan state. save_config writes 5 whenever
        ' video skin scan is off or the text is blank.
        Me.TextBox_video_frame.Text = GlobarVar.config.frames

        'time 
        Me.CheckBox1_video_data.Checked = False
        ' The video date ranges follow the same equal-means-off rule, and any active range checks
        ' the parent video date box.
        If GlobarVar.config.videoCreatedTo = GlobarVar.config.videoCreatedFrom Then
            'no change
            Me.CheckBox_video_created.Checked = False
            Me.DateTimePicker_video_creat_from.Value = Date.Now
            Me.DateTimePicker_video_created_to.Value = Date.Now
        Else
            Me.CheckBox1_video_data.Checked = True
            Me.CheckBox_video_created.Checked = True
            Me.DateTimePicker_video_creat_from.Value = GlobarVar.config.videoCreatedFrom
            Me.DateTimePicker_video_created_to.Value = GlobarVar.config.videoCreatedTo
        End If

        If GlobarVar.config.videoAccessedFrom = GlobarVar.config.videoAccessedTo Then
            'no change
            Me.CheckBox_video_accessed.Checked = False
            Me.DateTimePicker_video_accessed_from.Value = Date.Now
            Me.DateTimePicker_video_accessed_to.Value = Date.Now
        Else
            Me.CheckBox1_video_data.Checked = True
            Me.CheckBox_video_accessed.Checked = True
            Me.DateTimePicker_video_accessed_from.Value = GlobarVar.config.videoAccessedFrom
            Me.DateTimePicker_video_accessed_to.Value = GlobarVar.config.videoAccessedTo
        End If

        If GlobarVar.config.videoModifiedFrom = GlobarVar.config.videoModifiedTo Then
            'no change
            Me.CheckBox_video_modified.Checked = False
            Me.DateTimePicker_video_modified_from.Value = Date.Now
            Me.DateTimePicker_video_modified_to.Value = Date.Now
        Else
            Me.CheckBox1_video_data.Checked = True
            Me.CheckBox_video_modified.Checked = True
            Me.DateTimePicker_video_modified_from.Value = GlobarVar.config.videoModifiedFrom
            Me.DateTimePicker_video_modified_to.Value = GlobarVar.config.videoModifiedTo
        End If

        'covert data about audio

        ImageType.Clear()
        ' The working copy is reassigned again, this time to a clone of AudioType.
        ImageType = CType(GlobarVar.config.AudioType.Clone, ArrayList)

        'Check box ui control for Audio
        Me.CheckBox_audio_winamp.Checked = GlobarVar.config.AudioType.Contains(".wma")
        ' The winamp box corresponds to the ".wma" extension.
        ImageType.Remove(".wma")

        Me.CheckBox_audio_wave.Checked = GlobarVar.config.AudioType.Contains(".wav")
        ImageType.Remove(".wav")

        Me.CheckBox_audio_rm.Checked = GlobarVar.config.AudioType.Contains(".rm")
        ImageType.Remove(".rm")

        Me.CheckBox_audio_mp3.Checked = GlobarVar.config.AudioType.Contains(".mp3")
        ImageType.Remove(".mp3")

        ' Leftover audio extensions fill the audio combo box the same way.
        If ImageType.Count = 0 Then
            'if there is not extention
            Me.CheckBox_audio_other.Checked = False
            Me.ComboBox2_audio.Items.Clear()
            Me.ComboBox2_audio.Text = "Add Extintion Here"
        Else
            'if has some thing left. if has other extintions
            Me.CheckBox_audio_other.Checked = True
            Me.ComboBox2_audio.Items.Clear()
            Me.ComboBox2_audio.Text = ImageType(0)
            For i = 0 To ImageType.Count - 1
                Me.ComboBox2_audio.Items.Add(ImageType(i))
            Next
        End If

    End Sub

    ' Save the configration include file type options and other exclude config
    ' to global variable config. this method should always be executed before
    ' scan process start. 
    Sub save_config()

        ' These writes use the same index map as convert, so each checkbox round-trips to the same
        ' fileType slot.
        GlobarVar.config.fileType(0) = CheckBox_image.Checked

        GlobarVar.config.fileType(1) = CheckBox_video.Checked

        GlobarVar.config.fileType(2) = CheckBox_audio.Checked

        ' Each internet child flag (3, 4, 5, 6, 11) is stored only when the child and both parent
        ' internet boxes are all checked.
        GlobarVar.config.fileType(3) = _
            CheckBox_internet.Checked And _
            CheckBox_internet_explorer.Checked And _
            CheckBox_internet_cookies.Checked

        GlobarVar.config.fileType(4) = _
            CheckBox_internet_temp.Checked And _
            CheckBox_internet.Checked And _
            CheckBox_internet_explorer.Checked

        GlobarVar.config.fileType(5) = _
            CheckBox_internet_typed_urls.Checked And _
            CheckBox_internet.Checked And _
            CheckBox_internet_explorer.Checked

        GlobarVar.config.fileType(6) = _
            CheckBox_internet_fav.Checked And _
            CheckBox_internet.Checked And _
            CheckBox_internet_explorer.Checked

        ' Indices 7 and 8 are stored directly, with no dependence on the internet parent boxes.
        GlobarVar.config.fileType(7) = _
            CheckBox_internet_alluser.Checked

        GlobarVar.config.fileType(8) = _
            CheckBox_internet_file_owner.Checked

        GlobarVar.config.fileType(9) = _
            CheckBox_disguised.Checked

        GlobarVar.config.fileType(10) = _
            CheckBox_word.Checked

        GlobarVar.config.fileType(11) = _
            CheckBox_internet_history.Checked And _
            CheckBox_internet.Checked And _
            CheckBox_internet_explorer.Checked

        GlobarVar.config.fileType(12) = _
            CheckBox_text.Checked

        GlobarVar.config.fileType(13) = _
            CheckBox_text_content.Checked

        GlobarVar.config.fileType(14) = _
            CheckBox_text_file_name.Checked

        GlobarVar.config.fileType(15) = _
            CheckBox_text_smaller.Checked

        'Image
        GlobarVar.config.imageType.Clear()
        Dim imageType As String
        ' The known image extensions are added only while the image type box is checked. jpeg adds
        ' both ".jpeg" and ".jpg".
        If CheckBox_image.Checked And CheckBox12_image_jpeg.Checked Then
            GlobarVar.config.imageType.Add(".jpeg")
            GlobarVar.config.imageType.Add(".jpg")
        End If
        If CheckBox_image.Checked And CheckBox13_image_bmp.Checked Then
            GlobarVar.config.imageType.Add(".bmp")
        End If
        If CheckBox_image.Checked And CheckBox14_image_gif.Checked Then
            GlobarVar.config.imageType.Add(".gif")
        End If
        If CheckBox_image.Checked And CheckBox15_image_png.Checked Then
            GlobarVar.config.imageType.Add(".png")
        End If
        'other extention
        If CheckBox16_image_other.Checked Then
            ' The other-extension items are added whether or not the image box is checked. Only
            ' the combo box's Items are read, so text typed but never added as an item is not
            ' saved. Each item is trimmed, lowercased and given a leading dot, so " TIF " becomes
            ' ".tif". Duplicates are not filtered out.
            For i = 0 To Me.ComboBox1_image_ext.Items.Count - 1
                imageType = Me.ComboBox1_image_ext.Items.Item(i).ToString.Trim
                imageType = imageType.ToLower
                If imageType.StartsWith(".") Then
                    GlobarVar.config.imageType.Add(imageType)
                Else
                    imageType = "." + imageType
                    GlobarVar.config.imageType.Add(imageType)
                End If
            Next
        End If
        'scan skin
        If Me.CheckBox2_image_skinscan.Checked Then
            ' Maps the trackbar to a rate, so Value 6 gives 0.5 and Value 16 gives 1. Writing 0
            ' when unchecked is what convert reads as skin scan off.
            GlobarVar.config.skinScanRate = ((Me.TrackBar1_image.Value + 4) / 20)
        Else
            GlobarVar.config.skinScanRate = 0
        End If

        'exclude file by size
        If Me.CheckBox8_image_smaller.Checked And Me.TextBox1_smaller.Text <> "" Then
            ' The text is read as KB and stored as bytes, so "50" gives 51200. CInt throws on
            ' non-numeric text and rounds fractional input.
            GlobarVar.config.imageSmaller = CInt(TextBox1_smaller.Text) * 1024
        Else
            GlobarVar.config.imageSmaller = 0
        End If

        If Me.CheckBox9_image_larger.Checked And Me.TextBox2_larger.Text <> "" Then
            ' With no upper limit chosen, the value convert treats as "off" is written.
            GlobarVar.config.imageLarger = CInt(TextBox2_larger.Text) * 1024
        Else
            'set the value to a big value. then it wound never show
            GlobarVar.config.imageLarger = 20000000
        End If

        'constrain by heght and width
        If Me.CheckBox11_image_height.Checked And Me.TextBox3_height.Text <> "" Then
            ' The height is stored in pixels as typed, and 0 means no limit.
            GlobarVar.config.imageHeight = CInt(TextBox3_height.Text)
        Else
            GlobarVar.config.imageHeight = 0
        End If

        If Me.CheckBox10_image_width.Checked And Me.TextBox4_width.Text <> "" Then
            ' The width is stored the same way, and 0 means no width limit.
            GlobarVar.config.imageWidth = CInt(TextBox4_width.Text)
        Else
            GlobarVar.config.imageWidth = 0
        End If

        'save the data of image
        If CheckBox_image.Checked And CheckBox4_image_data.Checked Then
            ' A range is kept only when its box is checked and its end is strictly later than its
            ' start. Equal or reversed dates store Nothing at both ends, which convert then sees
            ' as equal and therefore disabled.
            If CheckBox5_image_created.Checked _
                AndAlso DateTimePicker2_image_created_to.Value > DateTimePicker1_image_created_from.Value Then
                GlobarVar.config.imageCreatedFrom = DateTimePicker1_image_created_from.Value
                GlobarVar.config.imageCreatedTo = DateTimePicker2_image_created_to.Value
            Else
                GlobarVar.config.imageCreatedFrom = Nothing
                GlobarVar.config.imageCreatedTo = Nothing
            End If

            If CheckBox6_image_modified.Checked _
                AndAlso DateTimePicker_image_modified_to.Value > DateTimePicker_image_modified_from.Value Then
                GlobarVar.config.imageModifiedFrom = DateTimePicker_image_modified_from.Value
                GlobarVar.config.imageModifiedTo = DateTimePicker_image_modified_to.Value
            Else
                GlobarVar.config.imageModifiedFrom = Nothing
                GlobarVar.config.imageModifiedTo = Nothing
            End If

            If CheckBox7_image_accessed.Checked _
                AndAlso DateTimePicker_image_accessed_to.Value > DateTimePicker_image_accessed_from.Value Then
                GlobarVar.config.imageAccessedFrom = DateTimePicker_image_accessed_from.Value
                GlobarVar.config.imageAccessedTo = DateTimePicker_image_accessed_to.Value
            Else
                GlobarVar.config.imageAccessedFrom = Nothing
                GlobarVar.config.imageAccessedTo = Nothing
            End If

        Else
            ' When the image type or image date box is off, all six image date bounds are reset so
            ' no stale range survives.
            GlobarVar.config.imageCreatedFrom = Nothing
            GlobarVar.config.imageCreatedTo = Nothing
            GlobarVar.config.imageModifiedFrom = Nothing
            GlobarVar.config.imageModifiedTo = Nothing
            GlobarVar.config.imageAccessedFrom = Nothing
            GlobarVar.config.imageAccessedTo = Nothing
        End If

        'fileType.videoType
        GlobarVar.config.videoType.Clear()
        ' Unlike the image section, the known video extensions are added whether or not the video
        ' type box is checked. mpeg adds both spellings.
        If CheckBox_video_mpeg.Checked Then '.mpeg, .mpg
            GlobarVar.config.videoType.Add(".mpeg")
            GlobarVar.config.videoType.Add(".mpg")
        End If
        If CheckBox_video_asf.Checked Then '.asf
            GlobarVar.config.videoType.Add(".asf")
        End If
        If CheckBox_video_avi.Checked Then '.avi
            GlobarVar.config.videoType.Add(".avi")
        End If
        If CheckBox_video_mov.Checked Then '.mov
            GlobarVar.config.videoType.Add(".mov")
        End If
        If CheckBox_video_real.Checked Then '.rmvb
            GlobarVar.config.videoType.Add(".rmvb")
        End If
        If CheckBox_video_wmv.Checked Then '.wmv
            GlobarVar.config.videoType.Add(".wmv")
        End If
        'other extention
        If CheckBox_video_other.Checked Then
            ' Each other video extension gets the same trim, lowercase and leading-dot
            ' normalisation as the image ones.
            For i = 0 To Me.ComboBox1_video.Items.Count - 1
                Dim videoType As String
                videoType = Me.ComboBox1_video.Items.Item(i).ToString.Trim
                videoType = videoType.ToLower
                If videoType.StartsWith(".") Then
                    GlobarVar.config.videoType.Add(videoType)
                Else
                    videoType = "." + videoType
                    GlobarVar.config.videoType.Add(videoType)
                End If
            Next
        End If

        '5 frames
        If CheckBox_video_skinscan.Checked And Me.TextBox_video_frame.Text <> "" Then
            ' The text goes through CInt and then CByte, so only 0 to 255 fits. For example, "300"
            ' raises an overflow error.
            GlobarVar.config.frames = CByte(CInt(TextBox_video_frame.Text))
        Else
            GlobarVar.config.frames = 5
        End If

        'save the data of video
        If CheckBox_video.Checked And Me.CheckBox1_video_data.Checked Then
            ' The video date ranges use the same strictly-later rule, gated by both the video type
            ' box and the video date box.
            If CheckBox_video_created.Checked _
                AndAlso DateTimePicker_video_created_to.Value > DateTimePicker_video_creat_from.Value Then
                GlobarVar.config.videoCreatedFrom = DateTimePicker_video_creat_from.Value
                GlobarVar.config.videoCreatedTo = DateTimePicker_video_created_to.Value
            Else
                GlobarVar.config.videoCreatedFrom = Nothing
                GlobarVar.config.videoCreatedTo = Nothing
            End If

            If CheckBox_video_accessed.Checked _
                AndAlso DateTimePicker_video_accessed_to.Value > DateTimePicker_video_accessed_from.Value Then
                GlobarVar.config.videoAccessedFrom = DateTimePicker_video_accessed_from.Value
                GlobarVar.config.videoAccessedTo = DateTimePicker_video_accessed_to.Value
            Else
                GlobarVar.config.videoAccessedFrom = Nothing
                GlobarVar.config.videoAccessedTo = Nothing
            End If

            If CheckBox_video_modified.Checked _
                AndAlso DateTimePicker_video_modified_to.Value > DateTimePicker_video_modified_from.Value Then
                GlobarVar.config.videoModifiedFrom = DateTimePicker_video_modified_from.Value
                GlobarVar.config.videoModifiedTo = DateTimePicker_video_modified_to.Value
            Else
                GlobarVar.config.videoModifiedFrom = Nothing
                GlobarVar.config.videoModifiedTo = Nothing
            End If

        Else
            ' With video dates off, all six bounds are cleared to Nothing.
            GlobarVar.config.videoCreatedFrom = Nothing
            GlobarVar.config.videoCreatedTo = Nothing
            GlobarVar.config.videoAccessedFrom = Nothing
            GlobarVar.config.videoAccessedTo = Nothing
            GlobarVar.config.videoModifiedFrom = Nothing
            GlobarVar.config.videoModifiedTo = Nothing
        End If

        'fileType.audioType
        GlobarVar.config.audioType.Clear()
        ' The known audio extensions are added whether or not the audio type box is checked.
        If CheckBox_audio_winamp.Checked Then '.wma
            GlobarVar.config.audioType.Add(".wma")
        End If
        If CheckBox_audio_wave.Checked Then '.wav
            GlobarVar.config.audioType.Add(".wav")
        End If
        If CheckBox_audio_rm.Checked Then '.rm
            GlobarVar.config.audioType.Add(".rm")
        End If
        If CheckBox_audio_mp3.Checked Then 'mp3
            GlobarVar.config.audioType.Add(".mp3")
        End If
        'other extention
        If CheckBox_audio_other.Checked Then
            ' Each other audio extension gets the same trim, lowercase and leading-dot
            ' normalisation as the other sections.
            For i = 0 To Me.ComboBox2_audio.Items.Count - 1
                Dim audioType As String
                audioType = Me.ComboBox2_audio.Items.Item(i).ToString.Trim
                audioType = audioType.ToLower
                If audioType.StartsWith(".") Then
                    GlobarVar.config.audioType.Add(audioType)
                Else
                    audioType = "." + audioType
                    GlobarVar.config.audioType.Add(audioType)
                End If
            Next
        End If

    End Sub

#End Region

End Class
