<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelFullFileName = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelTotalFileLength = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.LabelDataLength = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelDataBlockLength = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LabelLoopStart = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelLoopEnd = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LabelMarkerEnd = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "File name"
        '
        'LabelFullFileName
        '
        Me.LabelFullFileName.AutoSize = True
        Me.LabelFullFileName.Location = New System.Drawing.Point(170, 15)
        Me.LabelFullFileName.Name = "LabelFullFileName"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "File length - 8 (RIFF size)"
        '
        'LabelTotalFileLength
        '
        Me.LabelTotalFileLength.AutoSize = True
        Me.LabelTotalFileLength.Location = New System.Drawing.Point(170, 40)
        Me.LabelTotalFileLength.Name = "LabelTotalFileLength"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Data length (bytes)"
        '
        'LabelDataLength
        '
        Me.LabelDataLength.AutoSize = True
        Me.LabelDataLength.Location = New System.Drawing.Point(170, 65)
        Me.LabelDataLength.Name = "LabelDataLength"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Data block length (bytes)"
        '
        'LabelDataBlockLength
        '
        Me.LabelDataBlockLength.AutoSize = True
        Me.LabelDataBlockLength.Location = New System.Drawing.Point(170, 90)
        Me.LabelDataBlockLength.Name = "LabelDataBlockLength"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 115)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Loop start (sample)"
        '
        'LabelLoopStart
        '
        Me.LabelLoopStart.AutoSize = True
        Me.LabelLoopStart.Location = New System.Drawing.Point(170, 115)
        Me.LabelLoopStart.Name = "LabelLoopStart"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Loop end (sample)"
        '
        'LabelLoopEnd
        '
        Me.LabelLoopEnd.AutoSize = True
        Me.LabelLoopEnd.Location = New System.Drawing.Point(170, 140)
        Me.LabelLoopEnd.Name = "LabelLoopEnd"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Release marker (sample)"
        '
        'LabelMarkerEnd
        '
        Me.LabelMarkerEnd.AutoSize = True
        Me.LabelMarkerEnd.Location = New System.Drawing.Point(170, 165)
        Me.LabelMarkerEnd.Name = "LabelMarkerEnd"
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(520, 195)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelFullFileName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelTotalFileLength)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LabelDataLength)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelDataBlockLength)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelLoopStart)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LabelLoopEnd)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LabelMarkerEnd)
        Me.Name = "Form3"
        Me.Text = "Control File Parameters"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LabelFullFileName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelTotalFileLength As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LabelDataLength As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelDataBlockLength As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LabelLoopStart As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LabelLoopEnd As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LabelMarkerEnd As System.Windows.Forms.Label
End Class
