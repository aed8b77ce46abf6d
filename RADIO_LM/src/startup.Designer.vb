Namespace RADIO_LM
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class startup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 12)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(180, 23)
        Me.Button10.TabIndex = 0
        Me.Button10.Text = "Automatsko pokretanje..."
        Me.Button10.UseVisualStyleBackColor = True
        '
        'startup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(204, 47)
        Me.Controls.Add(Me.Button10)
        Me.MaximizeBox = False
        Me.Name = "startup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RadioLM"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
End Namespace
