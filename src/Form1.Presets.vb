' Holds the stop preset buttons and the helpers they share. Each Click handler ticks a footage
' radio button and a harmonic-set radio button, and sets StopName and NumVolume. It then sets five
' harmonic levels, some fixed and most drawn with Rnd inside a preset range. After that every
' handler runs the same chain: preset_attack_duration_type1 randomizes the ten duration controls,
' preset_attack_level_type1 randomizes the attack levels, update_display copies name and levels
' onto the form, and update_enveloppes and create_sample_44Khz_16b_mono(sampleName) follow.
' draw_envelopp stands apart and paints attack(1), harmonic(1) and zero_startPoint onto PBox.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paints straight onto PBox through CreateGraphics, so nothing is kept: the box's next repaint
    ''' wipes the picture and the method must be called again. The x axis is split into six columns
    ''' of width attack(1).duration / 6, and y is measured upward from the baseline at 120.
    ''' </summary>
    Private Sub draw_envelopp()
        Dim DX As Double
        Dim Graphic As Graphics
        Dim myPen, PenSustain As System.Drawing.Pen


        Graphic = PBox.CreateGraphics()
        Graphic.Clear(Color.Khaki)


        ' With a duration of 240, DX is 40 and the seven grid lines fall at x = 0, 40, ..., 240. A
        ' duration above 300 pushes the right-hand points past the end of the black baseline.
        DX = attack(1).duration / 6
        myPen = New Pen(Color.Black, 3)
        Graphic.DrawLine(myPen, New Point(0, 120), New Point(300, 120))
        '=========================  grid  =========================================
        Dim PenGrid As System.Drawing.Pen
        Dim GridAttack1, GridAttack2, GridAttack3, GridAttack4, GridAttack5, GridAttack6, GridAttack7 As Point
        Dim GridDecay1, GridDecay2, GridDecay3, GridDecay4, GridDecay5, GridDecay6, GridDecay7 As Point
        ' Création du stylo
        PenGrid = New Pen(Color.White, 1)
        GridAttack1 = New Point(0, 0)
        ' The grid lines stop at 117, just above the 3-pixel-wide baseline, so they do not paint
        ' over it.
        GridDecay1 = New Point(0, 117)
        GridAttack2 = New Point(CInt(DX), 0)
        GridDecay2 = New Point(CInt(DX), 117)
        GridAttack3 = New Point(CInt(2 * DX), 0)
        GridDecay3 = New Point(CInt(2 * DX), 117)
        GridAttack4 = New Point(CInt(3 * DX), 0)
        GridDecay4 = New Point(CInt(3 * DX), 117)
        GridAttack5 = New Point(CInt(4 * DX), 0)
        GridDecay5 = New Point(CInt(4 * DX), 117)
        GridAttack6 = New Point(CInt(5 * DX), 0)
        GridDecay6 = New Point(CInt(5 * DX), 117)
        GridAttack7 = New Point(CInt(6 * DX), 0)
        GridDecay7 = New Point(CInt(6 * DX), 117)

        Graphic.DrawLine(PenGrid, GridAttack1, GridDecay1)
        Graphic.DrawLine(PenGrid, GridAttack2, GridDecay2)
        Graphic.DrawLine(PenGrid, GridAttack3, GridDecay3)
        Graphic.DrawLine(PenGrid, GridAttack4, GridDecay4)
        Graphic.DrawLine(PenGrid, GridAttack5, GridDecay5)
        Graphic.DrawLine(PenGrid, GridAttack6, GridDecay6)
        Graphic.DrawLine(PenGrid, GridAttack7, GridDecay7)


        '=================================================================

        Dim CurveAttack1, CurveAttack2, CurveAttack3, CurveAttack4, CurveAttack5, CurveAttack6 As Point
        Dim PenCurveAttack1 As System.Drawing.Pen

        ' Création du stylo
        PenCurveAttack1 = New Pen(Color.Red, 2)

        ' The red curve starts on the baseline and climbs through level1 to level5, one per grid
        ' column. Each level is subtracted from 120 because screen y grows downward, so a level of
        ' 85 lands at y = 35.
        CurveAttack1 = New Point(0, 120)
        CurveAttack2 = New Point(CInt(DX), 120 - attack(1).level1)
        Graphic.DrawLine(PenCurveAttack1, CurveAttack1, CurveAttack2)
        CurveAttack3 = New Point(CInt(2 * DX), 120 - attack(1).level2)
        Graphic.DrawLine(PenCurveAttack1, CurveAttack2, CurveAttack3)
        CurveAttack4 = New Point(CInt(3 * DX), 120 - attack(1).level3)
        Graphic.DrawLine(PenCurveAttack1, CurveAttack3, CurveAttack4)
        CurveAttack5 = New Point(CInt(4 * DX), 120 - attack(1).level4)
        Graphic.DrawLine(PenCurveAttack1, CurveAttack4, CurveAttack5)
        CurveAttack6 = New Point(CInt(5 * DX), 120 - attack(1).level5)
        Graphic.DrawLine(PenCurveAttack1, CurveAttack5, CurveAttack6)
        Dim CurveSustain1 As Point
        ' The last segment ends on the sixth grid line at height harmonic(1).level / 80. The
        ' common preset value 10000 gives 125, so y = 120 - 125 = -5, just above the top row.
        CurveSustain1 = New Point(CInt(6 * DX), CInt(120 - harmonic(1).level / 80))
        Graphic.DrawLine(PenCurveAttack1, CurveAttack6, CurveSustain1)

        PenSustain = New Pen(Color.Green, 2)

        ' The green marker is a vertical line at zero_startPoint / 44.1, rounded by CInt, so 4410
        ' draws it at x = 100. It does not depend on DX and need not fall on a grid line.
        Dim x As Double = zero_startPoint / 44.1
        Dim ZEROStart1, ZEROStart2 As Point
        ZEROStart1 = New Point(CInt(x), 0)
        ZEROStart2 = New Point(CInt(x), 120)
        Graphic.DrawLine(PenSustain, ZEROStart1, ZEROStart2)
        ' None of the pens or the Graphics object sit in Using blocks, so each is disposed here by
        ' hand.
        myPen.Dispose() : PenGrid.Dispose() : PenCurveAttack1.Dispose() : PenSustain.Dispose()
        Graphic.Dispose()

    End Sub
    ''' <summary>
    ''' Refresh makes the text box repaint at once instead of waiting for the message loop.
    ''' </summary>
    Private Sub update_display()
        TBStopName.Text = StopName
        TBStopName.Refresh()
        ' Levels are shown divided by 100, so 10000 appears as 100 and 4350 as 43.5. Assigning
        ' NumericUpDown.Value throws if the result lies outside the control's Minimum or Maximum.
        NumAmplitude1.Value = CDec(harmonic(1).level / 100)
        NumAmplitude2.Value = CDec(harmonic(2).level / 100)
        NumAmplitude3.Value = CDec(harmonic(3).level / 100)
        NumAmplitude4.Value = CDec(harmonic(4).level / 100)
        NumAmplitude5.Value = CDec(harmonic(5).level / 100)

    End Sub
    ''' <summary>
    ''' Rnd returns a value in [0, 1) and CByte rounds, so level1 lands in 20 to 40, level2 and
    ''' level3 in 35 to 85, and level4 and level5 in 45 to 95, all inside the Byte range. Entries 1
    ''' to 5 are filled, but draw_envelopp reads only attack(1).
    ''' </summary>
    Private Sub preset_attack_level_type1()
        For I As Integer = 1 To 5
            attack(I).level1 = CByte(20 + Rnd() * 20)
            attack(I).level2 = CByte(35 + Rnd() * 50)
            attack(I).level3 = CByte(35 + Rnd() * 50)
            attack(I).level4 = CByte(45 + Rnd() * 50)
            attack(I).level5 = CByte(45 + Rnd() * 50)
        Next
    End Sub

    ''' <summary>
    ''' fact lies in [1, 4) and is shared by envelopes 1 to 3. It is drawn again for envelopes 4 and
    ''' 5, so each group keeps one common ratio between its Duration36 and Duration96 pairs.
    ''' </summary>
    Private Sub preset_attack_duration_type1()
        Dim fact As Single

        fact = (Rnd() * 3) + 1
        ' The result keeps its fraction, up to just under 200. The control's DecimalPlaces and
        ' Maximum must allow this, or the assignment throws. Each Duration96 divides the fresh
        ' Duration36's span above the minimum of 10 by fact, so it lies between 10 and Duration36.
        NumEnv1Duration36.Value = CDec(80 + Rnd() * 120)
        ' Example: Duration36 = 130 and fact = 2 give 10 + 120 / 2 = 70.
        NumEnv1Duration96.Value = CDec(10 + ((NumEnv1Duration36.Value - 10) / fact))
        NumEnv2Duration36.Value = CDec(80 + Rnd() * 120)
        NumEnv2Duration96.Value = CDec(10 + ((NumEnv2Duration36.Value - 10) / fact))
        ' Envelope 3 spans 60 to 200, and envelopes 4 and 5 below span 50 to 200, wider than the
        ' 80 to 200 of the first two.
        NumEnv3Duration36.Value = CDec(60 + Rnd() * 140)
        NumEnv3Duration96.Value = CDec(10 + ((NumEnv3Duration36.Value - 10) / fact))
        fact = (Rnd() * 3) + 1
        NumEnv4Duration36.Value = CDec(50 + Rnd() * 150)
        NumEnv4Duration96.Value = CDec(10 + ((NumEnv4Duration36.Value - 10) / fact))
        NumEnv5Duration36.Value = CDec(50 + Rnd() * 150)
        NumEnv5Duration96.Value = CDec(10 + ((NumEnv5Duration36.Value - 10) / fact))

    End Sub
    ''' <summary>
    ''' Keeps harmonic(1) at the full 10000, gives the next three small random amounts (0 to 300, 0
    ''' to 200 and 0 to 100) and silences harmonic(5). Order matters: update_display must follow the
    ''' level assignments to show them, and create_sample_44Khz_16b_mono comes last, after every
    ''' value of the preset is in place.
    ''' </summary>
    Private Sub Bt_Bourdon8_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Bourdon8.Click
        RB8Ft.Checked = True
        StopName = "Bourdon 8"
        NumVolume.Value = 50
        RBHarm2345.Checked = True
        harmonic(1).level = 10000
        harmonic(2).level = CInt(Rnd() * 3 * 100) ' octave
        harmonic(3).level = CInt(Rnd() * 2 * 100) '   decade
        harmonic(4).level = CInt(Rnd() * 100) '    double decade
        harmonic(5).level = 0

        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

    ''' <summary>
    ''' harmonic(2) comes out at 4200 to 4600 against the fixed 10000, so NumAmplitude2 shows 42 to
    ''' 46.
    ''' </summary>
    Private Sub Bt_Flute_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Flute.Click
        RB8Ft.Checked = True
        StopName = "Flute 8"
        NumVolume.Value = 80
        RBHarm2345.Checked = True
        harmonic(1).level = 10000
        harmonic(2).level = CInt(4200 + (Rnd() * 400)) ' octave
        harmonic(3).level = CInt(200 + (Rnd() * 100)) '   decade
        harmonic(4).level = CInt(200 + (Rnd() * 2 * 100)) '    double decade
        harmonic(5).level = 0

        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

    ''' <summary>
    ''' Here harmonic(1) is not the strongest: it stays between 3400 and 4000, while harmonic(2)
    ''' reaches 9600 to 10000. harmonic(4) and harmonic(5) are zeroed.
    ''' </summary>
    Private Sub Bt_keraulophone_Click(sender As System.Object, e As System.EventArgs) Handles Bt_keraulophone.Click
        RB8Ft.Checked = True
        StopName = "Keraulophone 8"
        NumVolume.Value = 80
        RBHarm2345.Checked = True
        harmonic(1).level = CInt(3400 + (Rnd() * 600)) ' octave
        harmonic(2).level = CInt(9600 + (Rnd() * 400)) '   decade
        harmonic(3).level = CInt(600 + (Rnd() * 300)) '    double decade
        harmonic(4).level = 0
        harmonic(5).level = 0

        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)

    End Sub
    ''' <summary>
    ''' Selects RBHarm2356 instead of RBHarm2345 and gives all five harmonics nonzero levels. The
    ''' largest are harmonic(2) and harmonic(3), at 6000 to 6500.
    ''' </summary>
    Private Sub Bt_Hautbois_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Hautbois.Click
        RB8Ft.Checked = True
        StopName = "Hautbois 8"
        NumVolume.Value = 80
        RBHarm2356.Checked = True
        harmonic(1).level = CInt(2000 + (Rnd() * 500)) ' octave
        harmonic(2).level = CInt(6000 + (Rnd() * 500)) '   decade
        harmonic(3).level = CInt(6000 + (Rnd() * 500)) '    double decade
        harmonic(4).level = CInt(2600 + (Rnd() * 400)) ' octave
        harmonic(5).level = CInt(3000 + (Rnd() * 400)) '    decade


        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' Uses RBHarm2478 and NumVolume 100. harmonic(5), at 6500 to 7000, is set above harmonic(2) to
    ''' harmonic(4).
    ''' </summary>
    Private Sub Bt_trompette_Click(sender As System.Object, e As System.EventArgs) Handles Bt_trompette.Click
        RB8Ft.Checked = True
        StopName = "Trompette 8"
        NumVolume.Value = 100
        RBHarm2478.Checked = True
        harmonic(1).level = 10000
        harmonic(2).level = CInt(4700 + (Rnd() * 600)) ' octave
        harmonic(3).level = CInt(2900 + (Rnd() * 600)) '   decade
        harmonic(4).level = CInt(2300 + (Rnd() * 500)) '    double decade
        harmonic(5).level = CInt(6500 + (Rnd() * 500)) '    decade
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' Ticks RB4Ft rather than RB8Ft and keeps harmonic(1) fixed at 10000, with all four upper
    ''' harmonics between 2700 and 4700.
    ''' </summary>
    Private Sub Bt_Clairon_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Clairon.Click
        RB4Ft.Checked = True
        StopName = "Clairon 4"
        NumVolume.Value = 80
        RBHarm2345.Checked = True
        harmonic(1).level = 10000
        harmonic(2).level = CInt(2700 + (Rnd() * 600)) ' octave
        harmonic(3).level = CInt(4200 + (Rnd() * 600)) '   decade
        harmonic(4).level = CInt(3800 + (Rnd() * 500)) '    double decade
        harmonic(5).level = CInt(3200 + (Rnd() * 500)) '    triple decade
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

    ''' <summary>
    ''' harmonic(1) is drawn between 8600 and 9200 rather than fixed. Only the first three harmonics
    ''' get a level, and the last two are zeroed.
    ''' </summary>
    Private Sub Bt_prestant_Click(sender As System.Object, e As System.EventArgs) Handles Bt_prestant.Click
        RB4Ft.Checked = True
        StopName = "Prestant 4"
        NumVolume.Value = 70
        RBHarm2345.Checked = True
        harmonic(1).level = CInt(8600 + (Rnd() * 600))
        harmonic(2).level = CInt(6200 + (Rnd() * 700))
        harmonic(3).level = CInt(100 + (Rnd() * 400))
        harmonic(4).level = 0
        harmonic(5).level = 0
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' harmonic(3), at 6400 to 7000, is set above harmonic(2), at 3500 to 4100, and harmonic(1)
    ''' varies only between 9000 and 9200.
    ''' </summary>
    Private Sub Bt_Diapason_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Diapason.Click
        RB8Ft.Checked = True
        StopName = "Diapason 8"
        NumVolume.Value = 90
        RBHarm2345.Checked = True
        harmonic(1).level = CInt(9000 + (Rnd() * 200))
        harmonic(2).level = CInt(3500 + (Rnd() * 600))
        harmonic(3).level = CInt(6400 + (Rnd() * 600))
        harmonic(4).level = CInt(2600 + (Rnd() * 500))
        harmonic(5).level = CInt(3600 + (Rnd() * 500))
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

    ''' <summary>
    ''' Shares RBHarm2356 with the Hautbois preset. All five levels are nonzero, and harmonic(1)
    ''' ranges from 8800 to 9200.
    ''' </summary>
    Private Sub Bt_Claribel_flute_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Claribel_flute.Click
        RB8Ft.Checked = True
        StopName = "Claribel Flute 8"
        NumVolume.Value = 80
        RBHarm2356.Checked = True
        harmonic(1).level = CInt(8800 + (Rnd() * 400))
        harmonic(2).level = CInt(4200 + (Rnd() * 600))
        harmonic(3).level = CInt(5100 + (Rnd() * 600))
        harmonic(4).level = CInt(4200 + (Rnd() * 500))
        harmonic(5).level = CInt(3400 + (Rnd() * 500))

        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' The levels fall off from harmonic(1) to harmonic(5), from about 9000 down to 1500 to 2000.
    ''' </summary>
    Private Sub Bt_Hohl_Flute_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Hohl_Flute.Click
        RB8Ft.Checked = True
        StopName = "Hohl Flute 8"
        NumVolume.Value = 80
        RBHarm2345.Checked = True
        harmonic(1).level = CInt(8800 + (Rnd() * 400))
        harmonic(2).level = CInt(4600 + (Rnd() * 400))
        harmonic(3).level = CInt(4400 + (Rnd() * 200))
        harmonic(4).level = CInt(2800 + (Rnd() * 400))
        harmonic(5).level = CInt(1500 + (Rnd() * 500))
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' harmonic(5) is zeroed, so only four harmonics carry a level.
    ''' </summary>
    Private Sub Bt_harmonic_flute_Click(sender As System.Object, e As System.EventArgs) Handles Bt_harmonic_flute.Click
        RB8Ft.Checked = True
        StopName = "Harmonic Flute 8"
        NumVolume.Value = 80
        RBHarm2345.Checked = True
        harmonic(1).level = CInt(8600 + (Rnd() * 800)) '  8
        harmonic(2).level = CInt(4200 + (Rnd() * 400)) '  4
        harmonic(3).level = CInt(4600 + (Rnd() * 400)) '  2_2/3
        harmonic(4).level = CInt(1700 + (Rnd() * 400)) '  2
        harmonic(5).level = 0
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' Selects RBHarm2357. harmonic(2) stays low (1400 to 1600) while harmonic(3) sits at 5200 to
    ''' 5800.
    ''' </summary>
    Private Sub Bt_Tibia_Clausa_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Tibia_Clausa.Click
        RB8Ft.Checked = True
        StopName = "Tibia Clausa 8"
        NumVolume.Value = 80
        RBHarm2357.Checked = True
        harmonic(1).level = CInt(8800 + (Rnd() * 400))
        harmonic(2).level = CInt(1400 + (Rnd() * 200))
        harmonic(3).level = CInt(5200 + (Rnd() * 600))
        harmonic(4).level = CInt(2400 + (Rnd() * 400))
        harmonic(5).level = CInt(1900 + (Rnd() * 300))
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub
    ''' <summary>
    ''' The one preset that ticks RB16Ft, paired with RBHarm3578. harmonic(4), at 6400 to 7000, is
    ''' the strongest, while harmonic(1) is held to 3200 to 3700.
    ''' </summary>
    Private Sub Bt_Basson_Click(sender As System.Object, e As System.EventArgs) Handles Bt_Basson.Click
        RB16Ft.Checked = True
        StopName = "Basson 16"
        NumVolume.Value = 100
        RBHarm3578.Checked = True
        harmonic(1).level = CInt(3200 + (Rnd() * 500)) ' 16
        harmonic(2).level = CInt(1200 + (Rnd() * 500)) ' 5_1/3
        harmonic(3).level = CInt(800 + (Rnd() * 300)) '  8
        harmonic(4).level = CInt(6400 + (Rnd() * 600)) ' 6_3/4
        harmonic(5).level = CInt(5400 + (Rnd() * 400)) '  4
        preset_attack_duration_type1()
        preset_attack_level_type1()
        update_display()
        update_enveloppes()
        create_sample_44Khz_16b_mono(sampleName)
    End Sub

End Class
