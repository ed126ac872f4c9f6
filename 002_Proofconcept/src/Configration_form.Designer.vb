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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Configration_form))
        Me.p_multimedia = New Boot.UI.SimpleTabPage
        Me.SplitContainer1 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.GroupBox_image = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_image_high = New System.Windows.Forms.Label
        Me.Label_image_low = New System.Windows.Forms.Label
        Me.TrackBar1_image = New System.Windows.Forms.TrackBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox1_image_ext = New System.Windows.Forms.ComboBox
        Me.CheckBox16_image_other = New System.Windows.Forms.CheckBox
        Me.CheckBox15_image_png = New System.Windows.Forms.CheckBox
        Me.CheckBox14_image_gif = New System.Windows.Forms.CheckBox
        Me.CheckBox13_image_bmp = New System.Windows.Forms.CheckBox
        Me.CheckBox12_image_jpeg = New System.Windows.Forms.CheckBox
        Me.Label_image_width = New System.Windows.Forms.Label
        Me.Label_image_larger = New System.Windows.Forms.Label
        Me.Label_image_height = New System.Windows.Forms.Label
        Me.Label_image_smaller = New System.Windows.Forms.Label
        Me.TextBox4_width = New System.Windows.Forms.TextBox
        Me.TextBox3_height = New System.Windows.Forms.TextBox
        Me.TextBox2_larger = New System.Windows.Forms.TextBox
        Me.TextBox1_smaller = New System.Windows.Forms.TextBox
        Me.CheckBox10_image_width = New System.Windows.Forms.CheckBox
        Me.CheckBox11_image_height = New System.Windows.Forms.CheckBox
        Me.CheckBox9_image_larger = New System.Windows.Forms.CheckBox
        Me.CheckBox8_image_smaller = New System.Windows.Forms.CheckBox
        Me.DateTimePicker_image_accessed_to = New System.Windows.Forms.DateTimePicker
        Me.Label_image_accessed = New System.Windows.Forms.Label
        Me.DateTimePicker_image_accessed_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox7_image_accessed = New System.Windows.Forms.CheckBox
        Me.DateTimePicker_image_modified_to = New System.Windows.Forms.DateTimePicker
        Me.Label_image_modified = New System.Windows.Forms.Label
        Me.DateTimePicker_image_modified_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox6_image_modified = New System.Windows.Forms.CheckBox
        Me.DateTimePicker2_image_created_to = New System.Windows.Forms.DateTimePicker
        Me.Label_image_created = New System.Windows.Forms.Label
        Me.DateTimePicker1_image_created_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox5_image_created = New System.Windows.Forms.CheckBox
        Me.CheckBox4_image_data = New System.Windows.Forms.CheckBox
        Me.CheckBox3_image_exclude = New System.Windows.Forms.CheckBox
        Me.CheckBox2_image_skinscan = New System.Windows.Forms.CheckBox
        Me.CheckBox1_imagetype = New System.Windows.Forms.CheckBox
        Me.CheckBox_image = New System.Windows.Forms.CheckBox
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.GroupBox_video = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DateTimePicker_video_accessed_to = New System.Windows.Forms.DateTimePicker
        Me.Label_video_accessed = New System.Windows.Forms.Label
        Me.DateTimePicker_video_accessed_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox_video_accessed = New System.Windows.Forms.CheckBox
        Me.DateTimePicker_video_modified_to = New System.Windows.Forms.DateTimePicker
        Me.Label_video_modified = New System.Windows.Forms.Label
        Me.DateTimePicker_video_modified_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox_video_modified = New System.Windows.Forms.CheckBox
        Me.DateTimePicker_video_created_to = New System.Windows.Forms.DateTimePicker
        Me.Label_video_created = New System.Windows.Forms.Label
        Me.DateTimePicker_video_creat_from = New System.Windows.Forms.DateTimePicker
        Me.CheckBox_video_created = New System.Windows.Forms.CheckBox
        Me.CheckBox1_video_data = New System.Windows.Forms.CheckBox
        Me.TextBox_video_frame = New System.Windows.Forms.TextBox
        Me.Label_video_skinscan = New System.Windows.Forms.Label
        Me.CheckBox_video_skinscan = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_real = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_wmv = New System.Windows.Forms.CheckBox
        Me.Button_video_clear = New System.Windows.Forms.Button
        Me.Button4_video_add = New System.Windows.Forms.Button
        Me.ComboBox1_video = New System.Windows.Forms.ComboBox
        Me.CheckBox_video_other = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_mov = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_asf = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_avi = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_mpeg = New System.Windows.Forms.CheckBox
        Me.CheckBox6_video_type = New System.Windows.Forms.CheckBox
        Me.CheckBox_video = New System.Windows.Forms.CheckBox
        Me.GroupBox_audio = New System.Windows.Forms.GroupBox
        Me.Button_audio_clear = New System.Windows.Forms.Button
        Me.Button_audio_add = New System.Windows.Forms.Button
        Me.ComboBox2_audio = New System.Windows.Forms.ComboBox
        Me.CheckBox_audio_other = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio_rm = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio_wave = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio_winamp = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio_mp3 = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio_type = New System.Windows.Forms.CheckBox
        Me.CheckBox_audio = New System.Windows.Forms.CheckBox
        Me.p_internet = New Boot.UI.SimpleTabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.CheckBox_internet_file_owner = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_alluser = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox_internet_mozilla = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.CheckBox_internet_history = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_explorer = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_fav = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_typed_urls = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_temp = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_cookies = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet = New System.Windows.Forms.CheckBox
        Me.p_option = New Boot.UI.SimpleTabPage
        Me.GroupBox_obscenity = New System.Windows.Forms.GroupBox
        Me.CheckBox_word = New System.Windows.Forms.CheckBox
        Me.CheckBox_disguised = New System.Windows.Forms.CheckBox
        Me.CheckBox_text = New System.Windows.Forms.CheckBox
        Me.CheckBox_text_file_name = New System.Windows.Forms.CheckBox
        Me.CheckBox_text_smaller = New System.Windows.Forms.CheckBox
        Me.CheckBox_text_content = New System.Windows.Forms.CheckBox
        Me.GroupBox_safe = New System.Windows.Forms.GroupBox
        Me.CheckBox_safe_disguised = New System.Windows.Forms.CheckBox
        Me.Button_safe = New System.Windows.Forms.Button
        Me.CheckBox_safe_all = New System.Windows.Forms.CheckBox
        Me.CheckBox_safe_text = New System.Windows.Forms.CheckBox
        Me.CheckBox_safe_audio = New System.Windows.Forms.CheckBox
        Me.CheckBox_safe_video = New System.Windows.Forms.CheckBox
        Me.CheckBox_safe_image = New System.Windows.Forms.CheckBox
        Me.Button_exit = New System.Windows.Forms.Button
        Me.Button_done = New System.Windows.Forms.Button
        Me.Button_load_configration = New System.Windows.Forms.Button
        Me.Button_save_configration = New System.Windows.Forms.Button
        Me.Button_defult = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.button_close = New System.Windows.Forms.Panel
        Me.button_minimize = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.button_help = New System.Windows.Forms.Button
        Dim SimpleTabControl1 As New Boot.UI.SimpleTabControl
        CType(SimpleTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_multimedia.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox_image.SuspendLayout()
        CType(Me.TrackBar1_image, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.GroupBox_video.SuspendLayout()
        Me.GroupBox_audio.SuspendLayout()
        Me.p_internet.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.p_option.SuspendLayout()
        Me.GroupBox_obscenity.SuspendLayout()
        Me.GroupBox_safe.SuspendLayout()
        Me.SuspendLayout()
        '
        'SimpleTabControl1
        '
        SimpleTabControl1.BackColor = System.Drawing.Color.Transparent
        SimpleTabControl1.BorderColor = System.Drawing.Color.Silver
        SimpleTabControl1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        SimpleTabControl1.ForeColor = System.Drawing.Color.Black
        SimpleTabControl1.Location = New System.Drawing.Point(196, 185)
        SimpleTabControl1.Name = "SimpleTabControl1"
        SimpleTabControl1.SelectedIndex = 0
        SimpleTabControl1.SelectedTabColor = System.Drawing.Color.White
        SimpleTabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        SimpleTabControl1.Size = New System.Drawing.Size(618, 505)
        SimpleTabControl1.TabColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(43, Byte), Integer))
        SimpleTabControl1.TabGradientColor = System.Drawing.Color.White
        SimpleTabControl1.TabHeight = 20
        SimpleTabControl1.TabIndex = 0
        SimpleTabControl1.Tabs.AddRange(New Boot.UI.SimpleTabPage() {Me.p_multimedia, Me.p_internet, Me.p_option})
        SimpleTabControl1.TabsBackColor = System.Drawing.Color.Aquamarine
        SimpleTabControl1.Text = "SimpleTabControl1"
        '
        'p_multimedia
        '
        Me.p_multimedia.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_multimedia.BackColor = System.Drawing.Color.White
        Me.p_multimedia.BackgroundImage = My.Resources.Resources.config_logo
        Me.p_multimedia.Controls.Add(Me.SplitContainer1)
        Me.p_multimedia.Location = New System.Drawing.Point(0, 0)
        Me.p_multimedia.Name = "p_multimedia"
        Me.p_multimedia.Size = New System.Drawing.Size(616, 478)
        Me.p_multimedia.TabIndex = 0
        Me.p_multimedia.Text = "Multimedia"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BackColor = System.Drawing.Color.Transparent
        Me.SplitContainer1.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Size = New System.Drawing.Size(616, 475)
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox_image)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer2.Size = New System.Drawing.Size(616, 475)
        Me.SplitContainer2.SplitterDistance = 306
        Me.SplitContainer2.TabIndex = 0
        '
        'GroupBox_image
        '
        Me.GroupBox_image.Controls.Add(Me.Label1)
        Me.GroupBox_image.Controls.Add(Me.Label_image_high)
        Me.GroupBox_image.Controls.Add(Me.Label_image_low)
        Me.GroupBox_image.Controls.Add(Me.TrackBar1_image)
        Me.GroupBox_image.Controls.Add(Me.Button1)
        Me.GroupBox_image.Controls.Add(Me.Button2)
        Me.GroupBox_image.Controls.Add(Me.ComboBox1_image_ext)
        Me.GroupBox_image.Controls.Add(Me.CheckBox16_image_other)
        Me.GroupBox_image.Controls.Add(Me.CheckBox15_image_png)
        Me.GroupBox_image.Controls.Add(Me.CheckBox14_image_gif)
        Me.GroupBox_image.Controls.Add(Me.CheckBox13_image_bmp)
        Me.GroupBox_image.Controls.Add(Me.CheckBox12_image_jpeg)
        Me.GroupBox_image.Controls.Add(Me.Label_image_width)
        Me.GroupBox_image.Controls.Add(Me.Label_image_larger)
        Me.GroupBox_image.Controls.Add(Me.Label_image_height)
        Me.GroupBox_image.Controls.Add(Me.Label_image_smaller)
        Me.GroupBox_image.Controls.Add(Me.TextBox4_width)
        Me.GroupBox_image.Controls.Add(Me.TextBox3_height)
        Me.GroupBox_image.Controls.Add(Me.TextBox2_larger)
        Me.GroupBox_image.Controls.Add(Me.TextBox1_smaller)
        Me.GroupBox_image.Controls.Add(Me.CheckBox10_image_width)
        Me.GroupBox_image.Controls.Add(Me.CheckBox11_image_height)
        Me.GroupBox_image.Controls.Add(Me.CheckBox9_image_larger)
        Me.GroupBox_image.Controls.Add(Me.CheckBox8_image_smaller)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker_image_accessed_to)
        Me.GroupBox_image.Controls.Add(Me.Label_image_accessed)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker_image_accessed_from)
        Me.GroupBox_image.Controls.Add(Me.CheckBox7_image_accessed)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker_image_modified_to)
        Me.GroupBox_image.Controls.Add(Me.Label_image_modified)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker_image_modified_from)
        Me.GroupBox_image.Controls.Add(Me.CheckBox6_image_modified)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker2_image_created_to)
        Me.GroupBox_image.Controls.Add(Me.Label_image_created)
        Me.GroupBox_image.Controls.Add(Me.DateTimePicker1_image_created_from)
        Me.GroupBox_image.Controls.Add(Me.CheckBox5_image_created)
        Me.GroupBox_image.Controls.Add(Me.CheckBox4_image_data)
        Me.GroupBox_image.Controls.Add(Me.CheckBox3_image_exclude)
        Me.GroupBox_image.Controls.Add(Me.CheckBox2_image_skinscan)
        Me.GroupBox_image.Controls.Add(Me.CheckBox1_imagetype)
        Me.GroupBox_image.Controls.Add(Me.CheckBox_image)
        Me.GroupBox_image.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_image.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_image.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_image.Name = "GroupBox_image"
        Me.GroupBox_image.Size = New System.Drawing.Size(306, 475)
        Me.GroupBox_image.TabIndex = 0
        Me.GroupBox_image.TabStop = False
        Me.GroupBox_image.Text = "Images"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 147)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(95, 13)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "SkinScan Analysis:"
        '
        'Label_image_high
        '
        Me.Label_image_high.AutoSize = True
        Me.Label_image_high.Location = New System.Drawing.Point(235, 173)
        Me.Label_image_high.Name = "Label_image_high"
        Me.Label_image_high.Size = New System.Drawing.Size(28, 13)
        Me.Label_image_high.TabIndex = 39
        Me.Label_image_high.Text = "High"
        '
        'Label_image_low
        '
        Me.Label_image_low.AutoSize = True
        Me.Label_image_low.Location = New System.Drawing.Point(39, 173)
        Me.Label_image_low.Name = "Label_image_low"
        Me.Label_image_low.Size = New System.Drawing.Size(26, 13)
        Me.Label_image_low.TabIndex = 38
        Me.Label_image_low.Text = "Low"
        '
        'TrackBar1_image
        '
        Me.TrackBar1_image.AutoSize = False
        Me.TrackBar1_image.BackColor = System.Drawing.Color.AliceBlue
        Me.TrackBar1_image.LargeChange = 1
        Me.TrackBar1_image.Location = New System.Drawing.Point(75, 170)
        Me.TrackBar1_image.Maximum = 12
        Me.TrackBar1_image.Name = "TrackBar1_image"
        Me.TrackBar1_image.Size = New System.Drawing.Size(150, 20)
        Me.TrackBar1_image.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TrackBar1_image, "0.40")
        Me.TrackBar1_image.Value = 4
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.AliceBlue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(231, 108)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(62, 19)
        Me.Button1.TabIndex = 37
        Me.Button1.Text = "Clear List"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.AliceBlue
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Enabled = False
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(186, 108)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(39, 19)
        Me.Button2.TabIndex = 36
        Me.Button2.Text = "Add"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ComboBox1_image_ext
        '
        Me.ComboBox1_image_ext.Enabled = False
        Me.ComboBox1_image_ext.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ComboBox1_image_ext.FormattingEnabled = True
        Me.ComboBox1_image_ext.IntegralHeight = False
        Me.ComboBox1_image_ext.Location = New System.Drawing.Point(84, 108)
        Me.ComboBox1_image_ext.Name = "ComboBox1_image_ext"
        Me.ComboBox1_image_ext.Size = New System.Drawing.Size(96, 19)
        Me.ComboBox1_image_ext.TabIndex = 34
        Me.ComboBox1_image_ext.Text = "Add Extintion Here"
        '
        'CheckBox16_image_other
        '
        Me.CheckBox16_image_other.AutoSize = True
        Me.CheckBox16_image_other.ForeColor = System.Drawing.Color.Black
        Me.CheckBox16_image_other.Location = New System.Drawing.Point(35, 108)
        Me.CheckBox16_image_other.Name = "CheckBox16_image_other"
        Me.CheckBox16_image_other.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox16_image_other.TabIndex = 33
        Me.CheckBox16_image_other.Text = "Other"
        Me.CheckBox16_image_other.UseVisualStyleBackColor = True
        '
        'CheckBox15_image_png
        '
        Me.CheckBox15_image_png.AutoSize = True
        Me.CheckBox15_image_png.ForeColor = System.Drawing.Color.Black
        Me.CheckBox15_image_png.Location = New System.Drawing.Point(166, 88)
        Me.CheckBox15_image_png.Name = "CheckBox15_image_png"
        Me.CheckBox15_image_png.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox15_image_png.TabIndex = 32
        Me.CheckBox15_image_png.Text = "PNG (.png)"
        Me.CheckBox15_image_png.UseVisualStyleBackColor = True
        '
        'CheckBox14_image_gif
        '
        Me.CheckBox14_image_gif.AutoSize = True
        Me.CheckBox14_image_gif.ForeColor = System.Drawing.Color.Black
        Me.CheckBox14_image_gif.Location = New System.Drawing.Point(166, 68)
        Me.CheckBox14_image_gif.Name = "CheckBox14_image_gif"
        Me.CheckBox14_image_gif.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox14_image_gif.TabIndex = 31
        Me.CheckBox14_image_gif.Text = "GIF (.gif)"
        Me.CheckBox14_image_gif.UseVisualStyleBackColor = True
        '
        'CheckBox13_image_bmp
        '
        Me.CheckBox13_image_bmp.AutoSize = True
        Me.CheckBox13_image_bmp.ForeColor = System.Drawing.Color.Black
        Me.CheckBox13_image_bmp.Location = New System.Drawing.Point(35, 88)
        Me.CheckBox13_image_bmp.Name = "CheckBox13_image_bmp"
        Me.CheckBox13_image_bmp.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox13_image_bmp.TabIndex = 30
        Me.CheckBox13_image_bmp.Text = "BMP (.bmp)"
        Me.CheckBox13_image_bmp.UseVisualStyleBackColor = True
        '
        'CheckBox12_image_jpeg
        '
        Me.CheckBox12_image_jpeg.AutoSize = True
        Me.CheckBox12_image_jpeg.Checked = True
        Me.CheckBox12_image_jpeg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox12_image_jpeg.ForeColor = System.Drawing.Color.Black
        Me.CheckBox12_image_jpeg.Location = New System.Drawing.Point(35, 68)
        Me.CheckBox12_image_jpeg.Name = "CheckBox12_image_jpeg"
        Me.CheckBox12_image_jpeg.Size = New System.Drawing.Size(108, 17)
        Me.CheckBox12_image_jpeg.TabIndex = 29
        Me.CheckBox12_image_jpeg.Text = "JPEG (.jpeg .jpg)"
        Me.CheckBox12_image_jpeg.UseVisualStyleBackColor = True
        '
        'Label_image_width
        '
        Me.Label_image_width.AutoSize = True
        Me.Label_image_width.Location = New System.Drawing.Point(202, 310)
        Me.Label_image_width.Name = "Label_image_width"
        Me.Label_image_width.Size = New System.Drawing.Size(34, 13)
        Me.Label_image_width.TabIndex = 28
        Me.Label_image_width.Text = "Pixels"
        '
        'Label_image_larger
        '
        Me.Label_image_larger.AutoSize = True
        Me.Label_image_larger.Enabled = False
        Me.Label_image_larger.Location = New System.Drawing.Point(178, 265)
        Me.Label_image_larger.Name = "Label_image_larger"
        Me.Label_image_larger.Size = New System.Drawing.Size(19, 13)
        Me.Label_image_larger.TabIndex = 27
        Me.Label_image_larger.Text = "Kb"
        '
        'Label_image_height
        '
        Me.Label_image_height.AutoSize = True
        Me.Label_image_height.Location = New System.Drawing.Point(202, 287)
        Me.Label_image_height.Name = "Label_image_height"
        Me.Label_image_height.Size = New System.Drawing.Size(34, 13)
        Me.Label_image_height.TabIndex = 26
        Me.Label_image_height.Text = "Pixels"
        '
        'Label_image_smaller
        '
        Me.Label_image_smaller.AutoSize = True
        Me.Label_image_smaller.Enabled = False
        Me.Label_image_smaller.Location = New System.Drawing.Point(178, 243)
        Me.Label_image_smaller.Name = "Label_image_smaller"
        Me.Label_image_smaller.Size = New System.Drawing.Size(19, 13)
        Me.Label_image_smaller.TabIndex = 25
        Me.Label_image_smaller.Text = "Kb"
        '
        'TextBox4_width
        '
        Me.TextBox4_width.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox4_width.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TextBox4_width.Location = New System.Drawing.Point(154, 309)
        Me.TextBox4_width.MaxLength = 4
        Me.TextBox4_width.Multiline = True
        Me.TextBox4_width.Name = "TextBox4_width"
        Me.TextBox4_width.Size = New System.Drawing.Size(40, 17)
        Me.TextBox4_width.TabIndex = 24
        Me.TextBox4_width.Tag = ""
        Me.TextBox4_width.Text = "75"
        '
        'TextBox3_height
        '
        Me.TextBox3_height.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox3_height.Location = New System.Drawing.Point(154, 286)
        Me.TextBox3_height.MaxLength = 4
        Me.TextBox3_height.Multiline = True
        Me.TextBox3_height.Name = "TextBox3_height"
        Me.TextBox3_height.Size = New System.Drawing.Size(40, 17)
        Me.TextBox3_height.TabIndex = 23
        Me.TextBox3_height.Text = "75"
        '
        'TextBox2_larger
        '
        Me.TextBox2_larger.Enabled = False
        Me.TextBox2_larger.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox2_larger.Location = New System.Drawing.Point(127, 261)
        Me.TextBox2_larger.MaxLength = 5
        Me.TextBox2_larger.Multiline = True
        Me.TextBox2_larger.Name = "TextBox2_larger"
        Me.TextBox2_larger.Size = New System.Drawing.Size(45, 17)
        Me.TextBox2_larger.TabIndex = 22
        '
        'TextBox1_smaller
        '
        Me.TextBox1_smaller.Enabled = False
        Me.TextBox1_smaller.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox1_smaller.Location = New System.Drawing.Point(127, 241)
        Me.TextBox1_smaller.MaxLength = 5
        Me.TextBox1_smaller.Multiline = True
        Me.TextBox1_smaller.Name = "TextBox1_smaller"
        Me.TextBox1_smaller.Size = New System.Drawing.Size(45, 17)
        Me.TextBox1_smaller.TabIndex = 21
        Me.TextBox1_smaller.Text = "10"
        '
        'CheckBox10_image_width
        '
        Me.CheckBox10_image_width.AutoSize = True
        Me.CheckBox10_image_width.Checked = True
        Me.CheckBox10_image_width.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10_image_width.ForeColor = System.Drawing.Color.Black
        Me.CheckBox10_image_width.Location = New System.Drawing.Point(35, 309)
        Me.CheckBox10_image_width.Name = "CheckBox10_image_width"
        Me.CheckBox10_image_width.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox10_image_width.TabIndex = 20
        Me.CheckBox10_image_width.Text = "Width Smaller than"
        Me.CheckBox10_image_width.UseVisualStyleBackColor = True
        '
        'CheckBox11_image_height
        '
        Me.CheckBox11_image_height.AutoSize = True
        Me.CheckBox11_image_height.Checked = True
        Me.CheckBox11_image_height.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox11_image_height.ForeColor = System.Drawing.Color.Black
        Me.CheckBox11_image_height.Location = New System.Drawing.Point(35, 286)
        Me.CheckBox11_image_height.Name = "CheckBox11_image_height"
        Me.CheckBox11_image_height.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox11_image_height.TabIndex = 19
        Me.CheckBox11_image_height.Text = "Height Smaller than"
        Me.CheckBox11_image_height.UseVisualStyleBackColor = True
        '
        'CheckBox9_image_larger
        '
        Me.CheckBox9_image_larger.AutoSize = True
        Me.CheckBox9_image_larger.ForeColor = System.Drawing.Color.Black
        Me.CheckBox9_image_larger.Location = New System.Drawing.Point(35, 264)
        Me.CheckBox9_image_larger.Name = "CheckBox9_image_larger"
        Me.CheckBox9_image_larger.Size = New System.Drawing.Size(82, 17)
        Me.CheckBox9_image_larger.TabIndex = 18
        Me.CheckBox9_image_larger.Text = "Larger than"
        Me.CheckBox9_image_larger.UseVisualStyleBackColor = True
        '
        'CheckBox8_image_smaller
        '
        Me.CheckBox8_image_smaller.AutoSize = True
        Me.CheckBox8_image_smaller.Checked = True
        Me.CheckBox8_image_smaller.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8_image_smaller.ForeColor = System.Drawing.Color.Black
        Me.CheckBox8_image_smaller.Location = New System.Drawing.Point(35, 242)
        Me.CheckBox8_image_smaller.Name = "CheckBox8_image_smaller"
        Me.CheckBox8_image_smaller.Size = New System.Drawing.Size(85, 17)
        Me.CheckBox8_image_smaller.TabIndex = 17
        Me.CheckBox8_image_smaller.Text = "Smaller than"
        Me.CheckBox8_image_smaller.UseVisualStyleBackColor = True
        '
        'DateTimePicker_image_accessed_to
        '
        Me.DateTimePicker_image_accessed_to.Enabled = False
        Me.DateTimePicker_image_accessed_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_image_accessed_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_image_accessed_to.Location = New System.Drawing.Point(205, 400)
        Me.DateTimePicker_image_accessed_to.Name = "DateTimePicker_image_accessed_to"
        Me.DateTimePicker_image_accessed_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_image_accessed_to.TabIndex = 16
        '
        'Label_image_accessed
        '
        Me.Label_image_accessed.AutoSize = True
        Me.Label_image_accessed.Enabled = False
        Me.Label_image_accessed.Location = New System.Drawing.Point(186, 404)
        Me.Label_image_accessed.Name = "Label_image_accessed"
        Me.Label_image_accessed.Size = New System.Drawing.Size(17, 13)
        Me.Label_image_accessed.TabIndex = 15
        Me.Label_image_accessed.Text = "to"
        '
        'DateTimePicker_image_accessed_from
        '
        Me.DateTimePicker_image_accessed_from.Enabled = False
        Me.DateTimePicker_image_accessed_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_image_accessed_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_image_accessed_from.Location = New System.Drawing.Point(99, 400)
        Me.DateTimePicker_image_accessed_from.Name = "DateTimePicker_image_accessed_from"
        Me.DateTimePicker_image_accessed_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_image_accessed_from.TabIndex = 14
        '
        'CheckBox7_image_accessed
        '
        Me.CheckBox7_image_accessed.AutoSize = True
        Me.CheckBox7_image_accessed.ForeColor = System.Drawing.Color.Black
        Me.CheckBox7_image_accessed.Location = New System.Drawing.Point(35, 403)
        Me.CheckBox7_image_accessed.Name = "CheckBox7_image_accessed"
        Me.CheckBox7_image_accessed.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox7_image_accessed.TabIndex = 13
        Me.CheckBox7_image_accessed.Text = "Accessed"
        Me.CheckBox7_image_accessed.UseVisualStyleBackColor = True
        '
        'DateTimePicker_image_modified_to
        '
        Me.DateTimePicker_image_modified_to.Enabled = False
        Me.DateTimePicker_image_modified_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_image_modified_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_image_modified_to.Location = New System.Drawing.Point(205, 426)
        Me.DateTimePicker_image_modified_to.Name = "DateTimePicker_image_modified_to"
        Me.DateTimePicker_image_modified_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_image_modified_to.TabIndex = 12
        '
        'Label_image_modified
        '
        Me.Label_image_modified.AutoSize = True
        Me.Label_image_modified.Enabled = False
        Me.Label_image_modified.Location = New System.Drawing.Point(186, 430)
        Me.Label_image_modified.Name = "Label_image_modified"
        Me.Label_image_modified.Size = New System.Drawing.Size(17, 13)
        Me.Label_image_modified.TabIndex = 11
        Me.Label_image_modified.Text = "to"
        '
        'DateTimePicker_image_modified_from
        '
        Me.DateTimePicker_image_modified_from.Enabled = False
        Me.DateTimePicker_image_modified_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_image_modified_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_image_modified_from.Location = New System.Drawing.Point(99, 426)
        Me.DateTimePicker_image_modified_from.Name = "DateTimePicker_image_modified_from"
        Me.DateTimePicker_image_modified_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_image_modified_from.TabIndex = 10
        '
        'CheckBox6_image_modified
        '
        Me.CheckBox6_image_modified.AutoSize = True
        Me.CheckBox6_image_modified.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6_image_modified.Location = New System.Drawing.Point(35, 429)
        Me.CheckBox6_image_modified.Name = "CheckBox6_image_modified"
        Me.CheckBox6_image_modified.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox6_image_modified.TabIndex = 9
        Me.CheckBox6_image_modified.Text = "Modified"
        Me.CheckBox6_image_modified.UseVisualStyleBackColor = True
        '
        'DateTimePicker2_image_created_to
        '
        Me.DateTimePicker2_image_created_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker2_image_created_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker2_image_created_to.Location = New System.Drawing.Point(205, 374)
        Me.DateTimePicker2_image_created_to.Name = "DateTimePicker2_image_created_to"
        Me.DateTimePicker2_image_created_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker2_image_created_to.TabIndex = 8
        '
        'Label_image_created
        '
        Me.Label_image_created.AutoSize = True
        Me.Label_image_created.Enabled = False
        Me.Label_image_created.Location = New System.Drawing.Point(186, 378)
        Me.Label_image_created.Name = "Label_image_created"
        Me.Label_image_created.Size = New System.Drawing.Size(17, 13)
        Me.Label_image_created.TabIndex = 7
        Me.Label_image_created.Text = "to"
        '
        'DateTimePicker1_image_created_from
        '
        Me.DateTimePicker1_image_created_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker1_image_created_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1_image_created_from.Location = New System.Drawing.Point(99, 374)
        Me.DateTimePicker1_image_created_from.Name = "DateTimePicker1_image_created_from"
        Me.DateTimePicker1_image_created_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker1_image_created_from.TabIndex = 6
        '
        'CheckBox5_image_created
        '
        Me.CheckBox5_image_created.AutoSize = True
        Me.CheckBox5_image_created.Checked = True
        Me.CheckBox5_image_created.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5_image_created.ForeColor = System.Drawing.Color.Black
        Me.CheckBox5_image_created.Location = New System.Drawing.Point(35, 377)
        Me.CheckBox5_image_created.Name = "CheckBox5_image_created"
        Me.CheckBox5_image_created.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox5_image_created.TabIndex = 5
        Me.CheckBox5_image_created.Text = "Created"
        Me.CheckBox5_image_created.UseVisualStyleBackColor = True
        '
        'CheckBox4_image_data
        '
        Me.CheckBox4_image_data.AutoSize = True
        Me.CheckBox4_image_data.Checked = True
        Me.CheckBox4_image_data.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4_image_data.ForeColor = System.Drawing.Color.Black
        Me.CheckBox4_image_data.Location = New System.Drawing.Point(18, 351)
        Me.CheckBox4_image_data.Name = "CheckBox4_image_data"
        Me.CheckBox4_image_data.Size = New System.Drawing.Size(169, 17)
        Me.CheckBox4_image_data.TabIndex = 4
        Me.CheckBox4_image_data.Text = "Look For Image Files By Date:"
        Me.CheckBox4_image_data.UseVisualStyleBackColor = True
        '
        'CheckBox3_image_exclude
        '
        Me.CheckBox3_image_exclude.AutoSize = True
        Me.CheckBox3_image_exclude.Checked = True
        Me.CheckBox3_image_exclude.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3_image_exclude.ForeColor = System.Drawing.Color.Black
        Me.CheckBox3_image_exclude.Location = New System.Drawing.Point(18, 220)
        Me.CheckBox3_image_exclude.Name = "CheckBox3_image_exclude"
        Me.CheckBox3_image_exclude.Size = New System.Drawing.Size(159, 17)
        Me.CheckBox3_image_exclude.TabIndex = 3
        Me.CheckBox3_image_exclude.Text = "Exclude Image Files of Size:"
        Me.CheckBox3_image_exclude.UseVisualStyleBackColor = True
        '
        'CheckBox2_image_skinscan
        '
        Me.CheckBox2_image_skinscan.AutoSize = True
        Me.CheckBox2_image_skinscan.Checked = True
        Me.CheckBox2_image_skinscan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2_image_skinscan.ForeColor = System.Drawing.Color.Black
        Me.CheckBox2_image_skinscan.Location = New System.Drawing.Point(179, 147)
        Me.CheckBox2_image_skinscan.Name = "CheckBox2_image_skinscan"
        Me.CheckBox2_image_skinscan.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox2_image_skinscan.TabIndex = 2
        Me.CheckBox2_image_skinscan.Text = "SkinScan Analysis:"
        Me.CheckBox2_image_skinscan.UseVisualStyleBackColor = True
        Me.CheckBox2_image_skinscan.Visible = False
        '
        'CheckBox1_imagetype
        '
        Me.CheckBox1_imagetype.AutoSize = True
        Me.CheckBox1_imagetype.Checked = True
        Me.CheckBox1_imagetype.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1_imagetype.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1_imagetype.Location = New System.Drawing.Point(18, 45)
        Me.CheckBox1_imagetype.Name = "CheckBox1_imagetype"
        Me.CheckBox1_imagetype.Size = New System.Drawing.Size(155, 17)
        Me.CheckBox1_imagetype.TabIndex = 1
        Me.CheckBox1_imagetype.Text = "Image File Types Included:"
        Me.CheckBox1_imagetype.UseVisualStyleBackColor = True
        '
        'CheckBox_image
        '
        Me.CheckBox_image.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox_image.Checked = True
        Me.CheckBox_image.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_image.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox_image.Name = "CheckBox_image"
        Me.CheckBox_image.Size = New System.Drawing.Size(280, 20)
        Me.CheckBox_image.TabIndex = 0
        Me.CheckBox_image.Text = "Image File Scanning"
        Me.CheckBox_image.UseVisualStyleBackColor = False
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.GroupBox_video)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.GroupBox_audio)
        Me.SplitContainer3.Size = New System.Drawing.Size(306, 475)
        Me.SplitContainer3.SplitterDistance = 302
        Me.SplitContainer3.TabIndex = 0
        '
        'GroupBox_video
        '
        Me.GroupBox_video.Controls.Add(Me.Label3)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_accessed_to)
        Me.GroupBox_video.Controls.Add(Me.Label_video_accessed)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_accessed_from)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_accessed)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_modified_to)
        Me.GroupBox_video.Controls.Add(Me.Label_video_modified)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_modified_from)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_modified)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_created_to)
        Me.GroupBox_video.Controls.Add(Me.Label_video_created)
        Me.GroupBox_video.Controls.Add(Me.DateTimePicker_video_creat_from)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_created)
        Me.GroupBox_video.Controls.Add(Me.CheckBox1_video_data)
        Me.GroupBox_video.Controls.Add(Me.TextBox_video_frame)
        Me.GroupBox_video.Controls.Add(Me.Label_video_skinscan)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_skinscan)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_real)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_wmv)
        Me.GroupBox_video.Controls.Add(Me.Button_video_clear)
        Me.GroupBox_video.Controls.Add(Me.Button4_video_add)
        Me.GroupBox_video.Controls.Add(Me.ComboBox1_video)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_other)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_mov)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_asf)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_avi)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video_mpeg)
        Me.GroupBox_video.Controls.Add(Me.CheckBox6_video_type)
        Me.GroupBox_video.Controls.Add(Me.CheckBox_video)
        Me.GroupBox_video.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_video.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_video.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_video.Name = "GroupBox_video"
        Me.GroupBox_video.Size = New System.Drawing.Size(306, 302)
        Me.GroupBox_video.TabIndex = 0
        Me.GroupBox_video.TabStop = False
        Me.GroupBox_video.Text = "Video"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(95, 13)
        Me.Label3.TabIndex = 41
        Me.Label3.Text = "SkinScan Analysis:"
        '
        'DateTimePicker_video_accessed_to
        '
        Me.DateTimePicker_video_accessed_to.Enabled = False
        Me.DateTimePicker_video_accessed_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_accessed_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_accessed_to.Location = New System.Drawing.Point(197, 246)
        Me.DateTimePicker_video_accessed_to.Name = "DateTimePicker_video_accessed_to"
        Me.DateTimePicker_video_accessed_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_accessed_to.TabIndex = 64
        '
        'Label_video_accessed
        '
        Me.Label_video_accessed.AutoSize = True
        Me.Label_video_accessed.Enabled = False
        Me.Label_video_accessed.Location = New System.Drawing.Point(178, 250)
        Me.Label_video_accessed.Name = "Label_video_accessed"
        Me.Label_video_accessed.Size = New System.Drawing.Size(17, 13)
        Me.Label_video_accessed.TabIndex = 63
        Me.Label_video_accessed.Text = "to"
        '
        'DateTimePicker_video_accessed_from
        '
        Me.DateTimePicker_video_accessed_from.Enabled = False
        Me.DateTimePicker_video_accessed_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_accessed_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_accessed_from.Location = New System.Drawing.Point(91, 246)
        Me.DateTimePicker_video_accessed_from.Name = "DateTimePicker_video_accessed_from"
        Me.DateTimePicker_video_accessed_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_accessed_from.TabIndex = 62
        '
        'CheckBox_video_accessed
        '
        Me.CheckBox_video_accessed.AutoSize = True
        Me.CheckBox_video_accessed.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_accessed.Location = New System.Drawing.Point(27, 249)
        Me.CheckBox_video_accessed.Name = "CheckBox_video_accessed"
        Me.CheckBox_video_accessed.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox_video_accessed.TabIndex = 61
        Me.CheckBox_video_accessed.Text = "Accessed"
        Me.CheckBox_video_accessed.UseVisualStyleBackColor = True
        '
        'DateTimePicker_video_modified_to
        '
        Me.DateTimePicker_video_modified_to.Enabled = False
        Me.DateTimePicker_video_modified_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_modified_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_modified_to.Location = New System.Drawing.Point(197, 272)
        Me.DateTimePicker_video_modified_to.Name = "DateTimePicker_video_modified_to"
        Me.DateTimePicker_video_modified_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_modified_to.TabIndex = 60
        '
        'Label_video_modified
        '
        Me.Label_video_modified.AutoSize = True
        Me.Label_video_modified.Enabled = False
        Me.Label_video_modified.Location = New System.Drawing.Point(178, 276)
        Me.Label_video_modified.Name = "Label_video_modified"
        Me.Label_video_modified.Size = New System.Drawing.Size(17, 13)
        Me.Label_video_modified.TabIndex = 59
        Me.Label_video_modified.Text = "to"
        '
        'DateTimePicker_video_modified_from
        '
        Me.DateTimePicker_video_modified_from.Enabled = False
        Me.DateTimePicker_video_modified_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_modified_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_modified_from.Location = New System.Drawing.Point(91, 272)
        Me.DateTimePicker_video_modified_from.Name = "DateTimePicker_video_modified_from"
        Me.DateTimePicker_video_modified_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_modified_from.TabIndex = 58
        '
        'CheckBox_video_modified
        '
        Me.CheckBox_video_modified.AutoSize = True
        Me.CheckBox_video_modified.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_modified.Location = New System.Drawing.Point(27, 275)
        Me.CheckBox_video_modified.Name = "CheckBox_video_modified"
        Me.CheckBox_video_modified.Size = New System.Drawing.Size(66, 17)
        Me.CheckBox_video_modified.TabIndex = 57
        Me.CheckBox_video_modified.Text = "Modified"
        Me.CheckBox_video_modified.UseVisualStyleBackColor = True
        '
        'DateTimePicker_video_created_to
        '
        Me.DateTimePicker_video_created_to.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_created_to.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_created_to.Location = New System.Drawing.Point(197, 220)
        Me.DateTimePicker_video_created_to.Name = "DateTimePicker_video_created_to"
        Me.DateTimePicker_video_created_to.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_created_to.TabIndex = 56
        '
        'Label_video_created
        '
        Me.Label_video_created.AutoSize = True
        Me.Label_video_created.Enabled = False
        Me.Label_video_created.Location = New System.Drawing.Point(178, 224)
        Me.Label_video_created.Name = "Label_video_created"
        Me.Label_video_created.Size = New System.Drawing.Size(17, 13)
        Me.Label_video_created.TabIndex = 55
        Me.Label_video_created.Text = "to"
        '
        'DateTimePicker_video_creat_from
        '
        Me.DateTimePicker_video_creat_from.Font = New System.Drawing.Font("Arial", 7.0!)
        Me.DateTimePicker_video_creat_from.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker_video_creat_from.Location = New System.Drawing.Point(91, 220)
        Me.DateTimePicker_video_creat_from.Name = "DateTimePicker_video_creat_from"
        Me.DateTimePicker_video_creat_from.Size = New System.Drawing.Size(81, 18)
        Me.DateTimePicker_video_creat_from.TabIndex = 54
        '
        'CheckBox_video_created
        '
        Me.CheckBox_video_created.AutoSize = True
        Me.CheckBox_video_created.Checked = True
        Me.CheckBox_video_created.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_video_created.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_created.Location = New System.Drawing.Point(27, 223)
        Me.CheckBox_video_created.Name = "CheckBox_video_created"
        Me.CheckBox_video_created.Size = New System.Drawing.Size(65, 17)
        Me.CheckBox_video_created.TabIndex = 53
        Me.CheckBox_video_created.Text = "Created"
        Me.CheckBox_video_created.UseVisualStyleBackColor = True
        '
        'CheckBox1_video_data
        '
        Me.CheckBox1_video_data.AutoSize = True
        Me.CheckBox1_video_data.Checked = True
        Me.CheckBox1_video_data.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1_video_data.ForeColor = System.Drawing.Color.Black
        Me.CheckBox1_video_data.Location = New System.Drawing.Point(17, 200)
        Me.CheckBox1_video_data.Name = "CheckBox1_video_data"
        Me.CheckBox1_video_data.Size = New System.Drawing.Size(165, 17)
        Me.CheckBox1_video_data.TabIndex = 52
        Me.CheckBox1_video_data.Text = "Look For Video Files By Date:"
        Me.CheckBox1_video_data.UseVisualStyleBackColor = True
        '
        'TextBox_video_frame
        '
        Me.TextBox_video_frame.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.TextBox_video_frame.Location = New System.Drawing.Point(181, 165)
        Me.TextBox_video_frame.MaxLength = 2
        Me.TextBox_video_frame.Multiline = True
        Me.TextBox_video_frame.Name = "TextBox_video_frame"
        Me.TextBox_video_frame.Size = New System.Drawing.Size(25, 17)
        Me.TextBox_video_frame.TabIndex = 51
        Me.TextBox_video_frame.Text = "5"
        '
        'Label_video_skinscan
        '
        Me.Label_video_skinscan.AutoSize = True
        Me.Label_video_skinscan.Location = New System.Drawing.Point(41, 168)
        Me.Label_video_skinscan.Name = "Label_video_skinscan"
        Me.Label_video_skinscan.Size = New System.Drawing.Size(141, 13)
        Me.Label_video_skinscan.TabIndex = 50
        Me.Label_video_skinscan.Text = "Number of frames per video"
        '
        'CheckBox_video_skinscan
        '
        Me.CheckBox_video_skinscan.AutoSize = True
        Me.CheckBox_video_skinscan.Checked = True
        Me.CheckBox_video_skinscan.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_video_skinscan.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_skinscan.Location = New System.Drawing.Point(181, 147)
        Me.CheckBox_video_skinscan.Name = "CheckBox_video_skinscan"
        Me.CheckBox_video_skinscan.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox_video_skinscan.TabIndex = 49
        Me.CheckBox_video_skinscan.Text = "SkinScan Analysis:"
        Me.CheckBox_video_skinscan.UseVisualStyleBackColor = True
        Me.CheckBox_video_skinscan.Visible = False
        '
        'CheckBox_video_real
        '
        Me.CheckBox_video_real.AutoSize = True
        Me.CheckBox_video_real.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_real.Location = New System.Drawing.Point(223, 88)
        Me.CheckBox_video_real.Name = "CheckBox_video_real"
        Me.CheckBox_video_real.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox_video_real.TabIndex = 48
        Me.CheckBox_video_real.Text = "real (.rmvb)"
        Me.CheckBox_video_real.UseVisualStyleBackColor = True
        '
        'CheckBox_video_wmv
        '
        Me.CheckBox_video_wmv.AutoSize = True
        Me.CheckBox_video_wmv.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_wmv.Location = New System.Drawing.Point(223, 68)
        Me.CheckBox_video_wmv.Name = "CheckBox_video_wmv"
        Me.CheckBox_video_wmv.Size = New System.Drawing.Size(87, 17)
        Me.CheckBox_video_wmv.TabIndex = 47
        Me.CheckBox_video_wmv.Text = "WMV (.wmv)"
        Me.CheckBox_video_wmv.UseVisualStyleBackColor = True
        '
        'Button_video_clear
        '
        Me.Button_video_clear.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_video_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_video_clear.Enabled = False
        Me.Button_video_clear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button_video_clear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button_video_clear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_video_clear.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_video_clear.ForeColor = System.Drawing.Color.Black
        Me.Button_video_clear.Location = New System.Drawing.Point(223, 108)
        Me.Button_video_clear.Name = "Button_video_clear"
        Me.Button_video_clear.Size = New System.Drawing.Size(62, 19)
        Me.Button_video_clear.TabIndex = 46
        Me.Button_video_clear.Text = "Clear List"
        Me.Button_video_clear.UseVisualStyleBackColor = False
        '
        'Button4_video_add
        '
        Me.Button4_video_add.BackColor = System.Drawing.Color.AliceBlue
        Me.Button4_video_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4_video_add.Enabled = False
        Me.Button4_video_add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button4_video_add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button4_video_add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4_video_add.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4_video_add.ForeColor = System.Drawing.Color.Black
        Me.Button4_video_add.Location = New System.Drawing.Point(178, 108)
        Me.Button4_video_add.Name = "Button4_video_add"
        Me.Button4_video_add.Size = New System.Drawing.Size(39, 19)
        Me.Button4_video_add.TabIndex = 45
        Me.Button4_video_add.Text = "Add"
        Me.Button4_video_add.UseVisualStyleBackColor = False
        '
        'ComboBox1_video
        '
        Me.ComboBox1_video.Enabled = False
        Me.ComboBox1_video.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ComboBox1_video.FormattingEnabled = True
        Me.ComboBox1_video.IntegralHeight = False
        Me.ComboBox1_video.Location = New System.Drawing.Point(76, 108)
        Me.ComboBox1_video.Name = "ComboBox1_video"
        Me.ComboBox1_video.Size = New System.Drawing.Size(96, 19)
        Me.ComboBox1_video.TabIndex = 44
        Me.ComboBox1_video.Text = "Add Extintion Here"
        '
        'CheckBox_video_other
        '
        Me.CheckBox_video_other.AutoSize = True
        Me.CheckBox_video_other.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_other.Location = New System.Drawing.Point(27, 108)
        Me.CheckBox_video_other.Name = "CheckBox_video_other"
        Me.CheckBox_video_other.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox_video_other.TabIndex = 43
        Me.CheckBox_video_other.Text = "Other"
        Me.CheckBox_video_other.UseVisualStyleBackColor = True
        '
        'CheckBox_video_mov
        '
        Me.CheckBox_video_mov.AutoSize = True
        Me.CheckBox_video_mov.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_mov.Location = New System.Drawing.Point(142, 88)
        Me.CheckBox_video_mov.Name = "CheckBox_video_mov"
        Me.CheckBox_video_mov.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox_video_mov.TabIndex = 42
        Me.CheckBox_video_mov.Text = "MOV (.mov)"
        Me.CheckBox_video_mov.UseVisualStyleBackColor = True
        '
        'CheckBox_video_asf
        '
        Me.CheckBox_video_asf.AutoSize = True
        Me.CheckBox_video_asf.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_asf.Location = New System.Drawing.Point(142, 68)
        Me.CheckBox_video_asf.Name = "CheckBox_video_asf"
        Me.CheckBox_video_asf.Size = New System.Drawing.Size(75, 17)
        Me.CheckBox_video_asf.TabIndex = 41
        Me.CheckBox_video_asf.Text = "ASF (.asf)"
        Me.CheckBox_video_asf.UseVisualStyleBackColor = True
        '
        'CheckBox_video_avi
        '
        Me.CheckBox_video_avi.AutoSize = True
        Me.CheckBox_video_avi.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_avi.Location = New System.Drawing.Point(27, 88)
        Me.CheckBox_video_avi.Name = "CheckBox_video_avi"
        Me.CheckBox_video_avi.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox_video_avi.TabIndex = 40
        Me.CheckBox_video_avi.Text = "AVI (.avi)"
        Me.CheckBox_video_avi.UseVisualStyleBackColor = True
        '
        'CheckBox_video_mpeg
        '
        Me.CheckBox_video_mpeg.AutoSize = True
        Me.CheckBox_video_mpeg.Checked = True
        Me.CheckBox_video_mpeg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_video_mpeg.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_video_mpeg.Location = New System.Drawing.Point(27, 68)
        Me.CheckBox_video_mpeg.Name = "CheckBox_video_mpeg"
        Me.CheckBox_video_mpeg.Size = New System.Drawing.Size(121, 17)
        Me.CheckBox_video_mpeg.TabIndex = 39
        Me.CheckBox_video_mpeg.Text = "MPEG (.mpeg .mpg)"
        Me.CheckBox_video_mpeg.UseVisualStyleBackColor = True
        '
        'CheckBox6_video_type
        '
        Me.CheckBox6_video_type.AutoSize = True
        Me.CheckBox6_video_type.Checked = True
        Me.CheckBox6_video_type.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6_video_type.ForeColor = System.Drawing.Color.Black
        Me.CheckBox6_video_type.Location = New System.Drawing.Point(17, 45)
        Me.CheckBox6_video_type.Name = "CheckBox6_video_type"
        Me.CheckBox6_video_type.Size = New System.Drawing.Size(151, 17)
        Me.CheckBox6_video_type.TabIndex = 38
        Me.CheckBox6_video_type.Text = "Video File Types Included:"
        Me.CheckBox6_video_type.UseVisualStyleBackColor = True
        '
        'CheckBox_video
        '
        Me.CheckBox_video.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox_video.Checked = True
        Me.CheckBox_video.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_video.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox_video.Name = "CheckBox_video"
        Me.CheckBox_video.Size = New System.Drawing.Size(280, 20)
        Me.CheckBox_video.TabIndex = 1
        Me.CheckBox_video.Text = "Video File Scanning"
        Me.CheckBox_video.UseVisualStyleBackColor = False
        '
        'GroupBox_audio
        '
        Me.GroupBox_audio.Controls.Add(Me.Button_audio_clear)
        Me.GroupBox_audio.Controls.Add(Me.Button_audio_add)
        Me.GroupBox_audio.Controls.Add(Me.ComboBox2_audio)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_other)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_rm)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_wave)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_winamp)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_mp3)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio_type)
        Me.GroupBox_audio.Controls.Add(Me.CheckBox_audio)
        Me.GroupBox_audio.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox_audio.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_audio.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_audio.Name = "GroupBox_audio"
        Me.GroupBox_audio.Size = New System.Drawing.Size(306, 169)
        Me.GroupBox_audio.TabIndex = 0
        Me.GroupBox_audio.TabStop = False
        Me.GroupBox_audio.Text = "Audio"
        '
        'Button_audio_clear
        '
        Me.Button_audio_clear.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_audio_clear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_audio_clear.Enabled = False
        Me.Button_audio_clear.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button_audio_clear.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button_audio_clear.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_audio_clear.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_audio_clear.ForeColor = System.Drawing.Color.Black
        Me.Button_audio_clear.Location = New System.Drawing.Point(226, 123)
        Me.Button_audio_clear.Name = "Button_audio_clear"
        Me.Button_audio_clear.Size = New System.Drawing.Size(62, 19)
        Me.Button_audio_clear.TabIndex = 46
        Me.Button_audio_clear.Text = "Clear List"
        Me.Button_audio_clear.UseVisualStyleBackColor = False
        '
        'Button_audio_add
        '
        Me.Button_audio_add.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_audio_add.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_audio_add.Enabled = False
        Me.Button_audio_add.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button_audio_add.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button_audio_add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_audio_add.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_audio_add.ForeColor = System.Drawing.Color.Black
        Me.Button_audio_add.Location = New System.Drawing.Point(181, 123)
        Me.Button_audio_add.Name = "Button_audio_add"
        Me.Button_audio_add.Size = New System.Drawing.Size(39, 19)
        Me.Button_audio_add.TabIndex = 45
        Me.Button_audio_add.Text = "Add"
        Me.Button_audio_add.UseVisualStyleBackColor = False
        '
        'ComboBox2_audio
        '
        Me.ComboBox2_audio.Enabled = False
        Me.ComboBox2_audio.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.ComboBox2_audio.FormattingEnabled = True
        Me.ComboBox2_audio.IntegralHeight = False
        Me.ComboBox2_audio.Location = New System.Drawing.Point(76, 124)
        Me.ComboBox2_audio.Name = "ComboBox2_audio"
        Me.ComboBox2_audio.Size = New System.Drawing.Size(96, 19)
        Me.ComboBox2_audio.TabIndex = 44
        Me.ComboBox2_audio.Text = "Add Extintion Here"
        '
        'CheckBox_audio_other
        '
        Me.CheckBox_audio_other.AutoSize = True
        Me.CheckBox_audio_other.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_other.Location = New System.Drawing.Point(27, 124)
        Me.CheckBox_audio_other.Name = "CheckBox_audio_other"
        Me.CheckBox_audio_other.Size = New System.Drawing.Size(54, 17)
        Me.CheckBox_audio_other.TabIndex = 43
        Me.CheckBox_audio_other.Text = "Other"
        Me.CheckBox_audio_other.UseVisualStyleBackColor = True
        '
        'CheckBox_audio_rm
        '
        Me.CheckBox_audio_rm.AutoSize = True
        Me.CheckBox_audio_rm.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_rm.Location = New System.Drawing.Point(158, 96)
        Me.CheckBox_audio_rm.Name = "CheckBox_audio_rm"
        Me.CheckBox_audio_rm.Size = New System.Drawing.Size(102, 17)
        Me.CheckBox_audio_rm.TabIndex = 42
        Me.CheckBox_audio_rm.Text = "Realmedia (.rm)"
        Me.CheckBox_audio_rm.UseVisualStyleBackColor = True
        '
        'CheckBox_audio_wave
        '
        Me.CheckBox_audio_wave.AutoSize = True
        Me.CheckBox_audio_wave.Checked = True
        Me.CheckBox_audio_wave.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_audio_wave.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_wave.Location = New System.Drawing.Point(158, 69)
        Me.CheckBox_audio_wave.Name = "CheckBox_audio_wave"
        Me.CheckBox_audio_wave.Size = New System.Drawing.Size(89, 17)
        Me.CheckBox_audio_wave.TabIndex = 41
        Me.CheckBox_audio_wave.Text = "Wave (.wav)"
        Me.CheckBox_audio_wave.UseVisualStyleBackColor = True
        '
        'CheckBox_audio_winamp
        '
        Me.CheckBox_audio_winamp.AutoSize = True
        Me.CheckBox_audio_winamp.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_winamp.Location = New System.Drawing.Point(27, 96)
        Me.CheckBox_audio_winamp.Name = "CheckBox_audio_winamp"
        Me.CheckBox_audio_winamp.Size = New System.Drawing.Size(101, 17)
        Me.CheckBox_audio_winamp.TabIndex = 40
        Me.CheckBox_audio_winamp.Text = "Winamp (.wma)"
        Me.CheckBox_audio_winamp.UseVisualStyleBackColor = True
        '
        'CheckBox_audio_mp3
        '
        Me.CheckBox_audio_mp3.AutoSize = True
        Me.CheckBox_audio_mp3.Checked = True
        Me.CheckBox_audio_mp3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_audio_mp3.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_mp3.Location = New System.Drawing.Point(27, 69)
        Me.CheckBox_audio_mp3.Name = "CheckBox_audio_mp3"
        Me.CheckBox_audio_mp3.Size = New System.Drawing.Size(94, 17)
        Me.CheckBox_audio_mp3.TabIndex = 39
        Me.CheckBox_audio_mp3.Text = "MPEG3 (.mp3)"
        Me.CheckBox_audio_mp3.UseVisualStyleBackColor = True
        '
        'CheckBox_audio_type
        '
        Me.CheckBox_audio_type.AutoSize = True
        Me.CheckBox_audio_type.Checked = True
        Me.CheckBox_audio_type.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_audio_type.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_audio_type.Location = New System.Drawing.Point(17, 45)
        Me.CheckBox_audio_type.Name = "CheckBox_audio_type"
        Me.CheckBox_audio_type.Size = New System.Drawing.Size(152, 17)
        Me.CheckBox_audio_type.TabIndex = 38
        Me.CheckBox_audio_type.Text = "Audio File Types Included:"
        Me.CheckBox_audio_type.UseVisualStyleBackColor = True
        '
        'CheckBox_audio
        '
        Me.CheckBox_audio.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox_audio.Checked = True
        Me.CheckBox_audio.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_audio.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox_audio.Name = "CheckBox_audio"
        Me.CheckBox_audio.Size = New System.Drawing.Size(280, 20)
        Me.CheckBox_audio.TabIndex = 1
        Me.CheckBox_audio.Text = "Audio File Scanning"
        Me.CheckBox_audio.UseVisualStyleBackColor = False
        '
        'p_internet
        '
        Me.p_internet.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_internet.BackColor = System.Drawing.Color.White
        Me.p_internet.BackgroundImage = My.Resources.Resources.config_logo
        Me.p_internet.Controls.Add(Me.GroupBox1)
        Me.p_internet.Location = New System.Drawing.Point(0, 0)
        Me.p_internet.Name = "p_internet"
        Me.p_internet.Size = New System.Drawing.Size(2696, 2368)
        Me.p_internet.TabIndex = 1
        Me.p_internet.Text = "Internet"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.GroupBox4)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox_internet)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(587, 470)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Internet History"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(363, 19)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(214, 445)
        Me.Panel2.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 441)
        Me.Label2.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.CheckBox_internet_file_owner)
        Me.GroupBox4.Controls.Add(Me.CheckBox_internet_alluser)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Black
        Me.GroupBox4.Location = New System.Drawing.Point(19, 259)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(331, 72)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Global Settings"
        '
        'CheckBox_internet_file_owner
        '
        Me.CheckBox_internet_file_owner.AutoSize = True
        Me.CheckBox_internet_file_owner.Checked = True
        Me.CheckBox_internet_file_owner.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_file_owner.Location = New System.Drawing.Point(23, 40)
        Me.CheckBox_internet_file_owner.Name = "CheckBox_internet_file_owner"
        Me.CheckBox_internet_file_owner.Size = New System.Drawing.Size(148, 17)
        Me.CheckBox_internet_file_owner.TabIndex = 6
        Me.CheckBox_internet_file_owner.Text = "Retrieve cache file owner"
        Me.CheckBox_internet_file_owner.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_alluser
        '
        Me.CheckBox_internet_alluser.AutoSize = True
        Me.CheckBox_internet_alluser.Location = New System.Drawing.Point(23, 19)
        Me.CheckBox_internet_alluser.Name = "CheckBox_internet_alluser"
        Me.CheckBox_internet_alluser.Size = New System.Drawing.Size(150, 17)
        Me.CheckBox_internet_alluser.TabIndex = 5
        Me.CheckBox_internet_alluser.Text = "Check All User File History"
        Me.CheckBox_internet_alluser.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_internet_mozilla)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(19, 223)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(331, 47)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Mozilla Firefox"
        Me.GroupBox3.Visible = False
        '
        'CheckBox_internet_mozilla
        '
        Me.CheckBox_internet_mozilla.BackColor = System.Drawing.Color.Gainsboro
        Me.CheckBox_internet_mozilla.Location = New System.Drawing.Point(9, 19)
        Me.CheckBox_internet_mozilla.Name = "CheckBox_internet_mozilla"
        Me.CheckBox_internet_mozilla.Size = New System.Drawing.Size(316, 20)
        Me.CheckBox_internet_mozilla.TabIndex = 2
        Me.CheckBox_internet_mozilla.Text = "Scan for Internet Mozilla Firefox Files "
        Me.CheckBox_internet_mozilla.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_history)
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_explorer)
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_fav)
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_typed_urls)
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_temp)
        Me.GroupBox2.Controls.Add(Me.CheckBox_internet_cookies)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Black
        Me.GroupBox2.Location = New System.Drawing.Point(19, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 153)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Internet Explorer"
        '
        'CheckBox_internet_history
        '
        Me.CheckBox_internet_history.AutoSize = True
        Me.CheckBox_internet_history.Checked = True
        Me.CheckBox_internet_history.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_history.Location = New System.Drawing.Point(20, 130)
        Me.CheckBox_internet_history.Name = "CheckBox_internet_history"
        Me.CheckBox_internet_history.Size = New System.Drawing.Size(103, 17)
        Me.CheckBox_internet_history.TabIndex = 7
        Me.CheckBox_internet_history.Text = "Internet History"
        Me.CheckBox_internet_history.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_explorer
        '
        Me.CheckBox_internet_explorer.BackColor = System.Drawing.Color.Gainsboro
        Me.CheckBox_internet_explorer.Checked = True
        Me.CheckBox_internet_explorer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_explorer.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox_internet_explorer.Name = "CheckBox_internet_explorer"
        Me.CheckBox_internet_explorer.Size = New System.Drawing.Size(316, 20)
        Me.CheckBox_internet_explorer.TabIndex = 6
        Me.CheckBox_internet_explorer.Text = "Scan for Internet Explorer Files "
        Me.CheckBox_internet_explorer.UseVisualStyleBackColor = False
        '
        'CheckBox_internet_fav
        '
        Me.CheckBox_internet_fav.AutoSize = True
        Me.CheckBox_internet_fav.Checked = True
        Me.CheckBox_internet_fav.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_fav.Location = New System.Drawing.Point(20, 110)
        Me.CheckBox_internet_fav.Name = "CheckBox_internet_fav"
        Me.CheckBox_internet_fav.Size = New System.Drawing.Size(71, 17)
        Me.CheckBox_internet_fav.TabIndex = 5
        Me.CheckBox_internet_fav.Text = "Favorites"
        Me.CheckBox_internet_fav.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_typed_urls
        '
        Me.CheckBox_internet_typed_urls.AutoSize = True
        Me.CheckBox_internet_typed_urls.Checked = True
        Me.CheckBox_internet_typed_urls.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_typed_urls.Location = New System.Drawing.Point(20, 89)
        Me.CheckBox_internet_typed_urls.Name = "CheckBox_internet_typed_urls"
        Me.CheckBox_internet_typed_urls.Size = New System.Drawing.Size(83, 17)
        Me.CheckBox_internet_typed_urls.TabIndex = 4
        Me.CheckBox_internet_typed_urls.Text = "Typed URLs"
        Me.CheckBox_internet_typed_urls.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_temp
        '
        Me.CheckBox_internet_temp.AutoSize = True
        Me.CheckBox_internet_temp.Checked = True
        Me.CheckBox_internet_temp.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_temp.Location = New System.Drawing.Point(20, 68)
        Me.CheckBox_internet_temp.Name = "CheckBox_internet_temp"
        Me.CheckBox_internet_temp.Size = New System.Drawing.Size(145, 17)
        Me.CheckBox_internet_temp.TabIndex = 3
        Me.CheckBox_internet_temp.Text = "Temporary Internet Files"
        Me.CheckBox_internet_temp.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_cookies
        '
        Me.CheckBox_internet_cookies.AutoSize = True
        Me.CheckBox_internet_cookies.Checked = True
        Me.CheckBox_internet_cookies.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_cookies.Location = New System.Drawing.Point(20, 45)
        Me.CheckBox_internet_cookies.Name = "CheckBox_internet_cookies"
        Me.CheckBox_internet_cookies.Size = New System.Drawing.Size(63, 17)
        Me.CheckBox_internet_cookies.TabIndex = 2
        Me.CheckBox_internet_cookies.Text = "Cookies"
        Me.CheckBox_internet_cookies.UseVisualStyleBackColor = True
        '
        'CheckBox_internet
        '
        Me.CheckBox_internet.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CheckBox_internet.Checked = True
        Me.CheckBox_internet.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet.Location = New System.Drawing.Point(16, 19)
        Me.CheckBox_internet.Name = "CheckBox_internet"
        Me.CheckBox_internet.Size = New System.Drawing.Size(334, 20)
        Me.CheckBox_internet.TabIndex = 1
        Me.CheckBox_internet.Text = "Scan for Internet History Files "
        Me.CheckBox_internet.UseVisualStyleBackColor = False
        '
        'p_option
        '
        Me.p_option.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.p_option.BackColor = System.Drawing.Color.White
        Me.p_option.BackgroundImage = My.Resources.Resources.config_logo
        Me.p_option.Controls.Add(Me.GroupBox_obscenity)
        Me.p_option.Controls.Add(Me.GroupBox_safe)
        Me.p_option.Location = New System.Drawing.Point(0, 0)
        Me.p_option.Name = "p_option"
        Me.p_option.Size = New System.Drawing.Size(2696, 2368)
        Me.p_option.TabIndex = 2
        Me.p_option.Text = "Options"
        '
        'GroupBox_obscenity
        '
        Me.GroupBox_obscenity.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_word)
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_disguised)
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_text)
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_text_file_name)
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_text_smaller)
        Me.GroupBox_obscenity.Controls.Add(Me.CheckBox_text_content)
        Me.GroupBox_obscenity.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_obscenity.Location = New System.Drawing.Point(18, 255)
        Me.GroupBox_obscenity.Name = "GroupBox_obscenity"
        Me.GroupBox_obscenity.Size = New System.Drawing.Size(310, 248)
        Me.GroupBox_obscenity.TabIndex = 1
        Me.GroupBox_obscenity.TabStop = False
        Me.GroupBox_obscenity.Text = "File Obscenity"
        '
        'CheckBox_word
        '
        Me.CheckBox_word.AutoSize = True
        Me.CheckBox_word.Location = New System.Drawing.Point(24, 144)
        Me.CheckBox_word.Name = "CheckBox_word"
        Me.CheckBox_word.Size = New System.Drawing.Size(114, 17)
        Me.CheckBox_word.TabIndex = 9
        Me.CheckBox_word.Text = "Include Word Files"
        Me.CheckBox_word.UseVisualStyleBackColor = True
        '
        'CheckBox_disguised
        '
        Me.CheckBox_disguised.BackColor = System.Drawing.Color.Gainsboro
        Me.CheckBox_disguised.Location = New System.Drawing.Point(6, 182)
        Me.CheckBox_disguised.Name = "CheckBox_disguised"
        Me.CheckBox_disguised.Size = New System.Drawing.Size(288, 20)
        Me.CheckBox_disguised.TabIndex = 8
        Me.CheckBox_disguised.Text = "Include Disguised Files"
        Me.CheckBox_disguised.UseVisualStyleBackColor = False
        '
        'CheckBox_text
        '
        Me.CheckBox_text.BackColor = System.Drawing.Color.Gainsboro
        Me.CheckBox_text.Checked = True
        Me.CheckBox_text.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_text.Location = New System.Drawing.Point(6, 29)
        Me.CheckBox_text.Name = "CheckBox_text"
        Me.CheckBox_text.Size = New System.Drawing.Size(288, 20)
        Me.CheckBox_text.TabIndex = 7
        Me.CheckBox_text.Text = "Scan for Obscenity In Text Files "
        Me.CheckBox_text.UseVisualStyleBackColor = False
        '
        'CheckBox_text_file_name
        '
        Me.CheckBox_text_file_name.AutoSize = True
        Me.CheckBox_text_file_name.Checked = True
        Me.CheckBox_text_file_name.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_text_file_name.Location = New System.Drawing.Point(24, 60)
        Me.CheckBox_text_file_name.Name = "CheckBox_text_file_name"
        Me.CheckBox_text_file_name.Size = New System.Drawing.Size(179, 17)
        Me.CheckBox_text_file_name.TabIndex = 3
        Me.CheckBox_text_file_name.Text = "Check File Names For Obscenity"
        Me.CheckBox_text_file_name.UseVisualStyleBackColor = True
        '
        'CheckBox_text_smaller
        '
        Me.CheckBox_text_smaller.AutoSize = True
        Me.CheckBox_text_smaller.Checked = True
        Me.CheckBox_text_smaller.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_text_smaller.Location = New System.Drawing.Point(24, 116)
        Me.CheckBox_text_smaller.Name = "CheckBox_text_smaller"
        Me.CheckBox_text_smaller.Size = New System.Drawing.Size(197, 17)
        Me.CheckBox_text_smaller.TabIndex = 5
        Me.CheckBox_text_smaller.Text = "Only Text Files Smaller Than 250 Kb"
        Me.CheckBox_text_smaller.UseVisualStyleBackColor = True
        '
        'CheckBox_text_content
        '
        Me.CheckBox_text_content.AutoSize = True
        Me.CheckBox_text_content.Checked = True
        Me.CheckBox_text_content.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_text_content.Location = New System.Drawing.Point(24, 88)
        Me.CheckBox_text_content.Name = "CheckBox_text_content"
        Me.CheckBox_text_content.Size = New System.Drawing.Size(211, 17)
        Me.CheckBox_text_content.TabIndex = 4
        Me.CheckBox_text_content.Text = "Check Text File Content For Obscenity"
        Me.CheckBox_text_content.UseVisualStyleBackColor = True
        '
        'GroupBox_safe
        '
        Me.GroupBox_safe.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_disguised)
        Me.GroupBox_safe.Controls.Add(Me.Button_safe)
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_all)
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_text)
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_audio)
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_video)
        Me.GroupBox_safe.Controls.Add(Me.CheckBox_safe_image)
        Me.GroupBox_safe.ForeColor = System.Drawing.Color.Black
        Me.GroupBox_safe.Location = New System.Drawing.Point(18, 15)
        Me.GroupBox_safe.Name = "GroupBox_safe"
        Me.GroupBox_safe.Size = New System.Drawing.Size(310, 234)
        Me.GroupBox_safe.TabIndex = 0
        Me.GroupBox_safe.TabStop = False
        Me.GroupBox_safe.Text = "Safe List"
        '
        'CheckBox_safe_disguised
        '
        Me.CheckBox_safe_disguised.AutoSize = True
        Me.CheckBox_safe_disguised.Location = New System.Drawing.Point(21, 141)
        Me.CheckBox_safe_disguised.Name = "CheckBox_safe_disguised"
        Me.CheckBox_safe_disguised.Size = New System.Drawing.Size(167, 17)
        Me.CheckBox_safe_disguised.TabIndex = 47
        Me.CheckBox_safe_disguised.Text = "Clean Disguised files Safe List"
        Me.CheckBox_safe_disguised.UseVisualStyleBackColor = True
        '
        'Button_safe
        '
        Me.Button_safe.BackColor = System.Drawing.Color.AliceBlue
        Me.Button_safe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_safe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightYellow
        Me.Button_safe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.MintCream
        Me.Button_safe.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_safe.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_safe.ForeColor = System.Drawing.Color.Black
        Me.Button_safe.Location = New System.Drawing.Point(96, 196)
        Me.Button_safe.Name = "Button_safe"
        Me.Button_safe.Size = New System.Drawing.Size(86, 19)
        Me.Button_safe.TabIndex = 46
        Me.Button_safe.Text = "Clean"
        Me.Button_safe.UseVisualStyleBackColor = False
        '
        'CheckBox_safe_all
        '
        Me.CheckBox_safe_all.AutoSize = True
        Me.CheckBox_safe_all.Location = New System.Drawing.Point(21, 169)
        Me.CheckBox_safe_all.Name = "CheckBox_safe_all"
        Me.CheckBox_safe_all.Size = New System.Drawing.Size(116, 17)
        Me.CheckBox_safe_all.TabIndex = 7
        Me.CheckBox_safe_all.Text = "Clean All Safe Lists"
        Me.CheckBox_safe_all.UseVisualStyleBackColor = True
        '
        'CheckBox_safe_text
        '
        Me.CheckBox_safe_text.AutoSize = True
        Me.CheckBox_safe_text.Location = New System.Drawing.Point(21, 113)
        Me.CheckBox_safe_text.Name = "CheckBox_safe_text"
        Me.CheckBox_safe_text.Size = New System.Drawing.Size(122, 17)
        Me.CheckBox_safe_text.TabIndex = 6
        Me.CheckBox_safe_text.Text = "Clean Text Safe List"
        Me.CheckBox_safe_text.UseVisualStyleBackColor = True
        '
        'CheckBox_safe_audio
        '
        Me.CheckBox_safe_audio.AutoSize = True
        Me.CheckBox_safe_audio.Location = New System.Drawing.Point(21, 85)
        Me.CheckBox_safe_audio.Name = "CheckBox_safe_audio"
        Me.CheckBox_safe_audio.Size = New System.Drawing.Size(127, 17)
        Me.CheckBox_safe_audio.TabIndex = 5
        Me.CheckBox_safe_audio.Text = "Clean Audio Safe List"
        Me.CheckBox_safe_audio.UseVisualStyleBackColor = True
        '
        'CheckBox_safe_video
        '
        Me.CheckBox_safe_video.AutoSize = True
        Me.CheckBox_safe_video.Location = New System.Drawing.Point(21, 57)
        Me.CheckBox_safe_video.Name = "CheckBox_safe_video"
        Me.CheckBox_safe_video.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox_safe_video.TabIndex = 4
        Me.CheckBox_safe_video.Text = "Clean Video Safe List"
        Me.CheckBox_safe_video.UseVisualStyleBackColor = True
        '
        'CheckBox_safe_image
        '
        Me.CheckBox_safe_image.AutoSize = True
        Me.CheckBox_safe_image.Location = New System.Drawing.Point(21, 29)
        Me.CheckBox_safe_image.Name = "CheckBox_safe_image"
        Me.CheckBox_safe_image.Size = New System.Drawing.Size(130, 17)
        Me.CheckBox_safe_image.TabIndex = 3
        Me.CheckBox_safe_image.Text = "Clean Image Safe List"
        Me.CheckBox_safe_image.UseVisualStyleBackColor = True
        '
        'Button_exit
        '
        Me.Button_exit.BackColor = System.Drawing.Color.Transparent
        Me.Button_exit.BackgroundImage = My.Resources.Resources.white
        Me.Button_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_exit.FlatAppearance.BorderSize = 0
        Me.Button_exit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_exit.Location = New System.Drawing.Point(693, 36)
        Me.Button_exit.Name = "Button_exit"
        Me.Button_exit.Size = New System.Drawing.Size(94, 30)
        Me.Button_exit.TabIndex = 3
        Me.Button_exit.UseVisualStyleBackColor = False
        '
        'Button_done
        '
        Me.Button_done.BackColor = System.Drawing.Color.Transparent
        Me.Button_done.BackgroundImage = My.Resources.Resources.white
        Me.Button_done.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_done.FlatAppearance.BorderSize = 0
        Me.Button_done.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_done.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_done.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_done.Location = New System.Drawing.Point(479, 36)
        Me.Button_done.Name = "Button_done"
        Me.Button_done.Size = New System.Drawing.Size(94, 30)
        Me.Button_done.TabIndex = 0
        Me.Button_done.UseVisualStyleBackColor = False
        '
        'Button_load_configration
        '
        Me.Button_load_configration.BackColor = System.Drawing.Color.Transparent
        Me.Button_load_configration.BackgroundImage = My.Resources.Resources.purple
        Me.Button_load_configration.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_load_configration.FlatAppearance.BorderSize = 0
        Me.Button_load_configration.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button_load_configration.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_load_configration.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_load_configration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_load_configration.Location = New System.Drawing.Point(13, 274)
        Me.Button_load_configration.Name = "Button_load_configration"
        Me.Button_load_configration.Size = New System.Drawing.Size(145, 30)
        Me.Button_load_configration.TabIndex = 2
        Me.Button_load_configration.UseVisualStyleBackColor = False
        '
        'Button_save_configration
        '
        Me.Button_save_configration.BackColor = System.Drawing.Color.Transparent
        Me.Button_save_configration.BackgroundImage = My.Resources.Resources.purple
        Me.Button_save_configration.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_save_configration.FlatAppearance.BorderSize = 0
        Me.Button_save_configration.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button_save_configration.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_save_configration.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_save_configration.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_save_configration.Location = New System.Drawing.Point(13, 316)
        Me.Button_save_configration.Name = "Button_save_configration"
        Me.Button_save_configration.Size = New System.Drawing.Size(145, 30)
        Me.Button_save_configration.TabIndex = 1
        Me.Button_save_configration.UseVisualStyleBackColor = False
        '
        'Button_defult
        '
        Me.Button_defult.BackColor = System.Drawing.Color.Transparent
        Me.Button_defult.BackgroundImage = My.Resources.Resources.purple
        Me.Button_defult.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_defult.FlatAppearance.BorderSize = 0
        Me.Button_defult.FlatAppearance.CheckedBackColor = System.Drawing.Color.Transparent
        Me.Button_defult.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_defult.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_defult.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_defult.Location = New System.Drawing.Point(13, 230)
        Me.Button_defult.Name = "Button_defult"
        Me.Button_defult.Size = New System.Drawing.Size(145, 30)
        Me.Button_defult.TabIndex = 3
        Me.Button_defult.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'button_close
        '
        Me.button_close.BackColor = System.Drawing.Color.Transparent
        Me.button_close.BackgroundImage = My.Resources.Resources.bt_xclose
        Me.button_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_close.Location = New System.Drawing.Point(789, 0)
        Me.button_close.Name = "button_close"
        Me.button_close.Size = New System.Drawing.Size(28, 15)
        Me.button_close.TabIndex = 26
        '
        'button_minimize
        '
        Me.button_minimize.BackColor = System.Drawing.Color.Transparent
        Me.button_minimize.BackgroundImage = My.Resources.Resources.bt_minimize
        Me.button_minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_minimize.Location = New System.Drawing.Point(761, 0)
        Me.button_minimize.Name = "button_minimize"
        Me.button_minimize.Size = New System.Drawing.Size(28, 15)
        Me.button_minimize.TabIndex = 25
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Location = New System.Drawing.Point(760, 188)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(56, 22)
        Me.Panel1.TabIndex = 27
        '
        'button_help
        '
        Me.button_help.BackColor = System.Drawing.Color.Transparent
        Me.button_help.BackgroundImage = My.Resources.Resources.white
        Me.button_help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_help.FlatAppearance.BorderSize = 0
        Me.button_help.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.button_help.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.button_help.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_help.Location = New System.Drawing.Point(583, 36)
        Me.button_help.Name = "button_help"
        Me.button_help.Size = New System.Drawing.Size(94, 30)
        Me.button_help.TabIndex = 28
        Me.button_help.UseVisualStyleBackColor = False
        '
        'Configration_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = My.Resources.Resources.PT_02_Config
        Me.ClientSize = New System.Drawing.Size(850, 720)
        Me.Controls.Add(Me.button_help)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_save_configration)
        Me.Controls.Add(Me.Button_load_configration)
        Me.Controls.Add(Me.Button_done)
        Me.Controls.Add(Me.Button_exit)
        Me.Controls.Add(Me.button_close)
        Me.Controls.Add(Me.button_minimize)
        Me.Controls.Add(Me.Button_defult)
        Me.Controls.Add(SimpleTabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Configration_form"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Porn Terminator Delete Porn Pro"
        CType(SimpleTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_multimedia.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox_image.ResumeLayout(False)
        Me.GroupBox_image.PerformLayout()
        CType(Me.TrackBar1_image, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.GroupBox_video.ResumeLayout(False)
        Me.GroupBox_video.PerformLayout()
        Me.GroupBox_audio.ResumeLayout(False)
        Me.GroupBox_audio.PerformLayout()
        Me.p_internet.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.p_option.ResumeLayout(False)
        Me.GroupBox_obscenity.ResumeLayout(False)
        Me.GroupBox_obscenity.PerformLayout()
        Me.GroupBox_safe.ResumeLayout(False)
        Me.GroupBox_safe.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
