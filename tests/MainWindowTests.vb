''' <summary>
''' Drives Form1 through its controls and checks the shared state and the files it leaves behind.
''' Each test runs inside WithForm1, sets control values or clicks buttons with PerformClick, and
''' then compares text boxes and numeric controls with the harmonic, attack and release arrays and
''' the file fields of SharedState. That state lives in a module, so it outlives each form, and a
''' test that changes something later tests read must set it back. Tests that write a sample first
''' point TBSampleSetPath at the path NewSampleSetPath returns, so their files land there rather
''' than under the startup path.
''' </summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Searches the whole control tree, nested containers included, and takes the first match; a
    ''' misspelt name leaves an empty array, so index 0 throws, and a control of another type fails
    ''' the cast.
    ''' </summary>
    Private Shared Function Num(ByVal form As Form1, ByVal name As String) As NumericUpDown
        Return CType(form.Controls.Find(name, True)(0), NumericUpDown)
    End Function

    <Fact>
    Public Sub MidiNoteSetsFrequenciesFileNameAndDurations()
        WithForm1(
            Sub(form)
                ' The assertions that follow expect the frequencies, the file name and both
                ' durations to be updated by the time this assignment returns.
                form.NumMidiNoteH1.Value = 60
                ' 440 × 2^(-9/12) = 261.63, not rounded to whole Hz.
                Dim c4 As Double = 440 * 1.0594630943592953 ^ -9
                ' Rounds to two decimal places only to check the constant; the form's values below
                ' are compared unrounded.
                Assert.Equal(261.63, c4, 2)
                ' Harmonic n of the startup set is n times the fundamental, so the five expected
                ' frequencies are 1 to 5 times c4.
                Dim frequencies() As Double = {c4, 2 * c4, 3 * c4, 4 * c4, 5 * c4}
                ' Compared as CStr of each Double, so the text boxes must hold the full unrounded
                ' value, such as 261.6255…, and not 261.63.
                Assert.Equal(frequencies.Select(Function(f) CStr(f)),
                             {form.TBFreqH1.Text, form.TBFreqH2.Text, form.TBFreqH3.Text, form.TBFreqH4.Text, form.TBFreqH5.Text})
                ' Skip(1) drops the unused entry 0, so entries 1 to 5 line up with the five
                ' expected values.
                Assert.Equal(frequencies, harmonic.Skip(1).Select(Function(h) h.frequency))
                ' The name is the note number padded to three digits, a hyphen, the note letter
                ' and .wav, as 069-A.wav at startup.
                Assert.Equal("060-C.wav", form.LabelFileName.Text)
                Assert.Equal("060-C.wav", sampleName)
                ' 36 semitones below note 96: attack 100 + 36 × 100 / 60, release 60 + 36 × 2.
                Assert.Equal("160", form.TBEnv1Duration.Text)
                Assert.Equal("160", form.TBenv5Duration.Text)
                Assert.Equal("132", form.TBH1Release.Text)
                ' Checks release entry 3 as well as the value behind TBH1Release, so the note
                ' change must reach release entries past the first.
                Assert.Equal(132.0, release(3).duration)
            End Sub)
    End Sub

    <Fact>
    Public Sub FootageSetsTheBaseFrequencyOfNote69()
        WithForm1(
            Sub(form)
                ' Each value is 440 × 8 divided by the footage: RB16Ft gives 220 and RB4Ft gives
                ' 880.
                Dim bases = New Dictionary(Of RadioButton, Integer) From {
                    {form.RB32Ft, 110}, {form.RB16Ft, 220}, {form.RB1023Ft, 330}, {form.RB8Ft, 440},
                    {form.RB513Ft, 660}, {form.RB4Ft, 880}, {form.RB315Ft, 1100}, {form.RB223Ft, 1320},
                    {form.RB2Ft, 1760}, {form.RB135Ft, 2200}, {form.RB113Ft, 2640}, {form.RB117Ft, 3080},
                    {form.RB1Ft, 3520}}
                For Each footage In bases
                    footage.Key.Checked = True
                    ' Every footage must set freqRoot, which is the base frequency of note 69.
                    Assert.Equal(footage.Value, freqRoot)
                    Assert.Equal(footage.Value.ToString, form.TBFreqH1.Text)
                    ' Harmonic 5 of the startup set is five times the base, so 16 ft must read
                    ' 1100.
                    Assert.Equal((footage.Value * 5).ToString, form.TBFreqH5.Text)
                    ' Compared as a number, so harmonic 3 must be exactly three times the base,
                    ' with no detune left over.
                    Assert.Equal(footage.Value * 3, harmonic(3).frequency)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub HarmonicSetSetsRanksLabelsAndWritesTheSample()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.RBHarm3579.Checked = True
                ' Harmonic 1 keeps rank 1 in every set; only harmonics 2 to 5 take the set's
                ' ranks.
                Assert.Equal({1, 3, 5, 7, 9}, harmonic.Skip(1).Select(Function(h) h.rank))
                Assert.Equal({"H3 Harmonic 3", "H5 Harmonic 5", "H7 Harmonic 7", "H9 Harmonic 9"},
                             {form.LabelH2Rank.Text, form.LabelH3Rank.Text, form.LabelH4Rank.Text, form.LabelH5Rank.Text})
                Assert.Equal({"440", "1320", "2200", "3080", "3960"},
                             {form.TBFreqH1.Text, form.TBFreqH2.Text, form.TBFreqH3.Text, form.TBFreqH4.Text, form.TBFreqH5.Text})
                Assert.Equal(3960.0, harmonic(5).frequency)
                ' The set path, the 800500 folder and the Stop001 stop from startup are joined
                ' with backslashes, then the note-69 name is added.
                Assert.Equal(form.TBSampleSetPath.Text & "\800500\Stop001\069-A.wav", fullFileName)
                Assert.True(File.Exists(fullFileName))
            End Sub)
    End Sub

    <Fact>
    Public Sub AmplitudeTimesVolumeIsTheLevelOfTheSample()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.NumVolume.Value = 50
                form.NumAmplitude2.Value = 40
                ' Level is amplitude × volume. At volume 50, amplitude 40 gives 2000 for H2, and
                ' the untouched levels 5000, 1250, 600 and 350 mean amplitudes 100, 25, 12 and 7.
                Assert.Equal({5000, 2000, 1250, 600, 350}, harmonic.Skip(1).Select(Function(h) h.level))
                form.NumAmplitude2.Value = 0 : form.NumAmplitude3.Value = 0
                form.NumAmplitude4.Value = 0 : form.NumAmplitude5.Value = 0
                form.ButtonCreateOneSample.PerformClick()
                ' Only H1 sounds: its sustain peaks at its level, 100 × 50.
                Dim peak As Integer = waveData.Skip(20000).Take(1000).Max(Function(v) Math.Abs(CInt(v)))
                ' Samples 20000 to 20999 lie past the attack, in the sustain. The range allows up
                ' to 10 below the level because a sampled cosine can fall just short of its crest.
                Assert.InRange(peak, 4990, 5000)
                ' Harmonics at their highest amplitudes and full volume pass the 16-bit range and are
                ' clipped to it.
                form.NumVolume.Value = 100
                For Each amplitude In {form.NumAmplitude2, form.NumAmplitude3, form.NumAmplitude4, form.NumAmplitude5}
                    amplitude.Value = amplitude.Maximum
                Next
                form.ButtonCreateOneSample.PerformClick()
                ' Once the sum is clipped, the highest value in the window is exactly the Short
                ' limit 32767.
                Assert.Equal(32767, waveData.Skip(20000).Take(1000).Max(Function(v) CInt(v)))
                ' With every amplitude at zero the sample is silent and still gets its loop points.
                For Each amplitude In {form.NumAmplitude1, form.NumAmplitude2, form.NumAmplitude3, form.NumAmplitude4, form.NumAmplitude5}
                    amplitude.Value = 0
                Next
                form.ButtonCreateOneSample.PerformClick()
                ' The expected loop points do not depend on the wave: for the default 2 s sample
                ' they are 8860 and 88200 − 8860 − 4410 = 74930.
                Assert.Equal({8860, 2 * 44100 - 8860 - 4410}, {zero_startPoint, zero_endPoint})
                ' The file holds a 44-byte header, 176400 data bytes (2 s × 44100 × 2), a 68-byte
                ' smpl chunk and a 36-byte cue chunk.
                Assert.Equal(44 + 176400 + 68 + 36, New FileInfo(fullFileName).Length)
            End Sub)
    End Sub

    <Fact>
    Public Sub DetuneShiftsTheFrequencyAndModulationLevelReachesTheSample()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.NumH2Detune.Value = -10
                ' The detune control shows -10 as -1.0 in detune, and H2 drops from 880 to 880 ×
                ' 0.995 = 875.6 Hz.
                Assert.Equal(-1.0, harmonic(2).detune)
                Assert.Equal(880 * 0.995, harmonic(2).frequency, 9)
                form.NumModH2Level.Value = 1
                Assert.Equal(1, harmonic(2).modLevel)

                form.NumH1Detune.Value = 5
                ' H1 at 5 reads 442.2 Hz, which is 0.5 % above 440.
                Assert.Equal(442.2, harmonic(1).frequency, 9)
                form.NumModH1Level.Value = 0
                ' With its modulation off and the other amplitudes at zero, H1 alone makes up the
                ' sum, so the wave is its own cosine.
                form.NumAmplitude2.Value = 0 : form.NumAmplitude3.Value = 0
                form.NumAmplitude4.Value = 0 : form.NumAmplitude5.Value = 0
                form.ButtonCreateOneSample.PerformClick()
                ' With no modulation, H1's sustain is a plain cosine at the detuned frequency.
                Dim theta As Double = (6.283185307179586 * harmonic(1).frequency) / 44100
                For k As Integer = 20000 To 20100
                    ' Exact equality from sample 20000 on means the cosine starts at phase 0 at
                    ' sample 0 and the envelope is flat at these positions.
                    Assert.Equal(CShort(8000 * Math.Cos(k * theta)), waveData(k))
                Next
                ' The shared state outlives this window: leave no detune to the next test.
                form.NumH1Detune.Value = 0 : form.NumH2Detune.Value = 0
            End Sub)
    End Sub

    <Fact>
    Public Sub DurationBoxesShowTheValueForTheCurrentNote()
        WithForm1(
            Sub(form)
                ' Envelope 3 goes from 120 at note 36 to 60 at note 96; at note 69 that gives 60 +
                ' 27 × 60 / 60 = 87.
                form.NumEnv3Duration36.Value = 120
                form.NumEnv3Duration96.Value = 60
                ' 27 semitones below note 96 at 1 ms a semitone.
                Assert.Equal("87", form.TBEnv3Duration.Text)
                Assert.Equal(87.0, attack(3).duration)
                ' Envelope 2 keeps its startup 200 and 100: 100 + 27 × 100 / 60 = 145.
                Assert.Equal("145", form.TBEnv2Duration.Text)
                form.NumH1Release36.Value = 100
                form.NumH1Release96.Value = 40
                ' The release follows the same rule: 40 + 27 × (100 − 40) / 60 = 67.
                Assert.Equal("67", form.TBH1Release.Text)
                ' The H1 release controls set release entry 5 as well as the H1 box.
                Assert.Equal(67.0, release(5).duration)
            End Sub)
    End Sub

    <Fact>
    Public Sub RandomButtonsSetValuesWithinTheirRanges()
        ' Lowest value and span of level1 to level5 for envelopes E1 to E5.
        Dim lows(,) As Integer = {{10, 20, 30, 40, 30}, {10, 20, 30, 40, 30}, {20, 20, 30, 40, 40}, {20, 20, 30, 40, 40}, {20, 20, 30, 40, 40}}
        ' Each span counts the values allowed, so the highest is low + span − 1; for level2 of E1
        ' that is 20 + 90 − 1 = 109.
        Dim spans(,) As Integer = {{50, 90, 60, 40, 50}, {50, 80, 60, 40, 50}, {40, 80, 70, 40, 50}, {40, 40, 40, 40, 50}, {40, 40, 40, 40, 50}}
        WithForm1(
            Sub(form)
                ' ButtonRandomHarmEnv is clicked last, so the ranges below must still hold after
                ' it.
                For Each button In {form.ButtonEnv1Random, form.ButtonEnv2Random, form.ButtonEnv3Random, form.ButtonEnv4Random, form.ButtonEnv5Random, form.ButtonRandomHarmEnv}
                    button.PerformClick()
                Next
                For n As Integer = 1 To 5
                    Dim levels() As Integer = {attack(n).level1, attack(n).level2, attack(n).level3, attack(n).level4, attack(n).level5}
                    For j As Integer = 1 To 5
                        Assert.InRange(levels(j - 1), lows(n - 1, j - 1), lows(n - 1, j - 1) + spans(n - 1, j - 1) - 1)
                        ' Each control must show the same random value the attack array holds.
                        Assert.Equal(CDec(levels(j - 1)), Num(form, "NumEnv" & n & "Level" & j).Value)
                    Next
                    Dim duration36 As Decimal = Num(form, "NumEnv" & n & "Duration36").Value
                    ' The note-36 duration must lie between 50 and 189, and the note-96 duration
                    ' between a quarter of it and all of it.
                    Assert.InRange(duration36, 50D, 189D)
                    Assert.InRange(Num(form, "NumEnv" & n & "Duration96").Value, duration36 / 4, duration36)
                    Assert.Equal(attack(n).duration.ToString, form.Controls.Find("TBEnv" & n & "Duration", True)(0).Text)
                Next

                form.ButtonRandomHarmonics.PerformClick()
                Dim amplitudes() As NumericUpDown = {form.NumAmplitude2, form.NumAmplitude3, form.NumAmplitude4, form.NumAmplitude5}
                Dim shares() As Double = {0.8, 0.6, 0.4, 0.2}
                For i As Integer = 0 To 3
                    ' From H2 to H5, each amplitude may be at most 0.8, 0.6, 0.4 and 0.2 of its
                    ' control's maximum.
                    Assert.InRange(amplitudes(i).Value, 0D, CDec(shares(i) * amplitudes(i).Maximum))
                    ' The level is amplitude × 80, with the volume still at its startup value.
                    Assert.Equal(amplitudes(i).Value * 80, harmonic(i + 2).level)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub EveryPresetWritesItsSampleIntoItsOwnStopFolder()
        WithForm1(
            Sub(form)
                Dim setPath As String = NewSampleSetPath()
                form.TBSampleSetPath.Text = setPath
                ' Each tuple holds the button, the stop name expected in TBStopName, the footage
                ' radio button, the volume and the harmonic set.
                Dim presets = {
                    Tuple.Create(form.Bt_Basson, "Basson 16", form.RB16Ft, 100, form.RBHarm3578),
                    Tuple.Create(form.Bt_Bourdon8, "Bourdon 8", form.RB8Ft, 50, form.RBHarm2345),
                    Tuple.Create(form.Bt_Tibia_Clausa, "Tibia Clausa 8", form.RB8Ft, 80, form.RBHarm2357),
                    Tuple.Create(form.Bt_Flute, "Flute 8", form.RB8Ft, 80, form.RBHarm2345),
                    Tuple.Create(form.Bt_Claribel_flute, "Claribel Flute 8", form.RB8Ft, 80, form.RBHarm2356),
                    Tuple.Create(form.Bt_Hohl_Flute, "Hohl Flute 8", form.RB8Ft, 80, form.RBHarm2345),
                    Tuple.Create(form.Bt_harmonic_flute, "Harmonic Flute 8", form.RB8Ft, 80, form.RBHarm2345),
                    Tuple.Create(form.Bt_Diapason, "Diapason 8", form.RB8Ft, 90, form.RBHarm2345),
                    Tuple.Create(form.Bt_keraulophone, "Keraulophone 8", form.RB8Ft, 80, form.RBHarm2345),
                    Tuple.Create(form.Bt_Hautbois, "Hautbois 8", form.RB8Ft, 80, form.RBHarm2356),
                    Tuple.Create(form.Bt_trompette, "Trompette 8", form.RB8Ft, 100, form.RBHarm2478),
                    Tuple.Create(form.Bt_Clairon, "Clairon 4", form.RB4Ft, 80, form.RBHarm2345),
                    Tuple.Create(form.Bt_prestant, "Prestant 4", form.RB4Ft, 70, form.RBHarm2345)}
                ' A preset's note-96 durations follow its fresh note-36 durations, not the old ones.
                For n As Integer = 1 To 5
                    ' Setting every note-96 duration to 10 first makes a preset that kept the old
                    ' value fail the lower bound checked below.
                    Num(form, "NumEnv" & n & "Duration96").Value = 10
                Next
                For Each preset In presets
                    preset.Item1.PerformClick()
                    Assert.Equal(preset.Item2, form.TBStopName.Text)
                    ' The preset name is the failure message, so a failing check names the preset.
                    Assert.True(preset.Item3.Checked AndAlso preset.Item5.Checked, preset.Item2)
                    Assert.Equal(CDec(preset.Item4), form.NumVolume.Value)
                    Assert.InRange(attack(4).level1, 20, 40)
                    Assert.Equal(CDec(attack(4).level1), form.NumEnv4Level1.Value)
                    Assert.InRange(form.NumEnv2Duration36.Value, 80D, 200D)
                    For n As Integer = 1 To 5
                        Dim duration36 As Decimal = Num(form, "NumEnv" & n & "Duration36").Value
                        ' The lower bound is 10 + (d36 − 10) / 4, so with a note-36 duration of 90
                        ' the note-96 duration must be at least 30.
                        Assert.InRange(Num(form, "NumEnv" & n & "Duration96").Value, 10 + (duration36 - 10) / 4, duration36)
                    Next
                    ' The stop name, spaces included, becomes the stop folder.
                    Dim fileName As String = setPath & "\800500\" & preset.Item2 & "\069-A.wav"
                    Assert.Equal(fileName, fullFileName)
                    ' Each preset writes a 2 s sample of the same size as the startup one.
                    Assert.Equal(44 + 176400 + 68 + 36, New FileInfo(fileName).Length)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub DumpListsSeventeenSamplesFromWhereTheLastPageEnded()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.ButtonCreateOneSample.PerformClick()
                form.ButtonDump4410.PerformClick()
                ' TrimEnd removes the trailing line break so the split adds no empty last entry.
                Dim lines() As String = form.RTBox.Text.TrimEnd().Split(ChrW(10))
                Assert.Equal(17, lines.Length)
                ' Each line gives the index, the index in hex (4410 is &H113A), the sample and the
                ' sample in hex; t=100 marks 4410 samples as 100 ms at 44100 Hz.
                Assert.Equal("4410  [&H113A] --> " & waveData(4410) & "  [&H" & Hex(waveData(4410)) & "]  t=100", lines(0).TrimEnd())
                Assert.StartsWith("4426  [&H114A] --> " & waveData(4426) & "  ", lines(16))
                form.ButtonDump4410.PerformClick()
                ' The second page starts at 4426, the last index the first page listed.
                Assert.StartsWith("4426  [&H114A] --> ", form.RTBox.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ShowDataListsHarmonicsAndEnvelopes()
        WithForm1(
            Sub(form)
                form.ButtonShowData.PerformClick()
                Dim text As String = form.RTBox.Text
                ' The report opens with the sample name in capitals and the 2 s startup duration.
                Assert.StartsWith("069-A.WAV   Duration : 2", text)
                Assert.Contains("rank : 5   Level : " & harmonic(5).level, text)
                Assert.Contains("Mod level : 3  Mod Freq : " & harmonic(3).modFrequency, text)
                Assert.Contains("5  Attack levels :", text)
                ' These are the startup attack levels set by initialise; 145 is the note-69
                ' duration between 200 and 100.
                Assert.Contains("15   30   45   60   80", text)
                Assert.Contains("Duration : 145", text)
            End Sub)
    End Sub

    ''' <summary>
    ''' The drawing goes straight to the screen, so the test reads it back from there: the white grid
    ''' line at one sixth of the E1 attack and the red attack curve halfway up to its level1.
    ''' </summary>
    <Fact>
    Public Sub DrawEnveloppDrawsTheCurrentE1Attack()
        WithForm1(
            Sub(form)
                ' TopMost stops other windows from covering the box while its pixels are copied
                ' from the screen.
                form.TopMost = True
                For Each button In {form.ButtonDrawEnv, form.ButtonRandomAttack}
                    ' The box is repainted first, so each pass reads only the drawing made by its
                    ' own button.
                    form.PBox.Refresh()
                    button.PerformClick()
                    ' The grid line sits at one sixth of the E1 attack duration; 145 ms gives x =
                    ' CInt(24.17) = 24. It is computed after the click, because the second button
                    ' randomises the attack.
                    Dim dx As Integer = CInt(attack(1).duration / 6)
                    Using screen As New Drawing.Bitmap(form.PBox.ClientSize.Width, form.PBox.ClientSize.Height)
                        Using g As Drawing.Graphics = Drawing.Graphics.FromImage(screen)
                            g.CopyFromScreen(form.PBox.PointToScreen(Drawing.Point.Empty), Drawing.Point.Empty, screen.Size)
                        End Using
                        Assert.Equal(Drawing.Color.White.ToArgb, screen.GetPixel(dx, 10).ToArgb)
                        ' The baseline is at y = 120 with half a pixel per level, so level1 15
                        ' puts the red curve at y = 120 − 7 = 113 when x = dx \ 2.
                        Assert.Equal(Drawing.Color.Red.ToArgb, screen.GetPixel(dx \ 2, 120 - attack(1).level1 \ 2).ToArgb)
                    End Using
                Next
            End Sub)
    End Sub

End Class
