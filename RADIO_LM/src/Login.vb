Namespace RADIO_LM
''' <summary>
''' Opened by the help centre's "Pošaljite nam E-MAIL...".
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Name = "Login"
        Me.Text = "Pošaljite nam E-MAIL..."
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
