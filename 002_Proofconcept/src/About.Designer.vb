<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_name = New System.Windows.Forms.Label
        Me.Label_version = New System.Windows.Forms.Label
        Me.Button_close = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label_name
        '
        Me.Label_name.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_name.Location = New System.Drawing.Point(12, 20)
        Me.Label_name.Name = "Label_name"
        Me.Label_name.Size = New System.Drawing.Size(296, 24)
        Me.Label_name.TabIndex = 0
        '
        'Label_version
        '
        Me.Label_version.Location = New System.Drawing.Point(12, 52)
        Me.Label_version.Name = "Label_version"
        Me.Label_version.Size = New System.Drawing.Size(296, 20)
        Me.Label_version.TabIndex = 1
        '
        'Button_close
        '
        Me.Button_close.Location = New System.Drawing.Point(233, 88)
        Me.Button_close.Name = "Button_close"
        Me.Button_close.Size = New System.Drawing.Size(75, 26)
        Me.Button_close.TabIndex = 2
        Me.Button_close.Text = "Close"
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(320, 126)
        Me.Controls.Add(Me.Label_name)
        Me.Controls.Add(Me.Label_version)
        Me.Controls.Add(Me.Button_close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_name As System.Windows.Forms.Label
    Friend WithEvents Label_version As System.Windows.Forms.Label
    Friend WithEvents Button_close As System.Windows.Forms.Button
End Class
