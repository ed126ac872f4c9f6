' Holds the configuration window's reset-to-baseline routine, its locked-settings path, its help
' launcher and the hover skins and window controls of its custom buttons. defult writes a fixed
' state into the image, video, audio, internet and text option controls. getMessage replaces any
' settings change with a modal notice and then closes this form. Each MouseHover handler swaps a
' button to a hover resource and its MouseLeave partner restores the plain one, so both halves of
' a pair must be changed together. The help button picks its page from whichever option panel can
' currently take focus.
Partial Public Class Configration_form
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts every listed option back to one fixed baseline. Extension combo boxes lose all
    ''' user-added items, and their edit text is reset to a prompt string.
    ''' </summary>
    Public Sub defult()

        CheckBox_image.Checked = True
        CheckBox1_imagetype.Checked = True
        CheckBox12_image_jpeg.Checked = True
        CheckBox13_image_bmp.Checked = False
        CheckBox14_image_gif.Checked = False
        CheckBox15_image_png.Checked = False
        CheckBox16_image_other.Checked = False
        ' Clearing the items drops any extensions added earlier, so a reset cannot keep custom
        ' types.
        ComboBox1_image_ext.Items.Clear()
        ComboBox1_image_ext.Text = "Add Extintion Here"

        CheckBox2_image_skinscan.Checked = True
        ' The value must lie between the track bar's Minimum and Maximum, or the assignment throws
        ' ArgumentOutOfRangeException.
        TrackBar1_image.Value = 3
        CheckBox3_image_exclude.Checked = True

        CheckBox8_image_smaller.Checked = True
        CheckBox9_image_larger.Checked = True
        ' The bounds are stored as text, so whatever reads these boxes has to parse them.
        TextBox1_smaller.Text = "5"
        TextBox2_larger.Text = "2000"

        CheckBox10_image_width.Checked = True
        CheckBox11_image_height.Checked = True
        ' The integer becomes the string "80" by implicit conversion, which compiles only with
        ' Option Strict Off; the same applies to the frame box below.
        TextBox3_height.Text = 80
        TextBox4_width.Text = 80

        ' The date-based image filters start switched off.
        CheckBox4_image_data.Checked = False
        CheckBox5_image_created.Checked = False
        CheckBox6_image_modified.Checked = False
        CheckBox7_image_accessed.Checked = False

        'video tab
        CheckBox_video.Checked = True
        CheckBox6_video_type.Checked = True
        CheckBox_video_mpeg.Checked = True
        CheckBox_video_mov.Checked = False
        CheckBox_video_other.Checked = False
        CheckBox_video_real.Checked = False
        CheckBox_video_wmv.Checked = True
        CheckBox_video_avi.Checked = True
        CheckBox_video_asf.Checked = False
        ComboBox1_video.Items.Clear()
        ComboBox1_video.Text = "Add Extintion Here"

        CheckBox_video_skinscan.Checked = True
        TextBox_video_frame.Text = 3

        CheckBox1_video_data.Checked = False
        CheckBox_video_accessed.Checked = False
        CheckBox_video_created.Checked = False
        CheckBox_video_modified.Checked = False

        CheckBox_audio.Checked = True
        CheckBox_audio_type.Checked = True
        CheckBox_audio_mp3.Checked = True
        CheckBox_audio_wave.Checked = True
        CheckBox_audio_winamp.Checked = False
        CheckBox_audio_rm.Checked = False
        CheckBox_audio_other.Checked = False
        ComboBox2_audio.Items.Clear()
        ComboBox2_audio.Text = "Add Extintion Here"

        CheckBox_internet.Checked = True
        CheckBox_internet_alluser.Checked = False
        CheckBox_internet_cookies.Checked = True
        CheckBox_internet_history.Checked = True
        CheckBox_internet_explorer.Checked = True
        CheckBox_internet_fav.Checked = True
        CheckBox_internet_file_owner.Checked = True
        CheckBox_internet_typed_urls.Checked = True
        CheckBox_internet_mozilla.Checked = False
        CheckBox_internet_temp.Checked = True

        CheckBox_word.Checked = False
        CheckBox_disguised.Checked = False

        ' If this box was False, the change raises CheckBox_text_CheckedChanged, which re-enables
        ' the text sub-options and the word and disguised boxes and unchecks those two. If it was
        ' already True, no event fires and their Enabled state stays as it was.
        CheckBox_text.Checked = True
        CheckBox_text_content.Checked = True
        CheckBox_text_file_name.Checked = True
        CheckBox_text_smaller.Checked = True

    End Sub

    ''' <summary>
    ''' Message code 3 makes FullVersion show its locked-configuration text. ShowDialog blocks until
    ''' that notice closes, and then this form closes as well, so callers must not use the form
    ''' after this returns.
    ''' </summary>
    Public Sub getMessage()
        Dim full As New Proof_concept.FullVersion(3)
        full.ShowDialog()
        Me.Close()
    End Sub
    Private Sub Button_done_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_done.MouseHover
        Button_done.BackgroundImage = My.Resources.white_hover
        ToolTip1.SetToolTip(Button_done, "Save & Exit")
    End Sub

    Private Sub Button_exit_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_exit.MouseHover
        Button_exit.BackgroundImage = My.Resources.white_hover
        ToolTip1.SetToolTip(Button_exit, "Exit without saving")
    End Sub

    ''' <summary>
    ''' The content, file-name and size sub-options follow the master box in both Checked and
    ''' Enabled. Word and disguised follow it only in Enabled and are always cleared, so turning
    ''' text on leaves those two off until the user ticks them.
    ''' </summary>
    Private Sub CheckBox_text_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_text.CheckedChanged
        CheckBox_text_content.Checked = CheckBox_text.Checked
        CheckBox_text_content.Enabled = CheckBox_text.Checked

        CheckBox_text_file_name.Checked = CheckBox_text.Checked
        CheckBox_text_file_name.Enabled = CheckBox_text.Checked

        CheckBox_text_smaller.Checked = CheckBox_text.Checked
        CheckBox_text_smaller.Enabled = CheckBox_text.Checked

        CheckBox_word.Enabled = CheckBox_text.Checked
        CheckBox_word.Checked = False

        CheckBox_disguised.Enabled = CheckBox_text.Checked
        CheckBox_disguised.Checked = False

    End Sub

    Private Sub button_help_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_help.Click
        Dim help_viewer As String = "hh.exe"
        Dim param As String

        ' CanFocus is True only for a panel that is visible and enabled, so the page follows the
        ' panel on show. Multimedia is tested first, and when neither panel qualifies the options
        ' page is used.
        If p_multimedia.CanFocus Then
            ' Builds an ms-its address of the form "ms-its:<exe folder>\sbooks.chm::<page path>",
            ' which hh.exe opens directly at that page inside the compiled help file.
            param = "ms-its:" & temporary.exe_path & "\sbooks.chm::" & _
                    "Porn Terminator Help\Configuration Menus\Books\Multimedia Preferences\sbookh.htm"

        ElseIf p_internet.CanFocus Then
            param = "ms-its:" & temporary.exe_path & "\sbooks.chm::" & _
                    "Porn Terminator Help\Configuration Menus\Books\Internet Preferences\sbookh.htm"

        Else
            param = "ms-its:" & temporary.exe_path & "\sbooks.chm::" & _
                    "Porn Terminator Help\Configuration Menus\Books\Options Preferences\sbookh.htm"

        End If
        ' If hh.exe cannot be started, the failure is shown in a message box and the form stays
        ' usable.
        Try
            Process.Start(help_viewer, param)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub button_help_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_help.MouseHover
        button_help.BackgroundImage = My.Resources.white_hover
    End Sub

    Private Sub button_help_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_help.MouseLeave
        button_help.BackgroundImage = My.Resources.white
    End Sub

    Private Sub button_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_close.Click
        Me.Close()
    End Sub

    Private Sub button_close_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseHover
        Me.button_close.BackgroundImage = My.Resources.bt_xclose_hover
    End Sub

    Private Sub button_close_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_close.MouseLeave
        Me.button_close.BackgroundImage = My.Resources.bt_xclose
    End Sub

    Private Sub button_minimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles button_minimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub button_minimize_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_minimize.MouseHover
        Me.button_minimize.BackgroundImage = My.Resources.bt_minimize2_hover
    End Sub

    Private Sub button_minimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles button_minimize.MouseLeave
        Me.button_minimize.BackgroundImage = My.Resources.bt_minimize
    End Sub

    ''' <summary>
    ''' Refresh forces an immediate repaint of the form and its child controls on every move event.
    ''' </summary>
    Private Sub Configration_form_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        Me.Refresh()
    End Sub

    Private Sub Button_exit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_exit.MouseLeave
        Button_exit.BackgroundImage = My.Resources.white
    End Sub

    Private Sub Button_done_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_done.MouseLeave
        Button_done.BackgroundImage = My.Resources.white
    End Sub

    ''' <summary>
    ''' The configuration-file buttons use the purple resources, while done and exit use the white
    ''' ones.
    ''' </summary>
    Private Sub Button_defult_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_defult.MouseHover
        Button_defult.BackgroundImage = My.Resources.purple_hover
    End Sub
    Private Sub Button_defult_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_defult.MouseLeave
        Button_defult.BackgroundImage = My.Resources.purple
    End Sub

    Private Sub Button_load_configration_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_load_configration.MouseHover
        Button_load_configration.BackgroundImage = My.Resources.purple_hover
    End Sub
    Private Sub Button_load_configration_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_load_configration.MouseLeave
        Button_load_configration.BackgroundImage = My.Resources.purple
    End Sub


    Private Sub Button_save_configration_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_save_configration.MouseHover
        Button_save_configration.BackgroundImage = My.Resources.purple_hover
    End Sub
    Private Sub Button_save_configration_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button_save_configration.MouseLeave
        Button_save_configration.BackgroundImage = My.Resources.purple
    End Sub
End Class
