' Event handlers that move values from the form's numeric controls, radio buttons and buttons into
' the shared arrays harmonic and attack (slots 1 to 5), and show their contents in RTBox.
' Amplitude and detune controls set each harmonic's level and frequency. The rank radio buttons
' assign ranks to harmonics 2 to 5 and then rebuild the sample. The random buttons write into the
' controls rather than the arrays, so setting each control's Value raises its ValueChanged
' handler, which copies the value into the array and recomputes the attack length.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "button Actions"

    Private Sub ButtonRandomHarmonics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonRandomHarmonics.Click
        ' Rnd() is in [0, 1), so each control lands in the lower part of its range: 80% for
        ' harmonic 2, falling to 20% for harmonic 5. With Minimum 0 and Maximum 100, harmonic 2
        ' gets 0 to 79 and harmonic 5 gets 0 to 19. Harmonic 1 is left as it is. Each assignment
        ' raises the matching NumAmplitudeN_ValueChanged, which updates harmonic(N).level.
        NumAmplitude2.Value = NumAmplitude2.Minimum + Int(Rnd() * 0.8 * (NumAmplitude2.Maximum - NumAmplitude2.Minimum))
        NumAmplitude3.Value = NumAmplitude3.Minimum + Int(Rnd() * 0.6 * (NumAmplitude3.Maximum - NumAmplitude3.Minimum))
        NumAmplitude4.Value = NumAmplitude4.Minimum + Int(Rnd() * 0.4 * (NumAmplitude4.Maximum - NumAmplitude4.Minimum))
        NumAmplitude5.Value = NumAmplitude5.Minimum + Int(Rnd() * 0.2 * (NumAmplitude5.Maximum - NumAmplitude5.Minimum))
    End Sub

    Private Sub ButtonRandomHarmEnv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonRandomHarmEnv.Click
        ' Calling a handler directly works because neither handler reads sender or e.
        ButtonRandomHarmonics_Click(Nothing, Nothing)
        ButtonRandomAttack_Click(Nothing, Nothing)
    End Sub

    Private Sub ButtonRandomAttack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
  Handles ButtonRandomAttack.Click
        ' All five envelopes are randomised first, and then draw_envelopp runs once at the end so
        ' the drawing shows all of the new values together.
        ButtonEnv1Random_Click(Nothing, Nothing)
        ButtonEnv2Random_Click(Nothing, Nothing)
        ButtonEnv3Random_Click(Nothing, Nothing)
        ButtonEnv4Random_Click(Nothing, Nothing)
        ButtonEnv5Random_Click(Nothing, Nothing)
        draw_envelopp()
    End Sub


#End Region

