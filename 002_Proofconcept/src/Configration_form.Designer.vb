<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Configration_form
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents p_multimedia As Boot.UI.SimpleTabPage
    Friend WithEvents p_internet As Boot.UI.SimpleTabPage
    Friend WithEvents SplitContainer1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox_image As System.Windows.Forms.GroupBox
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents GroupBox_video As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_audio As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_image As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3_image_exclude As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2_image_skinscan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_imagetype As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker1_image_created_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox5_image_created As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4_image_data As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_image_accessed_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_image_accessed As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_image_accessed_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox7_image_accessed As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_image_modified_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_image_modified As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_image_modified_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox6_image_modified As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker2_image_created_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_image_created As System.Windows.Forms.Label
    Friend WithEvents TextBox4_width As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3_height As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2_larger As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1_smaller As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox10_image_width As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11_image_height As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9_image_larger As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8_image_smaller As System.Windows.Forms.CheckBox
    Friend WithEvents Label_image_width As System.Windows.Forms.Label
    Friend WithEvents Label_image_larger As System.Windows.Forms.Label
    Friend WithEvents Label_image_height As System.Windows.Forms.Label
    Friend WithEvents Label_image_smaller As System.Windows.Forms.Label
    Friend WithEvents CheckBox12_image_jpeg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox15_image_png As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox14_image_gif As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox13_image_bmp As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1_image_ext As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox16_image_other As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TrackBar1_image As System.Windows.Forms.TrackBar
    Friend WithEvents Label_image_high As System.Windows.Forms.Label
    Friend WithEvents Label_image_low As System.Windows.Forms.Label
    Friend WithEvents Button_video_clear As System.Windows.Forms.Button
    Friend WithEvents Button4_video_add As System.Windows.Forms.Button
    Friend WithEvents ComboBox1_video As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_video_other As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_mov As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_asf As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_avi As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_mpeg As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6_video_type As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_video_accessed_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_video_accessed As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_video_accessed_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox_video_accessed As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_video_modified_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_video_modified As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_video_modified_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox_video_modified As System.Windows.Forms.CheckBox
    Friend WithEvents DateTimePicker_video_created_to As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label_video_created As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker_video_creat_from As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBox_video_created As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1_video_data As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_video_frame As System.Windows.Forms.TextBox
    Friend WithEvents Label_video_skinscan As System.Windows.Forms.Label
    Friend WithEvents CheckBox_video_skinscan As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_real As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_wmv As System.Windows.Forms.CheckBox
    Friend WithEvents Button_audio_clear As System.Windows.Forms.Button
    Friend WithEvents Button_audio_add As System.Windows.Forms.Button
    Friend WithEvents ComboBox2_audio As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox_audio_other As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio_rm As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio_wave As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio_winamp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio_mp3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_audio_type As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_internet As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_internet_cookies As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_fav As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_typed_urls As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_temp As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_file_owner As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_alluser As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_mozilla As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_explorer As System.Windows.Forms.CheckBox
    Friend WithEvents Button_load_configration As System.Windows.Forms.Button
    Friend WithEvents Button_save_configration As System.Windows.Forms.Button
    Friend WithEvents Button_done As System.Windows.Forms.Button
    Friend WithEvents Button_exit As System.Windows.Forms.Button
    Friend WithEvents Button_defult As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents p_option As Boot.UI.SimpleTabPage
    Friend WithEvents GroupBox_obscenity As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_safe As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox_safe_image As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_safe_all As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_safe_text As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_safe_audio As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_safe_video As System.Windows.Forms.CheckBox
    Friend WithEvents Button_safe As System.Windows.Forms.Button
    Friend WithEvents CheckBox_word As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_disguised As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_safe_disguised As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_internet_history As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_text As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_text_file_name As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_text_content As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_text_smaller As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents button_close As System.Windows.Forms.Panel
    Friend WithEvents button_minimize As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents button_help As System.Windows.Forms.Button
End Class
