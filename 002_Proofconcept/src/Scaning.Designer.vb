<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scaning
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
        Me.components = New System.ComponentModel.Container
        Me.Label_folder = New System.Windows.Forms.Label
        Me.Label_count = New System.Windows.Forms.Label
        Me.Button_stop = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label_folder
        '
        Me.Label_folder.AutoEllipsis = True
        Me.Label_folder.Location = New System.Drawing.Point(12, 12)
        Me.Label_folder.Name = "Label_folder"
        Me.Label_folder.Size = New System.Drawing.Size(456, 20)
        Me.Label_folder.TabIndex = 0
        Me.Label_folder.Text = "Scanning..."
        '
        'Label_count
        '
        Me.Label_count.Location = New System.Drawing.Point(12, 40)
        Me.Label_count.Name = "Label_count"
        Me.Label_count.Size = New System.Drawing.Size(456, 40)
        Me.Label_count.TabIndex = 1
        '
        'Button_stop
        '
        Me.Button_stop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Button_stop.Location = New System.Drawing.Point(368, 88)
        Me.Button_stop.Name = "Button_stop"
        Me.Button_stop.Size = New System.Drawing.Size(100, 26)
        Me.Button_stop.TabIndex = 2
        Me.Button_stop.Text = "Stop"
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'Scaning
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(480, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label_folder)
        Me.Controls.Add(Me.Label_count)
        Me.Controls.Add(Me.Button_stop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Scaning"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Scanning"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_folder As System.Windows.Forms.Label
    Friend WithEvents Label_count As System.Windows.Forms.Label
    Friend WithEvents Button_stop As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
