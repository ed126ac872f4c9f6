<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FullVersion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FullVersion))
        Me.Label3 = New System.Windows.Forms.Label
        Me.button_close = New System.Windows.Forms.Panel
        Me.Button_purchase = New System.Windows.Forms.Button
        Me.Button_cancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.Location = New System.Drawing.Point(213, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "test"
        '
        'button_close
        '
        Me.button_close.BackColor = System.Drawing.Color.Transparent
        Me.button_close.BackgroundImage = My.Resources.Resources.bt_xclose
        Me.button_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_close.Location = New System.Drawing.Point(589, 0)
        Me.button_close.Name = "button_close"
        Me.button_close.Size = New System.Drawing.Size(28, 15)
        Me.button_close.TabIndex = 27
        '
        'Button_purchase
        '
        Me.Button_purchase.BackgroundImage = My.Resources.Resources.bt_buy_link_purchase
        Me.Button_purchase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_purchase.FlatAppearance.BorderSize = 0
        Me.Button_purchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_purchase.Location = New System.Drawing.Point(215, 185)
        Me.Button_purchase.Name = "Button_purchase"
        Me.Button_purchase.Size = New System.Drawing.Size(243, 42)
        Me.Button_purchase.TabIndex = 28
        Me.Button_purchase.UseVisualStyleBackColor = True
        '
        'Button_cancel
        '
        Me.Button_cancel.BackgroundImage = My.Resources.Resources.bt_buy_link_cancel
        Me.Button_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_cancel.FlatAppearance.BorderSize = 0
        Me.Button_cancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_cancel.Location = New System.Drawing.Point(476, 185)
        Me.Button_cancel.Name = "Button_cancel"
        Me.Button_cancel.Size = New System.Drawing.Size(114, 42)
        Me.Button_cancel.TabIndex = 29
        Me.Button_cancel.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BackgroundImage = My.Resources.Resources.logo_whitebg_buy
        Me.Panel1.Location = New System.Drawing.Point(30, 113)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(127, 128)
        Me.Panel1.TabIndex = 30
        '
        'FullVersion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = My.Resources.Resources.PT_02_buy
        Me.ClientSize = New System.Drawing.Size(650, 255)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button_cancel)
        Me.Controls.Add(Me.Button_purchase)
        Me.Controls.Add(Me.button_close)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FullVersion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Porn Terminator Delete Porn Pro Demo"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents button_close As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_purchase As System.Windows.Forms.Button
    Friend WithEvents Button_cancel As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel

End Class
