' Keeps the options form's controls consistent as the user toggles them: which are enabled, which
' are checked, and what default values they hold. It also lets the window be dragged from its
' client area and stops it from being maximized. Each media or browser group has a master
' checkbox, sub-option checkboxes and detail controls, and a detail control is enabled only when
' every checkbox above it in its chain is checked. Per-group helper routines recompute a whole
' chain from current Checked values; the master's handler and the sub-option's handler both call
' them. Setting Checked or Enabled in code raises those controls' own change events, so one click
' can run several handlers in nested order.
Imports System.Security.Permissions

Partial Public Class Configration_form
    Inherits System.Windows.Forms.Form

#Region "Windows resize"

    ''' <summary>
    ''' Intercepts two kinds of window message before the base form sees them. Hit tests are
    ''' rewritten so the client area acts like a title bar for dragging, and the maximize system
    ''' command is dropped.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Select Case m.Msg

            Case WM_NCHITTEST
                ' The base procedure must run first so m.Result holds its hit-test answer. Only a
                ' client-area answer becomes caption, so borders and other regions keep their
                ' normal behaviour.
                MyBase.WndProc(m)
                If m.Result = New IntPtr(HTCLIENT) Then m.Result = New IntPtr(HTCAPTION)

            Case Else
                ' &H112 is WM_SYSCOMMAND. Windows uses the low four bits of its command code
                ' internally, so they are masked off before comparing; a code such as &HF032 And
                ' &HFFF0 gives &HF030, the maximize command.
                If m.Msg = &H112 Then
                    Select Case m.WParam.ToInt32 And &HFFF0
                        Case &HF030
                            ' Returning without calling MyBase.WndProc discards the maximize
                            ' command. Because the client area reports itself as caption, a
                            ' double-click anywhere inside the form would otherwise maximize it as
                            ' well.
                            Exit Sub
                    End Select
                End If
                ' All other messages, including other system commands such as minimize and close,
                ' reach the base handler unchanged.
                MyBase.WndProc(m)
        End Select
    End Sub

