<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Image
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Image))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button_delete = New System.Windows.Forms.Button
        Me.Button_cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 449)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(2, 457)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(415, 150)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        '
        'Button_delete
        '
        Me.Button_delete.BackColor = System.Drawing.Color.Transparent
        Me.Button_delete.BackgroundImage = Global.Proof_concept.My.Resources.Resources.button_bg
        Me.Button_delete.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_delete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_delete.FlatAppearance.BorderSize = 0
        Me.Button_delete.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.Button_delete.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button_delete.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_delete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_delete.ForeColor = System.Drawing.Color.Black
        Me.Button_delete.Location = New System.Drawing.Point(194, 611)
        Me.Button_delete.Name = "Button_delete"
        Me.Button_delete.Size = New System.Drawing.Size(100, 26)
        Me.Button_delete.TabIndex = 38
        Me.Button_delete.Text = "Delete Image"
        Me.Button_delete.UseVisualStyleBackColor = False
        '
        'Button_cancel
        '
        Me.Button_cancel.BackColor = System.Drawing.Color.Transparent
        Me.Button_cancel.BackgroundImage = Global.Proof_concept.My.Resources.Resources.button_bg
        Me.Button_cancel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_cancel.FlatAppearance.BorderSize = 0
        Me.Button_cancel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gold
        Me.Button_cancel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_cancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_cancel.ForeColor = System.Drawing.Color.Black
        Me.Button_cancel.Location = New System.Drawing.Point(311, 611)
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.Size = New System.Drawing.Size(100, 26)
        Me.Button_cancel.TabIndex = 37
        Me.Button_cancel.Text = "Cancel"
        Me.Button_cancel.UseVisualStyleBackColor = False
        '
        'Image
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(421, 642)
        Me.Controls.Add(Me.Button_delete)
        Me.Controls.Add(Me.Button_cancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Image"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Image"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_delete As System.Windows.Forms.Button
    Friend WithEvents Button_cancel As System.Windows.Forms.Button
End Class
