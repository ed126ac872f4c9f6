<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.selected_path_1 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.button_minimize = New System.Windows.Forms.Panel()
        Me.button_close = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.select_scan = New System.Windows.Forms.Button()
        Me.button_help = New System.Windows.Forms.Button()
        Me.Button_custom_search = New System.Windows.Forms.Button()
        Me.scan = New System.Windows.Forms.Button()
        Me.button_exit = New System.Windows.Forms.Button()
        Me.button_load_result = New System.Windows.Forms.Button()
        Me.button_config = New System.Windows.Forms.Button()
        Me.button_about = New System.Windows.Forms.Button()
        Me.selected_path = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'selected_path_1
        '
        Me.selected_path_1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.selected_path_1.BackColor = System.Drawing.Color.White
        Me.selected_path_1.FormattingEnabled = True
        Me.selected_path_1.Location = New System.Drawing.Point(202, 245)
        Me.selected_path_1.Name = "selected_path_1"
        Me.selected_path_1.Size = New System.Drawing.Size(339, 21)
        Me.selected_path_1.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(199, 206)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(304, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Click on the Configure button in order to customize the settings."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(199, 191)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(405, 13)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "This option allows you to perform a scan on your computer using the current setti" & _
            "ngs."
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(199, 391)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(380, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "This option allows you to perform a scan on your computer using three different "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(199, 409)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(382, 13)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "settings such as Images, Images and Videos, Comprehensive and User defined."
        '
        'button_minimize
        '
        Me.button_minimize.BackColor = System.Drawing.Color.Transparent
        Me.button_minimize.BackgroundImage = My.Resources.Resources.bt_minimize
        Me.button_minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_minimize.Location = New System.Drawing.Point(561, 0)
        Me.button_minimize.Name = "button_minimize"
        Me.button_minimize.Size = New System.Drawing.Size(28, 15)
        Me.button_minimize.TabIndex = 24
        '
        'button_close
        '
        Me.button_close.BackColor = System.Drawing.Color.Transparent
        Me.button_close.BackgroundImage = My.Resources.Resources.bt_xclose
        Me.button_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_close.Location = New System.Drawing.Point(589, 0)
        Me.button_close.Name = "button_close"
        Me.button_close.Size = New System.Drawing.Size(28, 15)
        Me.button_close.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.0!)
        Me.Label5.Location = New System.Drawing.Point(198, 358)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(136, 23)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Custom Search"
        '
        'select_scan
        '
        Me.select_scan.BackColor = System.Drawing.Color.Transparent
        Me.select_scan.BackgroundImage = My.Resources.Resources.blue
        Me.select_scan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.select_scan.FlatAppearance.BorderSize = 0
        Me.select_scan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.select_scan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.select_scan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.select_scan.Location = New System.Drawing.Point(199, 270)
        Me.select_scan.Name = "select_scan"
        Me.select_scan.Size = New System.Drawing.Size(94, 30)
        Me.select_scan.TabIndex = 44
        Me.select_scan.UseVisualStyleBackColor = False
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
        Me.button_help.Location = New System.Drawing.Point(371, 23)
        Me.button_help.Name = "button_help"
        Me.button_help.Size = New System.Drawing.Size(94, 30)
        Me.button_help.TabIndex = 43
        Me.button_help.UseVisualStyleBackColor = False
        '
        'Button_custom_search
        '
        Me.Button_custom_search.BackColor = System.Drawing.Color.Transparent
        Me.Button_custom_search.BackgroundImage = My.Resources.Resources.blue
        Me.Button_custom_search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_custom_search.FlatAppearance.BorderSize = 0
        Me.Button_custom_search.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_custom_search.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_custom_search.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_custom_search.Location = New System.Drawing.Point(199, 441)
        Me.Button_custom_search.Name = "Button_custom_search"
        Me.Button_custom_search.Size = New System.Drawing.Size(94, 30)
        Me.Button_custom_search.TabIndex = 42
        Me.Button_custom_search.UseVisualStyleBackColor = False
        '
        'scan
        '
        Me.scan.BackColor = System.Drawing.Color.Transparent
        Me.scan.BackgroundImage = My.Resources.Resources.green
        Me.scan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.scan.FlatAppearance.BorderSize = 0
        Me.scan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.scan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.scan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.scan.Location = New System.Drawing.Point(300, 270)
        Me.scan.Name = "scan"
        Me.scan.Size = New System.Drawing.Size(94, 30)
        Me.scan.TabIndex = 41
        Me.scan.UseVisualStyleBackColor = False
        '
        'button_exit
        '
        Me.button_exit.BackColor = System.Drawing.Color.Transparent
        Me.button_exit.BackgroundImage = My.Resources.Resources.white
        Me.button_exit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_exit.FlatAppearance.BorderSize = 0
        Me.button_exit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.button_exit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.button_exit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_exit.Location = New System.Drawing.Point(471, 23)
        Me.button_exit.Name = "button_exit"
        Me.button_exit.Size = New System.Drawing.Size(94, 30)
        Me.button_exit.TabIndex = 40
        Me.button_exit.UseVisualStyleBackColor = False
        '
        'button_load_result
        '
        Me.button_load_result.BackColor = System.Drawing.Color.Transparent
        Me.button_load_result.BackgroundImage = My.Resources.Resources.white_long
        Me.button_load_result.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_load_result.FlatAppearance.BorderSize = 0
        Me.button_load_result.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.button_load_result.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.button_load_result.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_load_result.Location = New System.Drawing.Point(15, 136)
        Me.button_load_result.Name = "button_load_result"
        Me.button_load_result.Size = New System.Drawing.Size(140, 30)
        Me.button_load_result.TabIndex = 39
        Me.button_load_result.UseVisualStyleBackColor = False
        '
        'button_config
        '
        Me.button_config.BackColor = System.Drawing.Color.Transparent
        Me.button_config.BackgroundImage = My.Resources.Resources.white_long
        Me.button_config.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_config.FlatAppearance.BorderSize = 0
        Me.button_config.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.button_config.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.button_config.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_config.Location = New System.Drawing.Point(15, 174)
        Me.button_config.Name = "button_config"
        Me.button_config.Size = New System.Drawing.Size(140, 30)
        Me.button_config.TabIndex = 38
        Me.button_config.UseVisualStyleBackColor = False
        '
        'button_about
        '
        Me.button_about.BackColor = System.Drawing.Color.Transparent
        Me.button_about.BackgroundImage = My.Resources.Resources.white_long
        Me.button_about.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_about.FlatAppearance.BorderSize = 0
        Me.button_about.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.button_about.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.button_about.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.button_about.Location = New System.Drawing.Point(15, 212)
        Me.button_about.Name = "button_about"
        Me.button_about.Size = New System.Drawing.Size(140, 30)
        Me.button_about.TabIndex = 37
        Me.button_about.UseVisualStyleBackColor = False
        '
        'selected_path
        '
        Me.selected_path.Location = New System.Drawing.Point(202, 246)
        Me.selected_path.Name = "selected_path"
        Me.selected_path.ReadOnly = False
        Me.selected_path.Size = New System.Drawing.Size(339, 20)
        Me.selected_path.TabIndex = 45
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(199, 312)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(201, 14)
        Me.Label6.TabIndex = 46
        Me.Label6.Text = "Please click on ""Scan Now"" to Start."
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = My.Resources.Resources.main_screen
        Me.ClientSize = New System.Drawing.Size(650, 530)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.selected_path)
        Me.Controls.Add(Me.select_scan)
        Me.Controls.Add(Me.button_help)
        Me.Controls.Add(Me.Button_custom_search)
        Me.Controls.Add(Me.scan)
        Me.Controls.Add(Me.button_exit)
        Me.Controls.Add(Me.button_load_result)
        Me.Controls.Add(Me.button_config)
        Me.Controls.Add(Me.button_about)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.button_close)
        Me.Controls.Add(Me.button_minimize)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.selected_path_1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Porn Terminator Delete Porn Pro Demo"
        Me.TransparencyKey = System.Drawing.Color.Blue
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents selected_path_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents button_minimize As System.Windows.Forms.Panel
    Friend WithEvents button_close As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents select_scan As System.Windows.Forms.Button
    Friend WithEvents button_help As System.Windows.Forms.Button
    Friend WithEvents Button_custom_search As System.Windows.Forms.Button
    Friend WithEvents scan As System.Windows.Forms.Button
    Friend WithEvents button_exit As System.Windows.Forms.Button
    Friend WithEvents button_load_result As System.Windows.Forms.Button
    Friend WithEvents button_config As System.Windows.Forms.Button
    Friend WithEvents button_about As System.Windows.Forms.Button
    Friend WithEvents selected_path As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
