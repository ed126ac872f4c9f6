<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FullVersion2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FullVersion2))
        Me.Label3 = New System.Windows.Forms.Label
        Me.button_close = New System.Windows.Forms.Panel
        Me.Button_purchase = New System.Windows.Forms.Button
        Me.Button_remindMe = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(131, 127)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(425, 30)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "THE DEMO VERSION OF CONTENT CLEANER HAS EXPIRED. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROTECT YOURSELF, FAMILY" & _
            " && JOB BY BUYING THE FULL VERSION NOW"
        '
        'button_close
        '
        Me.button_close.BackColor = System.Drawing.Color.Transparent
        Me.button_close.BackgroundImage = Global.reminder.My.Resources.Resources.bt_xclose
        Me.button_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.button_close.Location = New System.Drawing.Point(589, 0)
        Me.button_close.Name = "button_close"
        Me.button_close.Size = New System.Drawing.Size(22, 20)
        Me.button_close.TabIndex = 27
        '
        'Button_purchase
        '
        Me.Button_purchase.BackColor = System.Drawing.Color.Transparent
        Me.Button_purchase.BackgroundImage = Global.reminder.My.Resources.Resources.purchase
        Me.Button_purchase.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_purchase.FlatAppearance.BorderSize = 0
        Me.Button_purchase.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_purchase.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_purchase.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_purchase.Location = New System.Drawing.Point(133, 185)
        Me.Button_purchase.Name = "Button_purchase"
        Me.Button_purchase.Size = New System.Drawing.Size(242, 42)
        Me.Button_purchase.TabIndex = 28
        Me.Button_purchase.UseVisualStyleBackColor = False
        '
        'Button_remindMe
        '
        Me.Button_remindMe.BackColor = System.Drawing.Color.Transparent
        Me.Button_remindMe.BackgroundImage = Global.reminder.My.Resources.Resources.remindeme
        Me.Button_remindMe.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button_remindMe.FlatAppearance.BorderSize = 0
        Me.Button_remindMe.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button_remindMe.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button_remindMe.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button_remindMe.Location = New System.Drawing.Point(404, 185)
        Me.Button_remindMe.Name = "Button_remindMe"
        Me.Button_remindMe.Size = New System.Drawing.Size(115, 42)
        Me.Button_remindMe.TabIndex = 29
        Me.Button_remindMe.UseVisualStyleBackColor = False
        '
        'FullVersion2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.BackgroundImage = Global.reminder.My.Resources.Resources.PT_02_buy
        Me.ClientSize = New System.Drawing.Size(650, 255)
        Me.Controls.Add(Me.Button_remindMe)
        Me.Controls.Add(Me.Button_purchase)
        Me.Controls.Add(Me.button_close)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FullVersion2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Content Cleaner Demo Version"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents button_close As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button_purchase As System.Windows.Forms.Button
    Friend WithEvents Button_remindMe As System.Windows.Forms.Button

End Class
