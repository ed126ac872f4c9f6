Partial Class Result_view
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Result_view))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_open = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_copyto = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_properties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_selectall = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_selectnone = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_addsafe = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_removesafe = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_video = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_video_open = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_video_copy = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_video_delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_video_properties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_video_select = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_video_selectnon = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_video_safe = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_video_removesafe = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_image = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_image_open = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_image_copy = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_image_delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_image_properties = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_image_select = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_image_selectnon = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_image_safe = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_image_removesafe = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_internet = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.menu_internet_open = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_internet_delete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.menu_internet_select = New System.Windows.Forms.ToolStripMenuItem
        Me.menu_internet_selectnon = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.SimpleTabPage1 = New Boot.UI.SimpleTabPage
        Me.p_disguised = New Boot.UI.SimpleTabPage
        Me.Panel_del_disguised = New System.Windows.Forms.Panel
        Me.Label_del_disguised = New System.Windows.Forms.Label
        Me.ProgressBar_disguised = New System.Windows.Forms.ProgressBar
        Me.Button_disguised_action = New System.Windows.Forms.Button
        Me.DataGridView_disguised = New System.Windows.Forms.DataGridView
        Me.disguised_file_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.disguised_type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.disguised_path = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.disguised_modified = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.disguised_size = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label10 = New System.Windows.Forms.Label
        Me.p_enternet = New Boot.UI.SimpleTabPage
        Me.DataGridView_internet_history = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.url_dw = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBox_internet_history = New System.Windows.Forms.CheckBox
        Me.DataGridView_typed_urls = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBox_internet_typed_urls = New System.Windows.Forms.CheckBox
        Me.CheckBox_internet_favorite = New System.Windows.Forms.CheckBox
        Me.DataGridView_fav = New System.Windows.Forms.DataGridView
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridView_fav_fav_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_fav_url = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_fav_user_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_fav_contents = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_del_internet = New System.Windows.Forms.Panel
        Me.Label_del_internet = New System.Windows.Forms.Label
        Me.ProgressBar_internet = New System.Windows.Forms.ProgressBar
        Me.CheckBox_internet_cooki = New System.Windows.Forms.CheckBox
        Me.Button_internet_action = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBox_internet_temporary = New System.Windows.Forms.CheckBox
        Me.DataGridView_cookie = New System.Windows.Forms.DataGridView
        Me.Column_checkBox2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_cooki_filename = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_cooki_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_cooki_location = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1_ = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel_temporary_internet = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DataGridView_url = New System.Windows.Forms.DataGridView
        Me.Column_checkBox_tem = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column_url = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_user = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_keyword = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridView_url_info = New System.Windows.Forms.DataGridView
        Me.Column_checkBox = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Column_filename = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_date = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_visit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_location = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.p_text = New Boot.UI.SimpleTabPage
        Me.Panel_del_text = New System.Windows.Forms.Panel
        Me.Label_del_text = New System.Windows.Forms.Label
        Me.ProgressBar_text = New System.Windows.Forms.ProgressBar
        Me.sort_data_text = New System.Windows.Forms.CheckBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.sort_size_text = New System.Windows.Forms.CheckBox
        Me.sort_obsc_text = New System.Windows.Forms.CheckBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Column2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.file_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.obscene = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sample = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.path = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modified = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.size = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sort_path_text = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.sort_type_text = New System.Windows.Forms.CheckBox
        Me.sort_alph_text = New System.Windows.Forms.CheckBox
        Me.B_result_help = New System.Windows.Forms.Panel
        Me.p_audio = New Boot.UI.SimpleTabPage
        Me.Panel_del_audio = New System.Windows.Forms.Panel
        Me.Label_del_audio = New System.Windows.Forms.Label
        Me.ProgressBar_audio = New System.Windows.Forms.ProgressBar
        Me.sort_date_audio = New System.Windows.Forms.CheckBox
        Me.sort_size_audio = New System.Windows.Forms.CheckBox
        Me.sort_obsc_audio = New System.Windows.Forms.CheckBox
        Me.sort_path_audio = New System.Windows.Forms.CheckBox
        Me.sort_type_audio = New System.Windows.Forms.CheckBox
        Me.sort_alph_audio = New System.Windows.Forms.CheckBox
        Me.Button_audio_action = New System.Windows.Forms.Button
        Me.DataGridView2_Audio = New System.Windows.Forms.DataGridView
        Me.audio_file_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.audio_type = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.audio_obscene = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.audio_path = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.audio_modified = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.audio_size = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.p_video = New Boot.UI.SimpleTabPage
        Me.Panel_del_video = New System.Windows.Forms.Panel
        Me.Label_del_video = New System.Windows.Forms.Label
        Me.ProgressBar_video = New System.Windows.Forms.ProgressBar
        Me.CheckBox_video_name = New System.Windows.Forms.CheckBox
        Me.CheckBox_video_skin = New System.Windows.Forms.CheckBox
        Me.Label_video_page_count = New System.Windows.Forms.Label
        Me.Button_video_previas = New System.Windows.Forms.Button
        Me.Button_video_first = New System.Windows.Forms.Button
        Me.Button_video_last = New System.Windows.Forms.Button
        Me.Button_video_next = New System.Windows.Forms.Button
        Me.Label_video_page_no = New System.Windows.Forms.Label
        Me.sort_date_video = New System.Windows.Forms.CheckBox
        Me.datagrid_video2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sort_size_video = New System.Windows.Forms.CheckBox
        Me.datagrid_video1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sort_obsc_video = New System.Windows.Forms.CheckBox
        Me.Panel_video_view = New System.Windows.Forms.Panel
        Me.sort_path_video = New System.Windows.Forms.CheckBox
        Me.Button_video_action = New System.Windows.Forms.Button
        Me.sort_type_video = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sort_alph_video = New System.Windows.Forms.CheckBox
        Me.p_image = New Boot.UI.SimpleTabPage
        Me.Panel_del_image = New System.Windows.Forms.Panel
        Me.Label_del_image = New System.Windows.Forms.Label
        Me.ProgressBar_image = New System.Windows.Forms.ProgressBar
        Me.Label_image_page_count = New System.Windows.Forms.Label
        Me.Button_image_previas = New System.Windows.Forms.Button
        Me.Button_image_first = New System.Windows.Forms.Button
        Me.Button_image_last = New System.Windows.Forms.Button
        Me.Button_image_next = New System.Windows.Forms.Button
        Me.Label_image_page_no = New System.Windows.Forms.Label
        Me.CheckBox_image_name = New System.Windows.Forms.CheckBox
        Me.CheckBox_image_skin = New System.Windows.Forms.CheckBox
        Me.sort_data_image = New System.Windows.Forms.CheckBox
        Me.datagrid_image2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_repeated2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sort_size_image = New System.Windows.Forms.CheckBox
        Me.sort_obsc_image = New System.Windows.Forms.CheckBox
        Me.datagrid_image1 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column_repeated = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.sort_path_image = New System.Windows.Forms.CheckBox
        Me.Panel_image_view = New System.Windows.Forms.Panel
        Me.sort_type_image = New System.Windows.Forms.CheckBox
        Me.Button_image_action = New System.Windows.Forms.Button
        Me.sort_alph_image = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.p_resultsummary = New Boot.UI.SimpleTabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label_disguised = New System.Windows.Forms.Label
        Me.Label_ = New System.Windows.Forms.Label
        Me.Label_summary = New System.Windows.Forms.Label
        Me.Label_internet = New System.Windows.Forms.Label
        Me.Label_text = New System.Windows.Forms.Label
        Me.Label1_audio = New System.Windows.Forms.Label
        Me.Label_video = New System.Windows.Forms.Label
        Me.Label_image = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.label_imageresult = New System.Windows.Forms.Label
        Me.SimpleTabControl1 = New Boot.UI.SimpleTabControl
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_load = New System.Windows.Forms.Timer(Me.components)
        Me.Button_new_search = New System.Windows.Forms.Panel
        Me.arrow_cover = New System.Windows.Forms.Panel
        Me.menu_group = New System.Windows.Forms.Panel
        Me.button_delete_all = New System.Windows.Forms.Panel
        Me.button_delete_select = New System.Windows.Forms.Panel
        Me.button_deselect = New System.Windows.Forms.Panel
        Me.button_select = New System.Windows.Forms.Panel
        Me.b_save_result = New System.Windows.Forms.Panel
        Me.minimize = New System.Windows.Forms.Panel
        Me.close_form = New System.Windows.Forms.Panel
        Me.ContextMenuStrip1.SuspendLayout()
        Me.menu_video.SuspendLayout()
        Me.menu_image.SuspendLayout()
        Me.menu_internet.SuspendLayout()
        Me.p_disguised.SuspendLayout()
        Me.Panel_del_disguised.SuspendLayout()
        CType(Me.DataGridView_disguised, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_enternet.SuspendLayout()
        CType(Me.DataGridView_internet_history, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_typed_urls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_fav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_del_internet.SuspendLayout()
        CType(Me.DataGridView_cookie, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_temporary_internet.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView_url, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_url_info, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_text.SuspendLayout()
        Me.Panel_del_text.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_audio.SuspendLayout()
        Me.Panel_del_audio.SuspendLayout()
        CType(Me.DataGridView2_Audio, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_video.SuspendLayout()
        Me.Panel_del_video.SuspendLayout()
        CType(Me.datagrid_video2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datagrid_video1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_image.SuspendLayout()
        Me.Panel_del_image.SuspendLayout()
        CType(Me.datagrid_image2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.datagrid_image1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.p_resultsummary.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SimpleTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.menu_group.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.Color.White
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_open, Me.ToolStripSeparator1, Me.menu_copyto, Me.menu_delete, Me.ToolStripSeparator2, Me.menu_properties, Me.ToolStripSeparator3, Me.menu_selectall, Me.menu_selectnone, Me.ToolStripSeparator5, Me.menu_addsafe, Me.menu_removesafe, Me.ToolStripSeparator6})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ContextMenuStrip1.ShowImageMargin = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(138, 210)
        '
        'menu_open
        '
        Me.menu_open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_open.Name = "menu_open"
        Me.menu_open.Size = New System.Drawing.Size(137, 22)
        Me.menu_open.Text = "Open"
        Me.menu_open.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(134, 6)
        '
        'menu_copyto
        '
        Me.menu_copyto.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_copyto.Name = "menu_copyto"
        Me.menu_copyto.Size = New System.Drawing.Size(137, 22)
        Me.menu_copyto.Text = "Copy to"
        Me.menu_copyto.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu_copyto.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'menu_delete
        '
        Me.menu_delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_delete.Name = "menu_delete"
        Me.menu_delete.Size = New System.Drawing.Size(137, 22)
        Me.menu_delete.Text = "Delete"
        Me.menu_delete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(134, 6)
        '
        'menu_properties
        '
        Me.menu_properties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_properties.Name = "menu_properties"
        Me.menu_properties.Size = New System.Drawing.Size(137, 22)
        Me.menu_properties.Text = "Properties"
        Me.menu_properties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(134, 6)
        '
        'menu_selectall
        '
        Me.menu_selectall.Name = "menu_selectall"
        Me.menu_selectall.Size = New System.Drawing.Size(137, 22)
        Me.menu_selectall.Text = "Select all"
        '
        'menu_selectnone
        '
        Me.menu_selectnone.Name = "menu_selectnone"
        Me.menu_selectnone.Size = New System.Drawing.Size(137, 22)
        Me.menu_selectnone.Text = "Select none"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(134, 6)
        '
        'menu_addsafe
        '
        Me.menu_addsafe.Name = "menu_addsafe"
        Me.menu_addsafe.Size = New System.Drawing.Size(137, 22)
        Me.menu_addsafe.Text = "Add to safe list"
        '
        'menu_removesafe
        '
        Me.menu_removesafe.Name = "menu_removesafe"
        Me.menu_removesafe.Size = New System.Drawing.Size(137, 22)
        Me.menu_removesafe.Text = "Remove from safe"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(134, 6)
        '
        'menu_video
        '
        Me.menu_video.BackColor = System.Drawing.Color.White
        Me.menu_video.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.menu_video.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_video_open, Me.ToolStripSeparator4, Me.menu_video_copy, Me.menu_video_delete, Me.ToolStripSeparator11, Me.menu_video_properties, Me.ToolStripSeparator13, Me.menu_video_select, Me.menu_video_selectnon, Me.ToolStripSeparator14, Me.menu_video_safe, Me.menu_video_removesafe, Me.ToolStripSeparator15})
        Me.menu_video.Name = "ContextMenuStrip1"
        Me.menu_video.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu_video.ShowImageMargin = False
        Me.menu_video.Size = New System.Drawing.Size(138, 210)
        '
        'menu_video_open
        '
        Me.menu_video_open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_video_open.Name = "menu_video_open"
        Me.menu_video_open.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_open.Text = "Open"
        Me.menu_video_open.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(134, 6)
        '
        'menu_video_copy
        '
        Me.menu_video_copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_video_copy.Name = "menu_video_copy"
        Me.menu_video_copy.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_copy.Text = "Copy to"
        Me.menu_video_copy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu_video_copy.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'menu_video_delete
        '
        Me.menu_video_delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_video_delete.Name = "menu_video_delete"
        Me.menu_video_delete.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_delete.Text = "Delete"
        Me.menu_video_delete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(134, 6)
        '
        'menu_video_properties
        '
        Me.menu_video_properties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_video_properties.Name = "menu_video_properties"
        Me.menu_video_properties.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_properties.Text = "Properties"
        Me.menu_video_properties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(134, 6)
        '
        'menu_video_select
        '
        Me.menu_video_select.Name = "menu_video_select"
        Me.menu_video_select.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_select.Text = "Select all"
        '
        'menu_video_selectnon
        '
        Me.menu_video_selectnon.Name = "menu_video_selectnon"
        Me.menu_video_selectnon.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_selectnon.Text = "Select none"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(134, 6)
        '
        'menu_video_safe
        '
        Me.menu_video_safe.Name = "menu_video_safe"
        Me.menu_video_safe.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_safe.Text = "Add to safe list"
        '
        'menu_video_removesafe
        '
        Me.menu_video_removesafe.Name = "menu_video_removesafe"
        Me.menu_video_removesafe.Size = New System.Drawing.Size(137, 22)
        Me.menu_video_removesafe.Text = "Remove from safe"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(134, 6)
        '
        'menu_image
        '
        Me.menu_image.BackColor = System.Drawing.Color.White
        Me.menu_image.ImageScalingSize = New System.Drawing.Size(0, 0)
        Me.menu_image.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_image_open, Me.ToolStripSeparator7, Me.menu_image_copy, Me.menu_image_delete, Me.ToolStripSeparator8, Me.menu_image_properties, Me.ToolStripSeparator9, Me.menu_image_select, Me.menu_image_selectnon, Me.ToolStripSeparator10, Me.menu_image_safe, Me.menu_image_removesafe, Me.ToolStripSeparator12})
        Me.menu_image.Name = "ContextMenuStrip1"
        Me.menu_image.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.menu_image.ShowImageMargin = False
        Me.menu_image.Size = New System.Drawing.Size(138, 210)
        '
        'menu_image_open
        '
        Me.menu_image_open.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_image_open.Name = "menu_image_open"
        Me.menu_image_open.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_open.Text = "Open"
        Me.menu_image_open.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(134, 6)
        '
        'menu_image_copy
        '
        Me.menu_image_copy.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_image_copy.Name = "menu_image_copy"
        Me.menu_image_copy.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_copy.Text = "Copy to"
        Me.menu_image_copy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu_image_copy.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'menu_image_delete
        '
        Me.menu_image_delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_image_delete.Name = "menu_image_delete"
        Me.menu_image_delete.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_delete.Text = "Delete"
        Me.menu_image_delete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(134, 6)
        '
        'menu_image_properties
        '
        Me.menu_image_properties.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_image_properties.Name = "menu_image_properties"
        Me.menu_image_properties.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_properties.Text = "Properties"
        Me.menu_image_properties.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(134, 6)
        '
        'menu_image_select
        '
        Me.menu_image_select.Name = "menu_image_select"
        Me.menu_image_select.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_select.Text = "Select all"
        '
        'menu_image_selectnon
        '
        Me.menu_image_selectnon.Name = "menu_image_selectnon"
        Me.menu_image_selectnon.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_selectnon.Text = "Select none"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(134, 6)
        '
        'menu_image_safe
        '
        Me.menu_image_safe.Name = "menu_image_safe"
        Me.menu_image_safe.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_safe.Text = "Add to safe list"
        '
        'menu_image_removesafe
        '
        Me.menu_image_removesafe.Name = "menu_image_removesafe"
        Me.menu_image_removesafe.Size = New System.Drawing.Size(137, 22)
        Me.menu_image_removesafe.Text = "Remove from safe"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(134, 6)
        '
        'menu_internet
        '
        Me.menu_internet.AutoSize = False
        Me.menu_internet.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menu_internet_open, Me.menu_internet_delete, Me.ToolStripSeparator16, Me.menu_internet_select, Me.menu_internet_selectnon, Me.ToolStripSeparator17})
        Me.menu_internet.Name = "menu_internet"
        Me.menu_internet.ShowImageMargin = False
        Me.menu_internet.Size = New System.Drawing.Size(137, pic_height)
        '
        'menu_internet_open
        '
        Me.menu_internet_open.AutoSize = False
        Me.menu_internet_open.BackColor = System.Drawing.Color.White
        Me.menu_internet_open.Name = "menu_internet_open"
        Me.menu_internet_open.Size = New System.Drawing.Size(137, 22)
        Me.menu_internet_open.Text = "Open"
        Me.menu_internet_open.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.menu_internet_open.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'menu_internet_delete
        '
        Me.menu_internet_delete.AutoSize = False
        Me.menu_internet_delete.BackColor = System.Drawing.Color.White
        Me.menu_internet_delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_internet_delete.Name = "menu_internet_delete"
        Me.menu_internet_delete.Size = New System.Drawing.Size(137, 22)
        Me.menu_internet_delete.Text = "Delete"
        Me.menu_internet_delete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(133, 6)
        '
        'menu_internet_select
        '
        Me.menu_internet_select.AutoSize = False
        Me.menu_internet_select.BackColor = System.Drawing.Color.White
        Me.menu_internet_select.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_internet_select.Name = "menu_internet_select"
        Me.menu_internet_select.Size = New System.Drawing.Size(137, 22)
        Me.menu_internet_select.Text = "Select All"
        Me.menu_internet_select.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'menu_internet_selectnon
        '
        Me.menu_internet_selectnon.AutoSize = False
        Me.menu_internet_selectnon.BackColor = System.Drawing.Color.White
        Me.menu_internet_selectnon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.menu_internet_selectnon.Name = "menu_internet_selectnon"
        Me.menu_internet_selectnon.Size = New System.Drawing.Size(137, 22)
        Me.menu_internet_selectnon.Text = "Select Non"
        Me.menu_internet_selectnon.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(133, 6)
        '
        'SimpleTabPage1
        '
        Me.SimpleTabPage1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SimpleTabPage1.BackColor = System.Drawing.Color.Transparent
        Me.SimpleTabPage1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleTabPage1.Name = "SimpleTabPage1"
        Me.SimpleTabPage1.Size = New System.Drawing.Size(871, 606)
        Me.SimpleTabPage1.TabIndex = 7
        Me.SimpleTabPage1.Text = "New Tab Item 1"
        '
        'p_disguised
        '
        Me.p_disguised.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_disguised.BackColor = System.Drawing.Color.White
        Me.p_disguised.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_disguised.Controls.Add(Me.Panel_del_disguised)
        Me.p_disguised.Controls.Add(Me.Button_disguised_action)
        Me.p_disguised.Controls.Add(Me.DataGridView_disguised)
        Me.p_disguised.Controls.Add(Me.Label10)
        Me.p_disguised.Location = New System.Drawing.Point(0, 0)
        Me.p_disguised.Name = "p_disguised"
        Me.p_disguised.Size = New System.Drawing.Size(13086, 8821)
        Me.p_disguised.TabIndex = 6
        Me.p_disguised.Text = "Disguised Files"
        '
        'Panel_del_disguised
        '
        Me.Panel_del_disguised.AutoScroll = True
        Me.Panel_del_disguised.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_disguised.Controls.Add(Me.Label_del_disguised)
        Me.Panel_del_disguised.Controls.Add(Me.ProgressBar_disguised)
        Me.Panel_del_disguised.Location = New System.Drawing.Point(254, 291)
        Me.Panel_del_disguised.Name = "Panel_del_disguised"
        Me.Panel_del_disguised.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_disguised.TabIndex = 45
        Me.Panel_del_disguised.Visible = False
        '
        'Label_del_disguised
        '
        Me.Label_del_disguised.AutoSize = True
        Me.Label_del_disguised.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_disguised.Location = New System.Drawing.Point(10, 0)
        Me.Label_del_disguised.Name = "Label_del_disguised"
        Me.Label_del_disguised.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_disguised.TabIndex = 45
        Me.Label_del_disguised.Text = "Deleting...."
        '
        'ProgressBar_disguised
        '
        Me.ProgressBar_disguised.BackColor = System.Drawing.Color.White
        Me.ProgressBar_disguised.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_disguised.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_disguised.MarqueeAnimationSpeed = 20
        Me.ProgressBar_disguised.Name = "ProgressBar_disguised"
        Me.ProgressBar_disguised.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_disguised.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_disguised.TabIndex = 37
        '
        'Button_disguised_action
        '
        Me.Button_disguised_action.BackColor = System.Drawing.Color.White
        Me.Button_disguised_action.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_disguised_action.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button_disguised_action.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_disguised_action.Location = New System.Drawing.Point(98, 87)
        Me.Button_disguised_action.Name = "Button_disguised_action"
        Me.Button_disguised_action.Size = New System.Drawing.Size(138, 23)
        Me.Button_disguised_action.TabIndex = 18
        Me.Button_disguised_action.Text = "Actions"
        Me.Button_disguised_action.UseVisualStyleBackColor = False
        '
        'DataGridView_disguised
        '
        Me.DataGridView_disguised.AllowUserToAddRows = False
        Me.DataGridView_disguised.AllowUserToDeleteRows = False
        Me.DataGridView_disguised.AllowUserToResizeRows = False
        Me.DataGridView_disguised.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_disguised.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_disguised.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_disguised.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.disguised_file_name, Me.disguised_type, Me.disguised_path, Me.disguised_modified, Me.disguised_size})
        Me.DataGridView_disguised.Location = New System.Drawing.Point(98, 116)
        Me.DataGridView_disguised.Name = "DataGridView_disguised"
        Me.DataGridView_disguised.ReadOnly = True
        Me.DataGridView_disguised.RowHeadersVisible = False
        Me.DataGridView_disguised.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_disguised.Size = New System.Drawing.Size(853, 445)
        Me.DataGridView_disguised.TabIndex = 17
        '
        'disguised_file_name
        '
        Me.disguised_file_name.HeaderText = "File Name"
        Me.disguised_file_name.Name = "disguised_file_name"
        Me.disguised_file_name.ReadOnly = True
        Me.disguised_file_name.Width = 200
        '
        'disguised_type
        '
        Me.disguised_type.HeaderText = "Type"
        Me.disguised_type.Name = "disguised_type"
        Me.disguised_type.ReadOnly = True
        Me.disguised_type.Width = 60
        '
        'disguised_path
        '
        Me.disguised_path.HeaderText = "Path"
        Me.disguised_path.Name = "disguised_path"
        Me.disguised_path.ReadOnly = True
        Me.disguised_path.Width = 350
        '
        'disguised_modified
        '
        Me.disguised_modified.HeaderText = "Modified"
        Me.disguised_modified.Name = "disguised_modified"
        Me.disguised_modified.ReadOnly = True
        Me.disguised_modified.Width = 180
        '
        'disguised_size
        '
        Me.disguised_size.HeaderText = "Size (Byte)"
        Me.disguised_size.Name = "disguised_size"
        Me.disguised_size.ReadOnly = True
        Me.disguised_size.Width = pic_height
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(104, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(129, 19)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Search Results"
        '
        'p_enternet
        '
        Me.p_enternet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_enternet.BackColor = System.Drawing.Color.White
        Me.p_enternet.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_enternet.Controls.Add(Me.DataGridView_internet_history)
        Me.p_enternet.Controls.Add(Me.CheckBox_internet_history)
        Me.p_enternet.Controls.Add(Me.DataGridView_typed_urls)
        Me.p_enternet.Controls.Add(Me.CheckBox_internet_typed_urls)
        Me.p_enternet.Controls.Add(Me.CheckBox_internet_favorite)
        Me.p_enternet.Controls.Add(Me.DataGridView_fav)
        Me.p_enternet.Controls.Add(Me.Panel_del_internet)
        Me.p_enternet.Controls.Add(Me.CheckBox_internet_cooki)
        Me.p_enternet.Controls.Add(Me.Button_internet_action)
        Me.p_enternet.Controls.Add(Me.Label9)
        Me.p_enternet.Controls.Add(Me.CheckBox_internet_temporary)
        Me.p_enternet.Controls.Add(Me.DataGridView_cookie)
        Me.p_enternet.Controls.Add(Me.Panel_temporary_internet)
        Me.p_enternet.Location = New System.Drawing.Point(0, 0)
        Me.p_enternet.Name = "p_enternet"
        Me.p_enternet.Size = New System.Drawing.Size(958, 613)
        Me.p_enternet.TabIndex = 4
        Me.p_enternet.Text = "   Internet"
        '
        'DataGridView_internet_history
        '
        Me.DataGridView_internet_history.AllowUserToAddRows = False
        Me.DataGridView_internet_history.AllowUserToDeleteRows = False
        Me.DataGridView_internet_history.AllowUserToResizeRows = False
        Me.DataGridView_internet_history.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_internet_history.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn33, Me.url_dw})
        Me.DataGridView_internet_history.Location = New System.Drawing.Point(632, 10)
        Me.DataGridView_internet_history.Name = "DataGridView_internet_history"
        Me.DataGridView_internet_history.ReadOnly = True
        Me.DataGridView_internet_history.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_internet_history.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_internet_history.RowTemplate.Height = 20
        Me.DataGridView_internet_history.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_internet_history.Size = New System.Drawing.Size(157, 52)
        Me.DataGridView_internet_history.TabIndex = 52
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.HeaderText = ""
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn3.Width = 20
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.HeaderText = "URL Name"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Width = 290
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "Title"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        Me.DataGridViewTextBoxColumn29.Width = 230
        '
        'DataGridViewTextBoxColumn31
        '
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Red
        Me.DataGridViewTextBoxColumn31.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridViewTextBoxColumn31.HeaderText = "Questionable"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Width = pic_width
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "LastVisited"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        Me.DataGridViewTextBoxColumn30.Width = pic_width
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "Expires"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        Me.DataGridViewTextBoxColumn33.Width = pic_width
        '
        'url_dw
        '
        Me.url_dw.HeaderText = "Column2"
        Me.url_dw.Name = "url_dw"
        Me.url_dw.ReadOnly = True
        Me.url_dw.Visible = False
        '
        'CheckBox_internet_history
        '
        Me.CheckBox_internet_history.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_internet_history.BackgroundImage = My.Resources.Resources.button_history
        Me.CheckBox_internet_history.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckBox_internet_history.Checked = True
        Me.CheckBox_internet_history.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_internet_history.FlatAppearance.BorderSize = 0
        Me.CheckBox_internet_history.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_internet_history.Location = New System.Drawing.Point(82, 38)
        Me.CheckBox_internet_history.Name = "CheckBox_internet_history"
        Me.CheckBox_internet_history.Size = New System.Drawing.Size(119, 24)
        Me.CheckBox_internet_history.TabIndex = 51
        Me.CheckBox_internet_history.UseVisualStyleBackColor = True
        '
        'DataGridView_typed_urls
        '
        Me.DataGridView_typed_urls.AllowUserToAddRows = False
        Me.DataGridView_typed_urls.AllowUserToDeleteRows = False
        Me.DataGridView_typed_urls.AllowUserToResizeRows = False
        Me.DataGridView_typed_urls.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_typed_urls.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn27})
        Me.DataGridView_typed_urls.Location = New System.Drawing.Point(284, 278)
        Me.DataGridView_typed_urls.Name = "DataGridView_typed_urls"
        Me.DataGridView_typed_urls.ReadOnly = True
        Me.DataGridView_typed_urls.RowHeadersVisible = False
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_typed_urls.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView_typed_urls.RowTemplate.Height = 20
        Me.DataGridView_typed_urls.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_typed_urls.Size = New System.Drawing.Size(303, 40)
        Me.DataGridView_typed_urls.TabIndex = 50
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.HeaderText = ""
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn2.Width = 20
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.HeaderText = "Typed URL"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Width = 400
        '
        'CheckBox_internet_typed_urls
        '
        Me.CheckBox_internet_typed_urls.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_internet_typed_urls.BackgroundImage = My.Resources.Resources.button_url
        Me.CheckBox_internet_typed_urls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckBox_internet_typed_urls.FlatAppearance.BorderSize = 0
        Me.CheckBox_internet_typed_urls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_internet_typed_urls.Location = New System.Drawing.Point(482, 38)
        Me.CheckBox_internet_typed_urls.Name = "CheckBox_internet_typed_urls"
        Me.CheckBox_internet_typed_urls.Size = New System.Drawing.Size(95, 24)
        Me.CheckBox_internet_typed_urls.TabIndex = 49
        Me.CheckBox_internet_typed_urls.UseVisualStyleBackColor = True
        '
        'CheckBox_internet_favorite
        '
        Me.CheckBox_internet_favorite.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_internet_favorite.BackgroundImage = My.Resources.Resources.button_fav
        Me.CheckBox_internet_favorite.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckBox_internet_favorite.FlatAppearance.BorderSize = 0
        Me.CheckBox_internet_favorite.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_internet_favorite.Location = New System.Drawing.Point(400, 38)
        Me.CheckBox_internet_favorite.Name = "CheckBox_internet_favorite"
        Me.CheckBox_internet_favorite.Size = New System.Drawing.Size(85, 24)
        Me.CheckBox_internet_favorite.TabIndex = 48
        Me.CheckBox_internet_favorite.UseVisualStyleBackColor = True
        '
        'DataGridView_fav
        '
        Me.DataGridView_fav.AllowUserToAddRows = False
        Me.DataGridView_fav.AllowUserToDeleteRows = False
        Me.DataGridView_fav.AllowUserToResizeRows = False
        Me.DataGridView_fav.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_fav.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewCheckBoxColumn1, Me.DataGridView_fav_fav_name, Me.DataGridView_fav_url, Me.DataGridView_fav_user_name, Me.DataGridView_fav_contents, Me.DataGridViewTextBoxColumn32})
        Me.DataGridView_fav.Location = New System.Drawing.Point(160, 3)
        Me.DataGridView_fav.Name = "DataGridView_fav"
        Me.DataGridView_fav.ReadOnly = True
        Me.DataGridView_fav.RowHeadersVisible = False
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_fav.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView_fav.RowTemplate.Height = 20
        Me.DataGridView_fav.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_fav.Size = New System.Drawing.Size(303, 40)
        Me.DataGridView_fav.TabIndex = 47
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.HeaderText = ""
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.Width = 20
        '
        'DataGridView_fav_fav_name
        '
        Me.DataGridView_fav_fav_name.HeaderText = "Favorites Nmae"
        Me.DataGridView_fav_fav_name.Name = "DataGridView_fav_fav_name"
        Me.DataGridView_fav_fav_name.ReadOnly = True
        Me.DataGridView_fav_fav_name.Width = 170
        '
        'DataGridView_fav_url
        '
        Me.DataGridView_fav_url.HeaderText = "URL Name"
        Me.DataGridView_fav_url.Name = "DataGridView_fav_url"
        Me.DataGridView_fav_url.ReadOnly = True
        Me.DataGridView_fav_url.Width = 320
        '
        'DataGridView_fav_user_name
        '
        Me.DataGridView_fav_user_name.HeaderText = "User Name"
        Me.DataGridView_fav_user_name.Name = "DataGridView_fav_user_name"
        Me.DataGridView_fav_user_name.ReadOnly = True
        Me.DataGridView_fav_user_name.Width = 90
        '
        'DataGridView_fav_contents
        '
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Red
        Me.DataGridView_fav_contents.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridView_fav_contents.HeaderText = "Questionable Content"
        Me.DataGridView_fav_contents.Name = "DataGridView_fav_contents"
        Me.DataGridView_fav_contents.ReadOnly = True
        Me.DataGridView_fav_contents.Width = 270
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = ""
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.ReadOnly = True
        Me.DataGridViewTextBoxColumn32.Width = 25
        '
        'Panel_del_internet
        '
        Me.Panel_del_internet.AutoScroll = True
        Me.Panel_del_internet.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_internet.Controls.Add(Me.Label_del_internet)
        Me.Panel_del_internet.Controls.Add(Me.ProgressBar_internet)
        Me.Panel_del_internet.Location = New System.Drawing.Point(254, 291)
        Me.Panel_del_internet.Name = "Panel_del_internet"
        Me.Panel_del_internet.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_internet.TabIndex = 45
        Me.Panel_del_internet.Visible = False
        '
        'Label_del_internet
        '
        Me.Label_del_internet.AutoSize = True
        Me.Label_del_internet.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_internet.Location = New System.Drawing.Point(3, 0)
        Me.Label_del_internet.Name = "Label_del_internet"
        Me.Label_del_internet.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_internet.TabIndex = 45
        Me.Label_del_internet.Text = "Deleting...."
        '
        'ProgressBar_internet
        '
        Me.ProgressBar_internet.BackColor = System.Drawing.Color.White
        Me.ProgressBar_internet.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_internet.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_internet.MarqueeAnimationSpeed = 20
        Me.ProgressBar_internet.Name = "ProgressBar_internet"
        Me.ProgressBar_internet.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_internet.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_internet.TabIndex = 37
        '
        'CheckBox_internet_cooki
        '
        Me.CheckBox_internet_cooki.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_internet_cooki.BackgroundImage = My.Resources.Resources.button_cookies
        Me.CheckBox_internet_cooki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckBox_internet_cooki.FlatAppearance.BorderSize = 0
        Me.CheckBox_internet_cooki.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_internet_cooki.Location = New System.Drawing.Point(578, 38)
        Me.CheckBox_internet_cooki.Name = "CheckBox_internet_cooki"
        Me.CheckBox_internet_cooki.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox_internet_cooki.TabIndex = 20
        Me.CheckBox_internet_cooki.UseVisualStyleBackColor = True
        '
        'Button_internet_action
        '
        Me.Button_internet_action.BackColor = System.Drawing.Color.White
        Me.Button_internet_action.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_internet_action.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button_internet_action.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_internet_action.Location = New System.Drawing.Point(98, 87)
        Me.Button_internet_action.Name = "Button_internet_action"
        Me.Button_internet_action.Size = New System.Drawing.Size(138, 23)
        Me.Button_internet_action.TabIndex = 22
        Me.Button_internet_action.Text = "Actions"
        Me.Button_internet_action.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(104, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(129, 19)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Search Results"
        '
        'CheckBox_internet_temporary
        '
        Me.CheckBox_internet_temporary.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_internet_temporary.BackgroundImage = My.Resources.Resources.button_tempfiles
        Me.CheckBox_internet_temporary.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CheckBox_internet_temporary.FlatAppearance.BorderSize = 0
        Me.CheckBox_internet_temporary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_internet_temporary.Location = New System.Drawing.Point(207, 38)
        Me.CheckBox_internet_temporary.Name = "CheckBox_internet_temporary"
        Me.CheckBox_internet_temporary.Size = New System.Drawing.Size(188, 24)
        Me.CheckBox_internet_temporary.TabIndex = 19
        Me.CheckBox_internet_temporary.UseVisualStyleBackColor = True
        '
        'DataGridView_cookie
        '
        Me.DataGridView_cookie.AllowUserToAddRows = False
        Me.DataGridView_cookie.AllowUserToDeleteRows = False
        Me.DataGridView_cookie.AllowUserToResizeRows = False
        Me.DataGridView_cookie.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_cookie.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_checkBox2, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.Column_cooki_filename, Me.Column_cooki_date, Me.Column_cooki_location, Me.Column1_})
        Me.DataGridView_cookie.Location = New System.Drawing.Point(574, 82)
        Me.DataGridView_cookie.Name = "DataGridView_cookie"
        Me.DataGridView_cookie.ReadOnly = True
        Me.DataGridView_cookie.RowHeadersVisible = False
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridView_cookie.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView_cookie.RowTemplate.Height = 20
        Me.DataGridView_cookie.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_cookie.Size = New System.Drawing.Size(303, 52)
        Me.DataGridView_cookie.TabIndex = 2
        '
        'Column_checkBox2
        '
        Me.Column_checkBox2.HeaderText = ""
        Me.Column_checkBox2.Name = "Column_checkBox2"
        Me.Column_checkBox2.ReadOnly = True
        Me.Column_checkBox2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_checkBox2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column_checkBox2.Width = 20
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.HeaderText = "URL Name"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        Me.DataGridViewTextBoxColumn25.Width = 270
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.HeaderText = "User Name"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Width = 90
        '
        'Column_cooki_filename
        '
        Me.Column_cooki_filename.HeaderText = "File Name"
        Me.Column_cooki_filename.Name = "Column_cooki_filename"
        Me.Column_cooki_filename.ReadOnly = True
        Me.Column_cooki_filename.Width = 220
        '
        'Column_cooki_date
        '
        Me.Column_cooki_date.HeaderText = "Accessed Date"
        Me.Column_cooki_date.Name = "Column_cooki_date"
        Me.Column_cooki_date.ReadOnly = True
        Me.Column_cooki_date.Width = pic_width
        '
        'Column_cooki_location
        '
        Me.Column_cooki_location.HeaderText = "Location"
        Me.Column_cooki_location.Name = "Column_cooki_location"
        Me.Column_cooki_location.ReadOnly = True
        Me.Column_cooki_location.Width = 700
        '
        'Column1_
        '
        Me.Column1_.HeaderText = ""
        Me.Column1_.Name = "Column1_"
        Me.Column1_.ReadOnly = True
        Me.Column1_.Width = 25
        '
        'Panel_temporary_internet
        '
        Me.Panel_temporary_internet.Controls.Add(Me.SplitContainer1)
        Me.Panel_temporary_internet.Location = New System.Drawing.Point(11, 112)
        Me.Panel_temporary_internet.Name = "Panel_temporary_internet"
        Me.Panel_temporary_internet.Size = New System.Drawing.Size(848, 470)
        Me.Panel_temporary_internet.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView_url)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.DataGridView_url_info)
        Me.SplitContainer1.Size = New System.Drawing.Size(848, 470)
        Me.SplitContainer1.SplitterDistance = 290
        Me.SplitContainer1.TabIndex = 0
        '
        'DataGridView_url
        '
        Me.DataGridView_url.AllowUserToAddRows = False
        Me.DataGridView_url.AllowUserToDeleteRows = False
        Me.DataGridView_url.AllowUserToResizeRows = False
        Me.DataGridView_url.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_url.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_checkBox_tem, Me.Column_url, Me.Column_user, Me.Column_keyword})
        Me.DataGridView_url.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_url.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_url.Name = "DataGridView_url"
        Me.DataGridView_url.ReadOnly = True
        Me.DataGridView_url.RowHeadersVisible = False
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DataGridView_url.RowsDefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView_url.RowTemplate.Height = 20
        Me.DataGridView_url.RowTemplate.ReadOnly = True
        Me.DataGridView_url.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_url.Size = New System.Drawing.Size(290, 470)
        Me.DataGridView_url.TabIndex = 0
        '
        'Column_checkBox_tem
        '
        Me.Column_checkBox_tem.HeaderText = ""
        Me.Column_checkBox_tem.Name = "Column_checkBox_tem"
        Me.Column_checkBox_tem.ReadOnly = True
        Me.Column_checkBox_tem.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column_checkBox_tem.Width = 20
        '
        'Column_url
        '
        Me.Column_url.HeaderText = "URL Name"
        Me.Column_url.Name = "Column_url"
        Me.Column_url.ReadOnly = True
        Me.Column_url.Width = 180
        '
        'Column_user
        '
        Me.Column_user.HeaderText = "User"
        Me.Column_user.Name = "Column_user"
        Me.Column_user.ReadOnly = True
        Me.Column_user.Width = 70
        '
        'Column_keyword
        '
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.Red
        Me.Column_keyword.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column_keyword.HeaderText = "Questionable Content"
        Me.Column_keyword.Name = "Column_keyword"
        Me.Column_keyword.ReadOnly = True
        Me.Column_keyword.Width = 170
        '
        'DataGridView_url_info
        '
        Me.DataGridView_url_info.AllowUserToAddRows = False
        Me.DataGridView_url_info.AllowUserToDeleteRows = False
        Me.DataGridView_url_info.AllowUserToResizeRows = False
        Me.DataGridView_url_info.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_url_info.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column_checkBox, Me.Column_filename, Me.Column_date, Me.Column_visit, Me.Column_location, Me.Column1})
        Me.DataGridView_url_info.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView_url_info.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView_url_info.Name = "DataGridView_url_info"
        Me.DataGridView_url_info.ReadOnly = True
        Me.DataGridView_url_info.RowHeadersVisible = False
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DataGridView_url_info.RowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView_url_info.RowTemplate.Height = 20
        Me.DataGridView_url_info.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView_url_info.Size = New System.Drawing.Size(554, 470)
        Me.DataGridView_url_info.TabIndex = 1
        '
        'Column_checkBox
        '
        Me.Column_checkBox.HeaderText = ""
        Me.Column_checkBox.Name = "Column_checkBox"
        Me.Column_checkBox.ReadOnly = True
        Me.Column_checkBox.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Column_checkBox.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.Column_checkBox.Width = 20
        '
        'Column_filename
        '
        Me.Column_filename.HeaderText = "File Name"
        Me.Column_filename.Name = "Column_filename"
        Me.Column_filename.ReadOnly = True
        Me.Column_filename.Width = 200
        '
        'Column_date
        '
        Me.Column_date.HeaderText = "Accessed Date"
        Me.Column_date.Name = "Column_date"
        Me.Column_date.ReadOnly = True
        Me.Column_date.Width = pic_height
        '
        'Column_visit
        '
        Me.Column_visit.HeaderText = "# of Visits"
        Me.Column_visit.Name = "Column_visit"
        Me.Column_visit.ReadOnly = True
        Me.Column_visit.Width = 85
        '
        'Column_location
        '
        Me.Column_location.HeaderText = "File Location"
        Me.Column_location.Name = "Column_location"
        Me.Column_location.ReadOnly = True
        Me.Column_location.Width = 700
        '
        'Column1
        '
        Me.Column1.HeaderText = ""
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 25
        '
        'p_text
        '
        Me.p_text.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_text.BackColor = System.Drawing.Color.White
        Me.p_text.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_text.Controls.Add(Me.Panel_del_text)
        Me.p_text.Controls.Add(Me.sort_data_text)
        Me.p_text.Controls.Add(Me.Button1)
        Me.p_text.Controls.Add(Me.sort_size_text)
        Me.p_text.Controls.Add(Me.sort_obsc_text)
        Me.p_text.Controls.Add(Me.DataGridView1)
        Me.p_text.Controls.Add(Me.sort_path_text)
        Me.p_text.Controls.Add(Me.Label2)
        Me.p_text.Controls.Add(Me.sort_type_text)
        Me.p_text.Controls.Add(Me.sort_alph_text)
        Me.p_text.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.p_text.Location = New System.Drawing.Point(0, 0)
        Me.p_text.Name = "p_text"
        Me.p_text.Size = New System.Drawing.Size(7022, 4717)
        Me.p_text.TabIndex = 3
        Me.p_text.Text = "     Text  "
        '
        'Panel_del_text
        '
        Me.Panel_del_text.AutoScroll = True
        Me.Panel_del_text.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_text.Controls.Add(Me.Label_del_text)
        Me.Panel_del_text.Controls.Add(Me.ProgressBar_text)
        Me.Panel_del_text.Location = New System.Drawing.Point(254, 291)
        Me.Panel_del_text.Name = "Panel_del_text"
        Me.Panel_del_text.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_text.TabIndex = 45
        Me.Panel_del_text.Visible = False
        '
        'Label_del_text
        '
        Me.Label_del_text.AutoSize = True
        Me.Label_del_text.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_text.Location = New System.Drawing.Point(3, 0)
        Me.Label_del_text.Name = "Label_del_text"
        Me.Label_del_text.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_text.TabIndex = 45
        Me.Label_del_text.Text = "Deleting...."
        '
        'ProgressBar_text
        '
        Me.ProgressBar_text.BackColor = System.Drawing.Color.White
        Me.ProgressBar_text.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_text.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_text.MarqueeAnimationSpeed = 20
        Me.ProgressBar_text.Name = "ProgressBar_text"
        Me.ProgressBar_text.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_text.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_text.TabIndex = 37
        '
        'sort_data_text
        '
        Me.sort_data_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_data_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_data_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_data_text.Location = New System.Drawing.Point(599, 38)
        Me.sort_data_text.Name = "sort_data_text"
        Me.sort_data_text.Size = New System.Drawing.Size(90, 24)
        Me.sort_data_text.TabIndex = 5
        Me.sort_data_text.Text = "Sort By Date"
        Me.sort_data_text.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(98, 87)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 23)
        Me.Button1.TabIndex = horsuntal_space
        Me.Button1.Text = "Actions"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'sort_size_text
        '
        Me.sort_size_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_size_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_size_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_size_text.Location = New System.Drawing.Point(307, 38)
        Me.sort_size_text.Name = "sort_size_text"
        Me.sort_size_text.Size = New System.Drawing.Size(85, 24)
        Me.sort_size_text.TabIndex = 4
        Me.sort_size_text.Text = "Sort By Size"
        Me.sort_size_text.UseVisualStyleBackColor = True
        '
        'sort_obsc_text
        '
        Me.sort_obsc_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_obsc_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_obsc_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_obsc_text.Location = New System.Drawing.Point(482, 38)
        Me.sort_obsc_text.Name = "sort_obsc_text"
        Me.sort_obsc_text.Size = New System.Drawing.Size(117, 24)
        Me.sort_obsc_text.TabIndex = 3
        Me.sort_obsc_text.Text = "Sort By Obscenity"
        Me.sort_obsc_text.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.file_name, Me.type, Me.obscene, Me.sample, Me.path, Me.modified, Me.size})
        Me.DataGridView1.Location = New System.Drawing.Point(98, 116)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(853, 445)
        Me.DataGridView1.TabIndex = 13
        '
        'Column2
        '
        Me.Column2.HeaderText = ""
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 20
        '
        'file_name
        '
        Me.file_name.HeaderText = "File Name"
        Me.file_name.Name = "file_name"
        Me.file_name.ReadOnly = True
        Me.file_name.Width = 200
        '
        'type
        '
        Me.type.HeaderText = "Type"
        Me.type.Name = "type"
        Me.type.ReadOnly = True
        Me.type.Width = 40
        '
        'obscene
        '
        Me.obscene.HeaderText = "Obscene"
        Me.obscene.Name = "obscene"
        Me.obscene.ReadOnly = True
        Me.obscene.Width = 80
        '
        'sample
        '
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Red
        Me.sample.DefaultCellStyle = DataGridViewCellStyle12
        Me.sample.HeaderText = "Sample"
        Me.sample.Name = "sample"
        Me.sample.ReadOnly = True
        Me.sample.Width = 200
        '
        'path
        '
        Me.path.HeaderText = "Path"
        Me.path.Name = "path"
        Me.path.ReadOnly = True
        Me.path.Width = 270
        '
        'modified
        '
        Me.modified.HeaderText = "Modified"
        Me.modified.Name = "modified"
        Me.modified.ReadOnly = True
        Me.modified.Width = 150
        '
        'size
        '
        Me.size.HeaderText = "Size (Byte)"
        Me.size.Name = "size"
        Me.size.ReadOnly = True
        '
        'sort_path_text
        '
        Me.sort_path_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_path_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_path_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_path_text.Location = New System.Drawing.Point(215, 38)
        Me.sort_path_text.Name = "sort_path_text"
        Me.sort_path_text.Size = New System.Drawing.Size(92, 24)
        Me.sort_path_text.TabIndex = 2
        Me.sort_path_text.Text = "Sort By Path"
        Me.sort_path_text.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(129, 19)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Search Results"
        '
        'sort_type_text
        '
        Me.sort_type_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_type_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_type_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_type_text.Location = New System.Drawing.Point(392, 38)
        Me.sort_type_text.Name = "sort_type_text"
        Me.sort_type_text.Size = New System.Drawing.Size(90, 24)
        Me.sort_type_text.TabIndex = 1
        Me.sort_type_text.Text = "Sort By Type"
        Me.sort_type_text.UseVisualStyleBackColor = True
        '
        'sort_alph_text
        '
        Me.sort_alph_text.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_alph_text.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_alph_text.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_alph_text.Location = New System.Drawing.Point(98, 38)
        Me.sort_alph_text.Name = "sort_alph_text"
        Me.sort_alph_text.Size = New System.Drawing.Size(117, 24)
        Me.sort_alph_text.TabIndex = 0
        Me.sort_alph_text.Text = "Sort Alphabetically"
        Me.sort_alph_text.UseVisualStyleBackColor = True
        '
        'B_result_help
        '
        Me.B_result_help.BackColor = System.Drawing.Color.Transparent
        Me.B_result_help.BackgroundImage = My.Resources.Resources.bt_results_help
        Me.B_result_help.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.B_result_help.Cursor = System.Windows.Forms.Cursors.Hand
        Me.B_result_help.Location = New System.Drawing.Point(830, 36)
        Me.B_result_help.Name = "B_result_help"
        Me.B_result_help.Size = New System.Drawing.Size(150, 60)
        Me.B_result_help.TabIndex = 14
        '
        'p_audio
        '
        Me.p_audio.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_audio.BackColor = System.Drawing.Color.White
        Me.p_audio.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_audio.Controls.Add(Me.Panel_del_audio)
        Me.p_audio.Controls.Add(Me.sort_date_audio)
        Me.p_audio.Controls.Add(Me.sort_size_audio)
        Me.p_audio.Controls.Add(Me.sort_obsc_audio)
        Me.p_audio.Controls.Add(Me.sort_path_audio)
        Me.p_audio.Controls.Add(Me.sort_type_audio)
        Me.p_audio.Controls.Add(Me.sort_alph_audio)
        Me.p_audio.Controls.Add(Me.Button_audio_action)
        Me.p_audio.Controls.Add(Me.DataGridView2_Audio)
        Me.p_audio.Controls.Add(Me.Label3)
        Me.p_audio.Location = New System.Drawing.Point(0, 0)
        Me.p_audio.Name = "p_audio"
        Me.p_audio.Size = New System.Drawing.Size(13844, 9334)
        Me.p_audio.TabIndex = 2
        Me.p_audio.Text = "    Audios"
        '
        'Panel_del_audio
        '
        Me.Panel_del_audio.AutoScroll = True
        Me.Panel_del_audio.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_audio.Controls.Add(Me.Label_del_audio)
        Me.Panel_del_audio.Controls.Add(Me.ProgressBar_audio)
        Me.Panel_del_audio.Location = New System.Drawing.Point(254, 291)
        Me.Panel_del_audio.Name = "Panel_del_audio"
        Me.Panel_del_audio.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_audio.TabIndex = 45
        Me.Panel_del_audio.Visible = False
        '
        'Label_del_audio
        '
        Me.Label_del_audio.AutoSize = True
        Me.Label_del_audio.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_audio.Location = New System.Drawing.Point(3, 0)
        Me.Label_del_audio.Name = "Label_del_audio"
        Me.Label_del_audio.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_audio.TabIndex = 45
        Me.Label_del_audio.Text = "Deleting...."
        '
        'ProgressBar_audio
        '
        Me.ProgressBar_audio.BackColor = System.Drawing.Color.White
        Me.ProgressBar_audio.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_audio.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_audio.MarqueeAnimationSpeed = 20
        Me.ProgressBar_audio.Name = "ProgressBar_audio"
        Me.ProgressBar_audio.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_audio.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_audio.TabIndex = 37
        '
        'sort_date_audio
        '
        Me.sort_date_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_date_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_date_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_date_audio.Location = New System.Drawing.Point(599, 38)
        Me.sort_date_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_date_audio.Name = "sort_date_audio"
        Me.sort_date_audio.Size = New System.Drawing.Size(90, 24)
        Me.sort_date_audio.TabIndex = 25
        Me.sort_date_audio.Text = "Sort By Date"
        Me.sort_date_audio.UseVisualStyleBackColor = True
        '
        'sort_size_audio
        '
        Me.sort_size_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_size_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_size_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_size_audio.Location = New System.Drawing.Point(307, 38)
        Me.sort_size_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_size_audio.Name = "sort_size_audio"
        Me.sort_size_audio.Size = New System.Drawing.Size(85, 24)
        Me.sort_size_audio.TabIndex = 24
        Me.sort_size_audio.Text = "Sort By Size"
        Me.sort_size_audio.UseVisualStyleBackColor = True
        '
        'sort_obsc_audio
        '
        Me.sort_obsc_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_obsc_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_obsc_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_obsc_audio.Location = New System.Drawing.Point(482, 38)
        Me.sort_obsc_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_obsc_audio.Name = "sort_obsc_audio"
        Me.sort_obsc_audio.Size = New System.Drawing.Size(117, 24)
        Me.sort_obsc_audio.TabIndex = 23
        Me.sort_obsc_audio.Text = "Sort By Obscenity"
        Me.sort_obsc_audio.UseVisualStyleBackColor = True
        '
        'sort_path_audio
        '
        Me.sort_path_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_path_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_path_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_path_audio.Location = New System.Drawing.Point(215, 38)
        Me.sort_path_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_path_audio.Name = "sort_path_audio"
        Me.sort_path_audio.Size = New System.Drawing.Size(92, 24)
        Me.sort_path_audio.TabIndex = 22
        Me.sort_path_audio.Text = "Sort By Path"
        Me.sort_path_audio.UseVisualStyleBackColor = True
        '
        'sort_type_audio
        '
        Me.sort_type_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_type_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_type_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_type_audio.Location = New System.Drawing.Point(392, 38)
        Me.sort_type_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_type_audio.Name = "sort_type_audio"
        Me.sort_type_audio.Size = New System.Drawing.Size(90, 24)
        Me.sort_type_audio.TabIndex = 21
        Me.sort_type_audio.Text = "Sort By Type"
        Me.sort_type_audio.UseVisualStyleBackColor = True
        '
        'sort_alph_audio
        '
        Me.sort_alph_audio.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_alph_audio.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_alph_audio.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_alph_audio.Location = New System.Drawing.Point(98, 38)
        Me.sort_alph_audio.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_alph_audio.Name = "sort_alph_audio"
        Me.sort_alph_audio.Size = New System.Drawing.Size(117, 24)
        Me.sort_alph_audio.TabIndex = 20
        Me.sort_alph_audio.Text = "Sort Alphabetically"
        Me.sort_alph_audio.UseVisualStyleBackColor = True
        '
        'Button_audio_action
        '
        Me.Button_audio_action.BackColor = System.Drawing.Color.White
        Me.Button_audio_action.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_audio_action.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button_audio_action.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_audio_action.Location = New System.Drawing.Point(98, 87)
        Me.Button_audio_action.Name = "Button_audio_action"
        Me.Button_audio_action.Size = New System.Drawing.Size(138, 23)
        Me.Button_audio_action.TabIndex = 19
        Me.Button_audio_action.Text = "Actions"
        Me.Button_audio_action.UseVisualStyleBackColor = False
        '
        'DataGridView2_Audio
        '
        Me.DataGridView2_Audio.AllowUserToAddRows = False
        Me.DataGridView2_Audio.AllowUserToDeleteRows = False
        Me.DataGridView2_Audio.AllowUserToResizeRows = False
        Me.DataGridView2_Audio.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2_Audio.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridView2_Audio.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2_Audio.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.audio_file_name, Me.audio_type, Me.audio_obscene, Me.audio_path, Me.audio_modified, Me.audio_size})
        Me.DataGridView2_Audio.Location = New System.Drawing.Point(98, 116)
        Me.DataGridView2_Audio.Name = "DataGridView2_Audio"
        Me.DataGridView2_Audio.ReadOnly = True
        Me.DataGridView2_Audio.RowHeadersVisible = False
        Me.DataGridView2_Audio.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2_Audio.Size = New System.Drawing.Size(853, 445)
        Me.DataGridView2_Audio.TabIndex = 18
        '
        'audio_file_name
        '
        Me.audio_file_name.HeaderText = "File Name"
        Me.audio_file_name.Name = "audio_file_name"
        Me.audio_file_name.ReadOnly = True
        Me.audio_file_name.Width = 200
        '
        'audio_type
        '
        Me.audio_type.HeaderText = "Type"
        Me.audio_type.Name = "audio_type"
        Me.audio_type.ReadOnly = True
        Me.audio_type.Width = 40
        '
        'audio_obscene
        '
        Me.audio_obscene.HeaderText = "Obscene"
        Me.audio_obscene.Name = "audio_obscene"
        Me.audio_obscene.ReadOnly = True
        Me.audio_obscene.Width = 80
        '
        'audio_path
        '
        Me.audio_path.HeaderText = "Path"
        Me.audio_path.Name = "audio_path"
        Me.audio_path.ReadOnly = True
        Me.audio_path.Width = 270
        '
        'audio_modified
        '
        Me.audio_modified.HeaderText = "Modified"
        Me.audio_modified.Name = "audio_modified"
        Me.audio_modified.ReadOnly = True
        Me.audio_modified.Width = 150
        '
        'audio_size
        '
        Me.audio_size.HeaderText = "Size (Byte)"
        Me.audio_size.Name = "audio_size"
        Me.audio_size.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(104, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 19)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Search Results"
        '
        'p_video
        '
        Me.p_video.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_video.BackColor = System.Drawing.Color.White
        Me.p_video.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_video.Controls.Add(Me.Panel_del_video)
        Me.p_video.Controls.Add(Me.CheckBox_video_name)
        Me.p_video.Controls.Add(Me.CheckBox_video_skin)
        Me.p_video.Controls.Add(Me.Label_video_page_count)
        Me.p_video.Controls.Add(Me.Button_video_previas)
        Me.p_video.Controls.Add(Me.Button_video_first)
        Me.p_video.Controls.Add(Me.Button_video_last)
        Me.p_video.Controls.Add(Me.Button_video_next)
        Me.p_video.Controls.Add(Me.Label_video_page_no)
        Me.p_video.Controls.Add(Me.sort_date_video)
        Me.p_video.Controls.Add(Me.datagrid_video2)
        Me.p_video.Controls.Add(Me.sort_size_video)
        Me.p_video.Controls.Add(Me.datagrid_video1)
        Me.p_video.Controls.Add(Me.sort_obsc_video)
        Me.p_video.Controls.Add(Me.Panel_video_view)
        Me.p_video.Controls.Add(Me.sort_path_video)
        Me.p_video.Controls.Add(Me.Button_video_action)
        Me.p_video.Controls.Add(Me.sort_type_video)
        Me.p_video.Controls.Add(Me.Label1)
        Me.p_video.Controls.Add(Me.sort_alph_video)
        Me.p_video.Location = New System.Drawing.Point(0, 0)
        Me.p_video.Name = "p_video"
        Me.p_video.Size = New System.Drawing.Size(2474, 1639)
        Me.p_video.TabIndex = 1
        Me.p_video.Text = "    Videos"
        '
        'Panel_del_video
        '
        Me.Panel_del_video.AutoScroll = True
        Me.Panel_del_video.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_video.Controls.Add(Me.Label_del_video)
        Me.Panel_del_video.Controls.Add(Me.ProgressBar_video)
        Me.Panel_del_video.Location = New System.Drawing.Point(254, 291)
        Me.Panel_del_video.Name = "Panel_del_video"
        Me.Panel_del_video.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_video.TabIndex = 44
        Me.Panel_del_video.Visible = False
        '
        'Label_del_video
        '
        Me.Label_del_video.AutoSize = True
        Me.Label_del_video.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_video.Location = New System.Drawing.Point(3, 0)
        Me.Label_del_video.Name = "Label_del_video"
        Me.Label_del_video.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_video.TabIndex = 45
        Me.Label_del_video.Text = "Deleting...."
        '
        'ProgressBar_video
        '
        Me.ProgressBar_video.BackColor = System.Drawing.Color.White
        Me.ProgressBar_video.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_video.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_video.MarqueeAnimationSpeed = 20
        Me.ProgressBar_video.Name = "ProgressBar_video"
        Me.ProgressBar_video.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_video.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_video.TabIndex = 37
        '
        'CheckBox_video_name
        '
        Me.CheckBox_video_name.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_video_name.Enabled = False
        Me.CheckBox_video_name.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_video_name.Location = New System.Drawing.Point(813, 38)
        Me.CheckBox_video_name.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_video_name.Name = "CheckBox_video_name"
        Me.CheckBox_video_name.Size = New System.Drawing.Size(70, 24)
        Me.CheckBox_video_name.TabIndex = 40
        Me.CheckBox_video_name.Text = "Name"
        Me.CheckBox_video_name.UseVisualStyleBackColor = True
        Me.CheckBox_video_name.Visible = False
        '
        'CheckBox_video_skin
        '
        Me.CheckBox_video_skin.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_video_skin.Checked = True
        Me.CheckBox_video_skin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_video_skin.Enabled = False
        Me.CheckBox_video_skin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_video_skin.Location = New System.Drawing.Point(743, 38)
        Me.CheckBox_video_skin.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_video_skin.Name = "CheckBox_video_skin"
        Me.CheckBox_video_skin.Size = New System.Drawing.Size(70, 24)
        Me.CheckBox_video_skin.TabIndex = 39
        Me.CheckBox_video_skin.Text = "Skin"
        Me.CheckBox_video_skin.UseVisualStyleBackColor = True
        Me.CheckBox_video_skin.Visible = False
        '
        'Label_video_page_count
        '
        Me.Label_video_page_count.AutoSize = True
        Me.Label_video_page_count.Location = New System.Drawing.Point(258, 87)
        Me.Label_video_page_count.Name = "Label_video_page_count"
        Me.Label_video_page_count.Size = New System.Drawing.Size(0, 14)
        Me.Label_video_page_count.TabIndex = 38
        '
        'Button_video_previas
        '
        Me.Button_video_previas.Location = New System.Drawing.Point(447, 87)
        Me.Button_video_previas.Name = "Button_video_previas"
        Me.Button_video_previas.Size = New System.Drawing.Size(53, 22)
        Me.Button_video_previas.TabIndex = 37
        Me.Button_video_previas.Text = "<"
        Me.Button_video_previas.UseVisualStyleBackColor = True
        '
        'Button_video_first
        '
        Me.Button_video_first.Location = New System.Drawing.Point(385, 87)
        Me.Button_video_first.Name = "Button_video_first"
        Me.Button_video_first.Size = New System.Drawing.Size(53, 22)
        Me.Button_video_first.TabIndex = 36
        Me.Button_video_first.Text = "<<"
        Me.Button_video_first.UseVisualStyleBackColor = True
        '
        'Button_video_last
        '
        Me.Button_video_last.Location = New System.Drawing.Point(636, 87)
        Me.Button_video_last.Name = "Button_video_last"
        Me.Button_video_last.Size = New System.Drawing.Size(53, 22)
        Me.Button_video_last.TabIndex = 35
        Me.Button_video_last.Text = ">>"
        Me.Button_video_last.UseVisualStyleBackColor = True
        '
        'Button_video_next
        '
        Me.Button_video_next.Location = New System.Drawing.Point(574, 87)
        Me.Button_video_next.Name = "Button_video_next"
        Me.Button_video_next.Size = New System.Drawing.Size(53, 22)
        Me.Button_video_next.TabIndex = 34
        Me.Button_video_next.Text = ">"
        Me.Button_video_next.UseVisualStyleBackColor = True
        '
        'Label_video_page_no
        '
        Me.Label_video_page_no.BackColor = System.Drawing.Color.White
        Me.Label_video_page_no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_video_page_no.Location = New System.Drawing.Point(509, 87)
        Me.Label_video_page_no.Name = "Label_video_page_no"
        Me.Label_video_page_no.Size = New System.Drawing.Size(56, 22)
        Me.Label_video_page_no.TabIndex = 33
        '
        'sort_date_video
        '
        Me.sort_date_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_date_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_date_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_date_video.Location = New System.Drawing.Point(599, 38)
        Me.sort_date_video.Name = "sort_date_video"
        Me.sort_date_video.Size = New System.Drawing.Size(90, 24)
        Me.sort_date_video.TabIndex = 5
        Me.sort_date_video.Text = "Sort By Date"
        Me.sort_date_video.UseVisualStyleBackColor = True
        '
        'datagrid_video2
        '
        Me.datagrid_video2.AllowUserToAddRows = False
        Me.datagrid_video2.AllowUserToDeleteRows = False
        Me.datagrid_video2.AllowUserToResizeRows = False
        Me.datagrid_video2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datagrid_video2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.datagrid_video2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_video2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.datagrid_video2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.datagrid_video2.Location = New System.Drawing.Point(440, 156)
        Me.datagrid_video2.Name = "datagrid_video2"
        Me.datagrid_video2.ReadOnly = True
        Me.datagrid_video2.RowHeadersVisible = False
        Me.datagrid_video2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_video2.Size = New System.Drawing.Size(80, 60)
        Me.datagrid_video2.TabIndex = 26
        Me.datagrid_video2.Visible = False
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "File Name"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Width = 200
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Width = 40
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "Obscene"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Width = 80
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "Path"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Width = 270
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "Modified"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        Me.DataGridViewTextBoxColumn17.Width = 150
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "Size (Byte)"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'sort_size_video
        '
        Me.sort_size_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_size_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_size_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_size_video.Location = New System.Drawing.Point(307, 38)
        Me.sort_size_video.Name = "sort_size_video"
        Me.sort_size_video.Size = New System.Drawing.Size(85, 24)
        Me.sort_size_video.TabIndex = 4
        Me.sort_size_video.Text = "Sort By Size"
        Me.sort_size_video.UseVisualStyleBackColor = True
        '
        'datagrid_video1
        '
        Me.datagrid_video1.AllowUserToAddRows = False
        Me.datagrid_video1.AllowUserToDeleteRows = False
        Me.datagrid_video1.AllowUserToResizeRows = False
        Me.datagrid_video1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datagrid_video1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.datagrid_video1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_video1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24})
        Me.datagrid_video1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.datagrid_video1.Location = New System.Drawing.Point(323, 156)
        Me.datagrid_video1.Name = "datagrid_video1"
        Me.datagrid_video1.ReadOnly = True
        Me.datagrid_video1.RowHeadersVisible = False
        Me.datagrid_video1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_video1.Size = New System.Drawing.Size(80, 60)
        Me.datagrid_video1.TabIndex = 25
        Me.datagrid_video1.Visible = False
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.HeaderText = "File Name"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Width = 200
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        Me.DataGridViewTextBoxColumn20.Width = 40
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.HeaderText = "Obscene"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.ReadOnly = True
        Me.DataGridViewTextBoxColumn21.Width = 80
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.HeaderText = "Path"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        Me.DataGridViewTextBoxColumn22.Width = 270
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.HeaderText = "Modified"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Width = 150
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.HeaderText = "Size (Byte)"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'sort_obsc_video
        '
        Me.sort_obsc_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_obsc_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_obsc_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_obsc_video.Location = New System.Drawing.Point(482, 38)
        Me.sort_obsc_video.Name = "sort_obsc_video"
        Me.sort_obsc_video.Size = New System.Drawing.Size(117, 24)
        Me.sort_obsc_video.TabIndex = 3
        Me.sort_obsc_video.Text = "Sort By SkinScan"
        Me.sort_obsc_video.UseVisualStyleBackColor = True
        '
        'Panel_video_view
        '
        Me.Panel_video_view.AutoScroll = True
        Me.Panel_video_view.BackColor = System.Drawing.Color.Transparent
        Me.Panel_video_view.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_video_view.Location = New System.Drawing.Point(98, 116)
        Me.Panel_video_view.Name = "Panel_video_view"
        Me.Panel_video_view.Size = New System.Drawing.Size(200, 100)
        Me.Panel_video_view.TabIndex = 23
        '
        'sort_path_video
        '
        Me.sort_path_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_path_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_path_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_path_video.Location = New System.Drawing.Point(215, 38)
        Me.sort_path_video.Name = "sort_path_video"
        Me.sort_path_video.Size = New System.Drawing.Size(92, 24)
        Me.sort_path_video.TabIndex = 2
        Me.sort_path_video.Text = "Sort By Path"
        Me.sort_path_video.UseVisualStyleBackColor = True
        '
        'Button_video_action
        '
        Me.Button_video_action.BackColor = System.Drawing.Color.White
        Me.Button_video_action.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_video_action.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button_video_action.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_video_action.Location = New System.Drawing.Point(98, 87)
        Me.Button_video_action.Name = "Button_video_action"
        Me.Button_video_action.Size = New System.Drawing.Size(138, 23)
        Me.Button_video_action.TabIndex = 18
        Me.Button_video_action.Text = "Actions"
        Me.Button_video_action.UseVisualStyleBackColor = False
        '
        'sort_type_video
        '
        Me.sort_type_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_type_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_type_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_type_video.Location = New System.Drawing.Point(392, 38)
        Me.sort_type_video.Name = "sort_type_video"
        Me.sort_type_video.Size = New System.Drawing.Size(90, 24)
        Me.sort_type_video.TabIndex = 1
        Me.sort_type_video.Text = "Sort By Type"
        Me.sort_type_video.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(94, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 19)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Search Results"
        '
        'sort_alph_video
        '
        Me.sort_alph_video.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_alph_video.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_alph_video.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_alph_video.Location = New System.Drawing.Point(98, 38)
        Me.sort_alph_video.Name = "sort_alph_video"
        Me.sort_alph_video.Size = New System.Drawing.Size(117, 24)
        Me.sort_alph_video.TabIndex = 0
        Me.sort_alph_video.Text = "Sort Alphabetically"
        Me.sort_alph_video.UseVisualStyleBackColor = True
        '
        'p_image
        '
        Me.p_image.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_image.BackColor = System.Drawing.Color.White
        Me.p_image.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_image.Controls.Add(Me.B_result_help)
        Me.p_image.Controls.Add(Me.Panel_del_image)
        Me.p_image.Controls.Add(Me.Label_image_page_count)
        Me.p_image.Controls.Add(Me.Button_image_previas)
        Me.p_image.Controls.Add(Me.Button_image_first)
        Me.p_image.Controls.Add(Me.Button_image_last)
        Me.p_image.Controls.Add(Me.Button_image_next)
        Me.p_image.Controls.Add(Me.Label_image_page_no)
        Me.p_image.Controls.Add(Me.CheckBox_image_name)
        Me.p_image.Controls.Add(Me.CheckBox_image_skin)
        Me.p_image.Controls.Add(Me.sort_data_image)
        Me.p_image.Controls.Add(Me.datagrid_image2)
        Me.p_image.Controls.Add(Me.sort_size_image)
        Me.p_image.Controls.Add(Me.sort_obsc_image)
        Me.p_image.Controls.Add(Me.datagrid_image1)
        Me.p_image.Controls.Add(Me.sort_path_image)
        Me.p_image.Controls.Add(Me.Panel_image_view)
        Me.p_image.Controls.Add(Me.sort_type_image)
        Me.p_image.Controls.Add(Me.Button_image_action)
        Me.p_image.Controls.Add(Me.sort_alph_image)
        Me.p_image.Controls.Add(Me.Label4)
        Me.p_image.Location = New System.Drawing.Point(0, 0)
        Me.p_image.Name = "p_image"
        Me.p_image.Size = New System.Drawing.Size(2474, 1639)
        Me.p_image.TabIndex = 0
        Me.p_image.Text = "    Images"
        '
        'Panel_del_image
        '
        Me.Panel_del_image.AllowDrop = True
        Me.Panel_del_image.AutoScroll = True
        Me.Panel_del_image.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Panel_del_image.Controls.Add(Me.Label_del_image)
        Me.Panel_del_image.Controls.Add(Me.ProgressBar_image)
        Me.Panel_del_image.Location = New System.Drawing.Point(217, 321)
        Me.Panel_del_image.Name = "Panel_del_image"
        Me.Panel_del_image.Size = New System.Drawing.Size(362, horsuntal_space)
        Me.Panel_del_image.TabIndex = 38
        Me.Panel_del_image.Visible = False
        '
        'Label_del_image
        '
        Me.Label_del_image.AutoSize = True
        Me.Label_del_image.BackColor = System.Drawing.Color.Transparent
        Me.Label_del_image.Location = New System.Drawing.Point(3, 1)
        Me.Label_del_image.Name = "Label_del_image"
        Me.Label_del_image.Size = New System.Drawing.Size(68, 14)
        Me.Label_del_image.TabIndex = 40
        Me.Label_del_image.Text = "Deleting...."
        '
        'ProgressBar_image
        '
        Me.ProgressBar_image.Dock = System.Windows.Forms.DockStyle.Right
        Me.ProgressBar_image.Location = New System.Drawing.Point(79, 0)
        Me.ProgressBar_image.MarqueeAnimationSpeed = 20
        Me.ProgressBar_image.Name = "ProgressBar_image"
        Me.ProgressBar_image.Size = New System.Drawing.Size(283, horsuntal_space)
        Me.ProgressBar_image.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar_image.TabIndex = 37
        '
        'Label_image_page_count
        '
        Me.Label_image_page_count.AutoSize = True
        Me.Label_image_page_count.Location = New System.Drawing.Point(258, 87)
        Me.Label_image_page_count.Name = "Label_image_page_count"
        Me.Label_image_page_count.Size = New System.Drawing.Size(0, 14)
        Me.Label_image_page_count.TabIndex = 32
        '
        'Button_image_previas
        '
        Me.Button_image_previas.Location = New System.Drawing.Point(447, 87)
        Me.Button_image_previas.Name = "Button_image_previas"
        Me.Button_image_previas.Size = New System.Drawing.Size(53, 22)
        Me.Button_image_previas.TabIndex = 31
        Me.Button_image_previas.Text = "<"
        Me.Button_image_previas.UseVisualStyleBackColor = True
        '
        'Button_image_first
        '
        Me.Button_image_first.Location = New System.Drawing.Point(385, 87)
        Me.Button_image_first.Name = "Button_image_first"
        Me.Button_image_first.Size = New System.Drawing.Size(53, 22)
        Me.Button_image_first.TabIndex = 30
        Me.Button_image_first.Text = "<<"
        Me.Button_image_first.UseVisualStyleBackColor = True
        '
        'Button_image_last
        '
        Me.Button_image_last.Location = New System.Drawing.Point(636, 87)
        Me.Button_image_last.Name = "Button_image_last"
        Me.Button_image_last.Size = New System.Drawing.Size(53, 22)
        Me.Button_image_last.TabIndex = 29
        Me.Button_image_last.Text = ">>"
        Me.Button_image_last.UseVisualStyleBackColor = True
        '
        'Button_image_next
        '
        Me.Button_image_next.Location = New System.Drawing.Point(574, 87)
        Me.Button_image_next.Name = "Button_image_next"
        Me.Button_image_next.Size = New System.Drawing.Size(53, 22)
        Me.Button_image_next.TabIndex = 28
        Me.Button_image_next.Text = ">"
        Me.Button_image_next.UseVisualStyleBackColor = True
        '
        'Label_image_page_no
        '
        Me.Label_image_page_no.BackColor = System.Drawing.Color.White
        Me.Label_image_page_no.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_image_page_no.Location = New System.Drawing.Point(509, 87)
        Me.Label_image_page_no.Name = "Label_image_page_no"
        Me.Label_image_page_no.Size = New System.Drawing.Size(56, 22)
        Me.Label_image_page_no.TabIndex = 27
        '
        'CheckBox_image_name
        '
        Me.CheckBox_image_name.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_image_name.Enabled = False
        Me.CheckBox_image_name.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_image_name.Location = New System.Drawing.Point(832, 38)
        Me.CheckBox_image_name.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_image_name.Name = "CheckBox_image_name"
        Me.CheckBox_image_name.Size = New System.Drawing.Size(70, 24)
        Me.CheckBox_image_name.TabIndex = 26
        Me.CheckBox_image_name.Text = "Name"
        Me.CheckBox_image_name.UseVisualStyleBackColor = True
        Me.CheckBox_image_name.Visible = False
        '
        'CheckBox_image_skin
        '
        Me.CheckBox_image_skin.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox_image_skin.Checked = True
        Me.CheckBox_image_skin.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_image_skin.Enabled = False
        Me.CheckBox_image_skin.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CheckBox_image_skin.Location = New System.Drawing.Point(762, 38)
        Me.CheckBox_image_skin.Margin = New System.Windows.Forms.Padding(0)
        Me.CheckBox_image_skin.Name = "CheckBox_image_skin"
        Me.CheckBox_image_skin.Size = New System.Drawing.Size(70, 24)
        Me.CheckBox_image_skin.TabIndex = 25
        Me.CheckBox_image_skin.Text = "Skin"
        Me.CheckBox_image_skin.UseVisualStyleBackColor = True
        Me.CheckBox_image_skin.Visible = False
        '
        'sort_data_image
        '
        Me.sort_data_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_data_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_data_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_data_image.Location = New System.Drawing.Point(599, 38)
        Me.sort_data_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_data_image.Name = "sort_data_image"
        Me.sort_data_image.Size = New System.Drawing.Size(90, 24)
        Me.sort_data_image.TabIndex = 5
        Me.sort_data_image.Text = "Sort By Date"
        Me.sort_data_image.UseVisualStyleBackColor = True
        '
        'datagrid_image2
        '
        Me.datagrid_image2.AllowUserToAddRows = False
        Me.datagrid_image2.AllowUserToDeleteRows = False
        Me.datagrid_image2.AllowUserToResizeRows = False
        Me.datagrid_image2.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datagrid_image2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle16
        Me.datagrid_image2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_image2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.Column_repeated2})
        Me.datagrid_image2.ContextMenuStrip = Me.ContextMenuStrip1
        Me.datagrid_image2.Location = New System.Drawing.Point(341, 223)
        Me.datagrid_image2.Name = "datagrid_image2"
        Me.datagrid_image2.ReadOnly = True
        Me.datagrid_image2.RowHeadersVisible = False
        Me.datagrid_image2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_image2.Size = New System.Drawing.Size(80, 60)
        Me.datagrid_image2.TabIndex = 24
        Me.datagrid_image2.Visible = False
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "File Name"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 200
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Width = 40
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Obscene"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 80
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "Path"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Width = 270
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "Modified"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.ReadOnly = True
        Me.DataGridViewTextBoxColumn11.Width = 150
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "Size (Byte)"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.ReadOnly = True
        '
        'Column_repeated2
        '
        Me.Column_repeated2.HeaderText = "repeated"
        Me.Column_repeated2.Name = "Column_repeated2"
        Me.Column_repeated2.ReadOnly = True
        '
        'sort_size_image
        '
        Me.sort_size_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_size_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_size_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_size_image.Location = New System.Drawing.Point(307, 38)
        Me.sort_size_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_size_image.Name = "sort_size_image"
        Me.sort_size_image.Size = New System.Drawing.Size(85, 24)
        Me.sort_size_image.TabIndex = 4
        Me.sort_size_image.Text = "Sort By Size"
        Me.sort_size_image.UseVisualStyleBackColor = True
        '
        'sort_obsc_image
        '
        Me.sort_obsc_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_obsc_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_obsc_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_obsc_image.Location = New System.Drawing.Point(482, 38)
        Me.sort_obsc_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_obsc_image.Name = "sort_obsc_image"
        Me.sort_obsc_image.Size = New System.Drawing.Size(117, 24)
        Me.sort_obsc_image.TabIndex = 3
        Me.sort_obsc_image.Text = "Sort By SkinScan"
        Me.sort_obsc_image.UseVisualStyleBackColor = True
        '
        'datagrid_image1
        '
        Me.datagrid_image1.AllowUserToAddRows = False
        Me.datagrid_image1.AllowUserToDeleteRows = False
        Me.datagrid_image1.AllowUserToResizeRows = False
        Me.datagrid_image1.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Tahoma", 9.0!)
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.datagrid_image1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.datagrid_image1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.datagrid_image1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.Column_repeated})
        Me.datagrid_image1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.datagrid_image1.Location = New System.Drawing.Point(233, 223)
        Me.datagrid_image1.Name = "datagrid_image1"
        Me.datagrid_image1.ReadOnly = True
        Me.datagrid_image1.RowHeadersVisible = False
        Me.datagrid_image1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.datagrid_image1.Size = New System.Drawing.Size(80, 60)
        Me.datagrid_image1.TabIndex = 23
        Me.datagrid_image1.Visible = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "File Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Type"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 40
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Obscene"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 80
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Path"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Width = 270
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Modified"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Width = 150
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "Size (Byte)"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        '
        'Column_repeated
        '
        Me.Column_repeated.HeaderText = "repeated"
        Me.Column_repeated.Name = "Column_repeated"
        Me.Column_repeated.ReadOnly = True
        '
        'sort_path_image
        '
        Me.sort_path_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_path_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_path_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_path_image.Location = New System.Drawing.Point(215, 38)
        Me.sort_path_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_path_image.Name = "sort_path_image"
        Me.sort_path_image.Size = New System.Drawing.Size(92, 24)
        Me.sort_path_image.TabIndex = 2
        Me.sort_path_image.Text = "Sort By Path"
        Me.sort_path_image.UseVisualStyleBackColor = True
        '
        'Panel_image_view
        '
        Me.Panel_image_view.AutoScroll = True
        Me.Panel_image_view.BackColor = System.Drawing.Color.Transparent
        Me.Panel_image_view.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_image_view.Location = New System.Drawing.Point(98, 116)
        Me.Panel_image_view.Name = "Panel_image_view"
        Me.Panel_image_view.Size = New System.Drawing.Size(200, 100)
        Me.Panel_image_view.TabIndex = 22
        '
        'sort_type_image
        '
        Me.sort_type_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_type_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_type_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_type_image.Location = New System.Drawing.Point(392, 38)
        Me.sort_type_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_type_image.Name = "sort_type_image"
        Me.sort_type_image.Size = New System.Drawing.Size(90, 24)
        Me.sort_type_image.TabIndex = 1
        Me.sort_type_image.Text = "Sort By Type"
        Me.sort_type_image.UseVisualStyleBackColor = True
        '
        'Button_image_action
        '
        Me.Button_image_action.BackColor = System.Drawing.Color.White
        Me.Button_image_action.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_image_action.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.Button_image_action.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_image_action.Location = New System.Drawing.Point(98, 87)
        Me.Button_image_action.Name = "Button_image_action"
        Me.Button_image_action.Size = New System.Drawing.Size(138, 23)
        Me.Button_image_action.TabIndex = 21
        Me.Button_image_action.Text = "Actions"
        Me.Button_image_action.UseVisualStyleBackColor = False
        '
        'sort_alph_image
        '
        Me.sort_alph_image.Appearance = System.Windows.Forms.Appearance.Button
        Me.sort_alph_image.FlatAppearance.CheckedBackColor = System.Drawing.SystemColors.ButtonFace
        Me.sort_alph_image.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.sort_alph_image.Location = New System.Drawing.Point(98, 38)
        Me.sort_alph_image.Margin = New System.Windows.Forms.Padding(0)
        Me.sort_alph_image.Name = "sort_alph_image"
        Me.sort_alph_image.Size = New System.Drawing.Size(117, 24)
        Me.sort_alph_image.TabIndex = 0
        Me.sort_alph_image.Text = "Sort Alphabetically"
        Me.sort_alph_image.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(94, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 19)
        Me.Label4.TabIndex = 20
        Me.Label4.Text = "Search Results"
        '
        'p_resultsummary
        '
        Me.p_resultsummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.p_resultsummary.BackColor = System.Drawing.Color.White
        Me.p_resultsummary.BackgroundImage = My.Resources.Resources.screen_wb_logobig
        Me.p_resultsummary.Controls.Add(Me.GroupBox1)
        Me.p_resultsummary.Location = New System.Drawing.Point(0, 0)
        Me.p_resultsummary.Name = "p_resultsummary"
        Me.p_resultsummary.Size = New System.Drawing.Size(958, 613)
        Me.p_resultsummary.TabIndex = 5
        Me.p_resultsummary.Text = "Result Summary"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Label_disguised)
        Me.GroupBox1.Controls.Add(Me.Label_)
        Me.GroupBox1.Controls.Add(Me.Label_summary)
        Me.GroupBox1.Controls.Add(Me.Label_internet)
        Me.GroupBox1.Controls.Add(Me.Label_text)
        Me.GroupBox1.Controls.Add(Me.Label1_audio)
        Me.GroupBox1.Controls.Add(Me.Label_video)
        Me.GroupBox1.Controls.Add(Me.Label_image)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.label_imageresult)
        Me.GroupBox1.Location = New System.Drawing.Point(98, 22)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(861, 588)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Result Summary"
        '
        'Label_disguised
        '
        Me.Label_disguised.AutoSize = True
        Me.Label_disguised.BackColor = System.Drawing.Color.Transparent
        Me.Label_disguised.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_disguised.Location = New System.Drawing.Point(17, 581)
        Me.Label_disguised.Name = "Label_disguised"
        Me.Label_disguised.Size = New System.Drawing.Size(0, 16)
        Me.Label_disguised.TabIndex = 12
        '
        'Label_
        '
        Me.Label_.AllowDrop = True
        Me.Label_.AutoSize = True
        Me.Label_.BackColor = System.Drawing.Color.Transparent
        Me.Label_.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label_.Location = New System.Drawing.Point(16, 544)
        Me.Label_.Name = "Label_"
        Me.Label_.Size = New System.Drawing.Size(151, 22)
        Me.Label_.TabIndex = 11
        Me.Label_.Text = "Disguised Result :"
        '
        'Label_summary
        '
        Me.Label_summary.AutoSize = True
        Me.Label_summary.BackColor = System.Drawing.Color.Transparent
        Me.Label_summary.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_summary.Location = New System.Drawing.Point(26, 30)
        Me.Label_summary.Name = "Label_summary"
        Me.Label_summary.Size = New System.Drawing.Size(0, 16)
        Me.Label_summary.TabIndex = 10
        '
        'Label_internet
        '
        Me.Label_internet.AutoSize = True
        Me.Label_internet.BackColor = System.Drawing.Color.Transparent
        Me.Label_internet.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_internet.Location = New System.Drawing.Point(17, 487)
        Me.Label_internet.Name = "Label_internet"
        Me.Label_internet.Size = New System.Drawing.Size(0, 16)
        Me.Label_internet.TabIndex = 9
        '
        'Label_text
        '
        Me.Label_text.AutoSize = True
        Me.Label_text.BackColor = System.Drawing.Color.Transparent
        Me.Label_text.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_text.Location = New System.Drawing.Point(17, 398)
        Me.Label_text.Name = "Label_text"
        Me.Label_text.Size = New System.Drawing.Size(0, 16)
        Me.Label_text.TabIndex = 8
        '
        'Label1_audio
        '
        Me.Label1_audio.AutoSize = True
        Me.Label1_audio.BackColor = System.Drawing.Color.Transparent
        Me.Label1_audio.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1_audio.Location = New System.Drawing.Point(17, 305)
        Me.Label1_audio.Name = "Label1_audio"
        Me.Label1_audio.Size = New System.Drawing.Size(0, 16)
        Me.Label1_audio.TabIndex = 7
        '
        'Label_video
        '
        Me.Label_video.AutoSize = True
        Me.Label_video.BackColor = System.Drawing.Color.Transparent
        Me.Label_video.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_video.Location = New System.Drawing.Point(17, 217)
        Me.Label_video.Name = "Label_video"
        Me.Label_video.Size = New System.Drawing.Size(0, 16)
        Me.Label_video.TabIndex = 6
        '
        'Label_image
        '
        Me.Label_image.AutoSize = True
        Me.Label_image.BackColor = System.Drawing.Color.Transparent
        Me.Label_image.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_image.Location = New System.Drawing.Point(17, 128)
        Me.Label_image.Name = "Label_image"
        Me.Label_image.Size = New System.Drawing.Size(0, 16)
        Me.Label_image.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AllowDrop = True
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label8.Location = New System.Drawing.Point(16, 454)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 22)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Internet Result :"
        '
        'Label7
        '
        Me.Label7.AllowDrop = True
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label7.Location = New System.Drawing.Point(16, 364)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(111, 22)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Text Result :"
        '
        'Label6
        '
        Me.Label6.AllowDrop = True
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label6.Location = New System.Drawing.Point(16, 274)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(121, 22)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "Audio Result :"
        '
        'Label5
        '
        Me.Label5.AllowDrop = True
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(pic_height, 22)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Video Result :"
        '
        'label_imageresult
        '
        Me.label_imageresult.AllowDrop = True
        Me.label_imageresult.AutoSize = True
        Me.label_imageresult.BackColor = System.Drawing.Color.Transparent
        Me.label_imageresult.Font = New System.Drawing.Font("Tahoma", 13.0!)
        Me.label_imageresult.Location = New System.Drawing.Point(16, 94)
        Me.label_imageresult.Name = "label_imageresult"
        Me.label_imageresult.Size = New System.Drawing.Size(126, 22)
        Me.label_imageresult.TabIndex = 0
        Me.label_imageresult.Text = "Image Result :"
        '
        'SimpleTabControl1
        '
        Me.SimpleTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SimpleTabControl1.BackColor = System.Drawing.Color.Transparent
        Me.SimpleTabControl1.BorderColor = System.Drawing.Color.White
        Me.SimpleTabControl1.DrawLeftRightBack = False
        Me.SimpleTabControl1.FixTabWidth = pic_height
        Me.SimpleTabControl1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.SimpleTabControl1.ForeColor = System.Drawing.Color.Black
        Me.SimpleTabControl1.Location = New System.Drawing.Point(17, 24)
        Me.SimpleTabControl1.Name = "SimpleTabControl1"
        Me.SimpleTabControl1.SelectedIndex = 3
        Me.SimpleTabControl1.SelectedTabColor = System.Drawing.Color.White
        Me.SimpleTabControl1.SelectedTabFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SimpleTabControl1.Size = New System.Drawing.Size(960, 650)
        Me.SimpleTabControl1.TabColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(43, Byte), Integer))
        Me.SimpleTabControl1.TabGradientColor = System.Drawing.Color.Transparent
        Me.SimpleTabControl1.TabHeight = 30
        Me.SimpleTabControl1.TabIndex = 0
        Me.SimpleTabControl1.Tabs.AddRange(New Boot.UI.SimpleTabPage() {Me.p_resultsummary, Me.p_image, Me.p_video, Me.p_enternet, Me.p_audio, Me.p_text, Me.p_disguised})
        Me.SimpleTabControl1.TabsBackColor = System.Drawing.Color.Transparent
        Me.SimpleTabControl1.Text = "SimpleTabControl1"
        '
        'Button_new_search
        '
        Me.Button_new_search.BackColor = System.Drawing.Color.Transparent
        Me.Button_new_search.BackgroundImage = My.Resources.Resources.bt_new_search
        Me.Button_new_search.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Button_new_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_new_search.Location = New System.Drawing.Point(0, 5)
        Me.Button_new_search.Name = "Button_new_search"
        Me.Button_new_search.Size = New System.Drawing.Size(94, 30)
        Me.Button_new_search.TabIndex = 13
        '
        'arrow_cover
        '
        Me.arrow_cover.BackColor = System.Drawing.Color.Transparent
        Me.arrow_cover.BackgroundImage = My.Resources.Resources.arrows_COVER
        Me.arrow_cover.Location = New System.Drawing.Point(948, 39)
        Me.arrow_cover.Name = "arrow_cover"
        Me.arrow_cover.Size = New System.Drawing.Size(63, 14)
        Me.arrow_cover.TabIndex = 14
        '
        'menu_group
        '
        Me.menu_group.BackColor = System.Drawing.Color.Transparent
        Me.menu_group.Controls.Add(Me.button_delete_all)
        Me.menu_group.Controls.Add(Me.button_delete_select)
        Me.menu_group.Controls.Add(Me.button_deselect)
        Me.menu_group.Controls.Add(Me.button_select)
        Me.menu_group.Controls.Add(Me.b_save_result)
        Me.menu_group.Controls.Add(Me.Button_new_search)
        Me.menu_group.ForeColor = System.Drawing.Color.Black
        Me.menu_group.Location = New System.Drawing.Point(14, 170)
        Me.menu_group.Name = "menu_group"
        Me.menu_group.Size = New System.Drawing.Size(94, 400)
        Me.menu_group.TabIndex = horsuntal_space
        '
        'button_delete_all
        '
        Me.button_delete_all.BackColor = System.Drawing.Color.Transparent
        Me.button_delete_all.BackgroundImage = My.Resources.Resources.bt_delete_all
        Me.button_delete_all.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.button_delete_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_delete_all.Location = New System.Drawing.Point(0, 205)
        Me.button_delete_all.Name = "button_delete_all"
        Me.button_delete_all.Size = New System.Drawing.Size(94, 30)
        Me.button_delete_all.TabIndex = 14
        '
        'button_delete_select
        '
        Me.button_delete_select.BackColor = System.Drawing.Color.Transparent
        Me.button_delete_select.BackgroundImage = My.Resources.Resources.bt_delet_sel
        Me.button_delete_select.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.button_delete_select.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_delete_select.Location = New System.Drawing.Point(0, vertical_space)
        Me.button_delete_select.Name = "button_delete_select"
        Me.button_delete_select.Size = New System.Drawing.Size(94, 30)
        Me.button_delete_select.TabIndex = 14
        '
        'button_deselect
        '
        Me.button_deselect.BackColor = System.Drawing.Color.Transparent
        Me.button_deselect.BackgroundImage = My.Resources.Resources.bt_deselectall
        Me.button_deselect.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.button_deselect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_deselect.Location = New System.Drawing.Point(0, 125)
        Me.button_deselect.Name = "button_deselect"
        Me.button_deselect.Size = New System.Drawing.Size(94, 30)
        Me.button_deselect.TabIndex = 14
        '
        'button_select
        '
        Me.button_select.BackColor = System.Drawing.Color.Transparent
        Me.button_select.BackgroundImage = My.Resources.Resources.bt_selectall
        Me.button_select.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.button_select.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_select.Location = New System.Drawing.Point(0, 85)
        Me.button_select.Name = "button_select"
        Me.button_select.Size = New System.Drawing.Size(94, 30)
        Me.button_select.TabIndex = 16
        '
        'b_save_result
        '
        Me.b_save_result.BackColor = System.Drawing.Color.Transparent
        Me.b_save_result.BackgroundImage = My.Resources.Resources.bt_save_results
        Me.b_save_result.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.b_save_result.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b_save_result.Location = New System.Drawing.Point(0, 45)
        Me.b_save_result.Name = "b_save_result"
        Me.b_save_result.Size = New System.Drawing.Size(94, 30)
        Me.b_save_result.TabIndex = horsuntal_space
        '
        'minimize
        '
        Me.minimize.BackColor = System.Drawing.Color.Transparent
        Me.minimize.BackgroundImage = My.Resources.Resources.bt_minimize
        Me.minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.minimize.Location = New System.Drawing.Point(948, 0)
        Me.minimize.Name = "minimize"
        Me.minimize.Size = New System.Drawing.Size(28, horsuntal_space)
        Me.minimize.TabIndex = 16
        '
        'close_form
        '
        Me.close_form.BackColor = System.Drawing.Color.Transparent
        Me.close_form.BackgroundImage = My.Resources.Resources.bt_xclose
        Me.close_form.Cursor = System.Windows.Forms.Cursors.Hand
        Me.close_form.Location = New System.Drawing.Point(975, 0)
        Me.close_form.Name = "close_form"
        Me.close_form.Size = New System.Drawing.Size(28, horsuntal_space)
        Me.close_form.TabIndex = 17
        '
        'Result_view
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = My.Resources.Resources.user_interface_results1
        Me.ClientSize = New System.Drawing.Size(1020, 740)
        Me.Controls.Add(Me.close_form)
        Me.Controls.Add(Me.minimize)
        Me.Controls.Add(Me.menu_group)
        Me.Controls.Add(Me.arrow_cover)
        Me.Controls.Add(Me.SimpleTabControl1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Result_view"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Porn Terminator Demo Version"
        Me.TransparencyKey = System.Drawing.SystemColors.Control
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.menu_video.ResumeLayout(False)
        Me.menu_image.ResumeLayout(False)
        Me.menu_internet.ResumeLayout(False)
        Me.p_disguised.ResumeLayout(False)
        Me.p_disguised.PerformLayout()
        Me.Panel_del_disguised.ResumeLayout(False)
        Me.Panel_del_disguised.PerformLayout()
        CType(Me.DataGridView_disguised, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_enternet.ResumeLayout(False)
        Me.p_enternet.PerformLayout()
        CType(Me.DataGridView_internet_history, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_typed_urls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_fav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_del_internet.ResumeLayout(False)
        Me.Panel_del_internet.PerformLayout()
        CType(Me.DataGridView_cookie, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_temporary_internet.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView_url, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_url_info, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_text.ResumeLayout(False)
        Me.p_text.PerformLayout()
        Me.Panel_del_text.ResumeLayout(False)
        Me.Panel_del_text.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_audio.ResumeLayout(False)
        Me.p_audio.PerformLayout()
        Me.Panel_del_audio.ResumeLayout(False)
        Me.Panel_del_audio.PerformLayout()
        CType(Me.DataGridView2_Audio, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_video.ResumeLayout(False)
        Me.p_video.PerformLayout()
        Me.Panel_del_video.ResumeLayout(False)
        Me.Panel_del_video.PerformLayout()
        CType(Me.datagrid_video2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datagrid_video1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_image.ResumeLayout(False)
        Me.p_image.PerformLayout()
        Me.Panel_del_image.ResumeLayout(False)
        Me.Panel_del_image.PerformLayout()
        CType(Me.datagrid_image2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datagrid_image1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.p_resultsummary.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.SimpleTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.menu_group.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_copyto As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_properties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_selectall As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_selectnone As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_addsafe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_removesafe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_image As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_image_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_image_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_image_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_image_properties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_image_select As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_image_selectnon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_image_safe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_image_removesafe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_video As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_video_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_video_copy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_video_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_video_properties As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_video_select As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_video_selectnon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_video_safe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_video_removesafe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents menu_internet As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menu_internet_open As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_internet_delete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents menu_internet_select As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menu_internet_selectnon As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SimpleTabPage1 As Boot.UI.SimpleTabPage
    Friend WithEvents p_disguised As Boot.UI.SimpleTabPage
    Friend WithEvents Button_disguised_action As System.Windows.Forms.Button
    Friend WithEvents DataGridView_disguised As System.Windows.Forms.DataGridView
    Friend WithEvents disguised_file_name As System.Windows.Forms.DataGridViewTextBoxColumn

    Friend WithEvents disguised_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents disguised_path As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents disguised_modified As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents disguised_size As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents p_enternet As Boot.UI.SimpleTabPage
    Friend WithEvents CheckBox_internet_cooki As System.Windows.Forms.CheckBox
    Friend WithEvents Button_internet_action As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_internet_temporary As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView_cookie As System.Windows.Forms.DataGridView
    Friend WithEvents Panel_temporary_internet As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView_url As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridView_url_info As System.Windows.Forms.DataGridView
    Friend WithEvents p_text As Boot.UI.SimpleTabPage
    Friend WithEvents sort_data_text As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents sort_size_text As System.Windows.Forms.CheckBox
    Friend WithEvents sort_obsc_text As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents sort_path_text As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents sort_type_text As System.Windows.Forms.CheckBox
    Friend WithEvents sort_alph_text As System.Windows.Forms.CheckBox
    Friend WithEvents p_audio As Boot.UI.SimpleTabPage
    Friend WithEvents sort_date_audio As System.Windows.Forms.CheckBox
    Friend WithEvents sort_size_audio As System.Windows.Forms.CheckBox
    Friend WithEvents sort_obsc_audio As System.Windows.Forms.CheckBox
    Friend WithEvents sort_path_audio As System.Windows.Forms.CheckBox
    Friend WithEvents sort_type_audio As System.Windows.Forms.CheckBox
    Friend WithEvents sort_alph_audio As System.Windows.Forms.CheckBox
    Friend WithEvents Button_audio_action As System.Windows.Forms.Button
    Friend WithEvents DataGridView2_Audio As System.Windows.Forms.DataGridView
    Friend WithEvents audio_file_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents audio_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents audio_obscene As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents audio_path As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents audio_modified As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents audio_size As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents p_video As Boot.UI.SimpleTabPage
    Friend WithEvents CheckBox_video_name As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_video_skin As System.Windows.Forms.CheckBox
    Friend WithEvents Label_video_page_count As System.Windows.Forms.Label
    Friend WithEvents Button_video_previas As System.Windows.Forms.Button
    Friend WithEvents Button_video_first As System.Windows.Forms.Button
    Friend WithEvents Button_video_last As System.Windows.Forms.Button
    Friend WithEvents Button_video_next As System.Windows.Forms.Button
    Friend WithEvents Label_video_page_no As System.Windows.Forms.Label

    Friend WithEvents sort_date_video As System.Windows.Forms.CheckBox
    Friend WithEvents datagrid_video2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sort_size_video As System.Windows.Forms.CheckBox
    Friend WithEvents datagrid_video1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sort_obsc_video As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_video_view As System.Windows.Forms.Panel
    Friend WithEvents sort_path_video As System.Windows.Forms.CheckBox
    Friend WithEvents Button_video_action As System.Windows.Forms.Button
    Friend WithEvents sort_type_video As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sort_alph_video As System.Windows.Forms.CheckBox
    Friend WithEvents p_image As Boot.UI.SimpleTabPage
    Friend WithEvents Label_image_page_count As System.Windows.Forms.Label
    Friend WithEvents Button_image_previas As System.Windows.Forms.Button
    Friend WithEvents Button_image_first As System.Windows.Forms.Button
    Friend WithEvents Button_image_last As System.Windows.Forms.Button
    Friend WithEvents Button_image_next As System.Windows.Forms.Button
    Friend WithEvents Label_image_page_no As System.Windows.Forms.Label
    Friend WithEvents CheckBox_image_name As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_image_skin As System.Windows.Forms.CheckBox
    Friend WithEvents sort_data_image As System.Windows.Forms.CheckBox
    Friend WithEvents datagrid_image2 As System.Windows.Forms.DataGridView
    Friend WithEvents sort_size_image As System.Windows.Forms.CheckBox
    Friend WithEvents sort_obsc_image As System.Windows.Forms.CheckBox
    Friend WithEvents datagrid_image1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sort_path_image As System.Windows.Forms.CheckBox
    Friend WithEvents Panel_image_view As System.Windows.Forms.Panel
    Friend WithEvents sort_type_image As System.Windows.Forms.CheckBox
    Friend WithEvents Button_image_action As System.Windows.Forms.Button
    Friend WithEvents sort_alph_image As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents p_resultsummary As Boot.UI.SimpleTabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label_disguised As System.Windows.Forms.Label
    Friend WithEvents Label_ As System.Windows.Forms.Label
    Friend WithEvents Label_summary As System.Windows.Forms.Label
    Friend WithEvents Label_internet As System.Windows.Forms.Label
    Friend WithEvents Label_text As System.Windows.Forms.Label
    Friend WithEvents Label1_audio As System.Windows.Forms.Label
    Friend WithEvents Label_video As System.Windows.Forms.Label
    Friend WithEvents Label_image As System.Windows.Forms.Label

    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents label_imageresult As System.Windows.Forms.Label
    Friend WithEvents SimpleTabControl1 As Boot.UI.SimpleTabControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Column_checkBox As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_filename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_visit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_location As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_checkBox2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_cooki_filename As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_cooki_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_cooki_location As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1_ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProgressBar_image As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel_del_image As System.Windows.Forms.Panel
    Friend WithEvents Label_del_image As System.Windows.Forms.Label
    Friend WithEvents Label_del_video As System.Windows.Forms.Label
    Friend WithEvents Panel_del_video As System.Windows.Forms.Panel
    Friend WithEvents ProgressBar_video As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel_del_disguised As System.Windows.Forms.Panel
    Friend WithEvents Label_del_disguised As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_disguised As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel_del_internet As System.Windows.Forms.Panel
    Friend WithEvents Label_del_internet As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_internet As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel_del_text As System.Windows.Forms.Panel
    Friend WithEvents Label_del_text As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_text As System.Windows.Forms.ProgressBar
    Friend WithEvents Panel_del_audio As System.Windows.Forms.Panel
    Friend WithEvents Label_del_audio As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_audio As System.Windows.Forms.ProgressBar
    Friend WithEvents DataGridView_fav As System.Windows.Forms.DataGridView
    Friend WithEvents CheckBox_internet_favorite As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridView_fav_fav_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_fav_url As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_fav_user_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView_fav_contents As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_internet_typed_urls As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView_typed_urls As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_internet_history As System.Windows.Forms.CheckBox
    Friend WithEvents DataGridView_internet_history As System.Windows.Forms.DataGridView
    Friend WithEvents Timer_load As System.Windows.Forms.Timer
    Friend WithEvents Column_checkBox_tem As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Column_url As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_user As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column_keyword As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents url_dw As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
