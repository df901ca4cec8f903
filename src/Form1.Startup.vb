' Sets the form's startup state: default sample-set path parts, eight-foot selection, then default
' harmonic and attack-envelope values copied into the controls. Load fills the path fields, shows
' the form and then calls initialise, which fills the shared harmonic and attack arrays for
' entries 1 to 5 before calling the display routines that read those arrays back into numeric
' controls and text boxes. The display routines only copy values, so they must run after the
' arrays are filled. Gaining focus releases Form2 and Form3.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sampleSetPath = "d:\sampleset-creator"
        TBSampleSetPath.Text = sampleSetPath
        sampleSetFolder = "800500"
        ' Val turns "800500" into 800500, and a NumericUpDown raises ArgumentOutOfRangeException
        ' if the value lies outside its Minimum and Maximum.
        NumSampleSetFolder.Value = Val(sampleSetFolder)
        stopFolder = "Stop001"
        TBStopName.Text = stopFolder
        ' The three assignments above ran their TextChanged and ValueChanged handlers, which end each
        ' part with "\", so the parts are joined as those handlers join them.
        fullSamplePath = sampleSetPath & sampleSetFolder & stopFolder
        RB8Ft.Checked = True
        Me.Show()
        initialise()
    End Sub

    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus
        ' Runs on every focus gain, and both forms are accessed through their default instances,
        ' so a later reference to Form2 or Form3 creates a new instance.
        Form2.Dispose()
        Form3.Close()
        Form3.Hide()
        Form3.Dispose()
    End Sub

    Private Sub initialise()
        Dim index1 As Integer

        ' Seeds the Rnd generator from the system timer; nothing in this file draws from it.
        Randomize()
        For index1 = 1 To 5
            With harmonic(index1)
                .rank = index1
                ' Frequencies rise as multiples of 440: harmonic 3 gets 1320, and the modulation
                ' level falls from 5 for harmonic 1 to 1 for harmonic 5.
                .frequency = 440 * index1
                .modFrequency = 0.3
                .modLevel = 6 - index1
            End With
            ' All five envelopes start with the same five rising levels and the same two
            ' durations.
            With attack(index1)
                .level1 = 15
                .level2 = 30
                .level3 = 45
                .level4 = 60
                .level5 = 80
                .duration36 = 200
                .duration96 = 100
            End With
        Next
        update_freq_display()
        update_enveloppes()
        update_mod_level()
        ' Checking this button raises its CheckedChanged handler if it was not already checked.
        RBHarm2345.Checked = True
    End Sub


    Sub update_freq_display()
        TBFreqH1.Text = harmonic(1).frequency
        TBFreqH2.Text = harmonic(2).frequency
        TBFreqH3.Text = harmonic(3).frequency
        TBFreqH4.Text = harmonic(4).frequency
        TBFreqH5.Text = harmonic(5).frequency
    End Sub

    Sub update_level_display()
        ' Each stored level is divided by 100 for display, so a level of 250 shows as 2.5;
        ' initialise sets no level and does not call this routine.
        NumAmplitude1.Value = harmonic(1).level / 100
        NumAmplitude2.Value = harmonic(2).level / 100
        NumAmplitude3.Value = harmonic(3).level / 100
        NumAmplitude4.Value = harmonic(4).level / 100
        NumAmplitude5.Value = harmonic(5).level / 100
    End Sub

    Sub update_enveloppes()
        NumEnv1Level1.Value = attack(1).level1
        NumEnv1Level2.Value = attack(1).level2
        NumEnv1Level3.Value = attack(1).level3
        NumEnv1Level4.Value = attack(1).level4
        NumEnv1Level5.Value = attack(1).level5
        NumEnv1Duration36.Value = attack(1).duration36
        NumEnv1Duration96.Value = attack(1).duration96
        ' initialise sets no duration field, so this shows whatever attack(1).duration already
        ' holds, converted to text.
        TBEnv1Duration.Text = attack(1).duration

        NumEnv2Level1.Value = attack(2).level1
        NumEnv2Level2.Value = attack(2).level2
        NumEnv2Level3.Value = attack(2).level3
        NumEnv2Level4.Value = attack(2).level4
        NumEnv2Level5.Value = attack(2).level5
        NumEnv2Duration36.Value = attack(2).duration36
        NumEnv2Duration96.Value = attack(2).duration96
        TBEnv2Duration.Text = attack(2).duration

        NumEnv3Level1.Value = attack(3).level1
        ' Only the third envelope's controls are repainted at once after being set.
        NumEnv3Level1.Refresh()
        NumEnv3Level2.Value = attack(3).level2
        NumEnv3Level2.Refresh()
        NumEnv3Level3.Value = attack(3).level3
        NumEnv3Level3.Refresh()
        NumEnv3Level4.Value = attack(3).level4
        NumEnv3Level4.Refresh()
        NumEnv3Level5.Value = attack(3).level5
        NumEnv3Level5.Refresh()
        NumEnv3Duration36.Value = attack(3).duration36
        NumEnv3Duration96.Value = attack(3).duration96
        NumEnv3Duration96.Refresh()
        TBEnv3Duration.Text = attack(3).duration

        NumEnv4Level1.Value = attack(4).level1
        NumEnv4Level2.Value = attack(4).level2
        NumEnv4Level3.Value = attack(4).level3
        NumEnv4Level4.Value = attack(4).level4
        NumEnv4Level5.Value = attack(4).level5
        NumEnv4Duration36.Value = attack(4).duration36
        NumEnv4Duration96.Value = attack(4).duration96
        TBEnv4Duration.Text = attack(4).duration

        NumEnv5Level1.Value = attack(5).level1
        NumEnv5Level2.Value = attack(5).level2
        NumEnv5Level3.Value = attack(5).level3
        NumEnv5Level4.Value = attack(5).level4
        NumEnv5Level5.Value = attack(5).level5
        NumEnv5Duration36.Value = attack(5).duration36
        NumEnv5Duration96.Value = attack(5).duration96
        TBenv5Duration.Text = attack(5).duration
    End Sub

    Sub update_mod_level()
        ' Only harmonics 1 to 3 have modulation controls, so the levels 2 and 1 set for harmonics
        ' 4 and 5 are not displayed.
        NumModH1Level.Value = harmonic(1).modLevel
        NumModH2Level.Value = harmonic(2).modLevel
        NumModH3Level.Value = harmonic(3).modLevel
    End Sub
End Class
