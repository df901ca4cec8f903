Partial Class Form1
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PanelH1 = New System.Windows.Forms.Panel
        Me.NumH1Detune = New System.Windows.Forms.NumericUpDown
        Me.Label81 = New System.Windows.Forms.Label
        Me.NumModH1Level = New System.Windows.Forms.NumericUpDown
        Me.Label11 = New System.Windows.Forms.Label
        Me.NumAmplitude1 = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonCreateOneSample = New System.Windows.Forms.Button
        Me.ButtonPlay = New System.Windows.Forms.Button
        Me.LabelFileName = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.NumMidiNoteH1 = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.TBFreqH1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonControlAudio = New System.Windows.Forms.Button
        Me.btnSinusStereo8 = New System.Windows.Forms.Button
        Me.btnSinusMono16 = New System.Windows.Forms.Button
        Me.ButtonQuinteMono16 = New System.Windows.Forms.Button
        Me.PanelH2 = New System.Windows.Forms.Panel
        Me.NumModH2Level = New System.Windows.Forms.NumericUpDown
        Me.Label42 = New System.Windows.Forms.Label
        Me.NumH2Detune = New System.Windows.Forms.NumericUpDown
        Me.Label73 = New System.Windows.Forms.Label
        Me.NumAmplitude2 = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.TBFreqH2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LabelH2Rank = New System.Windows.Forms.Label
        Me.PanelH3 = New System.Windows.Forms.Panel
        Me.NumModH3Level = New System.Windows.Forms.NumericUpDown
        Me.Label45 = New System.Windows.Forms.Label
        Me.NumH3Detune = New System.Windows.Forms.NumericUpDown
        Me.Label74 = New System.Windows.Forms.Label
        Me.NumAmplitude3 = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.TBFreqH3 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.LabelH3Rank = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.NumSampleDuration = New System.Windows.Forms.NumericUpDown
        Me.Label75 = New System.Windows.Forms.Label
        Me.ButtonCreateSampleSet = New System.Windows.Forms.Button
        Me.NumericIncrement = New System.Windows.Forms.NumericUpDown
        Me.Label21 = New System.Windows.Forms.Label
        Me.NumericEndKey = New System.Windows.Forms.NumericUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.NumericStartKey = New System.Windows.Forms.NumericUpDown
        Me.Label19 = New System.Windows.Forms.Label
        Me.NumSampleSetFolder = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.TBSampleSetPath = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.NumVolume = New System.Windows.Forms.NumericUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.PanelChoixHarmonic = New System.Windows.Forms.Panel
        Me.RBHarm3578 = New System.Windows.Forms.RadioButton
        Me.RBHarm2357 = New System.Windows.Forms.RadioButton
        Me.RBHarm2478 = New System.Windows.Forms.RadioButton
        Me.RBHarm4578 = New System.Windows.Forms.RadioButton
        Me.RBHarm3579 = New System.Windows.Forms.RadioButton
        Me.RBHarm2356 = New System.Windows.Forms.RadioButton
        Me.RBHarm3567 = New System.Windows.Forms.RadioButton
        Me.RBHarm3467 = New System.Windows.Forms.RadioButton
        Me.RBHarm3457 = New System.Windows.Forms.RadioButton
        Me.RBHarm2467 = New System.Windows.Forms.RadioButton
        Me.RBHarm2345 = New System.Windows.Forms.RadioButton
        Me.ButtonRandomAttack = New System.Windows.Forms.Button
        Me.ButtonRandomHarmEnv = New System.Windows.Forms.Button
        Me.ButtonRandomHarmonics = New System.Windows.Forms.Button
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.RB1023Ft = New System.Windows.Forms.RadioButton
        Me.RB117Ft = New System.Windows.Forms.RadioButton
        Me.RB315Ft = New System.Windows.Forms.RadioButton
        Me.RB135Ft = New System.Windows.Forms.RadioButton
        Me.RB113Ft = New System.Windows.Forms.RadioButton
        Me.RB223Ft = New System.Windows.Forms.RadioButton
        Me.RB513Ft = New System.Windows.Forms.RadioButton
        Me.RB1Ft = New System.Windows.Forms.RadioButton
        Me.RB2Ft = New System.Windows.Forms.RadioButton
        Me.RB4Ft = New System.Windows.Forms.RadioButton
        Me.RB32Ft = New System.Windows.Forms.RadioButton
        Me.RB8Ft = New System.Windows.Forms.RadioButton
        Me.RB16Ft = New System.Windows.Forms.RadioButton
        Me.Label18 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label15 = New System.Windows.Forms.Label
        Me.TBStopName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.infobox = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.ButtonEnv1Random = New System.Windows.Forms.Button
        Me.NumEnv1Level5 = New System.Windows.Forms.NumericUpDown
        Me.Label30 = New System.Windows.Forms.Label
        Me.NumEnv1Level4 = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.NumEnv1Level3 = New System.Windows.Forms.NumericUpDown
        Me.Label28 = New System.Windows.Forms.Label
        Me.NumEnv1Level2 = New System.Windows.Forms.NumericUpDown
        Me.TBEnv1Duration = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.NumEnv1Duration96 = New System.Windows.Forms.NumericUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.NumEnv1Level1 = New System.Windows.Forms.NumericUpDown
        Me.NumEnv1Duration36 = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.RTBox = New System.Windows.Forms.RichTextBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.ButtonEnv2Random = New System.Windows.Forms.Button
        Me.NumEnv2Level5 = New System.Windows.Forms.NumericUpDown
        Me.Label31 = New System.Windows.Forms.Label
        Me.NumEnv2Level4 = New System.Windows.Forms.NumericUpDown
        Me.Label32 = New System.Windows.Forms.Label
        Me.NumEnv2Level3 = New System.Windows.Forms.NumericUpDown
        Me.Label33 = New System.Windows.Forms.Label
        Me.NumEnv2Level2 = New System.Windows.Forms.NumericUpDown
        Me.TBEnv2Duration = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.NumEnv2Duration96 = New System.Windows.Forms.NumericUpDown
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.NumEnv2Level1 = New System.Windows.Forms.NumericUpDown
        Me.NumEnv2Duration36 = New System.Windows.Forms.NumericUpDown
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.PanelH4 = New System.Windows.Forms.Panel
        Me.NumAmplitude4 = New System.Windows.Forms.NumericUpDown
        Me.Label40 = New System.Windows.Forms.Label
        Me.TBFreqH4 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.LabelH4Rank = New System.Windows.Forms.Label
        Me.PanelH5 = New System.Windows.Forms.Panel
        Me.NumAmplitude5 = New System.Windows.Forms.NumericUpDown
        Me.Label43 = New System.Windows.Forms.Label
        Me.TBFreqH5 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.LabelH5Rank = New System.Windows.Forms.Label
        Me.Panel1Env4 = New System.Windows.Forms.Panel
        Me.ButtonEnv4Random = New System.Windows.Forms.Button
        Me.NumEnv4Level5 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.NumEnv4Level4 = New System.Windows.Forms.NumericUpDown
        Me.Label47 = New System.Windows.Forms.Label
        Me.NumEnv4Level3 = New System.Windows.Forms.NumericUpDown
        Me.Label48 = New System.Windows.Forms.Label
        Me.NumEnv4Level2 = New System.Windows.Forms.NumericUpDown
        Me.TBEnv4Duration = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.NumEnv4Duration96 = New System.Windows.Forms.NumericUpDown
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.NumEnv4Level1 = New System.Windows.Forms.NumericUpDown
        Me.NumEnv4Duration36 = New System.Windows.Forms.NumericUpDown
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.ButtonEnv3Random = New System.Windows.Forms.Button
        Me.NumEnv3Level5 = New System.Windows.Forms.NumericUpDown
        Me.Label55 = New System.Windows.Forms.Label
        Me.NumEnv3Level4 = New System.Windows.Forms.NumericUpDown
        Me.Label56 = New System.Windows.Forms.Label
        Me.NumEnv3Level3 = New System.Windows.Forms.NumericUpDown
        Me.Label57 = New System.Windows.Forms.Label
        Me.NumEnv3Level2 = New System.Windows.Forms.NumericUpDown
        Me.TBEnv3Duration = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.NumEnv3Duration96 = New System.Windows.Forms.NumericUpDown
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.NumEnv3Level1 = New System.Windows.Forms.NumericUpDown
        Me.NumEnv3Duration36 = New System.Windows.Forms.NumericUpDown
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.PanelEnv5 = New System.Windows.Forms.Panel
        Me.ButtonEnv5Random = New System.Windows.Forms.Button
        Me.NumEnv5Level5 = New System.Windows.Forms.NumericUpDown
        Me.Label64 = New System.Windows.Forms.Label
        Me.NumEnv5Level4 = New System.Windows.Forms.NumericUpDown
        Me.Label65 = New System.Windows.Forms.Label
        Me.NumEnv5Level3 = New System.Windows.Forms.NumericUpDown
        Me.Label66 = New System.Windows.Forms.Label
        Me.NumEnv5Level2 = New System.Windows.Forms.NumericUpDown
        Me.TBenv5Duration = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.NumEnv5Duration96 = New System.Windows.Forms.NumericUpDown
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.NumEnv5Level1 = New System.Windows.Forms.NumericUpDown
        Me.NumEnv5Duration36 = New System.Windows.Forms.NumericUpDown
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.ButtonDump4410 = New System.Windows.Forms.Button
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Bt_Basson = New System.Windows.Forms.Button
        Me.Bt_Tibia_Clausa = New System.Windows.Forms.Button
        Me.Bt_harmonic_flute = New System.Windows.Forms.Button
        Me.Bt_Hohl_Flute = New System.Windows.Forms.Button
        Me.Bt_Claribel_flute = New System.Windows.Forms.Button
        Me.Bt_Diapason = New System.Windows.Forms.Button
        Me.Bt_prestant = New System.Windows.Forms.Button
        Me.Bt_Clairon = New System.Windows.Forms.Button
        Me.Bt_trompette = New System.Windows.Forms.Button
        Me.Bt_Hautbois = New System.Windows.Forms.Button
        Me.Bt_keraulophone = New System.Windows.Forms.Button
        Me.Bt_Flute = New System.Windows.Forms.Button
        Me.Bt_Bourdon8 = New System.Windows.Forms.Button
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.TBH1Release = New System.Windows.Forms.TextBox
        Me.NumH1Release96 = New System.Windows.Forms.NumericUpDown
        Me.NumH1Release36 = New System.Windows.Forms.NumericUpDown
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.ButtonShowData = New System.Windows.Forms.Button
        Me.PBox = New System.Windows.Forms.PictureBox
        Me.ButtonDrawEnv = New System.Windows.Forms.Button
        Me.Label80 = New System.Windows.Forms.Label
        Me.ButtonControlFile = New System.Windows.Forms.Button
        Me.PanelH1.SuspendLayout()
        CType(Me.NumH1Detune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumModH1Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumAmplitude1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumMidiNoteH1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelH2.SuspendLayout()
        CType(Me.NumModH2Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumH2Detune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumAmplitude2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelH3.SuspendLayout()
        CType(Me.NumModH3Level, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumH3Detune, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumAmplitude3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NumSampleDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericIncrement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericEndKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericStartKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumSampleSetFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.NumVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelChoixHarmonic.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        CType(Me.NumEnv1Level5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Level4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Duration96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv1Duration36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.NumEnv2Level5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Level4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Duration96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv2Duration36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelH4.SuspendLayout()
        CType(Me.NumAmplitude4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelH5.SuspendLayout()
        CType(Me.NumAmplitude5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1Env4.SuspendLayout()
        CType(Me.NumEnv4Level5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Level4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Duration96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv4Duration36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        CType(Me.NumEnv3Level5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Level4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Duration96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv3Duration36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEnv5.SuspendLayout()
        CType(Me.NumEnv5Level5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Level4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Level3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Level2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Duration96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Level1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumEnv5Duration36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.NumH1Release96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumH1Release36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelH1
        '
        Me.PanelH1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelH1.Controls.Add(Me.NumH1Detune)
        Me.PanelH1.Controls.Add(Me.Label81)
        Me.PanelH1.Controls.Add(Me.NumModH1Level)
        Me.PanelH1.Controls.Add(Me.Label11)
        Me.PanelH1.Controls.Add(Me.NumAmplitude1)
        Me.PanelH1.Controls.Add(Me.Label5)
        Me.PanelH1.Controls.Add(Me.ButtonCreateOneSample)
        Me.PanelH1.Controls.Add(Me.ButtonPlay)
        Me.PanelH1.Controls.Add(Me.LabelFileName)
        Me.PanelH1.Controls.Add(Me.Label4)
        Me.PanelH1.Controls.Add(Me.NumMidiNoteH1)
        Me.PanelH1.Controls.Add(Me.Label3)
        Me.PanelH1.Controls.Add(Me.TBFreqH1)
        Me.PanelH1.Controls.Add(Me.Label2)
        Me.PanelH1.Controls.Add(Me.Label1)
        Me.PanelH1.Location = New System.Drawing.Point(307, 86)
        Me.PanelH1.Name = "PanelH1"
        Me.PanelH1.Size = New System.Drawing.Size(590, 58)
        Me.PanelH1.TabIndex = 3
        '
        'NumH1Detune
        '
        Me.NumH1Detune.Location = New System.Drawing.Point(57, 32)
        Me.NumH1Detune.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumH1Detune.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumH1Detune.Name = "NumH1Detune"
        Me.NumH1Detune.Size = New System.Drawing.Size(52, 20)
        Me.NumH1Detune.TabIndex = 14
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(9, 35)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(42, 13)
        Me.Label81.TabIndex = 13
        Me.Label81.Text = "Detune"
        '
        'NumModH1Level
        '
        Me.NumModH1Level.Location = New System.Drawing.Point(360, 8)
        Me.NumModH1Level.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumModH1Level.Name = "NumModH1Level"
        Me.NumModH1Level.Size = New System.Drawing.Size(49, 20)
        Me.NumModH1Level.TabIndex = 12
        Me.NumModH1Level.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(302, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(57, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Mod Ampl."
        '
        'NumAmplitude1
        '
        Me.NumAmplitude1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumAmplitude1.Location = New System.Drawing.Point(361, 32)
        Me.NumAmplitude1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumAmplitude1.Name = "NumAmplitude1"
        Me.NumAmplitude1.Size = New System.Drawing.Size(49, 20)
        Me.NumAmplitude1.TabIndex = 10
        Me.NumAmplitude1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(302, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Amplitude"
        '
        'ButtonCreateOneSample
        '
        Me.ButtonCreateOneSample.Location = New System.Drawing.Point(502, 30)
        Me.ButtonCreateOneSample.Name = "ButtonCreateOneSample"
        Me.ButtonCreateOneSample.Size = New System.Drawing.Size(61, 24)
        Me.ButtonCreateOneSample.TabIndex = 8
        Me.ButtonCreateOneSample.Text = "CREATE"
        Me.ButtonCreateOneSample.UseVisualStyleBackColor = True
        '
        'ButtonPlay
        '
        Me.ButtonPlay.Location = New System.Drawing.Point(425, 32)
        Me.ButtonPlay.Name = "ButtonPlay"
        Me.ButtonPlay.Size = New System.Drawing.Size(62, 22)
        Me.ButtonPlay.TabIndex = 7
        Me.ButtonPlay.Text = "PLAY"
        Me.ButtonPlay.UseVisualStyleBackColor = True
        '
        'LabelFileName
        '
        Me.LabelFileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelFileName.Location = New System.Drawing.Point(203, 7)
        Me.LabelFileName.Name = "LabelFileName"
        Me.LabelFileName.Size = New System.Drawing.Size(80, 14)
        Me.LabelFileName.TabIndex = 6
        Me.LabelFileName.Text = "069-A.vaw"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(141, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "File Name : "
        '
        'NumMidiNoteH1
        '
        Me.NumMidiNoteH1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumMidiNoteH1.Location = New System.Drawing.Point(521, 3)
        Me.NumMidiNoteH1.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NumMidiNoteH1.Minimum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.NumMidiNoteH1.Name = "NumMidiNoteH1"
        Me.NumMidiNoteH1.Size = New System.Drawing.Size(42, 22)
        Me.NumMidiNoteH1.TabIndex = 4
        Me.NumMidiNoteH1.Value = New Decimal(New Integer() {69, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(451, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Midi Note"
        '
        'TBFreqH1
        '
        Me.TBFreqH1.Location = New System.Drawing.Point(205, 32)
        Me.TBFreqH1.Name = "TBFreqH1"
        Me.TBFreqH1.Size = New System.Drawing.Size(63, 20)
        Me.TBFreqH1.TabIndex = 2
        Me.TBFreqH1.Text = "440"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(142, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Frequency"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Fondamental"
        '
        'ButtonControlAudio
        '
        Me.ButtonControlAudio.Location = New System.Drawing.Point(909, 16)
        Me.ButtonControlAudio.Name = "ButtonControlAudio"
        Me.ButtonControlAudio.Size = New System.Drawing.Size(152, 21)
        Me.ButtonControlAudio.TabIndex = 13
        Me.ButtonControlAudio.Text = "Control Audio Parameters"
        Me.ButtonControlAudio.UseVisualStyleBackColor = True
        '
        'PanelH2
        '
        Me.PanelH2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelH2.Controls.Add(Me.NumModH2Level)
        Me.PanelH2.Controls.Add(Me.Label42)
        Me.PanelH2.Controls.Add(Me.NumH2Detune)
        Me.PanelH2.Controls.Add(Me.Label73)
        Me.PanelH2.Controls.Add(Me.NumAmplitude2)
        Me.PanelH2.Controls.Add(Me.Label6)
        Me.PanelH2.Controls.Add(Me.TBFreqH2)
        Me.PanelH2.Controls.Add(Me.Label10)
        Me.PanelH2.Controls.Add(Me.LabelH2Rank)
        Me.PanelH2.Location = New System.Drawing.Point(307, 146)
        Me.PanelH2.Name = "PanelH2"
        Me.PanelH2.Size = New System.Drawing.Size(590, 47)
        Me.PanelH2.TabIndex = 4
        '
        'NumModH2Level
        '
        Me.NumModH2Level.Location = New System.Drawing.Point(360, 3)
        Me.NumModH2Level.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumModH2Level.Name = "NumModH2Level"
        Me.NumModH2Level.Size = New System.Drawing.Size(49, 20)
        Me.NumModH2Level.TabIndex = 14
        Me.NumModH2Level.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(302, 5)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 13)
        Me.Label42.TabIndex = 13
        Me.Label42.Text = "Mod Ampl."
        '
        'NumH2Detune
        '
        Me.NumH2Detune.Location = New System.Drawing.Point(57, 24)
        Me.NumH2Detune.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumH2Detune.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumH2Detune.Name = "NumH2Detune"
        Me.NumH2Detune.Size = New System.Drawing.Size(52, 20)
        Me.NumH2Detune.TabIndex = 12
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(9, 27)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(42, 13)
        Me.Label73.TabIndex = 11
        Me.Label73.Text = "Detune"
        '
        'NumAmplitude2
        '
        Me.NumAmplitude2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumAmplitude2.Location = New System.Drawing.Point(361, 25)
        Me.NumAmplitude2.Name = "NumAmplitude2"
        Me.NumAmplitude2.Size = New System.Drawing.Size(49, 20)
        Me.NumAmplitude2.TabIndex = 10
        Me.NumAmplitude2.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(302, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Amplitude"
        '
        'TBFreqH2
        '
        Me.TBFreqH2.Location = New System.Drawing.Point(206, 22)
        Me.TBFreqH2.Name = "TBFreqH2"
        Me.TBFreqH2.Size = New System.Drawing.Size(63, 20)
        Me.TBFreqH2.TabIndex = 2
        Me.TBFreqH2.Text = "440"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(143, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Frequency"
        '
        'LabelH2Rank
        '
        Me.LabelH2Rank.AutoSize = True
        Me.LabelH2Rank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelH2Rank.Location = New System.Drawing.Point(3, 4)
        Me.LabelH2Rank.Name = "LabelH2Rank"
        Me.LabelH2Rank.Size = New System.Drawing.Size(109, 16)
        Me.LabelH2Rank.TabIndex = 0
        Me.LabelH2Rank.Text = "H2 Harmonic 2"
        '
        'PanelH3
        '
        Me.PanelH3.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelH3.Controls.Add(Me.NumModH3Level)
        Me.PanelH3.Controls.Add(Me.Label45)
        Me.PanelH3.Controls.Add(Me.NumH3Detune)
        Me.PanelH3.Controls.Add(Me.Label74)
        Me.PanelH3.Controls.Add(Me.NumAmplitude3)
        Me.PanelH3.Controls.Add(Me.Label7)
        Me.PanelH3.Controls.Add(Me.TBFreqH3)
        Me.PanelH3.Controls.Add(Me.Label8)
        Me.PanelH3.Controls.Add(Me.LabelH3Rank)
        Me.PanelH3.Location = New System.Drawing.Point(307, 196)
        Me.PanelH3.Name = "PanelH3"
        Me.PanelH3.Size = New System.Drawing.Size(590, 47)
        Me.PanelH3.TabIndex = 5
        '
        'NumModH3Level
        '
        Me.NumModH3Level.Location = New System.Drawing.Point(360, 4)
        Me.NumModH3Level.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumModH3Level.Name = "NumModH3Level"
        Me.NumModH3Level.Size = New System.Drawing.Size(49, 20)
        Me.NumModH3Level.TabIndex = 16
        Me.NumModH3Level.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(302, 6)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(57, 13)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "Mod Ampl."
        '
        'NumH3Detune
        '
        Me.NumH3Detune.Location = New System.Drawing.Point(55, 23)
        Me.NumH3Detune.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumH3Detune.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.NumH3Detune.Name = "NumH3Detune"
        Me.NumH3Detune.Size = New System.Drawing.Size(52, 20)
        Me.NumH3Detune.TabIndex = 13
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(7, 26)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(42, 13)
        Me.Label74.TabIndex = 12
        Me.Label74.Text = "Detune"
        '
        'NumAmplitude3
        '
        Me.NumAmplitude3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumAmplitude3.Location = New System.Drawing.Point(361, 25)
        Me.NumAmplitude3.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.NumAmplitude3.Name = "NumAmplitude3"
        Me.NumAmplitude3.Size = New System.Drawing.Size(49, 20)
        Me.NumAmplitude3.TabIndex = 10
        Me.NumAmplitude3.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(302, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Amplitude"
        '
        'TBFreqH3
        '
        Me.TBFreqH3.Location = New System.Drawing.Point(208, 22)
        Me.TBFreqH3.Name = "TBFreqH3"
        Me.TBFreqH3.Size = New System.Drawing.Size(63, 20)
        Me.TBFreqH3.TabIndex = 2
        Me.TBFreqH3.Text = "440"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(145, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Frequency"
        '
        'LabelH3Rank
        '
        Me.LabelH3Rank.AutoSize = True
        Me.LabelH3Rank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelH3Rank.Location = New System.Drawing.Point(3, 4)
        Me.LabelH3Rank.Name = "LabelH3Rank"
        Me.LabelH3Rank.Size = New System.Drawing.Size(109, 16)
        Me.LabelH3Rank.TabIndex = 0
        Me.LabelH3Rank.Text = "H3 Harmonic 3"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Panel4.Controls.Add(Me.NumSampleDuration)
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.ButtonCreateSampleSet)
        Me.Panel4.Controls.Add(Me.NumericIncrement)
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.NumericEndKey)
        Me.Panel4.Controls.Add(Me.Label20)
        Me.Panel4.Controls.Add(Me.NumericStartKey)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.NumSampleSetFolder)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Controls.Add(Me.TBSampleSetPath)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(12, 12)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(885, 70)
        Me.Panel4.TabIndex = 6
        '
        'NumSampleDuration
        '
        Me.NumSampleDuration.Location = New System.Drawing.Point(420, 44)
        Me.NumSampleDuration.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NumSampleDuration.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumSampleDuration.Name = "NumSampleDuration"
        Me.NumSampleDuration.Size = New System.Drawing.Size(43, 20)
        Me.NumSampleDuration.TabIndex = 19
        Me.NumSampleDuration.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(361, 47)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(47, 13)
        Me.Label75.TabIndex = 18
        Me.Label75.Text = "Duration"
        '
        'ButtonCreateSampleSet
        '
        Me.ButtonCreateSampleSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCreateSampleSet.Location = New System.Drawing.Point(551, 34)
        Me.ButtonCreateSampleSet.Name = "ButtonCreateSampleSet"
        Me.ButtonCreateSampleSet.Size = New System.Drawing.Size(127, 30)
        Me.ButtonCreateSampleSet.TabIndex = 17
        Me.ButtonCreateSampleSet.Text = "Create SampleSet"
        Me.ButtonCreateSampleSet.UseVisualStyleBackColor = True
        '
        'NumericIncrement
        '
        Me.NumericIncrement.Location = New System.Drawing.Point(299, 44)
        Me.NumericIncrement.Maximum = New Decimal(New Integer() {12, 0, 0, 0})
        Me.NumericIncrement.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericIncrement.Name = "NumericIncrement"
        Me.NumericIncrement.Size = New System.Drawing.Size(43, 20)
        Me.NumericIncrement.TabIndex = 16
        Me.NumericIncrement.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(236, 47)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Increment"
        '
        'NumericEndKey
        '
        Me.NumericEndKey.Location = New System.Drawing.Point(175, 44)
        Me.NumericEndKey.Maximum = New Decimal(New Integer() {96, 0, 0, 0})
        Me.NumericEndKey.Minimum = New Decimal(New Integer() {49, 0, 0, 0})
        Me.NumericEndKey.Name = "NumericEndKey"
        Me.NumericEndKey.Size = New System.Drawing.Size(43, 20)
        Me.NumericEndKey.TabIndex = 14
        Me.NumericEndKey.Value = New Decimal(New Integer() {96, 0, 0, 0})
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(122, 47)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(47, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "End Key"
        '
        'NumericStartKey
        '
        Me.NumericStartKey.Location = New System.Drawing.Point(63, 44)
        Me.NumericStartKey.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericStartKey.Minimum = New Decimal(New Integer() {36, 0, 0, 0})
        Me.NumericStartKey.Name = "NumericStartKey"
        Me.NumericStartKey.Size = New System.Drawing.Size(43, 20)
        Me.NumericStartKey.TabIndex = 12
        Me.NumericStartKey.Value = New Decimal(New Integer() {36, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 47)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(50, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Start Key"
        '
        'NumSampleSetFolder
        '
        Me.NumSampleSetFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSampleSetFolder.Location = New System.Drawing.Point(786, 42)
        Me.NumSampleSetFolder.Maximum = New Decimal(New Integer() {899999, 0, 0, 0})
        Me.NumSampleSetFolder.Minimum = New Decimal(New Integer() {800000, 0, 0, 0})
        Me.NumSampleSetFolder.Name = "NumSampleSetFolder"
        Me.NumSampleSetFolder.Size = New System.Drawing.Size(86, 22)
        Me.NumSampleSetFolder.TabIndex = 10
        Me.NumSampleSetFolder.Value = New Decimal(New Integer() {800000, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(689, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(91, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Sample-set Folder"
        '
        'TBSampleSetPath
        '
        Me.TBSampleSetPath.Location = New System.Drawing.Point(265, 7)
        Me.TBSampleSetPath.Name = "TBSampleSetPath"
        Me.TBSampleSetPath.Size = New System.Drawing.Size(608, 20)
        Me.TBSampleSetPath.TabIndex = 2
        Me.TBSampleSetPath.Text = "D:/hauptwerk/organInstallationPackage"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(160, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Sample-set Path"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 4)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "SAMPLE-SET"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.Panel5.Controls.Add(Me.NumVolume)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.PanelChoixHarmonic)
        Me.Panel5.Controls.Add(Me.ButtonRandomAttack)
        Me.Panel5.Controls.Add(Me.ButtonRandomHarmEnv)
        Me.Panel5.Controls.Add(Me.ButtonRandomHarmonics)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.NumericUpDown2)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Controls.Add(Me.TBStopName)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label17)
        Me.Panel5.Location = New System.Drawing.Point(14, 87)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(287, 381)
        Me.Panel5.TabIndex = 7
        '
        'NumVolume
        '
        Me.NumVolume.Location = New System.Drawing.Point(195, 12)
        Me.NumVolume.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumVolume.Name = "NumVolume"
        Me.NumVolume.Size = New System.Drawing.Size(43, 20)
        Me.NumVolume.TabIndex = 19
        Me.NumVolume.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(145, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Volume"
        '
        'PanelChoixHarmonic
        '
        Me.PanelChoixHarmonic.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm3578)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm2357)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm2478)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm4578)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm3579)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm2356)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm3567)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm3467)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm3457)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm2467)
        Me.PanelChoixHarmonic.Controls.Add(Me.RBHarm2345)
        Me.PanelChoixHarmonic.Location = New System.Drawing.Point(10, 203)
        Me.PanelChoixHarmonic.Name = "PanelChoixHarmonic"
        Me.PanelChoixHarmonic.Size = New System.Drawing.Size(267, 163)
        Me.PanelChoixHarmonic.TabIndex = 17
        '
        'RBHarm3578
        '
        Me.RBHarm3578.AutoSize = True
        Me.RBHarm3578.Location = New System.Drawing.Point(166, 80)
        Me.RBHarm3578.Name = "RBHarm3578"
        Me.RBHarm3578.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm3578.TabIndex = 26
        Me.RBHarm3578.Text = "H3 H5 H7 H8"
        Me.RBHarm3578.UseVisualStyleBackColor = True
        '
        'RBHarm2357
        '
        Me.RBHarm2357.AutoSize = True
        Me.RBHarm2357.Location = New System.Drawing.Point(11, 59)
        Me.RBHarm2357.Name = "RBHarm2357"
        Me.RBHarm2357.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm2357.TabIndex = 25
        Me.RBHarm2357.Text = "H2 H3 H5 H7"
        Me.RBHarm2357.UseVisualStyleBackColor = True
        '
        'RBHarm2478
        '
        Me.RBHarm2478.AutoSize = True
        Me.RBHarm2478.Location = New System.Drawing.Point(11, 101)
        Me.RBHarm2478.Name = "RBHarm2478"
        Me.RBHarm2478.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm2478.TabIndex = 24
        Me.RBHarm2478.Text = "H2 H4 H7 H8"
        Me.RBHarm2478.UseVisualStyleBackColor = True
        '
        'RBHarm4578
        '
        Me.RBHarm4578.AutoSize = True
        Me.RBHarm4578.Location = New System.Drawing.Point(166, 122)
        Me.RBHarm4578.Name = "RBHarm4578"
        Me.RBHarm4578.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm4578.TabIndex = 23
        Me.RBHarm4578.Text = "H4 H5 H7 H8"
        Me.RBHarm4578.UseVisualStyleBackColor = True
        '
        'RBHarm3579
        '
        Me.RBHarm3579.AutoSize = True
        Me.RBHarm3579.Location = New System.Drawing.Point(166, 101)
        Me.RBHarm3579.Name = "RBHarm3579"
        Me.RBHarm3579.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm3579.TabIndex = 22
        Me.RBHarm3579.Text = "H3 H5 H7 H9"
        Me.RBHarm3579.UseVisualStyleBackColor = True
        '
        'RBHarm2356
        '
        Me.RBHarm2356.AutoSize = True
        Me.RBHarm2356.Location = New System.Drawing.Point(11, 38)
        Me.RBHarm2356.Name = "RBHarm2356"
        Me.RBHarm2356.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm2356.TabIndex = 21
        Me.RBHarm2356.Text = "H2 H3 H5 H6"
        Me.RBHarm2356.UseVisualStyleBackColor = True
        '
        'RBHarm3567
        '
        Me.RBHarm3567.AutoSize = True
        Me.RBHarm3567.Location = New System.Drawing.Point(166, 59)
        Me.RBHarm3567.Name = "RBHarm3567"
        Me.RBHarm3567.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm3567.TabIndex = 20
        Me.RBHarm3567.Text = "H3 H5 H6 H7"
        Me.RBHarm3567.UseVisualStyleBackColor = True
        '
        'RBHarm3467
        '
        Me.RBHarm3467.AutoSize = True
        Me.RBHarm3467.Location = New System.Drawing.Point(166, 38)
        Me.RBHarm3467.Name = "RBHarm3467"
        Me.RBHarm3467.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm3467.TabIndex = 19
        Me.RBHarm3467.Text = "H3 H4 H6 H7"
        Me.RBHarm3467.UseVisualStyleBackColor = True
        '
        'RBHarm3457
        '
        Me.RBHarm3457.AutoSize = True
        Me.RBHarm3457.Location = New System.Drawing.Point(166, 17)
        Me.RBHarm3457.Name = "RBHarm3457"
        Me.RBHarm3457.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm3457.TabIndex = 18
        Me.RBHarm3457.Text = "H3 H4 H5 H7"
        Me.RBHarm3457.UseVisualStyleBackColor = True
        '
        'RBHarm2467
        '
        Me.RBHarm2467.AutoSize = True
        Me.RBHarm2467.Location = New System.Drawing.Point(11, 80)
        Me.RBHarm2467.Name = "RBHarm2467"
        Me.RBHarm2467.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm2467.TabIndex = 17
        Me.RBHarm2467.Text = "H2 H4 H6 H7"
        Me.RBHarm2467.UseVisualStyleBackColor = True
        '
        'RBHarm2345
        '
        Me.RBHarm2345.AutoSize = True
        Me.RBHarm2345.Location = New System.Drawing.Point(11, 17)
        Me.RBHarm2345.Name = "RBHarm2345"
        Me.RBHarm2345.Size = New System.Drawing.Size(90, 17)
        Me.RBHarm2345.TabIndex = 15
        Me.RBHarm2345.Text = "H2 H3 H4 H5"
        Me.RBHarm2345.UseVisualStyleBackColor = True
        '
        'ButtonRandomAttack
        '
        Me.ButtonRandomAttack.Location = New System.Drawing.Point(8, 177)
        Me.ButtonRandomAttack.Name = "ButtonRandomAttack"
        Me.ButtonRandomAttack.Size = New System.Drawing.Size(113, 23)
        Me.ButtonRandomAttack.TabIndex = 14
        Me.ButtonRandomAttack.Text = "Random Attacks"
        Me.ButtonRandomAttack.UseVisualStyleBackColor = True
        '
        'ButtonRandomHarmEnv
        '
        Me.ButtonRandomHarmEnv.Location = New System.Drawing.Point(128, 152)
        Me.ButtonRandomHarmEnv.Name = "ButtonRandomHarmEnv"
        Me.ButtonRandomHarmEnv.Size = New System.Drawing.Size(143, 23)
        Me.ButtonRandomHarmEnv.TabIndex = 13
        Me.ButtonRandomHarmEnv.Text = "Random Harmonics + Env"
        Me.ButtonRandomHarmEnv.UseVisualStyleBackColor = True
        '
        'ButtonRandomHarmonics
        '
        Me.ButtonRandomHarmonics.Location = New System.Drawing.Point(8, 152)
        Me.ButtonRandomHarmonics.Name = "ButtonRandomHarmonics"
        Me.ButtonRandomHarmonics.Size = New System.Drawing.Size(113, 23)
        Me.ButtonRandomHarmonics.TabIndex = 12
        Me.ButtonRandomHarmonics.Text = "Random Harmonics"
        Me.ButtonRandomHarmonics.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Panel6.Controls.Add(Me.RB1023Ft)
        Me.Panel6.Controls.Add(Me.RB117Ft)
        Me.Panel6.Controls.Add(Me.RB315Ft)
        Me.Panel6.Controls.Add(Me.RB135Ft)
        Me.Panel6.Controls.Add(Me.RB113Ft)
        Me.Panel6.Controls.Add(Me.RB223Ft)
        Me.Panel6.Controls.Add(Me.RB513Ft)
        Me.Panel6.Controls.Add(Me.RB1Ft)
        Me.Panel6.Controls.Add(Me.RB2Ft)
        Me.Panel6.Controls.Add(Me.RB4Ft)
        Me.Panel6.Controls.Add(Me.RB32Ft)
        Me.Panel6.Controls.Add(Me.RB8Ft)
        Me.Panel6.Controls.Add(Me.RB16Ft)
        Me.Panel6.Controls.Add(Me.Label18)
        Me.Panel6.Location = New System.Drawing.Point(10, 66)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(270, 80)
        Me.Panel6.TabIndex = 11
        '
        'RB1023Ft
        '
        Me.RB1023Ft.AutoSize = True
        Me.RB1023Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB1023Ft.Location = New System.Drawing.Point(8, 29)
        Me.RB1023Ft.Name = "RB1023Ft"
        Me.RB1023Ft.Size = New System.Drawing.Size(59, 17)
        Me.RB1023Ft.TabIndex = 13
        Me.RB1023Ft.Text = "10 2/3'"
        Me.RB1023Ft.UseVisualStyleBackColor = False
        '
        'RB117Ft
        '
        Me.RB117Ft.AutoSize = True
        Me.RB117Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.RB117Ft.Location = New System.Drawing.Point(205, 7)
        Me.RB117Ft.Name = "RB117Ft"
        Me.RB117Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB117Ft.TabIndex = 12
        Me.RB117Ft.Text = "1 1/7'"
        Me.RB117Ft.UseVisualStyleBackColor = False
        '
        'RB315Ft
        '
        Me.RB315Ft.AutoSize = True
        Me.RB315Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RB315Ft.Location = New System.Drawing.Point(78, 7)
        Me.RB315Ft.Name = "RB315Ft"
        Me.RB315Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB315Ft.TabIndex = 11
        Me.RB315Ft.Text = "3 1/5'"
        Me.RB315Ft.UseVisualStyleBackColor = False
        '
        'RB135Ft
        '
        Me.RB135Ft.AutoSize = True
        Me.RB135Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(120, Byte), Integer), CType(CType(170, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.RB135Ft.Location = New System.Drawing.Point(142, 7)
        Me.RB135Ft.Name = "RB135Ft"
        Me.RB135Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB135Ft.TabIndex = 10
        Me.RB135Ft.Text = "1 3/5'"
        Me.RB135Ft.UseVisualStyleBackColor = False
        '
        'RB113Ft
        '
        Me.RB113Ft.AutoSize = True
        Me.RB113Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB113Ft.Location = New System.Drawing.Point(203, 30)
        Me.RB113Ft.Name = "RB113Ft"
        Me.RB113Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB113Ft.TabIndex = 9
        Me.RB113Ft.Text = "1 1/3'"
        Me.RB113Ft.UseVisualStyleBackColor = False
        '
        'RB223Ft
        '
        Me.RB223Ft.AutoSize = True
        Me.RB223Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB223Ft.Location = New System.Drawing.Point(141, 30)
        Me.RB223Ft.Name = "RB223Ft"
        Me.RB223Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB223Ft.TabIndex = 8
        Me.RB223Ft.Text = "2 2/3'"
        Me.RB223Ft.UseVisualStyleBackColor = False
        '
        'RB513Ft
        '
        Me.RB513Ft.AutoSize = True
        Me.RB513Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB513Ft.Location = New System.Drawing.Point(78, 29)
        Me.RB513Ft.Name = "RB513Ft"
        Me.RB513Ft.Size = New System.Drawing.Size(53, 17)
        Me.RB513Ft.TabIndex = 7
        Me.RB513Ft.Text = "5 1/3'"
        Me.RB513Ft.UseVisualStyleBackColor = False
        '
        'RB1Ft
        '
        Me.RB1Ft.AutoSize = True
        Me.RB1Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB1Ft.Location = New System.Drawing.Point(225, 55)
        Me.RB1Ft.Name = "RB1Ft"
        Me.RB1Ft.Size = New System.Drawing.Size(33, 17)
        Me.RB1Ft.TabIndex = 6
        Me.RB1Ft.Text = "1'"
        Me.RB1Ft.UseVisualStyleBackColor = False
        '
        'RB2Ft
        '
        Me.RB2Ft.AutoSize = True
        Me.RB2Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB2Ft.Location = New System.Drawing.Point(185, 55)
        Me.RB2Ft.Name = "RB2Ft"
        Me.RB2Ft.Size = New System.Drawing.Size(33, 17)
        Me.RB2Ft.TabIndex = 5
        Me.RB2Ft.Text = "2'"
        Me.RB2Ft.UseVisualStyleBackColor = False
        '
        'RB4Ft
        '
        Me.RB4Ft.AutoSize = True
        Me.RB4Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB4Ft.Location = New System.Drawing.Point(145, 55)
        Me.RB4Ft.Name = "RB4Ft"
        Me.RB4Ft.Size = New System.Drawing.Size(33, 17)
        Me.RB4Ft.TabIndex = 4
        Me.RB4Ft.Text = "4'"
        Me.RB4Ft.UseVisualStyleBackColor = False
        '
        'RB32Ft
        '
        Me.RB32Ft.AutoSize = True
        Me.RB32Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB32Ft.Location = New System.Drawing.Point(8, 54)
        Me.RB32Ft.Name = "RB32Ft"
        Me.RB32Ft.Size = New System.Drawing.Size(41, 17)
        Me.RB32Ft.TabIndex = 3
        Me.RB32Ft.Text = "32''"
        Me.RB32Ft.UseVisualStyleBackColor = False
        '
        'RB8Ft
        '
        Me.RB8Ft.AutoSize = True
        Me.RB8Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB8Ft.Location = New System.Drawing.Point(104, 55)
        Me.RB8Ft.Name = "RB8Ft"
        Me.RB8Ft.Size = New System.Drawing.Size(33, 17)
        Me.RB8Ft.TabIndex = 2
        Me.RB8Ft.Text = "8'"
        Me.RB8Ft.UseVisualStyleBackColor = False
        '
        'RB16Ft
        '
        Me.RB16Ft.AutoSize = True
        Me.RB16Ft.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.RB16Ft.Location = New System.Drawing.Point(57, 55)
        Me.RB16Ft.Name = "RB16Ft"
        Me.RB16Ft.Size = New System.Drawing.Size(39, 17)
        Me.RB16Ft.TabIndex = 1
        Me.RB16Ft.Text = "16'"
        Me.RB16Ft.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(7, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(46, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Footage"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown2.Location = New System.Drawing.Point(786, 45)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {899999, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {800000, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(86, 22)
        Me.NumericUpDown2.TabIndex = 10
        Me.NumericUpDown2.Value = New Decimal(New Integer() {899999, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(675, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Sample-set Folder"
        '
        'TBStopName
        '
        Me.TBStopName.Location = New System.Drawing.Point(84, 38)
        Me.TBStopName.Name = "TBStopName"
        Me.TBStopName.Size = New System.Drawing.Size(193, 20)
        Me.TBStopName.TabIndex = 2
        Me.TBStopName.Text = "Flute"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(7, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(60, 13)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "Stop Name"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(3, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(107, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "ORGAN STOP"
        '
        'infobox
        '
        Me.infobox.AutoSize = True
        Me.infobox.Location = New System.Drawing.Point(9, 668)
        Me.infobox.Name = "infobox"
        Me.infobox.Size = New System.Drawing.Size(41, 13)
        Me.infobox.TabIndex = 8
        Me.infobox.Text = "infobox"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel7.Controls.Add(Me.ButtonEnv1Random)
        Me.Panel7.Controls.Add(Me.NumEnv1Level5)
        Me.Panel7.Controls.Add(Me.Label30)
        Me.Panel7.Controls.Add(Me.NumEnv1Level4)
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.NumEnv1Level3)
        Me.Panel7.Controls.Add(Me.Label28)
        Me.Panel7.Controls.Add(Me.NumEnv1Level2)
        Me.Panel7.Controls.Add(Me.TBEnv1Duration)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.NumEnv1Duration96)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.NumEnv1Level1)
        Me.Panel7.Controls.Add(Me.NumEnv1Duration36)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Location = New System.Drawing.Point(306, 345)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(590, 60)
        Me.Panel7.TabIndex = 9
        '
        'ButtonEnv1Random
        '
        Me.ButtonEnv1Random.Location = New System.Drawing.Point(516, 32)
        Me.ButtonEnv1Random.Name = "ButtonEnv1Random"
        Me.ButtonEnv1Random.Size = New System.Drawing.Size(60, 19)
        Me.ButtonEnv1Random.TabIndex = 24
        Me.ButtonEnv1Random.Text = "Random"
        Me.ButtonEnv1Random.UseVisualStyleBackColor = True
        '
        'NumEnv1Level5
        '
        Me.NumEnv1Level5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv1Level5.Location = New System.Drawing.Point(456, 31)
        Me.NumEnv1Level5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv1Level5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Level5.Name = "NumEnv1Level5"
        Me.NumEnv1Level5.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv1Level5.TabIndex = 23
        Me.NumEnv1Level5.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(412, 33)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(38, 13)
        Me.Label30.TabIndex = 22
        Me.Label30.Text = "level 5"
        '
        'NumEnv1Level4
        '
        Me.NumEnv1Level4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv1Level4.Location = New System.Drawing.Point(358, 32)
        Me.NumEnv1Level4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv1Level4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Level4.Name = "NumEnv1Level4"
        Me.NumEnv1Level4.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv1Level4.TabIndex = 21
        Me.NumEnv1Level4.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(314, 34)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(38, 13)
        Me.Label29.TabIndex = 20
        Me.Label29.Text = "level 4"
        '
        'NumEnv1Level3
        '
        Me.NumEnv1Level3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv1Level3.Location = New System.Drawing.Point(258, 32)
        Me.NumEnv1Level3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv1Level3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Level3.Name = "NumEnv1Level3"
        Me.NumEnv1Level3.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv1Level3.TabIndex = 19
        Me.NumEnv1Level3.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(214, 34)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 18
        Me.Label28.Text = "level 3"
        '
        'NumEnv1Level2
        '
        Me.NumEnv1Level2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv1Level2.Location = New System.Drawing.Point(155, 31)
        Me.NumEnv1Level2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv1Level2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Level2.Name = "NumEnv1Level2"
        Me.NumEnv1Level2.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv1Level2.TabIndex = 17
        Me.NumEnv1Level2.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'TBEnv1Duration
        '
        Me.TBEnv1Duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBEnv1Duration.Location = New System.Drawing.Point(536, 7)
        Me.TBEnv1Duration.Name = "TBEnv1Duration"
        Me.TBEnv1Duration.ReadOnly = True
        Me.TBEnv1Duration.Size = New System.Drawing.Size(36, 20)
        Me.TBEnv1Duration.TabIndex = 16
        Me.TBEnv1Duration.Text = "28"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(466, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 13)
        Me.Label27.TabIndex = 15
        Me.Label27.Text = "Duration"
        '
        'NumEnv1Duration96
        '
        Me.NumEnv1Duration96.Location = New System.Drawing.Point(384, 6)
        Me.NumEnv1Duration96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv1Duration96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Duration96.Name = "NumEnv1Duration96"
        Me.NumEnv1Duration96.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv1Duration96.TabIndex = 14
        Me.NumEnv1Duration96.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(293, 8)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 13)
        Me.Label26.TabIndex = 13
        Me.Label26.Text = "Duration 96 (ms)"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(111, 33)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(38, 13)
        Me.Label25.TabIndex = 12
        Me.Label25.Text = "level 2"
        '
        'NumEnv1Level1
        '
        Me.NumEnv1Level1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv1Level1.Location = New System.Drawing.Point(53, 31)
        Me.NumEnv1Level1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv1Level1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Level1.Name = "NumEnv1Level1"
        Me.NumEnv1Level1.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv1Level1.TabIndex = 11
        Me.NumEnv1Level1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumEnv1Duration36
        '
        Me.NumEnv1Duration36.Location = New System.Drawing.Point(219, 5)
        Me.NumEnv1Duration36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv1Duration36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv1Duration36.Name = "NumEnv1Duration36"
        Me.NumEnv1Duration36.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv1Duration36.TabIndex = 10
        Me.NumEnv1Duration36.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(129, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Duration 36 (ms)"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(38, 13)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "level 1"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(3, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(105, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "E1 Enveloppe"
        '
        'RTBox
        '
        Me.RTBox.Location = New System.Drawing.Point(12, 481)
        Me.RTBox.Name = "RTBox"
        Me.RTBox.Size = New System.Drawing.Size(286, 154)
        Me.RTBox.TabIndex = 10
        Me.RTBox.Text = ""
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel8.Controls.Add(Me.ButtonEnv2Random)
        Me.Panel8.Controls.Add(Me.NumEnv2Level5)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.NumEnv2Level4)
        Me.Panel8.Controls.Add(Me.Label32)
        Me.Panel8.Controls.Add(Me.NumEnv2Level3)
        Me.Panel8.Controls.Add(Me.Label33)
        Me.Panel8.Controls.Add(Me.NumEnv2Level2)
        Me.Panel8.Controls.Add(Me.TBEnv2Duration)
        Me.Panel8.Controls.Add(Me.Label34)
        Me.Panel8.Controls.Add(Me.NumEnv2Duration96)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.Label36)
        Me.Panel8.Controls.Add(Me.NumEnv2Level1)
        Me.Panel8.Controls.Add(Me.NumEnv2Duration36)
        Me.Panel8.Controls.Add(Me.Label37)
        Me.Panel8.Controls.Add(Me.Label38)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Location = New System.Drawing.Point(306, 408)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(590, 60)
        Me.Panel8.TabIndex = 11
        '
        'ButtonEnv2Random
        '
        Me.ButtonEnv2Random.Location = New System.Drawing.Point(516, 32)
        Me.ButtonEnv2Random.Name = "ButtonEnv2Random"
        Me.ButtonEnv2Random.Size = New System.Drawing.Size(60, 19)
        Me.ButtonEnv2Random.TabIndex = 24
        Me.ButtonEnv2Random.Text = "Random"
        Me.ButtonEnv2Random.UseVisualStyleBackColor = True
        '
        'NumEnv2Level5
        '
        Me.NumEnv2Level5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv2Level5.Location = New System.Drawing.Point(456, 31)
        Me.NumEnv2Level5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv2Level5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Level5.Name = "NumEnv2Level5"
        Me.NumEnv2Level5.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv2Level5.TabIndex = 23
        Me.NumEnv2Level5.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(412, 33)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(38, 13)
        Me.Label31.TabIndex = 22
        Me.Label31.Text = "level 5"
        '
        'NumEnv2Level4
        '
        Me.NumEnv2Level4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv2Level4.Location = New System.Drawing.Point(358, 32)
        Me.NumEnv2Level4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv2Level4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Level4.Name = "NumEnv2Level4"
        Me.NumEnv2Level4.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv2Level4.TabIndex = 21
        Me.NumEnv2Level4.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(314, 34)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(38, 13)
        Me.Label32.TabIndex = 20
        Me.Label32.Text = "level 4"
        '
        'NumEnv2Level3
        '
        Me.NumEnv2Level3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv2Level3.Location = New System.Drawing.Point(258, 32)
        Me.NumEnv2Level3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv2Level3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Level3.Name = "NumEnv2Level3"
        Me.NumEnv2Level3.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv2Level3.TabIndex = 19
        Me.NumEnv2Level3.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(214, 34)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(38, 13)
        Me.Label33.TabIndex = 18
        Me.Label33.Text = "level 3"
        '
        'NumEnv2Level2
        '
        Me.NumEnv2Level2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv2Level2.Location = New System.Drawing.Point(155, 31)
        Me.NumEnv2Level2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv2Level2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Level2.Name = "NumEnv2Level2"
        Me.NumEnv2Level2.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv2Level2.TabIndex = 17
        Me.NumEnv2Level2.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'TBEnv2Duration
        '
        Me.TBEnv2Duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBEnv2Duration.Location = New System.Drawing.Point(536, 7)
        Me.TBEnv2Duration.Name = "TBEnv2Duration"
        Me.TBEnv2Duration.ReadOnly = True
        Me.TBEnv2Duration.Size = New System.Drawing.Size(36, 20)
        Me.TBEnv2Duration.TabIndex = 16
        Me.TBEnv2Duration.Text = "28"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(466, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(55, 13)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "Duration"
        '
        'NumEnv2Duration96
        '
        Me.NumEnv2Duration96.Location = New System.Drawing.Point(384, 6)
        Me.NumEnv2Duration96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv2Duration96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Duration96.Name = "NumEnv2Duration96"
        Me.NumEnv2Duration96.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv2Duration96.TabIndex = 14
        Me.NumEnv2Duration96.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(293, 8)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(84, 13)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Duration 96 (ms)"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(111, 33)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(38, 13)
        Me.Label36.TabIndex = 12
        Me.Label36.Text = "level 2"
        '
        'NumEnv2Level1
        '
        Me.NumEnv2Level1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv2Level1.Location = New System.Drawing.Point(53, 31)
        Me.NumEnv2Level1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv2Level1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Level1.Name = "NumEnv2Level1"
        Me.NumEnv2Level1.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv2Level1.TabIndex = 11
        Me.NumEnv2Level1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumEnv2Duration36
        '
        Me.NumEnv2Duration36.Location = New System.Drawing.Point(219, 5)
        Me.NumEnv2Duration36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv2Duration36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv2Duration36.Name = "NumEnv2Duration36"
        Me.NumEnv2Duration36.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv2Duration36.TabIndex = 10
        Me.NumEnv2Duration36.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(129, 7)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(84, 13)
        Me.Label37.TabIndex = 9
        Me.Label37.Text = "Duration 36 (ms)"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 33)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(38, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "level 1"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(3, 4)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(105, 16)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "E2 Enveloppe"
        '
        'PanelH4
        '
        Me.PanelH4.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelH4.Controls.Add(Me.NumAmplitude4)
        Me.PanelH4.Controls.Add(Me.Label40)
        Me.PanelH4.Controls.Add(Me.TBFreqH4)
        Me.PanelH4.Controls.Add(Me.Label41)
        Me.PanelH4.Controls.Add(Me.LabelH4Rank)
        Me.PanelH4.Location = New System.Drawing.Point(307, 245)
        Me.PanelH4.Name = "PanelH4"
        Me.PanelH4.Size = New System.Drawing.Size(590, 47)
        Me.PanelH4.TabIndex = 12
        '
        'NumAmplitude4
        '
        Me.NumAmplitude4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumAmplitude4.Location = New System.Drawing.Point(361, 13)
        Me.NumAmplitude4.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.NumAmplitude4.Name = "NumAmplitude4"
        Me.NumAmplitude4.Size = New System.Drawing.Size(49, 20)
        Me.NumAmplitude4.TabIndex = 10
        Me.NumAmplitude4.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(302, 15)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 13)
        Me.Label40.TabIndex = 9
        Me.Label40.Text = "Amplitude"
        '
        'TBFreqH4
        '
        Me.TBFreqH4.Location = New System.Drawing.Point(208, 12)
        Me.TBFreqH4.Name = "TBFreqH4"
        Me.TBFreqH4.Size = New System.Drawing.Size(63, 20)
        Me.TBFreqH4.TabIndex = 2
        Me.TBFreqH4.Text = "440"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(145, 14)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 13)
        Me.Label41.TabIndex = 1
        Me.Label41.Text = "Frequency"
        '
        'LabelH4Rank
        '
        Me.LabelH4Rank.AutoSize = True
        Me.LabelH4Rank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelH4Rank.Location = New System.Drawing.Point(3, 4)
        Me.LabelH4Rank.Name = "LabelH4Rank"
        Me.LabelH4Rank.Size = New System.Drawing.Size(109, 16)
        Me.LabelH4Rank.TabIndex = 0
        Me.LabelH4Rank.Text = "H4 Harmonic 4"
        '
        'PanelH5
        '
        Me.PanelH5.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.PanelH5.Controls.Add(Me.NumAmplitude5)
        Me.PanelH5.Controls.Add(Me.Label43)
        Me.PanelH5.Controls.Add(Me.TBFreqH5)
        Me.PanelH5.Controls.Add(Me.Label44)
        Me.PanelH5.Controls.Add(Me.LabelH5Rank)
        Me.PanelH5.Location = New System.Drawing.Point(306, 295)
        Me.PanelH5.Name = "PanelH5"
        Me.PanelH5.Size = New System.Drawing.Size(590, 47)
        Me.PanelH5.TabIndex = 13
        '
        'NumAmplitude5
        '
        Me.NumAmplitude5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumAmplitude5.Location = New System.Drawing.Point(361, 13)
        Me.NumAmplitude5.Maximum = New Decimal(New Integer() {70, 0, 0, 0})
        Me.NumAmplitude5.Name = "NumAmplitude5"
        Me.NumAmplitude5.Size = New System.Drawing.Size(49, 20)
        Me.NumAmplitude5.TabIndex = 10
        Me.NumAmplitude5.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(302, 15)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(53, 13)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "Amplitude"
        '
        'TBFreqH5
        '
        Me.TBFreqH5.Location = New System.Drawing.Point(210, 10)
        Me.TBFreqH5.Name = "TBFreqH5"
        Me.TBFreqH5.Size = New System.Drawing.Size(63, 20)
        Me.TBFreqH5.TabIndex = 2
        Me.TBFreqH5.Text = "440"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(147, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 13)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "Frequency"
        '
        'LabelH5Rank
        '
        Me.LabelH5Rank.AutoSize = True
        Me.LabelH5Rank.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelH5Rank.Location = New System.Drawing.Point(3, 4)
        Me.LabelH5Rank.Name = "LabelH5Rank"
        Me.LabelH5Rank.Size = New System.Drawing.Size(109, 16)
        Me.LabelH5Rank.TabIndex = 0
        Me.LabelH5Rank.Text = "H5 Harmonic 5"
        '
        'Panel1Env4
        '
        Me.Panel1Env4.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel1Env4.Controls.Add(Me.ButtonEnv4Random)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Level5)
        Me.Panel1Env4.Controls.Add(Me.Label46)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Level4)
        Me.Panel1Env4.Controls.Add(Me.Label47)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Level3)
        Me.Panel1Env4.Controls.Add(Me.Label48)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Level2)
        Me.Panel1Env4.Controls.Add(Me.TBEnv4Duration)
        Me.Panel1Env4.Controls.Add(Me.Label49)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Duration96)
        Me.Panel1Env4.Controls.Add(Me.Label50)
        Me.Panel1Env4.Controls.Add(Me.Label51)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Level1)
        Me.Panel1Env4.Controls.Add(Me.NumEnv4Duration36)
        Me.Panel1Env4.Controls.Add(Me.Label52)
        Me.Panel1Env4.Controls.Add(Me.Label53)
        Me.Panel1Env4.Controls.Add(Me.Label54)
        Me.Panel1Env4.Location = New System.Drawing.Point(306, 534)
        Me.Panel1Env4.Name = "Panel1Env4"
        Me.Panel1Env4.Size = New System.Drawing.Size(590, 60)
        Me.Panel1Env4.TabIndex = 14
        '
        'ButtonEnv4Random
        '
        Me.ButtonEnv4Random.Location = New System.Drawing.Point(516, 32)
        Me.ButtonEnv4Random.Name = "ButtonEnv4Random"
        Me.ButtonEnv4Random.Size = New System.Drawing.Size(60, 19)
        Me.ButtonEnv4Random.TabIndex = 24
        Me.ButtonEnv4Random.Text = "Random"
        Me.ButtonEnv4Random.UseVisualStyleBackColor = True
        '
        'NumEnv4Level5
        '
        Me.NumEnv4Level5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv4Level5.Location = New System.Drawing.Point(456, 31)
        Me.NumEnv4Level5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv4Level5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Level5.Name = "NumEnv4Level5"
        Me.NumEnv4Level5.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv4Level5.TabIndex = 23
        Me.NumEnv4Level5.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(412, 33)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 13)
        Me.Label46.TabIndex = 22
        Me.Label46.Text = "level 5"
        '
        'NumEnv4Level4
        '
        Me.NumEnv4Level4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv4Level4.Location = New System.Drawing.Point(358, 32)
        Me.NumEnv4Level4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv4Level4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Level4.Name = "NumEnv4Level4"
        Me.NumEnv4Level4.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv4Level4.TabIndex = 21
        Me.NumEnv4Level4.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(314, 34)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(38, 13)
        Me.Label47.TabIndex = 20
        Me.Label47.Text = "level 4"
        '
        'NumEnv4Level3
        '
        Me.NumEnv4Level3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv4Level3.Location = New System.Drawing.Point(258, 32)
        Me.NumEnv4Level3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv4Level3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Level3.Name = "NumEnv4Level3"
        Me.NumEnv4Level3.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv4Level3.TabIndex = 19
        Me.NumEnv4Level3.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(214, 34)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(38, 13)
        Me.Label48.TabIndex = 18
        Me.Label48.Text = "level 3"
        '
        'NumEnv4Level2
        '
        Me.NumEnv4Level2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv4Level2.Location = New System.Drawing.Point(155, 31)
        Me.NumEnv4Level2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv4Level2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Level2.Name = "NumEnv4Level2"
        Me.NumEnv4Level2.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv4Level2.TabIndex = 17
        Me.NumEnv4Level2.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'TBEnv4Duration
        '
        Me.TBEnv4Duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBEnv4Duration.Location = New System.Drawing.Point(536, 7)
        Me.TBEnv4Duration.Name = "TBEnv4Duration"
        Me.TBEnv4Duration.ReadOnly = True
        Me.TBEnv4Duration.Size = New System.Drawing.Size(36, 20)
        Me.TBEnv4Duration.TabIndex = 16
        Me.TBEnv4Duration.Text = "28"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.Location = New System.Drawing.Point(466, 10)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(55, 13)
        Me.Label49.TabIndex = 15
        Me.Label49.Text = "Duration"
        '
        'NumEnv4Duration96
        '
        Me.NumEnv4Duration96.Location = New System.Drawing.Point(384, 6)
        Me.NumEnv4Duration96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv4Duration96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Duration96.Name = "NumEnv4Duration96"
        Me.NumEnv4Duration96.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv4Duration96.TabIndex = 14
        Me.NumEnv4Duration96.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(293, 8)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 13)
        Me.Label50.TabIndex = 13
        Me.Label50.Text = "Duration 96 (ms)"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(111, 33)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(38, 13)
        Me.Label51.TabIndex = 12
        Me.Label51.Text = "level 2"
        '
        'NumEnv4Level1
        '
        Me.NumEnv4Level1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv4Level1.Location = New System.Drawing.Point(53, 31)
        Me.NumEnv4Level1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv4Level1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Level1.Name = "NumEnv4Level1"
        Me.NumEnv4Level1.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv4Level1.TabIndex = 11
        Me.NumEnv4Level1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumEnv4Duration36
        '
        Me.NumEnv4Duration36.Location = New System.Drawing.Point(219, 5)
        Me.NumEnv4Duration36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv4Duration36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv4Duration36.Name = "NumEnv4Duration36"
        Me.NumEnv4Duration36.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv4Duration36.TabIndex = 10
        Me.NumEnv4Duration36.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(129, 7)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(84, 13)
        Me.Label52.TabIndex = 9
        Me.Label52.Text = "Duration 36 (ms)"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 33)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(38, 13)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "level 1"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 4)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(105, 16)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "E4 Enveloppe"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.Panel12.Controls.Add(Me.ButtonEnv3Random)
        Me.Panel12.Controls.Add(Me.NumEnv3Level5)
        Me.Panel12.Controls.Add(Me.Label55)
        Me.Panel12.Controls.Add(Me.NumEnv3Level4)
        Me.Panel12.Controls.Add(Me.Label56)
        Me.Panel12.Controls.Add(Me.NumEnv3Level3)
        Me.Panel12.Controls.Add(Me.Label57)
        Me.Panel12.Controls.Add(Me.NumEnv3Level2)
        Me.Panel12.Controls.Add(Me.TBEnv3Duration)
        Me.Panel12.Controls.Add(Me.Label58)
        Me.Panel12.Controls.Add(Me.NumEnv3Duration96)
        Me.Panel12.Controls.Add(Me.Label59)
        Me.Panel12.Controls.Add(Me.Label60)
        Me.Panel12.Controls.Add(Me.NumEnv3Level1)
        Me.Panel12.Controls.Add(Me.NumEnv3Duration36)
        Me.Panel12.Controls.Add(Me.Label61)
        Me.Panel12.Controls.Add(Me.Label62)
        Me.Panel12.Controls.Add(Me.Label63)
        Me.Panel12.Location = New System.Drawing.Point(306, 471)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(590, 60)
        Me.Panel12.TabIndex = 15
        '
        'ButtonEnv3Random
        '
        Me.ButtonEnv3Random.Location = New System.Drawing.Point(516, 32)
        Me.ButtonEnv3Random.Name = "ButtonEnv3Random"
        Me.ButtonEnv3Random.Size = New System.Drawing.Size(60, 19)
        Me.ButtonEnv3Random.TabIndex = 24
        Me.ButtonEnv3Random.Text = "Random"
        Me.ButtonEnv3Random.UseVisualStyleBackColor = True
        '
        'NumEnv3Level5
        '
        Me.NumEnv3Level5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv3Level5.Location = New System.Drawing.Point(456, 31)
        Me.NumEnv3Level5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv3Level5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Level5.Name = "NumEnv3Level5"
        Me.NumEnv3Level5.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv3Level5.TabIndex = 23
        Me.NumEnv3Level5.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(412, 33)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(38, 13)
        Me.Label55.TabIndex = 22
        Me.Label55.Text = "level 5"
        '
        'NumEnv3Level4
        '
        Me.NumEnv3Level4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv3Level4.Location = New System.Drawing.Point(358, 32)
        Me.NumEnv3Level4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv3Level4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Level4.Name = "NumEnv3Level4"
        Me.NumEnv3Level4.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv3Level4.TabIndex = 21
        Me.NumEnv3Level4.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(314, 34)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(38, 13)
        Me.Label56.TabIndex = 20
        Me.Label56.Text = "level 4"
        '
        'NumEnv3Level3
        '
        Me.NumEnv3Level3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv3Level3.Location = New System.Drawing.Point(258, 32)
        Me.NumEnv3Level3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv3Level3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Level3.Name = "NumEnv3Level3"
        Me.NumEnv3Level3.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv3Level3.TabIndex = 19
        Me.NumEnv3Level3.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(214, 34)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(38, 13)
        Me.Label57.TabIndex = 18
        Me.Label57.Text = "level 3"
        '
        'NumEnv3Level2
        '
        Me.NumEnv3Level2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv3Level2.Location = New System.Drawing.Point(155, 31)
        Me.NumEnv3Level2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv3Level2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Level2.Name = "NumEnv3Level2"
        Me.NumEnv3Level2.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv3Level2.TabIndex = 17
        Me.NumEnv3Level2.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'TBEnv3Duration
        '
        Me.TBEnv3Duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBEnv3Duration.Location = New System.Drawing.Point(536, 7)
        Me.TBEnv3Duration.Name = "TBEnv3Duration"
        Me.TBEnv3Duration.ReadOnly = True
        Me.TBEnv3Duration.Size = New System.Drawing.Size(36, 20)
        Me.TBEnv3Duration.TabIndex = 16
        Me.TBEnv3Duration.Text = "28"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(466, 10)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(55, 13)
        Me.Label58.TabIndex = 15
        Me.Label58.Text = "Duration"
        '
        'NumEnv3Duration96
        '
        Me.NumEnv3Duration96.Location = New System.Drawing.Point(384, 6)
        Me.NumEnv3Duration96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv3Duration96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Duration96.Name = "NumEnv3Duration96"
        Me.NumEnv3Duration96.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv3Duration96.TabIndex = 14
        Me.NumEnv3Duration96.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(293, 8)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(84, 13)
        Me.Label59.TabIndex = 13
        Me.Label59.Text = "Duration 96 (ms)"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(111, 33)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(38, 13)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "level 2"
        '
        'NumEnv3Level1
        '
        Me.NumEnv3Level1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv3Level1.Location = New System.Drawing.Point(53, 31)
        Me.NumEnv3Level1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv3Level1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Level1.Name = "NumEnv3Level1"
        Me.NumEnv3Level1.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv3Level1.TabIndex = 11
        Me.NumEnv3Level1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumEnv3Duration36
        '
        Me.NumEnv3Duration36.Location = New System.Drawing.Point(219, 5)
        Me.NumEnv3Duration36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv3Duration36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv3Duration36.Name = "NumEnv3Duration36"
        Me.NumEnv3Duration36.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv3Duration36.TabIndex = 10
        Me.NumEnv3Duration36.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(129, 7)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(84, 13)
        Me.Label61.TabIndex = 9
        Me.Label61.Text = "Duration 36 (ms)"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(10, 33)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(38, 13)
        Me.Label62.TabIndex = 1
        Me.Label62.Text = "level 1"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(3, 4)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(105, 16)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "E3 Enveloppe"
        '
        'PanelEnv5
        '
        Me.PanelEnv5.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.PanelEnv5.Controls.Add(Me.ButtonEnv5Random)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Level5)
        Me.PanelEnv5.Controls.Add(Me.Label64)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Level4)
        Me.PanelEnv5.Controls.Add(Me.Label65)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Level3)
        Me.PanelEnv5.Controls.Add(Me.Label66)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Level2)
        Me.PanelEnv5.Controls.Add(Me.TBenv5Duration)
        Me.PanelEnv5.Controls.Add(Me.Label67)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Duration96)
        Me.PanelEnv5.Controls.Add(Me.Label68)
        Me.PanelEnv5.Controls.Add(Me.Label69)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Level1)
        Me.PanelEnv5.Controls.Add(Me.NumEnv5Duration36)
        Me.PanelEnv5.Controls.Add(Me.Label70)
        Me.PanelEnv5.Controls.Add(Me.Label71)
        Me.PanelEnv5.Controls.Add(Me.Label72)
        Me.PanelEnv5.Location = New System.Drawing.Point(305, 597)
        Me.PanelEnv5.Name = "PanelEnv5"
        Me.PanelEnv5.Size = New System.Drawing.Size(590, 60)
        Me.PanelEnv5.TabIndex = 16
        '
        'ButtonEnv5Random
        '
        Me.ButtonEnv5Random.Location = New System.Drawing.Point(516, 32)
        Me.ButtonEnv5Random.Name = "ButtonEnv5Random"
        Me.ButtonEnv5Random.Size = New System.Drawing.Size(60, 19)
        Me.ButtonEnv5Random.TabIndex = 24
        Me.ButtonEnv5Random.Text = "Random"
        Me.ButtonEnv5Random.UseVisualStyleBackColor = True
        '
        'NumEnv5Level5
        '
        Me.NumEnv5Level5.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv5Level5.Location = New System.Drawing.Point(456, 31)
        Me.NumEnv5Level5.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv5Level5.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Level5.Name = "NumEnv5Level5"
        Me.NumEnv5Level5.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv5Level5.TabIndex = 23
        Me.NumEnv5Level5.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(412, 33)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(38, 13)
        Me.Label64.TabIndex = 22
        Me.Label64.Text = "level 5"
        '
        'NumEnv5Level4
        '
        Me.NumEnv5Level4.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv5Level4.Location = New System.Drawing.Point(358, 32)
        Me.NumEnv5Level4.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv5Level4.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Level4.Name = "NumEnv5Level4"
        Me.NumEnv5Level4.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv5Level4.TabIndex = 21
        Me.NumEnv5Level4.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(314, 34)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(38, 13)
        Me.Label65.TabIndex = 20
        Me.Label65.Text = "level 4"
        '
        'NumEnv5Level3
        '
        Me.NumEnv5Level3.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv5Level3.Location = New System.Drawing.Point(258, 32)
        Me.NumEnv5Level3.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv5Level3.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Level3.Name = "NumEnv5Level3"
        Me.NumEnv5Level3.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv5Level3.TabIndex = 19
        Me.NumEnv5Level3.Value = New Decimal(New Integer() {65, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(214, 34)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(38, 13)
        Me.Label66.TabIndex = 18
        Me.Label66.Text = "level 3"
        '
        'NumEnv5Level2
        '
        Me.NumEnv5Level2.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv5Level2.Location = New System.Drawing.Point(155, 31)
        Me.NumEnv5Level2.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv5Level2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Level2.Name = "NumEnv5Level2"
        Me.NumEnv5Level2.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv5Level2.TabIndex = 17
        Me.NumEnv5Level2.Value = New Decimal(New Integer() {45, 0, 0, 0})
        '
        'TBenv5Duration
        '
        Me.TBenv5Duration.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBenv5Duration.Location = New System.Drawing.Point(536, 7)
        Me.TBenv5Duration.Name = "TBenv5Duration"
        Me.TBenv5Duration.ReadOnly = True
        Me.TBenv5Duration.Size = New System.Drawing.Size(36, 20)
        Me.TBenv5Duration.TabIndex = 16
        Me.TBenv5Duration.Text = "28"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(466, 10)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(55, 13)
        Me.Label67.TabIndex = 15
        Me.Label67.Text = "Duration"
        '
        'NumEnv5Duration96
        '
        Me.NumEnv5Duration96.Location = New System.Drawing.Point(384, 6)
        Me.NumEnv5Duration96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv5Duration96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Duration96.Name = "NumEnv5Duration96"
        Me.NumEnv5Duration96.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv5Duration96.TabIndex = 14
        Me.NumEnv5Duration96.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(293, 8)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(84, 13)
        Me.Label68.TabIndex = 13
        Me.Label68.Text = "Duration 96 (ms)"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(111, 33)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(38, 13)
        Me.Label69.TabIndex = 12
        Me.Label69.Text = "level 2"
        '
        'NumEnv5Level1
        '
        Me.NumEnv5Level1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumEnv5Level1.Location = New System.Drawing.Point(53, 31)
        Me.NumEnv5Level1.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.NumEnv5Level1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Level1.Name = "NumEnv5Level1"
        Me.NumEnv5Level1.Size = New System.Drawing.Size(42, 20)
        Me.NumEnv5Level1.TabIndex = 11
        Me.NumEnv5Level1.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'NumEnv5Duration36
        '
        Me.NumEnv5Duration36.Location = New System.Drawing.Point(219, 5)
        Me.NumEnv5Duration36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumEnv5Duration36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumEnv5Duration36.Name = "NumEnv5Duration36"
        Me.NumEnv5Duration36.Size = New System.Drawing.Size(49, 20)
        Me.NumEnv5Duration36.TabIndex = 10
        Me.NumEnv5Duration36.Value = New Decimal(New Integer() {40, 0, 0, 0})
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(129, 7)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 13)
        Me.Label70.TabIndex = 9
        Me.Label70.Text = "Duration 36 (ms)"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(10, 33)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(38, 13)
        Me.Label71.TabIndex = 1
        Me.Label71.Text = "level 1"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.Location = New System.Drawing.Point(3, 4)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(105, 16)
        Me.Label72.TabIndex = 0
        Me.Label72.Text = "E5 Enveloppe"
        '
        'ButtonDump4410
        '
        Me.ButtonDump4410.Location = New System.Drawing.Point(12, 641)
        Me.ButtonDump4410.Name = "ButtonDump4410"
        Me.ButtonDump4410.Size = New System.Drawing.Size(74, 24)
        Me.ButtonDump4410.TabIndex = 17
        Me.ButtonDump4410.Text = "Dump 4410"
        Me.ButtonDump4410.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(110, Byte), Integer))
        Me.Panel11.Controls.Add(Me.Bt_Basson)
        Me.Panel11.Controls.Add(Me.Bt_Tibia_Clausa)
        Me.Panel11.Controls.Add(Me.Bt_harmonic_flute)
        Me.Panel11.Controls.Add(Me.Bt_Hohl_Flute)
        Me.Panel11.Controls.Add(Me.Bt_Claribel_flute)
        Me.Panel11.Controls.Add(Me.Bt_Diapason)
        Me.Panel11.Controls.Add(Me.Bt_prestant)
        Me.Panel11.Controls.Add(Me.Bt_Clairon)
        Me.Panel11.Controls.Add(Me.Bt_trompette)
        Me.Panel11.Controls.Add(Me.Bt_Hautbois)
        Me.Panel11.Controls.Add(Me.Bt_keraulophone)
        Me.Panel11.Controls.Add(Me.Bt_Flute)
        Me.Panel11.Controls.Add(Me.Bt_Bourdon8)
        Me.Panel11.Location = New System.Drawing.Point(903, 86)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(164, 367)
        Me.Panel11.TabIndex = 18
        '
        'Bt_Basson
        '
        Me.Bt_Basson.Location = New System.Drawing.Point(23, 27)
        Me.Bt_Basson.Name = "Bt_Basson"
        Me.Bt_Basson.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Basson.TabIndex = 12
        Me.Bt_Basson.Text = "Basson 16"
        Me.Bt_Basson.UseVisualStyleBackColor = True
        '
        'Bt_Tibia_Clausa
        '
        Me.Bt_Tibia_Clausa.Location = New System.Drawing.Point(23, 70)
        Me.Bt_Tibia_Clausa.Name = "Bt_Tibia_Clausa"
        Me.Bt_Tibia_Clausa.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Tibia_Clausa.TabIndex = 11
        Me.Bt_Tibia_Clausa.Text = "Tibia Clausa 8"
        Me.Bt_Tibia_Clausa.UseVisualStyleBackColor = True
        '
        'Bt_harmonic_flute
        '
        Me.Bt_harmonic_flute.Location = New System.Drawing.Point(23, 154)
        Me.Bt_harmonic_flute.Name = "Bt_harmonic_flute"
        Me.Bt_harmonic_flute.Size = New System.Drawing.Size(118, 20)
        Me.Bt_harmonic_flute.TabIndex = 10
        Me.Bt_harmonic_flute.Text = "Harmonic Flute 8"
        Me.Bt_harmonic_flute.UseVisualStyleBackColor = True
        '
        'Bt_Hohl_Flute
        '
        Me.Bt_Hohl_Flute.Location = New System.Drawing.Point(23, 133)
        Me.Bt_Hohl_Flute.Name = "Bt_Hohl_Flute"
        Me.Bt_Hohl_Flute.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Hohl_Flute.TabIndex = 9
        Me.Bt_Hohl_Flute.Text = "Hohl Flute 8"
        Me.Bt_Hohl_Flute.UseVisualStyleBackColor = True
        '
        'Bt_Claribel_flute
        '
        Me.Bt_Claribel_flute.Location = New System.Drawing.Point(23, 112)
        Me.Bt_Claribel_flute.Name = "Bt_Claribel_flute"
        Me.Bt_Claribel_flute.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Claribel_flute.TabIndex = 8
        Me.Bt_Claribel_flute.Text = "Claribel Flute 8"
        Me.Bt_Claribel_flute.UseVisualStyleBackColor = True
        '
        'Bt_Diapason
        '
        Me.Bt_Diapason.Location = New System.Drawing.Point(23, 175)
        Me.Bt_Diapason.Name = "Bt_Diapason"
        Me.Bt_Diapason.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Diapason.TabIndex = 7
        Me.Bt_Diapason.Text = "Diapason 8"
        Me.Bt_Diapason.UseVisualStyleBackColor = True
        '
        'Bt_prestant
        '
        Me.Bt_prestant.Location = New System.Drawing.Point(23, 280)
        Me.Bt_prestant.Name = "Bt_prestant"
        Me.Bt_prestant.Size = New System.Drawing.Size(118, 20)
        Me.Bt_prestant.TabIndex = 6
        Me.Bt_prestant.Text = "Prestant 4"
        Me.Bt_prestant.UseVisualStyleBackColor = True
        '
        'Bt_Clairon
        '
        Me.Bt_Clairon.Location = New System.Drawing.Point(23, 259)
        Me.Bt_Clairon.Name = "Bt_Clairon"
        Me.Bt_Clairon.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Clairon.TabIndex = 5
        Me.Bt_Clairon.Text = "Clairon 4"
        Me.Bt_Clairon.UseVisualStyleBackColor = True
        '
        'Bt_trompette
        '
        Me.Bt_trompette.Location = New System.Drawing.Point(23, 238)
        Me.Bt_trompette.Name = "Bt_trompette"
        Me.Bt_trompette.Size = New System.Drawing.Size(118, 20)
        Me.Bt_trompette.TabIndex = 4
        Me.Bt_trompette.Text = "Trompette 8"
        Me.Bt_trompette.UseVisualStyleBackColor = True
        '
        'Bt_Hautbois
        '
        Me.Bt_Hautbois.Location = New System.Drawing.Point(23, 217)
        Me.Bt_Hautbois.Name = "Bt_Hautbois"
        Me.Bt_Hautbois.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Hautbois.TabIndex = 3
        Me.Bt_Hautbois.Text = "Hautbois 8"
        Me.Bt_Hautbois.UseVisualStyleBackColor = True
        '
        'Bt_keraulophone
        '
        Me.Bt_keraulophone.Location = New System.Drawing.Point(23, 196)
        Me.Bt_keraulophone.Name = "Bt_keraulophone"
        Me.Bt_keraulophone.Size = New System.Drawing.Size(118, 20)
        Me.Bt_keraulophone.TabIndex = 2
        Me.Bt_keraulophone.Text = "Keraulophone 8"
        Me.Bt_keraulophone.UseVisualStyleBackColor = True
        '
        'Bt_Flute
        '
        Me.Bt_Flute.Location = New System.Drawing.Point(23, 91)
        Me.Bt_Flute.Name = "Bt_Flute"
        Me.Bt_Flute.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Flute.TabIndex = 1
        Me.Bt_Flute.Text = "Flute 8"
        Me.Bt_Flute.UseVisualStyleBackColor = True
        '
        'Bt_Bourdon8
        '
        Me.Bt_Bourdon8.Location = New System.Drawing.Point(23, 49)
        Me.Bt_Bourdon8.Name = "Bt_Bourdon8"
        Me.Bt_Bourdon8.Size = New System.Drawing.Size(118, 20)
        Me.Bt_Bourdon8.TabIndex = 0
        Me.Bt_Bourdon8.Text = "Bourdon 8"
        Me.Bt_Bourdon8.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(170, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(120, Byte), Integer))
        Me.Panel13.Controls.Add(Me.TBH1Release)
        Me.Panel13.Controls.Add(Me.NumH1Release96)
        Me.Panel13.Controls.Add(Me.NumH1Release36)
        Me.Panel13.Controls.Add(Me.Label79)
        Me.Panel13.Controls.Add(Me.Label78)
        Me.Panel13.Controls.Add(Me.Label77)
        Me.Panel13.Controls.Add(Me.Label76)
        Me.Panel13.Location = New System.Drawing.Point(903, 469)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(164, 179)
        Me.Panel13.TabIndex = 19
        '
        'TBH1Release
        '
        Me.TBH1Release.BackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.TBH1Release.Location = New System.Drawing.Point(97, 79)
        Me.TBH1Release.Name = "TBH1Release"
        Me.TBH1Release.ReadOnly = True
        Me.TBH1Release.Size = New System.Drawing.Size(36, 20)
        Me.TBH1Release.TabIndex = 19
        Me.TBH1Release.Text = "28"
        '
        'NumH1Release96
        '
        Me.NumH1Release96.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumH1Release96.Location = New System.Drawing.Point(92, 56)
        Me.NumH1Release96.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumH1Release96.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumH1Release96.Name = "NumH1Release96"
        Me.NumH1Release96.Size = New System.Drawing.Size(49, 20)
        Me.NumH1Release96.TabIndex = 18
        Me.NumH1Release96.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NumH1Release36
        '
        Me.NumH1Release36.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumH1Release36.Location = New System.Drawing.Point(93, 31)
        Me.NumH1Release36.Maximum = New Decimal(New Integer() {200, 0, 0, 0})
        Me.NumH1Release36.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumH1Release36.Name = "NumH1Release36"
        Me.NumH1Release36.Size = New System.Drawing.Size(49, 20)
        Me.NumH1Release36.TabIndex = 17
        Me.NumH1Release36.Value = New Decimal(New Integer() {180, 0, 0, 0})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(3, 81)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(55, 13)
        Me.Label79.TabIndex = 16
        Me.Label79.Text = "Duration"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(3, 58)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(84, 13)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "Duration 96 (ms)"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(3, 34)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(84, 13)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "Duration 36 (ms)"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.Location = New System.Drawing.Point(3, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(67, 16)
        Me.Label76.TabIndex = 1
        Me.Label76.Text = "Release"
        '
        'ButtonShowData
        '
        Me.ButtonShowData.Location = New System.Drawing.Point(14, 715)
        Me.ButtonShowData.Name = "ButtonShowData"
        Me.ButtonShowData.Size = New System.Drawing.Size(86, 21)
        Me.ButtonShowData.TabIndex = 20
        Me.ButtonShowData.Text = "Show Data"
        Me.ButtonShowData.UseVisualStyleBackColor = True
        '
        'PBox
        '
        Me.PBox.BackColor = System.Drawing.Color.Khaki
        Me.PBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBox.Location = New System.Drawing.Point(305, 684)
        Me.PBox.Name = "PBox"
        Me.PBox.Size = New System.Drawing.Size(300, 125)
        Me.PBox.TabIndex = 21
        Me.PBox.TabStop = False
        '
        'ButtonDrawEnv
        '
        Me.ButtonDrawEnv.Location = New System.Drawing.Point(991, 724)
        Me.ButtonDrawEnv.Name = "ButtonDrawEnv"
        Me.ButtonDrawEnv.Size = New System.Drawing.Size(76, 34)
        Me.ButtonDrawEnv.TabIndex = 22
        Me.ButtonDrawEnv.Text = "Draw Envelopp"
        Me.ButtonDrawEnv.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Location = New System.Drawing.Point(305, 668)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(169, 15)
        Me.Label80.TabIndex = 23
        Me.Label80.Text = "300 First millisecond of the sample"
        '
        'ButtonControlFile
        '
        Me.ButtonControlFile.Location = New System.Drawing.Point(909, 43)
        Me.ButtonControlFile.Name = "ButtonControlFile"
        Me.ButtonControlFile.Size = New System.Drawing.Size(152, 21)
        Me.ButtonControlFile.TabIndex = 24
        Me.ButtonControlFile.Text = "Control File Parameters"
        Me.ButtonControlFile.UseVisualStyleBackColor = True
        '
        'btnSinusStereo8
        '
        Me.btnSinusStereo8.Location = New System.Drawing.Point(620, 724)
        Me.btnSinusStereo8.Name = "btnSinusStereo8"
        Me.btnSinusStereo8.Size = New System.Drawing.Size(115, 34)
        Me.btnSinusStereo8.TabIndex = 25
        Me.btnSinusStereo8.Text = "SinusStereo8.wav"
        Me.btnSinusStereo8.UseVisualStyleBackColor = True
        '
        'btnSinusMono16
        '
        Me.btnSinusMono16.Location = New System.Drawing.Point(745, 724)
        Me.btnSinusMono16.Name = "btnSinusMono16"
        Me.btnSinusMono16.Size = New System.Drawing.Size(115, 34)
        Me.btnSinusMono16.TabIndex = 26
        Me.btnSinusMono16.Text = "SinusMono16.wav"
        Me.btnSinusMono16.UseVisualStyleBackColor = True
        '
        'ButtonQuinteMono16
        '
        Me.ButtonQuinteMono16.Location = New System.Drawing.Point(870, 724)
        Me.ButtonQuinteMono16.Name = "ButtonQuinteMono16"
        Me.ButtonQuinteMono16.Size = New System.Drawing.Size(115, 34)
        Me.ButtonQuinteMono16.TabIndex = 27
        Me.ButtonQuinteMono16.Text = "SinQuinteMono16.wav"
        Me.ButtonQuinteMono16.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(130, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1073, 812)
        Me.Controls.Add(Me.btnSinusStereo8)
        Me.Controls.Add(Me.btnSinusMono16)
        Me.Controls.Add(Me.ButtonQuinteMono16)
        Me.Controls.Add(Me.ButtonControlFile)
        Me.Controls.Add(Me.ButtonControlAudio)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.ButtonDrawEnv)
        Me.Controls.Add(Me.PBox)
        Me.Controls.Add(Me.ButtonShowData)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.ButtonDump4410)
        Me.Controls.Add(Me.PanelEnv5)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel1Env4)
        Me.Controls.Add(Me.PanelH5)
        Me.Controls.Add(Me.PanelH4)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.RTBox)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.infobox)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PanelH3)
        Me.Controls.Add(Me.PanelH2)
        Me.Controls.Add(Me.PanelH1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SAMPLE-SET CREATOR  version 1.00               © 2012 A. Author       www" & _
            ".sampleset.example"
        Me.PanelH1.ResumeLayout(False)
        Me.PanelH1.PerformLayout()
        CType(Me.NumH1Detune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumModH1Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumAmplitude1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumMidiNoteH1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelH2.ResumeLayout(False)
        Me.PanelH2.PerformLayout()
        CType(Me.NumModH2Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumH2Detune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumAmplitude2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelH3.ResumeLayout(False)
        Me.PanelH3.PerformLayout()
        CType(Me.NumModH3Level, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumH3Detune, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumAmplitude3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NumSampleDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericIncrement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericEndKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericStartKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumSampleSetFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NumVolume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelChoixHarmonic.ResumeLayout(False)
        Me.PanelChoixHarmonic.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NumEnv1Level5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Level4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Duration96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv1Duration36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NumEnv2Level5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Level4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Duration96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv2Duration36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelH4.ResumeLayout(False)
        Me.PanelH4.PerformLayout()
        CType(Me.NumAmplitude4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelH5.ResumeLayout(False)
        Me.PanelH5.PerformLayout()
        CType(Me.NumAmplitude5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1Env4.ResumeLayout(False)
        Me.Panel1Env4.PerformLayout()
        CType(Me.NumEnv4Level5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Level4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Duration96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv4Duration36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.NumEnv3Level5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Level4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Duration96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv3Duration36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEnv5.ResumeLayout(False)
        Me.PanelEnv5.PerformLayout()
        CType(Me.NumEnv5Level5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Level4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Level3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Level2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Duration96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Level1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumEnv5Duration36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        CType(Me.NumH1Release96, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumH1Release36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