#End Region

    ''' <summary>
    ''' Disabling the smaller-than box empties it, so a disabled filter carries no number;
    ''' re-enabling does not restore the value. This is why check_image_exclude writes its defaults
    ''' only after the child checkbox handlers have run.
    ''' </summary>
    Private Sub TextBox1_smaller_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1_smaller.EnabledChanged
        If TextBox1_smaller.Enabled = False Then
            TextBox1_smaller.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' KeyValue 48-57 and 96-105 are the top-row and numeric-pad digit keys (Keys.D0 to D9, NumPad0
    ''' to NumPad9). Releasing any other key, such as Backspace (8), Shift (16) or an arrow, wipes
    ''' the whole text, not just the last character. This runs on key up, so the character is
    ''' already in the box; text pasted with the mouse is not checked.
    ''' </summary>
    Private Sub TextBox1_smaller_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1_smaller.KeyUp
        If e.KeyValue < 48 Or (e.KeyValue > 57 And e.KeyValue < 96) Or e.KeyValue > 105 Then
            TextBox1_smaller.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same rule as the smaller box: disabling empties the larger-than value.
    ''' </summary>
    Private Sub TextBox2_larger_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2_larger.EnabledChanged
        If TextBox2_larger.Enabled = False Then
            TextBox2_larger.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only check as TextBox1_smaller_KeyUp.
    ''' </summary>
    Private Sub TextBox2_larger_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2_larger.KeyUp
        If e.KeyValue < 48 Or (e.KeyValue > 57 And e.KeyValue < 96) Or e.KeyValue > 105 Then
            TextBox2_larger.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Unlike the size boxes, this box is reset on enabling, not on disabling. Each time it becomes
    ''' enabled it gets the Byte 80, converted to the text "80", which overwrites anything typed;
    ''' disabling leaves the text in place.
    ''' </summary>
    Private Sub TextBox3_height_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3_height.EnabledChanged
        If TextBox3_height.Enabled = True Then
            TextBox3_height.Text = CByte(80)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only check, applied to the height value.
    ''' </summary>
    Private Sub TextBox3_height_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox3_height.KeyUp
        If e.KeyValue < 48 Or (e.KeyValue > 57 And e.KeyValue < 96) Or e.KeyValue > 105 Then
            TextBox3_height.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Mirror of the height handler: each enabling sets the width text to "80".
    ''' </summary>
    Private Sub TextBox4_width_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4_width.EnabledChanged
        If TextBox4_width.Enabled = True Then
            TextBox4_width.Text = CByte(80)
        End If
    End Sub

    ''' <summary>
    ''' Same digit-only check, applied to the width value.
    ''' </summary>
    Private Sub TextBox4_width_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox4_width.KeyUp
        If e.KeyValue < 48 Or (e.KeyValue > 57 And e.KeyValue < 96) Or e.KeyValue > 105 Then
            TextBox4_width.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Adds whatever is typed in the combo box as a new item with no check. Repeated clicks
    ''' therefore add duplicates, and an empty box adds an empty entry.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ComboBox1_image_ext.Items.Add(ComboBox1_image_ext.Text)
    End Sub

    ''' <summary>
    ''' Removes every added extension and puts the prompt text back in the edit field. If Button2 is
    ''' clicked next, that prompt text is itself added as an item.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComboBox1_image_ext.Items.Clear()
        ComboBox1_image_ext.Text = "Add Extintion Here"
    End Sub

    ''' <summary>
    ''' Looks only at this checkbox's own state. check_image_type applies the full condition, which
    ''' also needs the image master and the type filter checked; this checkbox is disabled unless
    ''' both are checked, so in normal clicking the two agree.
    ''' </summary>
    Private Sub CheckBox16_image_other_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16_image_other.CheckedChanged

        ComboBox1_image_ext.Enabled = CheckBox16_image_other.Checked
        Button1.Enabled = CheckBox16_image_other.Checked
        Button2.Enabled = CheckBox16_image_other.Checked

    End Sub

    Private Sub CheckBox1_imagetype_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1_imagetype.CheckedChanged
        check_image_type()
    End Sub

    Private Sub CheckBox2_image_skinscan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2_image_skinscan.CheckedChanged
        check_image_skinscan()
    End Sub

    ''' <summary>
    ''' Master image switch. It mirrors its state onto the JPEG checkbox, so turning images on
    ''' pre-selects JPEG and turning them off clears it. The four helpers read
    ''' CheckBox_image.Checked directly, so calling them before the Enabled assignments still gives
    ''' current results. check_image_exclude also resets the size filters and their defaults every
    ''' time this changes.
    ''' </summary>
    Private Sub CheckBox_image_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_image.CheckedChanged
        CheckBox12_image_jpeg.Checked = CheckBox_image.Checked
        check_image_date()
        check_image_exclude()
        check_image_skinscan()
        check_image_type()

        ' The sub-option checkboxes can be clicked only while the master is on. Their Checked
        ' values are kept, so turning the master back on restores the earlier choices.
        CheckBox1_imagetype.Enabled = CheckBox_image.Checked
        CheckBox2_image_skinscan.Enabled = CheckBox_image.Checked
        CheckBox3_image_exclude.Enabled = CheckBox_image.Checked
        CheckBox4_image_data.Enabled = CheckBox_image.Checked
    End Sub

    Private Sub CheckBox3_image_exclude_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3_image_exclude.CheckedChanged
        check_image_exclude()
    End Sub

    ''' <summary>
    ''' Enables the smaller-than box and its label from this checkbox alone. Disabling triggers
    ''' TextBox1_smaller_EnabledChanged, which clears the text.
    ''' </summary>
    Private Sub CheckBox8_image_smaller_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8_image_smaller.CheckedChanged

        TextBox1_smaller.Enabled = CheckBox8_image_smaller.Checked
        Label_image_smaller.Enabled = CheckBox8_image_smaller.Checked

    End Sub

    Private Sub CheckBox9_image_larger_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9_image_larger.CheckedChanged

        TextBox2_larger.Enabled = CheckBox9_image_larger.Checked
        Label_image_larger.Enabled = CheckBox9_image_larger.Checked

    End Sub

    ''' <summary>
    ''' Enabling the width box here triggers its EnabledChanged handler, which fills in 80.
    ''' </summary>
    Private Sub CheckBox10_image_width_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10_image_width.CheckedChanged

        TextBox4_width.Enabled = CheckBox10_image_width.Checked
        Label_image_width.Enabled = CheckBox10_image_width.Checked

    End Sub

    Private Sub CheckBox11_image_height_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11_image_height.CheckedChanged

        TextBox3_height.Enabled = CheckBox11_image_height.Checked
        Label_image_height.Enabled = CheckBox11_image_height.Checked

    End Sub

    Private Sub CheckBox4_image_data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4_image_data.CheckedChanged
        check_image_date()
    End Sub

    ''' <summary>
    ''' A date range can be edited only when the image master, the date filter and this date
    ''' checkbox are all checked. The to-picker and the label copy the from-picker's state, so the
    ''' pair always switches together.
    ''' </summary>
    Private Sub CheckBox5_image_created_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5_image_created.CheckedChanged

        DateTimePicker1_image_created_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox5_image_created.Checked
        DateTimePicker2_image_created_to.Enabled = DateTimePicker1_image_created_from.Enabled
        Label_image_created.Enabled = DateTimePicker1_image_created_from.Enabled

    End Sub

    Private Sub CheckBox6_image_modified_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6_image_modified.CheckedChanged

        DateTimePicker_image_modified_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox6_image_modified.Checked
        DateTimePicker_image_modified_to.Enabled = DateTimePicker_image_modified_from.Enabled
        Label_image_modified.Enabled = DateTimePicker_image_modified_from.Enabled

    End Sub

    Private Sub CheckBox7_image_accessed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7_image_accessed.CheckedChanged

        DateTimePicker_image_accessed_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox7_image_accessed.Checked
        DateTimePicker_image_accessed_to.Enabled = DateTimePicker_image_accessed_from.Enabled
        Label_image_accessed.Enabled = DateTimePicker_image_accessed_from.Enabled

    End Sub

    ''' <summary>
    ''' Recomputes the whole image date chain. The three date-kind checkboxes depend on the master
    ''' and the date filter, and each picker pair also depends on its own checkbox. It runs when
    ''' either the master or the date filter toggles, because either can change every result; the
    ''' date-kind boxes keep their Checked states.
    ''' </summary>
    Sub check_image_date()
        CheckBox5_image_created.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked
        CheckBox6_image_modified.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked
        CheckBox7_image_accessed.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked
        DateTimePicker1_image_created_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox5_image_created.Checked
        DateTimePicker2_image_created_to.Enabled = DateTimePicker1_image_created_from.Enabled
        Label_image_created.Enabled = DateTimePicker1_image_created_from.Enabled

        DateTimePicker_image_accessed_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox7_image_accessed.Checked
        DateTimePicker_image_accessed_to.Enabled = DateTimePicker_image_accessed_from.Enabled
        Label_image_accessed.Enabled = DateTimePicker_image_accessed_from.Enabled

        DateTimePicker_image_modified_from.Enabled = CheckBox_image.Checked And CheckBox4_image_data.Checked And CheckBox6_image_modified.Checked
        DateTimePicker_image_modified_to.Enabled = DateTimePicker_image_modified_from.Enabled
        Label_image_modified.Enabled = DateTimePicker_image_modified_from.Enabled
    End Sub

    ''' <summary>
    ''' Recomputes the size-exclusion chain. Unlike the date chain, it also forces the four child
    ''' checkboxes to match the exclude checkbox. Toggling exclude, or the master that calls this,
    ''' therefore sets all four on or all four off.
    ''' </summary>
    Sub check_image_exclude()

        CheckBox8_image_smaller.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked
        CheckBox9_image_larger.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked
        ' Assigning Checked raises the child's CheckedChanged only when the value actually
        ' changes. That handler enables or disables the text box from the child alone, and
        ' disabling clears the text.
        CheckBox8_image_smaller.Checked() = CheckBox3_image_exclude.Checked
        CheckBox9_image_larger.Checked() = CheckBox3_image_exclude.Checked
        ' The defaults are written after the child handlers ran, so a box they just enabled is not
        ' left empty. Example: turning exclude on with images on gives smaller 5 and larger 2000,
        ' with the integers converted to text. Earlier user values are overwritten.
        If CheckBox3_image_exclude.Checked = True Then
            TextBox1_smaller.Text = 5
            TextBox2_larger.Text = 2000
        End If

        CheckBox10_image_width.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked
        CheckBox11_image_height.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked

        ' Checking these enables the width and height boxes through their handlers, which set each
        ' one to 80.
        CheckBox10_image_width.Checked() = CheckBox3_image_exclude.Checked
        CheckBox11_image_height.Checked() = CheckBox3_image_exclude.Checked

        ' The final Enabled values also require the image master, which the child handlers ignore.
        ' With the master off, these lines disable smaller and larger and their handlers clear
        ' them. Height and width keep their text, because their handlers act only on enabling.
        TextBox1_smaller.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked And CheckBox8_image_smaller.Checked
        TextBox2_larger.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked And CheckBox9_image_larger.Checked

        Label_image_smaller.Enabled = TextBox1_smaller.Enabled

        Label_image_larger.Enabled = TextBox2_larger.Enabled

        TextBox3_height.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked And CheckBox11_image_height.Checked
        TextBox4_width.Enabled = CheckBox_image.Checked And CheckBox3_image_exclude.Checked And CheckBox10_image_width.Checked

        Label_image_width.Enabled = TextBox4_width.Enabled

        Label_image_height.Enabled = TextBox3_height.Enabled

    End Sub

    ''' <summary>
    ''' The slider and its two labels follow the master and skin-scan checkboxes. The slider keeps
    ''' its value while disabled.
    ''' </summary>
    Sub check_image_skinscan()

        TrackBar1_image.Enabled = CheckBox_image.Checked And CheckBox2_image_skinscan.Checked
        Label_image_low.Enabled = CheckBox_image.Checked And CheckBox2_image_skinscan.Checked
        Label_image_high.Enabled = CheckBox_image.Checked And CheckBox2_image_skinscan.Checked
    End Sub

    ''' <summary>
    ''' Recomputes the image type chain. The five format checkboxes need the master and the type
    ''' filter, and the extension combo with its add and clear buttons also needs the other
    ''' checkbox. Checked states are not touched, so JPEG keeps whatever the master handler set.
    ''' </summary>
    Sub check_image_type()

        CheckBox12_image_jpeg.Enabled = CheckBox1_imagetype.Checked And CheckBox_image.Checked
        CheckBox13_image_bmp.Enabled = CheckBox1_imagetype.Checked And CheckBox_image.Checked
        CheckBox14_image_gif.Enabled = CheckBox1_imagetype.Checked And CheckBox_image.Checked
        CheckBox15_image_png.Enabled = CheckBox_image.Checked And CheckBox1_imagetype.Checked
        CheckBox16_image_other.Enabled = CheckBox_image.Checked And CheckBox1_imagetype.Checked

        ComboBox1_image_ext.Enabled = CheckBox_image.Checked And CheckBox1_imagetype.Checked And CheckBox16_image_other.Checked
        Button2.Enabled = CheckBox_image.Checked And CheckBox1_imagetype.Checked And CheckBox16_image_other.Checked
        Button1.Enabled = CheckBox_image.Checked And CheckBox1_imagetype.Checked And CheckBox16_image_other.Checked

    End Sub

    ''' <summary>
    ''' Same add behaviour as Button2, applied to the video extension list; duplicates and empty
    ''' text are accepted.
    ''' </summary>
    Private Sub Button4_video_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4_video_add.Click
        ComboBox1_video.Items.Add(ComboBox1_video.Text)
    End Sub

    ''' <summary>
    ''' Empties the video extension list and restores the prompt text.
    ''' </summary>
    Private Sub Button_video_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_video_clear.Click
        ComboBox1_video.Items.Clear()
        ComboBox1_video.Text = "Add Extintion Here"
    End Sub

    ''' <summary>
    ''' The frame value accepts digits only, with the same whole-text wipe on any other key.
    ''' </summary>
    Private Sub TextBox_video_frame_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox_video_frame.KeyUp
        If e.KeyValue < 48 Or (e.KeyValue > 57 And e.KeyValue < 96) Or e.KeyValue > 105 Then
            TextBox_video_frame.Text = ""
        End If
    End Sub

    Private Sub CheckBox6_video_type_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6_video_type.CheckedChanged
        check_video_type()
    End Sub

    ''' <summary>
    ''' Unlike its image counterpart, this handler applies the full chain: master, type filter and
    ''' other must all be checked.
    ''' </summary>
    Private Sub CheckBox_video_other_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_other.CheckedChanged

        ComboBox1_video.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked And CheckBox_video_other.Checked
        Button4_video_add.Enabled = ComboBox1_video.Enabled
        Button_video_clear.Enabled = ComboBox1_video.Enabled

    End Sub

    Private Sub CheckBox_video_skinscan_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_skinscan.CheckedChanged
        check_video_skinscan()
    End Sub

    Private Sub CheckBox1_video_data_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1_video_data.CheckedChanged
        check_video_date()
    End Sub

    ''' <summary>
    ''' Master video switch. Unlike the image master, it changes no checkbox's Checked state, only
    ''' Enabled. The helpers read CheckBox_video.Checked directly, so calling them first is fine.
    ''' </summary>
    Private Sub CheckBox_video_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video.CheckedChanged

        check_video_date()
        check_video_skinscan()
        check_video_type()

        CheckBox1_video_data.Enabled = CheckBox_video.Checked
        CheckBox_video_skinscan.Enabled = CheckBox_video.Checked
        CheckBox6_video_type.Enabled = CheckBox_video.Checked

    End Sub

    ''' <summary>
    ''' Each video date handler recomputes only its own picker pair; check_video_date updates all
    ''' three when the master or the date filter changes.
    ''' </summary>
    Private Sub CheckBox_video_accessed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_accessed.CheckedChanged

        DateTimePicker_video_accessed_from.Enabled = CheckBox_video.Checked And
                                                     CheckBox1_video_data.Checked And
                                                     CheckBox_video_accessed.Checked
        DateTimePicker_video_accessed_to.Enabled = DateTimePicker_video_accessed_from.Enabled
        Label_video_accessed.Enabled = DateTimePicker_video_accessed_from.Enabled

    End Sub

    Private Sub CheckBox_video_created_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_created.CheckedChanged

        DateTimePicker_video_creat_from.Enabled = CheckBox_video.Checked And
                                                  CheckBox1_video_data.Checked And
                                                  CheckBox_video_created.Checked
        DateTimePicker_video_created_to.Enabled = DateTimePicker_video_creat_from.Enabled
        Label_video_created.Enabled = DateTimePicker_video_creat_from.Enabled

    End Sub

    Private Sub CheckBox_video_modified_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_video_modified.CheckedChanged

        DateTimePicker_video_modified_from.Enabled = CheckBox_video.Checked And
                                                     CheckBox1_video_data.Checked And
                                                     CheckBox_video_modified.Checked
        DateTimePicker_video_modified_to.Enabled = DateTimePicker_video_modified_from.Enabled
        Label_video_modified.Enabled = DateTimePicker_video_modified_from.Enabled

    End Sub


    ''' <summary>
    ''' Video version of check_image_date. The date-kind checkboxes need the master and the date
    ''' filter, and each picker pair also needs its own checkbox.
    ''' </summary>
    Sub check_video_date()
        CheckBox_video_created.Enabled = CheckBox_video.Checked And
                                                          CheckBox1_video_data.Checked
        CheckBox_video_accessed.Enabled = CheckBox_video.Checked And
                                                          CheckBox1_video_data.Checked
        CheckBox_video_modified.Enabled = CheckBox_video.Checked And
                                                          CheckBox1_video_data.Checked
        DateTimePicker_video_accessed_from.Enabled = CheckBox_video.Checked And
                                                     CheckBox1_video_data.Checked And
                                                     CheckBox_video_accessed.Checked
        DateTimePicker_video_accessed_to.Enabled = DateTimePicker_video_accessed_from.Enabled
        Label_video_accessed.Enabled = DateTimePicker_video_accessed_from.Enabled


        DateTimePicker_video_creat_from.Enabled = CheckBox_video.Checked And
                                                  CheckBox1_video_data.Checked And
                                                  CheckBox_video_created.Checked
        DateTimePicker_video_created_to.Enabled = DateTimePicker_video_creat_from.Enabled
        Label_video_created.Enabled = DateTimePicker_video_creat_from.Enabled

        DateTimePicker_video_modified_from.Enabled = CheckBox_video.Checked And
                                                     CheckBox1_video_data.Checked And
                                                     CheckBox_video_modified.Checked
        DateTimePicker_video_modified_to.Enabled = DateTimePicker_video_modified_from.Enabled
        Label_video_modified.Enabled = DateTimePicker_video_modified_from.Enabled

    End Sub

    ''' <summary>
    ''' The frame box follows the label, so both are enabled only when the master and skin-scan are
    ''' checked. The frame text is kept while disabled.
    ''' </summary>
    Sub check_video_skinscan()

        Label_video_skinscan.Enabled = CheckBox_video_skinscan.Checked And CheckBox_video.Checked
        TextBox_video_frame.Enabled = Label_video_skinscan.Enabled

    End Sub

    ''' <summary>
    ''' The six format checkboxes and other follow the master and the type filter. The extension
    ''' combo and its two buttons also need other checked.
    ''' </summary>
    Sub check_video_type()

        CheckBox_video_asf.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_avi.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_mov.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_mpeg.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_real.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_wmv.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        CheckBox_video_other.Enabled = CheckBox_video.Checked And CheckBox6_video_type.Checked
        ComboBox1_video.Enabled = CheckBox_video.Checked And
                                  CheckBox6_video_type.Checked And
                                  CheckBox_video_other.Checked
        Button4_video_add.Enabled = ComboBox1_video.Enabled
        Button_video_clear.Enabled = ComboBox1_video.Enabled

    End Sub

    ''' <summary>
    ''' Adds the typed audio extension as is, duplicates included.
    ''' </summary>
    Private Sub Button_audio_add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_audio_add.Click
        ComboBox2_audio.Items.Add(ComboBox2_audio.Text)
    End Sub

    ''' <summary>
    ''' Empties the audio extension list and restores the prompt text.
    ''' </summary>
    Private Sub Button_audio_clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_audio_clear.Click
        ComboBox2_audio.Items.Clear()
        ComboBox2_audio.Text = "Add Extintion Here"
    End Sub

    Private Sub CheckBox_audio_type_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_audio_type.CheckedChanged
        check_audio_type()
    End Sub

    ''' <summary>
    ''' Audio has a single sub-option, the type filter. The helper reads the master directly, so it
    ''' can run before the type checkbox's Enabled changes.
    ''' </summary>
    Private Sub CheckBox_audio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_audio.CheckedChanged

        check_audio_type()
        CheckBox_audio_type.Enabled = CheckBox_audio.Checked

    End Sub

    ''' <summary>
    ''' Applies the full audio chain: master, type filter and other must all be checked.
    ''' </summary>
    Private Sub CheckBox_audio_other_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_audio_other.CheckedChanged

        ComboBox2_audio.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked And CheckBox_audio_other.Checked
        Button_audio_clear.Enabled = ComboBox2_audio.Enabled
        Button_audio_add.Enabled = ComboBox2_audio.Enabled

    End Sub

    ''' <summary>
    ''' The four formats and other need the master and the type filter. The combo and its buttons
    ''' also need other checked.
    ''' </summary>
    Sub check_audio_type()

        CheckBox_audio_mp3.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked
        CheckBox_audio_rm.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked
        CheckBox_audio_wave.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked
        CheckBox_audio_winamp.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked
        CheckBox_audio_other.Enabled = CheckBox_audio.Checked And CheckBox_audio_type.Checked
        ComboBox2_audio.Enabled = CheckBox_audio.Checked And
                                  CheckBox_audio_type.Checked And
                                  CheckBox_audio_other.Checked
        Button_audio_clear.Enabled = ComboBox2_audio.Enabled
        Button_audio_add.Enabled = ComboBox2_audio.Enabled

    End Sub

    Private Sub CheckBox_internet_explorer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_explorer.CheckedChanged

        check_internet_explorer()

    End Sub

    Private Sub CheckBox_internet_mozilla_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet_mozilla.CheckedChanged

        check_internet_mozilla()

    End Sub

    ''' <summary>
    ''' Master internet switch. check_internet_explorer first runs with the old Explorer state.
    ''' Setting CheckBox_internet_explorer.Checked afterwards raises its handler, which reruns the
    ''' helper with the new value whenever that value changes. Example: master turned on while
    ''' Explorer is off; the first pass disables all five items, then Explorer becomes checked and
    ''' the second pass enables and checks them.
    ''' </summary>
    Private Sub CheckBox_internet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox_internet.CheckedChanged

        check_internet_explorer()
        check_internet_mozilla()

        CheckBox_internet_explorer.Checked = CheckBox_internet.Checked
        CheckBox_internet_alluser.Enabled = CheckBox_internet.Checked
        CheckBox_internet_file_owner.Enabled = CheckBox_internet.Checked

    End Sub

    Sub check_internet_mozilla()


    End Sub

    ''' <summary>
    ''' The Explorer item checkboxes are enabled and checked exactly when both the master and
    ''' Explorer are checked. Turning Explorer on selects all five, and turning it off clears them
    ''' and discards individual choices.
    ''' </summary>
    Sub check_internet_explorer()

        CheckBox_internet_cookies.Enabled = CheckBox_internet.Checked And CheckBox_internet_explorer.Checked
        CheckBox_internet_fav.Enabled = CheckBox_internet_cookies.Enabled
        CheckBox_internet_typed_urls.Enabled = CheckBox_internet_cookies.Enabled
        CheckBox_internet_temp.Enabled = CheckBox_internet_cookies.Enabled
        CheckBox_internet_history.Enabled = CheckBox_internet_cookies.Enabled

        CheckBox_internet_cookies.Checked = CheckBox_internet.Checked And CheckBox_internet_explorer.Checked
        ' Checked copies the cookies checkbox's Enabled, which was just set from the same
        ' condition, so all five end up equal.
        CheckBox_internet_fav.Checked = CheckBox_internet_cookies.Enabled
        CheckBox_internet_typed_urls.Checked = CheckBox_internet_cookies.Enabled
        CheckBox_internet_temp.Checked = CheckBox_internet_cookies.Enabled
        CheckBox_internet_history.Checked = CheckBox_internet_cookies.Enabled
    End Sub


End Class
