<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows Form Designer generated code
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Each field is Friend and WithEvents, so code anywhere in the assembly can reach the control,
    ''' and any method with a matching Handles clause is wired to its events whenever a control is
    ''' assigned to the field.
    ''' </summary>
    Friend WithEvents RBHarm3567 As System.Windows.Forms.RadioButton
    Friend WithEvents RBHarm3467 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonShowData As System.Windows.Forms.Button
    Friend WithEvents RBHarm3579 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown keeps Value as a Decimal between Minimum and Maximum, and setting it outside
    ''' that range throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents NumVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents RBHarm4578 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumModH1Level As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumModH2Level As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents NumModH3Level As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' PictureBox, Button, Label and RadioButton are written without a namespace and resolve
    ''' through an import of System.Windows.Forms. They name the same types as the fully qualified
    ''' declarations above, so both forms can be mixed.
    ''' </summary>
    Friend WithEvents PBox As PictureBox
    ''' <summary>
    ''' Assigning another Button to a WithEvents field moves the Handles-bound handlers from the old
    ''' control to the new one, and assigning Nothing leaves them detached.
    ''' </summary>
    Friend WithEvents ButtonDrawEnv As Button
    Friend WithEvents Label80 As Label
    Friend WithEvents ButtonControlAudio As Button
    Friend WithEvents NumH1Detune As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents ButtonControlFile As Button
    ''' <summary>
    ''' One Handles clause may list several of these buttons, so they can share one Click handler.
    ''' </summary>
    Friend WithEvents Bt_Flute As Button
    Friend WithEvents Bt_keraulophone As Button
    Friend WithEvents Bt_Hautbois As Button
    Friend WithEvents Bt_Clairon As Button
    Friend WithEvents Bt_trompette As Button
    Friend WithEvents Bt_prestant As Button
    Friend WithEvents Bt_Diapason As Button
    Friend WithEvents Bt_Claribel_flute As Button
    Friend WithEvents Bt_Hohl_Flute As Button
    Friend WithEvents Bt_harmonic_flute As Button
    Friend WithEvents Bt_Tibia_Clausa As Button
    ''' <summary>
    ''' CheckedChanged fires both when a radio button becomes checked and when it is cleared, so a
    ''' shared handler sees two events each time the selection moves between buttons in one
    ''' container.
    ''' </summary>
    Friend WithEvents RBHarm2478 As RadioButton
    Friend WithEvents RBHarm2357 As RadioButton
    Friend WithEvents RBHarm3578 As RadioButton
    Friend WithEvents Bt_Basson As Button
    Friend WithEvents btnSinusStereo8 As Button
    Friend WithEvents btnSinusMono16 As Button
    Friend WithEvents ButtonQuinteMono16 As Button
End Class
