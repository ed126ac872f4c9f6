<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SearchForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SearchForm))
        Me.selectedPath = New System.Windows.Forms.ListBox
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.button_close = New System.Windows.Forms.Panel
        Me.button_minimize = New System.Windows.Forms.Panel
        Me.b_remove = New System.Windows.Forms.Button
        Me.Button_removeall = New System.Windows.Forms.Button
        Me.b_Cancel = New System.Windows.Forms.Button
        Me.b_Finished = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'selectedPath
        '
        Me.selectedPath.BackColor = System.Drawing.SystemColors.Window
        Me.selectedPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.selectedPath.FormattingEnabled = True
        Me.selectedPath.Location = New System.Drawing.Point(328, 162)
        Me.selectedPath.Name = "selectedPath"
        Me.selectedPath.Size = New System.Drawing.Size(318, 299)
        Me.selectedPath.TabIndex = 2
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.SystemColors.Window
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(1, 162)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(316, 303)
        Me.TreeView1.TabIndex = 6
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        Me.ImageList1.Images.SetKeyName(1, "desktop2.gif")
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'button_close
        '
        Me.button_close.BackColor = System.Drawing.Color.Transparent
        Me.button_close.BackgroundImage = My.Resources.Resources.bt_xclose
        Me.button_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_close.Location = New System.Drawing.Point(594, 0)
        Me.button_close.Name = "button_close"
        Me.button_close.Size = New System.Drawing.Size(28, 15)
        Me.button_close.TabIndex = 26
        '
        'button_minimize
        '
        Me.button_minimize.BackColor = System.Drawing.Color.Transparent
        Me.button_minimize.BackgroundImage = My.Resources.Resources.bt_minimize
        Me.button_minimize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_minimize.Location = New System.Drawing.Point(566, 0)
        Me.button_minimize.Name = "button_minimize"
        Me.button_minimize.Size = New System.Drawing.Size(28, 15)
        Me.button_minimize.TabIndex = 25
        '
        'b_remove
        '
        Me.b_remove.BackColor = System.Drawing.Color.Transparent
        Me.b_remove.BackgroundImage = My.Resources.Resources.gray
        Me.b_remove.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b_remove.FlatAppearance.BorderSize = 0
        Me.b_remove.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.b_remove.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.b_remove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b_remove.Location = New System.Drawing.Point(410, 463)
        Me.b_remove.Name = "b_remove"
        Me.b_remove.Size = New System.Drawing.Size(94, 30)
        Me.b_remove.TabIndex = 43
        Me.b_remove.UseVisualStyleBackColor = False
        '
        'Button_removeall
        '
        Me.Button_removeall.BackColor = System.Drawing.Color.Transparent
        Me.Button_removeall.BackgroundImage = My.Resources.Resources.gray
        Me.Button_removeall.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_removeall.FlatAppearance.BorderSize = 0
        Me.Button_removeall.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_removeall.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_removeall.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_removeall.Location = New System.Drawing.Point(512, 463)
        Me.Button_removeall.Name = "Button_removeall"
        Me.Button_removeall.Size = New System.Drawing.Size(94, 30)
        Me.Button_removeall.TabIndex = 42
        Me.Button_removeall.UseVisualStyleBackColor = False
        '
        'b_Cancel
        '
        Me.b_Cancel.BackColor = System.Drawing.Color.Transparent
        Me.b_Cancel.BackgroundImage = My.Resources.Resources.white
        Me.b_Cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b_Cancel.FlatAppearance.BorderSize = 0
        Me.b_Cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.b_Cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.b_Cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b_Cancel.Location = New System.Drawing.Point(155, 463)
        Me.b_Cancel.Name = "b_Cancel"
        Me.b_Cancel.Size = New System.Drawing.Size(94, 30)
        Me.b_Cancel.TabIndex = 41
        Me.b_Cancel.UseVisualStyleBackColor = False
        '
        'b_Finished
        '
        Me.b_Finished.BackColor = System.Drawing.Color.Transparent
        Me.b_Finished.BackgroundImage = My.Resources.Resources.white
        Me.b_Finished.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b_Finished.FlatAppearance.BorderSize = 0
        Me.b_Finished.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.b_Finished.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.b_Finished.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b_Finished.Location = New System.Drawing.Point(49, 463)
        Me.b_Finished.Name = "b_Finished"
        Me.b_Finished.Size = New System.Drawing.Size(94, 30)
        Me.b_Finished.TabIndex = 40
        Me.b_Finished.UseVisualStyleBackColor = False
        '
        'SearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = My.Resources.Resources.PT_02_browse_screen
        Me.ClientSize = New System.Drawing.Size(650, 530)
        Me.Controls.Add(Me.b_remove)
        Me.Controls.Add(Me.Button_removeall)
        Me.Controls.Add(Me.b_Cancel)
        Me.Controls.Add(Me.b_Finished)
        Me.Controls.Add(Me.button_close)
        Me.Controls.Add(Me.button_minimize)
        Me.Controls.Add(Me.selectedPath)
        Me.Controls.Add(Me.TreeView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SearchForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Porn Terminator Demo Version"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents selectedPath As System.Windows.Forms.ListBox
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents button_close As System.Windows.Forms.Panel
    Friend WithEvents button_minimize As System.Windows.Forms.Panel
    Friend WithEvents b_remove As System.Windows.Forms.Button
    Friend WithEvents Button_removeall As System.Windows.Forms.Button
    Friend WithEvents b_Cancel As System.Windows.Forms.Button
    Friend WithEvents b_Finished As System.Windows.Forms.Button
End Class