#Region "NumericUDValueChanged"

    Private Sub NumAmplitude1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumAmplitude1.ValueChanged
        ' The stored level is the control value scaled by stopVolume. For example, a value of 50
        ' with stopVolume 0.5 stores 25.
        harmonic(1).level = NumAmplitude1.Value * stopVolume
    End Sub
    Private Sub NumAmplitude2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumAmplitude2.ValueChanged
        harmonic(2).level = NumAmplitude2.Value * stopVolume
    End Sub
    Private Sub NumAmplitude3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumAmplitude3.ValueChanged
        harmonic(3).level = NumAmplitude3.Value * stopVolume
    End Sub
    Private Sub NumAmplitude4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumAmplitude4.ValueChanged
        harmonic(4).level = NumAmplitude4.Value * stopVolume
    End Sub
    Private Sub NumAmplitude5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumAmplitude5.ValueChanged
        harmonic(5).level = NumAmplitude5.Value * stopVolume
    End Sub
    Private Sub NumH1Detune_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumH1Detune.ValueChanged
        ' The detune is divided by 10 here and by 100 again when the frequency is computed. One
        ' control step therefore moves the rank multiplier by 0.001: rank 1 with a control value
        ' of 5 gives detune 0.5 and a multiplier of 1.005. Detune handlers exist here only for
        ' harmonics 1 to 3.
        harmonic(1).detune = NumH1Detune.Value / 10
        ' The shared field noteMidi is overwritten from NumMidiNoteH1 in each detune handler, so
        ' all three harmonics are built on the same fundamental.
        noteMidi = NumMidiNoteH1.Value
        ' 1.0594630943592953 is the twelfth root of 2, one equal-tempered semitone, so MIDI note
        ' 69 gives freqRoot and note 81 gives twice freqRoot. It is kept unrounded, as
        ' Create_New_Sample keeps it, so every harmonic stays in tune.
        Dim freq As Double = freqRoot * 1.0594630943592953 ^ (noteMidi - 69)
        ' The frequency is the fundamental times (rank + detune/100). At note 81 the fundamental
        ' is 2 × freqRoot, so rank 2 with detune 1 gives 2.01 × 2 × freqRoot = 4.02 × freqRoot.
        harmonic(1).frequency = freq * (harmonic(1).rank + harmonic(1).detune / 100)
    End Sub
    Private Sub NumH2Detune_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumH2Detune.ValueChanged
        harmonic(2).detune = NumH2Detune.Value / 10
        noteMidi = NumMidiNoteH1.Value
        Dim freq As Double = freqRoot * 1.0594630943592953 ^ (noteMidi - 69)
        ' The current rank of slot 2 is used here, and the rank buttons can set it to 2, 3 or 4.
        ' RadioButtonHarmRank_Changed does not recompute this frequency; it calls
        ' Create_New_Sample instead.
        harmonic(2).frequency = freq * (harmonic(2).rank + harmonic(2).detune / 100)
    End Sub
    Private Sub NumH3Detune_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumH3Detune.ValueChanged
        harmonic(3).detune = NumH3Detune.Value / 10
        noteMidi = NumMidiNoteH1.Value
        Dim freq As Double = freqRoot * 1.0594630943592953 ^ (noteMidi - 69)
        harmonic(3).frequency = freq * (harmonic(3).rank + harmonic(3).detune / 100)
    End Sub

    Private Sub RadioButtonHarmRank_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles RBHarm2345.CheckedChanged, RBHarm2356.CheckedChanged, RBHarm2357.CheckedChanged, RBHarm2467.CheckedChanged, RBHarm2478.CheckedChanged, RBHarm3457.CheckedChanged, RBHarm3467.CheckedChanged, RBHarm3567.CheckedChanged, RBHarm3579.CheckedChanged, RBHarm3578.CheckedChanged, RBHarm4578.CheckedChanged
        ' sender.Name is late-bound, and the comparisons below are string comparisons against an
        ' Object. No Checked test is made, so the body runs for the button that is being cleared
        ' as well as for the one being set.
        Dim senderName As Object = sender.Name

        ' The digits in each button name are the four ranks given to slots 2 to 5 in order. For
        ' example, RBHarm3579 gives slot 2 rank 3, slot 3 rank 5, slot 4 rank 7 and slot 5 rank 9.
        ' Harmonic 1 keeps its rank. Each label shows the rank now held by its slot, so
        ' LabelH2Rank can read "H3 Harmonic 3". Every name in the Handles list has its own branch.
        If senderName = "RBHarm2345" Then
            harmonic(2).rank = 2 : harmonic(3).rank = 3 : harmonic(4).rank = 4 : harmonic(5).rank = 5
            LabelH2Rank.Text = "H2 Harmonic 2" : LabelH3Rank.Text = "H3 Harmonic 3"
            LabelH4Rank.Text = "H4 Harmonic 4" : LabelH5Rank.Text = "H5 Harmonic 5"

        ElseIf senderName = "RBHarm2467" Then
            harmonic(2).rank = 2 : harmonic(3).rank = 4 : harmonic(4).rank = 6 : harmonic(5).rank = 7
            LabelH2Rank.Text = "H2 Harmonic 2" : LabelH3Rank.Text = "H4 Harmonic 4"
            LabelH4Rank.Text = "H6 Harmonic 6" : LabelH5Rank.Text = "H7 Harmonic 7"

        ElseIf senderName = "RBHarm2356" Then
            harmonic(2).rank = 2 : harmonic(3).rank = 3 : harmonic(4).rank = 5 : harmonic(5).rank = 6
            LabelH2Rank.Text = "H2 Harmonic 2" : LabelH3Rank.Text = "H3 Harmonic 3"
            LabelH4Rank.Text = "H5 Harmonic 5" : LabelH5Rank.Text = "H6 Harmonic 6"

        ElseIf senderName = "RBHarm2357" Then
            harmonic(2).rank = 2 : harmonic(3).rank = 3 : harmonic(4).rank = 5 : harmonic(5).rank = 7
            LabelH2Rank.Text = "H2 Harmonic 2" : LabelH3Rank.Text = "H3 Harmonic 3"
            LabelH4Rank.Text = "H5 Harmonic 5" : LabelH5Rank.Text = "H7 Harmonic 7"

        ElseIf senderName = "RBHarm3457" Then
            harmonic(2).rank = 3 : harmonic(3).rank = 4 : harmonic(4).rank = 5 : harmonic(5).rank = 7
            LabelH2Rank.Text = "H3 Harmonic 3" : LabelH3Rank.Text = "H4 Harmonic 4"
            LabelH4Rank.Text = "H5 Harmonic 5" : LabelH5Rank.Text = "H7 Harmonic 7"

        ElseIf senderName = "RBHarm3467" Then
            harmonic(2).rank = 3 : harmonic(3).rank = 4 : harmonic(4).rank = 6 : harmonic(5).rank = 7
            LabelH2Rank.Text = "H3 Harmonic 3" : LabelH3Rank.Text = "H4 Harmonic 4"
            LabelH4Rank.Text = "H6 Harmonic 6" : LabelH5Rank.Text = "H7 Harmonic 7"

        ElseIf senderName = "RBHarm3567" Then
            harmonic(2).rank = 3 : harmonic(3).rank = 5 : harmonic(4).rank = 6 : harmonic(5).rank = 7
            LabelH2Rank.Text = "H3 Harmonic 3" : LabelH3Rank.Text = "H5 Harmonic 5"
            LabelH4Rank.Text = "H6 Harmonic 6" : LabelH5Rank.Text = "H7 Harmonic 7"

        ElseIf senderName = "RBHarm3579" Then
            harmonic(2).rank = 3 : harmonic(3).rank = 5 : harmonic(4).rank = 7 : harmonic(5).rank = 9
            LabelH2Rank.Text = "H3 Harmonic 3" : LabelH3Rank.Text = "H5 Harmonic 5"
            LabelH4Rank.Text = "H7 Harmonic 7" : LabelH5Rank.Text = "H9 Harmonic 9"

        ElseIf senderName = "RBHarm4578" Then
            harmonic(2).rank = 4 : harmonic(3).rank = 5 : harmonic(4).rank = 7 : harmonic(5).rank = 8
            LabelH2Rank.Text = "H4 Harmonic 4" : LabelH3Rank.Text = "H5 Harmonic 5"
            LabelH4Rank.Text = "H7 Harmonic 7" : LabelH5Rank.Text = "H8 Harmonic 8"

        ElseIf senderName = "RBHarm2478" Then
            harmonic(2).rank = 2 : harmonic(3).rank = 4 : harmonic(4).rank = 7 : harmonic(5).rank = 8
            LabelH2Rank.Text = "H2 Harmonic 2" : LabelH3Rank.Text = "H4 Harmonic 4"
            LabelH4Rank.Text = "H7 Harmonic 7" : LabelH5Rank.Text = "H8 Harmonic 8"

        ElseIf senderName = "RBHarm3578" Then
            harmonic(2).rank = 3 : harmonic(3).rank = 5 : harmonic(4).rank = 7 : harmonic(5).rank = 8
            LabelH2Rank.Text = "H3 Harmonic 3" : LabelH3Rank.Text = "H5 Harmonic 5"
            LabelH4Rank.Text = "H7 Harmonic 7" : LabelH5Rank.Text = "H8 Harmonic 8"
        End If

        ' The sample is rebuilt with the new ranks before create_sample_44Khz_16b_mono is called
        ' for sampleName. This order is kept every time the handler runs.
        Create_New_Sample()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

    Private Sub NumModLevel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumModH1Level.ValueChanged, NumModH2Level.ValueChanged, NumModH3Level.ValueChanged
        ' One handler serves three controls and tells them apart by name. Unlike level, modLevel
        ' is stored without the stopVolume scaling. Harmonics 4 and 5 have no modulation control
        ' here.
        Dim senderName As Object = sender.Name

        If senderName = "NumModH1Level" Then
            harmonic(1).modLevel = NumModH1Level.Value
        ElseIf senderName = "NumModH2Level" Then
            harmonic(2).modLevel = NumModH2Level.Value
        ElseIf senderName = "NumModH3Level" Then
            harmonic(3).modLevel = NumModH3Level.Value
        End If
    End Sub

    Private Sub NumEnv1Duration_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumEnv1Duration36.ValueChanged, NumEnv1Duration96.ValueChanged

        ' Both durations are read from their controls, whichever control raised the event, so the
        ' pair always matches the form. When a random button sets Duration36 and then Duration96,
        ' this handler runs for each change, and only the second call to compute_Attack_Length
        ' sees both new values.
        attack(1).duration36 = NumEnv1Duration36.Value
        attack(1).duration96 = NumEnv1Duration96.Value
        compute_Attack_Length(1)
    End Sub
    Private Sub NumEnv2Duration_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumEnv2Duration36.ValueChanged, NumEnv2Duration96.ValueChanged

        attack(2).duration36 = NumEnv2Duration36.Value
        attack(2).duration96 = NumEnv2Duration96.Value
        compute_Attack_Length(2)
    End Sub
    Private Sub NumEnv3Duration_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumEnv3Duration36.ValueChanged, NumEnv3Duration96.ValueChanged

        attack(3).duration36 = NumEnv3Duration36.Value
        attack(3).duration96 = NumEnv3Duration96.Value
        compute_Attack_Length(3)
    End Sub
    Private Sub NumEnv4Duration_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumEnv4Duration36.ValueChanged, NumEnv4Duration96.ValueChanged

        attack(4).duration36 = NumEnv4Duration36.Value
        attack(4).duration96 = NumEnv4Duration96.Value
        compute_Attack_Length(4)
    End Sub
    Private Sub NumEnv5Duration_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumEnv5Duration36.ValueChanged, NumEnv5Duration96.ValueChanged

        attack(5).duration36 = NumEnv5Duration36.Value
        attack(5).duration96 = NumEnv5Duration96.Value
        compute_Attack_Length(5)
    End Sub

    Private Sub ButtonEnv1Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonEnv1Random.Click

        Dim n As Integer = 1
        ' Int(Rnd() * span) + base gives whole numbers from base to base + span - 1. Here level1
        ' is 10 to 59, level2 is 20 to 109, level3 is 30 to 89, level4 is 40 to 79 and level5 is
        ' 30 to 79. A NumericUpDown throws when Value falls outside Minimum to Maximum, so these
        ' controls must allow these ranges; NumEnv1Level2 needs at least 109.
        attack(n).level1 = Int(Rnd() * 50) + 10 : attack(n).level2 = Int(Rnd() * 90) + 20
        attack(n).level3 = Int(Rnd() * 60) + 30 : attack(n).level4 = Int(Rnd() * 40) + 40
        attack(n).level5 = Int(Rnd() * 50) + 30
        NumEnv1Level1.Value = attack(n).level1 : NumEnv1Level2.Value = attack(n).level2
        NumEnv1Level3.Value = attack(n).level3 : NumEnv1Level4.Value = attack(n).level4
        NumEnv1Level5.Value = attack(n).level5

        ' The ratio is in [1, 4) and Duration36 is 50 to 189. Duration96 is therefore never larger
        ' than Duration36: 120 with a ratio of 2.5 gives 48, and the smallest possible result is
        ' just over 12.5.
        Dim ratio36_96 As Single = Rnd() * 3.0F + 1.0F
        NumEnv1Duration36.Value = Int(Rnd() * 140) + 50
        NumEnv1Duration96.Value = NumEnv1Duration36.Value / ratio36_96
    End Sub
    Private Sub ButtonEnv2Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonEnv2Random.Click

        Dim n As Integer = 2
        ' The same scheme as envelope 1, except that level2 is 20 to 99 here.
        attack(n).level1 = Int(Rnd() * 50) + 10 : attack(n).level2 = Int(Rnd() * 80) + 20
        attack(n).level3 = Int(Rnd() * 60) + 30 : attack(n).level4 = Int(Rnd() * 40) + 40
        attack(n).level5 = Int(Rnd() * 50) + 30
        NumEnv2Level1.Value = attack(n).level1 : NumEnv2Level2.Value = attack(n).level2
        NumEnv2Level3.Value = attack(n).level3 : NumEnv2Level4.Value = attack(n).level4
        NumEnv2Level5.Value = attack(n).level5

        Dim ratio36_96 As Single = Rnd() * 3.0F + 1.0F
        NumEnv2Duration36.Value = Int(Rnd() * 140) + 50
        NumEnv2Duration96.Value = NumEnv2Duration36.Value / ratio36_96
    End Sub
    Private Sub ButtonEnv3Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonEnv3Random.Click

        Dim n As Integer = 3
        ' Envelope 3 uses a level1 of 20 to 59, level2 of 20 to 99, level3 of 30 to 99, level4 of
        ' 40 to 79 and level5 of 40 to 89. The durations follow the same ratio rule as envelope 1.
        attack(n).level1 = Int(Rnd() * 40) + 20 : attack(n).level2 = Int(Rnd() * 80) + 20
        attack(n).level3 = Int(Rnd() * 70) + 30 : attack(n).level4 = Int(Rnd() * 40) + 40
        attack(n).level5 = Int(Rnd() * 50) + 40
        NumEnv3Level1.Value = attack(n).level1 : NumEnv3Level2.Value = attack(n).level2
        NumEnv3Level3.Value = attack(n).level3 : NumEnv3Level4.Value = attack(n).level4
        NumEnv3Level5.Value = attack(n).level5

        Dim ratio36_96 As Single = Rnd() * 3.0F + 1.0F
        NumEnv3Duration36.Value = Int(Rnd() * 140) + 50
        NumEnv3Duration96.Value = NumEnv3Duration36.Value / ratio36_96
    End Sub
    Private Sub ButtonEnv4Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonEnv4Random.Click

        Dim n As Integer = 4
        ' Envelope 4 uses narrower ranges: level1 20 to 59, level2 20 to 59, level3 30 to 69,
        ' level4 40 to 79 and level5 40 to 89.
        attack(n).level1 = Int(Rnd() * 40) + 20 : attack(n).level2 = Int(Rnd() * 40) + 20
        attack(n).level3 = Int(Rnd() * 40) + 30 : attack(n).level4 = Int(Rnd() * 40) + 40
        attack(n).level5 = Int(Rnd() * 50) + 40
        NumEnv4Level1.Value = attack(n).level1 : NumEnv4Level2.Value = attack(n).level2
        NumEnv4Level3.Value = attack(n).level3 : NumEnv4Level4.Value = attack(n).level4
        NumEnv4Level5.Value = attack(n).level5

        Dim ratio36_96 As Single = Rnd() * 3.0F + 1.0F
        NumEnv4Duration36.Value = Int(Rnd() * 140) + 50
        NumEnv4Duration96.Value = NumEnv4Duration36.Value / ratio36_96
    End Sub
    Private Sub ButtonEnv5Random_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonEnv5Random.Click

        Dim n As Integer = 5
        ' Envelope 5 uses the same level ranges as envelope 4.
        attack(n).level1 = Int(Rnd() * 40) + 20 : attack(n).level2 = Int(Rnd() * 40) + 20
        attack(n).level3 = Int(Rnd() * 40) + 30 : attack(n).level4 = Int(Rnd() * 40) + 40
        attack(n).level5 = Int(Rnd() * 50) + 40
        NumEnv5Level1.Value = attack(n).level1 : NumEnv5Level2.Value = attack(n).level2
        NumEnv5Level3.Value = attack(n).level3 : NumEnv5Level4.Value = attack(n).level4
        NumEnv5Level5.Value = attack(n).level5

        Dim ratio36_96 As Single = Rnd() * 3.0F + 1.0F
        NumEnv5Duration36.Value = Int(Rnd() * 140) + 50
        NumEnv5Duration96.Value = NumEnv5Duration36.Value / ratio36_96
    End Sub

    Private Sub ButtonDump4410_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonDump4410.Click
        RTBox.Text = ""
        ' The loop bounds are inclusive, so each press lists 17 entries, from dumpStart to
        ' dumpStart + 16.
        dumpEnd = dumpStart + 16
        For i As Object = dumpStart To dumpEnd Step 1
            ' Dividing by 0.0441 is i × 1000 / 44.1, so t is i / 44.1 cut to three decimals. For
            ' example, i = 441 gives 10, which is 10 ms at 44100 samples per second.
            Dim t As Object = Int(i / 0.0441) / 1000
            ' Each line shows the index and the sample value, in decimal and in hex, followed by
            ' t. Appending to RTBox.Text rebuilds the whole text on every line.
            RTBox.Text += i & "  [&H" & Hex(i) & "] --> " & waveData(i) & "  [&H" & Hex(waveData(i)) & "]  t=" & t & vbCrLf
        Next i
        ' The next press starts at the last index shown, so that entry appears again at the top.
        dumpStart = dumpEnd
    End Sub

    Private Sub ButtonShowData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonShowData.Click

        ' The values come from the stored arrays, not from the controls. Level is therefore shown
        ' already scaled by stopVolume, and attack(h).duration is shown as compute_Attack_Length
        ' left it.
        RTBox.Text = sampleName.ToUpper & "   Duration : " & sampleDuration

        Dim h As Integer
        For h = 1 To 5 Step 1
            RTBox.Text += vbCrLf & "rank : " & harmonic(h).rank & "   Level : " & harmonic(h).level
            RTBox.Text += vbCrLf & "Mod level : " & harmonic(h).modLevel & "  Mod Freq : " & harmonic(h).modFrequency
        Next
        For h = 1 To 5 Step 1
            RTBox.Text += vbCrLf & h & "  Attack levels :"
            RTBox.Text += vbCrLf & attack(h).level1 & "   " & attack(h).level2 & "   " & attack(h).level3 & "   " & attack(h).level4 & "   " & attack(h).level5
            RTBox.Text += vbCrLf & "Duration : " & attack(h).duration
        Next
    End Sub

    Private Sub NumH1Release36_96_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles NumH1Release36.ValueChanged, NumH1Release96.ValueChanged
        ' Both release controls go to one routine, and unlike compute_Attack_Length it is given no
        ' index.
        compute_release_Length()
    End Sub

    Private Sub ButtonDrawEnv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButtonDrawEnv.Click
        ' This is the same redraw that ButtonRandomAttack_Click runs after randomising the
        ' envelopes.
        draw_envelopp()
    End Sub

#End Region

End Class
