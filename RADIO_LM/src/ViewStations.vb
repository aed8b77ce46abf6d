Namespace RADIO_LM
''' <summary>
''' Opened by the main window's "Prikaži stanice".
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewStations
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.Items.AddRange(New Object() {"88.30 MHz - RadioTunes 80s", "89.60 MHz - Radio Vladimirci", "90.90 MHz - Radio Pingvin", "91.90 MHz - Radio Morava", "95.10 MHz - Radio B92", "95.30 MHz - Radio Beograd I", "96.30 MHz - Radio Index", "96.90 MHz - Naxi Radio", "97.40 MHz - OK Radio", "98.40 MHz - Radio BN", "99.30 MHz - Radio AS", "101.40 MHz - Fokus Radio", "104.80 MHz - Radio S", "105.00 MHz - Radio Brčko", "106.20 MHz - Radio Javor", "106.80 MHz - Radio TopFM"})
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.TabIndex = 0
        '
        'ViewStations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Cyan
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "ViewStations"
        Me.Text = "Prikaži stanice"
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' Holds sixteen fixed "frequency MHz - name" entries in ascending frequency, docked to fill
    ''' the window.
    ''' </summary>
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
End Class
End Namespace
