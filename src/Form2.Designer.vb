<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelSampleRate = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelBitR = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Sample rate (Hz)"
        '
        'LabelSampleRate
        '
        Me.LabelSampleRate.AutoSize = True
        Me.LabelSampleRate.Location = New System.Drawing.Point(140, 15)
        Me.LabelSampleRate.Name = "LabelSampleRate"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Bits per sample"
        '
        'LabelBitR
        '
        Me.LabelBitR.AutoSize = True
        Me.LabelBitR.Location = New System.Drawing.Point(140, 40)
        Me.LabelBitR.Name = "LabelBitR"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(260, 70)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelSampleRate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelBitR)
        Me.Name = "Form2"
        Me.Text = "Control Audio Parameters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelSampleRate As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelBitR As System.Windows.Forms.Label
End Class
