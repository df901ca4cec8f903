''' <summary>
''' Builds a 16-bit, 44.1 kHz mono WAV file from five harmonics, each shaped by its own attack,
''' sustain and release envelope, and appends a smpl chunk with one loop and a cue chunk with one
''' marker. create_sample_44Khz_16b_mono drives the run: it sets the chunk lengths and the release
''' marker, then create_header opens the file and writes the 44-byte header, and create_wave_data
''' builds the envelopes, writes every sample and then calls add_loop and add_marker. The steps
''' share state through module fields and outside globals such as marker_EndPoint, the envelope
''' arrays, waveData and the open file number, so each step relies on the earlier ones having run.
''' The header's RIFF size already counts the two trailing chunks, so their byte counts must stay
''' equal to the lengths set at the start.
''' </summary>
Module Fonctions_Audio

    ''' <summary>
    ''' Samples per second, used for the header, the phase steps and the sample counts; the envelope
    ''' timing in compute_Attack and compute_release uses the literal 44.1 samples per millisecond
    ''' instead of this field.
    ''' </summary>
    Public SampleRate As Integer = 44100
    ''' <summary>
    ''' Bits per sample; BitR / 8 gives 2 bytes, and create_wave_data writes one Short per sample,
    ''' which matches only this value of 16.
    ''' </summary>
    Public BitR As Short = 16
    ''' <summary>
    ''' Written into the header; the sample loop writes one value per frame, so the data matches the
    ''' header only for one channel.
    ''' </summary>
    Dim Channels As Short = 1
    Dim FreqH1, FreqH2, FreqH3, FreqH4, FreqH5 As Object
    Dim amplH1, amplH2, amplH3, amplH4, amplH5 As Short
    ''' <summary>
    ''' File number opened by create_header, written to by create_wave_data, add_loop and
    ''' add_marker, and closed by create_sample_44Khz_16b_mono.
    ''' </summary>
    Dim Fnbr As Integer
    ''' <summary>
    ''' Length in seconds, set by create_header as data bytes over bytes per second and rounded on
    ''' assignment: for 3 s, 264600 / 88200 = 3.
    ''' </summary>
    Dim duree As Integer


#Region "SOUND CREATION"

    Public Sub create_sample_44Khz_16b_mono(ByVal FName As String)

        ' Refresh repaints the caption at once, since the synthesis runs on the calling thread and
        ' blocks painting until it ends.
        Form1.ButtonCreateOneSample.Text = "WAIT"
        Form1.ButtonCreateOneSample.Refresh()

        ' Set default loop and cue Marker length 
        loopMarkerLength = 68
        ' These equal the bytes add_loop and add_marker append (4 + 4 + 60 for smpl, 4 + 4 + 28
        ' for cue), and create_header adds them to the RIFF size before they are written.
        ' marker_EndPoint is then set one release(1) duration before the end: 3 s with a 500 ms
        ' release gives (3 - 0.5) * 44100 = 110250.
        cueMarkerLength = 36

        ' Search & set marker_EndPoint
        marker_EndPoint = (sampleDuration - release(1).duration / 1000) * SampleRate

        ' The header leaves the file open at the start of the sample data, so create_wave_data
        ' must run directly after it.
        ' The file is closed even when writing fails, so that it is not left open and locked.
        Try
            create_header(FName)
            create_wave_data()
        Finally
            FileClose(Fnbr)
        End Try


        Form1.infobox.Text = FName & " is saved, duration = " & duree

        Form1.ButtonCreateOneSample.Text = "CREATE"
        Form1.ButtonCreateOneSample.Refresh()
    End Sub
    ''' <summary>
    ''' Computes the data and RIFF sizes, stores them in globals, recreates the file and writes the
    ''' 44-byte PCM header, leaving the file open with its position just after the header.
    ''' </summary>
    Private Sub create_header(ByVal FName As String)

        Dim ckID As String = "RIFF"
        Dim cksize As Integer
        Dim Wave_ID As String = "WAVE"
        Dim fmt_ckID As String = "fmt "
        Dim fmt_cksize As Integer = 16
        Dim wave_type_format As Short = 1
        Dim nbr_of_channel As Short = Channels
        Dim sample_per_second As Integer = SampleRate
        ' With one channel and 16 bits this is 1 * 44100 * 2 = 88200; BitR / 8 is a floating
        ' division, exact here.
        Dim Byte_per_second As Integer = Channels * SampleRate * (BitR / 8)
        Dim block_align As Short = Channels * (BitR / 8)
        Dim BitsPerSample As Short = BitR
        Dim data_ID As String = "data"
        Dim data_cksize As Integer

        ' compute variables
        data_cksize = (Channels * (BitR / 8)) * (SampleRate) * sampleDuration
        ' For 3 s this is 2 * 44100 * 3 = 264600 bytes, which must equal what create_wave_data
        ' writes: one Short for each of SampleRate * sampleDuration samples.
        data_Length = data_cksize
        dataBlocklength = data_cksize
        duree = data_cksize / Byte_per_second
        ' The RIFF size leaves out the 8 bytes of the RIFF ID and size field, hence 44 - 8; adding
        ' the 104 bytes of loop and cue chunks, 3 s gives 264600 + 36 + 104 = 264740, which is
        ' also kept in totalFileLength and is 8 less than the bytes on disk.
        cksize = data_cksize + 44 - 8

        ' Adapt wave file for loop and cue marker length
        cksize = cksize + loopMarkerLength + cueMarkerLength

        ' set global var to save file length for update
        totalFileLength = cksize

        ' create dir if not exist
        fullFileName = fullSamplePath & FName
        If Not System.IO.Directory.Exists(fullSamplePath) Then
            System.IO.Directory.CreateDirectory(fullSamplePath)
        End If

        ' remove file if exist
        If Dir(fullFileName) <> "" Then
            ' Binary mode keeps existing content, so an older, longer file would leave stale bytes
            ' after the new chunks unless it is deleted first.
            Kill(fullFileName)
        End If

        Fnbr = FreeFile()
        FileOpen(Fnbr, fullFileName, OpenMode.Binary)
        ' False writes the characters with no length descriptor, so the chunk ID is exactly four
        ' bytes.
        FilePut(Fnbr, ckID, , False)
        ' Integer and Short values go out as 4 and 2 little-endian bytes, the byte order RIFF
        ' uses.
        FilePut(Fnbr, cksize)
        FilePut(Fnbr, Wave_ID, , False)
        FilePut(Fnbr, fmt_ckID, , False)
        ' 16 is the size of the PCM fields that follow: 2 + 2 + 4 + 4 + 2 + 2 bytes.
        FilePut(Fnbr, fmt_cksize)
        FilePut(Fnbr, wave_type_format)
        FilePut(Fnbr, nbr_of_channel)
        FilePut(Fnbr, sample_per_second)
        FilePut(Fnbr, Byte_per_second)
        FilePut(Fnbr, block_align)
        FilePut(Fnbr, BitsPerSample)
        FilePut(Fnbr, data_ID, , False)
        ' After this field the position is byte 44, where create_wave_data starts writing samples.
        FilePut(Fnbr, data_cksize)

    End Sub
    ''' <summary>
    ''' Builds the five envelopes, then for each sample sums five cosines scaled by their envelopes,
    ''' clips the sum to the Short range, keeps it in waveData and writes it to the open file; the
    ''' loop and cue chunks are appended last.
    ''' </summary>
    Public Sub create_wave_data()

        FreqH1 = harmonic(1).frequency
        FreqH2 = harmonic(2).frequency
        FreqH3 = harmonic(3).frequency
        FreqH4 = harmonic(4).frequency
        FreqH5 = harmonic(5).frequency

        amplH1 = harmonic(1).level
        amplH2 = harmonic(2).level
        amplH3 = harmonic(3).level
        amplH4 = harmonic(4).level
        amplH5 = harmonic(5).level

        ' compute Enveloppes
        compute_Enveloppes()

        Dim x As Double
        Dim Val As Short
        Dim theta1, theta2, theta3, theta4, theta5 As Double
        Dim k As Object

        ' Sample count, 132300 for 3 s; the loop writes exactly this many Shorts, which is
        ' data_cksize / 2.
        Dim length As Object = SampleRate * sampleDuration

        ' compute Frequency
        theta1 = (2 * Math.PI * FreqH1) / SampleRate
        ' Phase step in radians per sample: a 440 Hz harmonic advances 2π * 440 / 44100 ≈ 0.0627
        ' each sample.
        theta2 = (2 * Math.PI * FreqH2) / SampleRate
        theta3 = (2 * Math.PI * FreqH3) / SampleRate
        theta4 = (2 * Math.PI * FreqH4) / SampleRate
        theta5 = (2 * Math.PI * FreqH5) / SampleRate

        ' compute modFrequency 
        Dim alpha1 As Double = ((2 * Math.PI * harmonic(1).modFrequency) / SampleRate)
        ' The first three harmonics are phase-modulated as cos(k·θ + L·sin(k·α)), with α the
        ' modulation step per sample and L the depth in radians: modLevel / 10 for harmonic 1 and
        ' modLevel / 40 for harmonics 2 and 3, so modLevel 20 gives 2 and 0.5. Harmonics 4 and 5
        ' are plain cosines.
        Dim LevelMod1 As Single = harmonic(1).modLevel / 10

        Dim alpha2 As Double = ((2 * Math.PI * harmonic(2).modFrequency) / SampleRate)
        Dim LevelMod2 As Single = harmonic(2).modLevel / 40

        Dim alpha3 As Double = ((2 * Math.PI * harmonic(3).modFrequency) / SampleRate)
        Dim LevelMod3 As Single = harmonic(3).modLevel / 40

        ' Fill up wave data and send data to file
        For k = 0 To length - 1

            ' computing freq + amplitude from harmonic

            x = envH1data(k) * Math.Cos(((k * theta1) + (LevelMod1 * Math.Sin(k * alpha1)))) + envH2data(k) * Math.Cos(((k * theta2) + (LevelMod2 * Math.Sin(k * alpha2)))) + envH3data(k) * Math.Cos(((k * theta3) + (LevelMod3 * Math.Sin(k * alpha3)))) + envH4data(k) * Math.Cos(k * theta4) + envH5data(k) * Math.Cos(k * theta5)

            ' The sum of the five envelopes may pass the Short range, so it is clipped to it.
            Val = Math.Max(-32768, Math.Min(32767, x))
            ' waveData keeps every written sample so compute_Loop_Points can search it after the
            ' loop.
            waveData(k) = Val
            FilePut(Fnbr, Val)

        Next

        ' Both chunks follow the data chunk in this order; their sizes were already counted into
        ' the RIFF size in create_header, so the bytes written here must keep matching
        ' loopMarkerLength and cueMarkerLength.
        add_loop(Fnbr)
        add_marker(Fnbr)

    End Sub

    ''' <summary>
    ''' Finds the loop points in waveData, then writes a smpl chunk holding one loop, with
    ''' zero_startPoint and zero_endPoint stored as little-endian sample positions.
    ''' </summary>
    Private Sub add_loop(ByVal fileNumber As Integer)

        ' find optimal zero point
        compute_Loop_Points()

        ' create loop start & end point
        FilePut(fileNumber, "smpl", , False)
        ' Chunk size 60 equals the bytes this method writes after it.
        FilePut(fileNumber, Chr(60) & Chr(0) & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(147) & "X" & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(60) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(1) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        ' send loop start hexa at both 0 + 1 byte

        loopStartMSB = (zero_startPoint And &HFF00) / &H100

        ' Only two bytes are kept for the start: 9000 = &H2328 gives MSB &H23 and LSB &H28,
        ' written LSB first. The search window 8860 to 10860 stays under 65536, so no bits are
        ' lost.
        loopStartLSB = (zero_startPoint And &HFF)

        FilePut(fileNumber, Chr(loopStartLSB) & Chr(loopStartMSB) & Chr(0) & Chr(0), , False)

        ' send loop end hexa in 3 bytes
        loopEndXSB = ((zero_endPoint And &HFF0000) / &H100) / &H100

        ' Three bytes hold the end: 123456 = &H01E240 gives XSB 1, MSB &HE2 and LSB &H40, enough
        ' for positions up to 16777215.
        loopEndMSB = (zero_endPoint And &HFF00) / &H100

        loopEndLSB = (zero_endPoint And &HFF)

        FilePut(fileNumber, Chr(loopEndLSB) & Chr(loopEndMSB) & Chr(loopEndXSB) & Chr(0), , False)

        ' end smpl part
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False)

        Form1.RTBox.Text = Form1.RTBox.Text + "Loop Start : " + Hex(loopStartMSB) + Hex(loopStartLSB) + vbCrLf
        Form1.RTBox.Text = Form1.RTBox.Text + "Loop End   : " + Hex(loopEndXSB) + Hex(loopEndMSB) + Hex(loopEndLSB) + vbCrLf

    End Sub
    ''' <summary>
    ''' Writes a cue chunk with one marker at marker_EndPoint, where the release starts; the
    ''' position goes into both the position and the sample offset fields, split into three bytes as
    ''' in add_loop.
    ''' </summary>
    Private Sub add_marker(ByVal fileNumber As Integer)

        ' send marker_EndPoint hexa in 3 bytes
        markerEndXSB = ((marker_EndPoint And &HFF0000) / &H100) / &H100
        markerEndMSB = (marker_EndPoint And &HFF00) / &H100
        markerEndLSB = (marker_EndPoint And &HFF)

        ' create marker start & end point
        FilePut(fileNumber, "cue ", , False)
        FilePut(fileNumber, Chr(28) & Chr(0) & Chr(0) & Chr(0), , False) ' length of the cue chunk (28 bytes)
        FilePut(fileNumber, Chr(1) & Chr(0) & Chr(0) & Chr(0), , False) ' number of markers
        FilePut(fileNumber, Chr(1) & Chr(0) & Chr(0) & Chr(0), , False) ' id 1 
        FilePut(fileNumber, Chr(markerEndLSB) & Chr(markerEndMSB) & Chr(markerEndXSB) & Chr(0), , False) ' position
        FilePut(fileNumber, "data", , False) ' data chunk
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False) ' start pt in the data chunk
        FilePut(fileNumber, Chr(0) & Chr(0) & Chr(0) & Chr(0), , False) ' block number
        FilePut(fileNumber, Chr(markerEndLSB) & Chr(markerEndMSB) & Chr(markerEndXSB) & Chr(0), , False) ' sample offset


    End Sub
   

#End Region

#Region "SEQUENCE DATA MODIFICATION"


    ''' <summary>
    ''' Fills the five envelope arrays in turn: the attack ramps from sample 0, the sustain level
    ''' fills from the attack's end to the last sample, and the release overwrites the tail from
    ''' marker_EndPoint on. The release must follow the sustain fill or the fill would erase it, and
    ''' locatorAtk is shared, so each fill must follow its own harmonic's attack.
    ''' </summary>
    Private Sub compute_Enveloppes()

        Dim k As Object
        Dim last_E As Integer
        Dim last As Integer


        ' last point of the release must be the first point of the loop
        ' the last note of the release must be at the zero position
        ' to create the release the last note must start 2 data before the end of the loop

        last = marker_EndPoint - 1

        ' Last sample index, 132299 for 3 s.
        last_E = (SampleRate * sampleDuration) - 1


        ' find optimal zero point for loop insert () and compute Attack release and sustain enveloppes()
        ' find zero point that start another attack, note that attack time will be an accurate duration

        compute_Attack(1)

        For k = locatorAtk To last_E
            envH1data(k) = harmonic(1).level
        Next k

        compute_release(1)

        compute_Attack(2)

        For k = locatorAtk To last_E
            envH2data(k) = harmonic(2).level
        Next k

        compute_release(2)

        compute_Attack(3)

        For k = locatorAtk To last_E
            envH3data(k) = harmonic(3).level
        Next k

        compute_release(3)

        compute_Attack(4)

        For k = locatorAtk To last_E
            envH4data(k) = harmonic(4).level
        Next k
        compute_release(4)

        compute_Attack(5)

        For k = locatorAtk To last_E
            envH5data(k) = harmonic(5).level
        Next k
        compute_release(5)

    End Sub
    ''' <summary>
    ''' Writes a four-segment linear decay into one harmonic's envelope from marker_EndPoint: from
    ''' the level to 30 %, 20 % and 10 % of it and then to zero, each segment NS_length samples
    ''' long. The three percentages are fixed here and replace what the release entry held.
    ''' </summary>
    Private Sub compute_release(ByVal harm As Byte)


        release(harm).level1 = 30
        release(harm).level2 = 20
        release(harm).level3 = 10

        Dim j As Integer
        Dim Inc As Object
        Dim diff1, diff2, diff3, diff4 As Short

        Dim NS_length As Integer
        ' Samples per segment: a 500 ms release gives 500 * 44.1 / 4 = 5512.5, stored as 5512
        ' after rounding on assignment.
        NS_length = release(harm).duration * 44.1 / 4

        diff1 = harmonic(harm).level
        diff2 = ((harmonic(harm).level * release(harm).level1) / 100)
        diff3 = ((harmonic(harm).level * release(harm).level2) / 100)
        diff4 = ((harmonic(harm).level * release(harm).level3) / 100)

        locatorRel = marker_EndPoint

        release(1).startpoint = marker_EndPoint
        release(1).segment = (release(1).duration * 44.1) / 4


        ' With level 10000 the targets are 10000, 3000, 2000 and 1000, so this first step is 7000
        ' / 5512 ≈ 1.27 per sample. Each segment stops one step short of its target, and the next
        ' one starts exactly on it.
        Inc = (diff1 - diff2) / NS_length
        For j = 0 To NS_length - 1
            Select Case harm
                Case 1
                    envH1data(j + locatorRel) = diff1 - (j * Inc)
                Case 2
                    envH2data(j + locatorRel) = diff1 - (j * Inc)
                Case 3
                    envH3data(j + locatorRel) = diff1 - (j * Inc)
                Case 4
                    envH4data(j + locatorRel) = diff1 - (j * Inc)
                Case 5
                    envH5data(j + locatorRel) = diff1 - (j * Inc)
            End Select
        Next


        locatorRel += NS_length


        Inc = (diff2 - diff3) / NS_length

        For j = 0 To NS_length - 1
            Select Case harm
                Case 1
                    envH1data(j + locatorRel) = diff2 - (j * Inc)
                Case 2
                    envH2data(j + locatorRel) = diff2 - (j * Inc)
                Case 3
                    envH3data(j + locatorRel) = diff2 - (j * Inc)
                Case 4
                    envH4data(j + locatorRel) = diff2 - (j * Inc)
                Case 5
                    envH5data(j + locatorRel) = diff2 - (j * Inc)
            End Select
        Next

        locatorRel += NS_length

        Inc = (diff3 - diff4) / NS_length

        For j = 0 To NS_length - 1
            Select Case harm
                Case 1
                    envH1data(j + locatorRel) = diff3 - (j * Inc)
                Case 2
                    envH2data(j + locatorRel) = diff3 - (j * Inc)
                Case 3
                    envH3data(j + locatorRel) = diff3 - (j * Inc)
                Case 4
                    envH4data(j + locatorRel) = diff3 - (j * Inc)
                Case 5
                    envH5data(j + locatorRel) = diff3 - (j * Inc)
            End Select
        Next

        locatorRel += NS_length

        ' The last segment falls from diff4 toward zero and ends one step above it.
        Inc = diff4 / NS_length

        For j = 0 To NS_length - 1
            Select Case harm
                Case 1
                    envH1data(j + locatorRel) = diff4 - (j * Inc)
                Case 2
                    envH2data(j + locatorRel) = diff4 - (j * Inc)
                Case 3
                    envH3data(j + locatorRel) = diff4 - (j * Inc)
                Case 4
                    envH4data(j + locatorRel) = diff4 - (j * Inc)
                Case 5
                    envH5data(j + locatorRel) = diff4 - (j * Inc)
            End Select
        Next


    End Sub
    ''' <summary>
    ''' Writes the first 6 * BA_length samples of one harmonic's envelope as six linear ramps: from
    ''' 0 through attack level1 to level5 percent of the harmonic level, then up to the full level,
    ''' and leaves locatorAtk at the first sample after the attack.
    ''' </summary>
    Private Sub compute_Attack(ByVal harm As Byte)

        Dim diff1, diff2, diff3, diff4, diff5, diff6 As Short
        Dim BA_length As Integer
        Dim k As Integer
        Dim delta As Double


        'Attack
        BA_length = attack(harm).duration * 44.1 / 6

        ' A 60 ms attack gives 60 * 44.1 / 6 = 441 samples per ramp, so the attack ends at sample
        ' 2646; with level 10000 and level1 50 this first target is 5000.
        diff1 = (harmonic(harm).level * attack(harm).level1) / 100
        diff2 = (harmonic(harm).level * attack(harm).level2) / 100
        diff3 = (harmonic(harm).level * attack(harm).level3) / 100
        diff4 = (harmonic(harm).level * attack(harm).level4) / 100
        diff5 = (harmonic(harm).level * attack(harm).level5) / 100
        diff6 = harmonic(harm).level


        ' The first ramp's step is computed once here and used by whichever branch runs: 5000 /
        ' 441 ≈ 11.34 per sample in the example above.
        delta = diff1 / BA_length
        locatorAtk = 0

        ' Each branch writes the same six ramps, differing only in the target array, so a change
        ' to one branch needs the same change in the other four.
        If harm = 1 Then
            For k = 0 To BA_length - 1
                envH1data(k) = k * delta
            Next
            locatorAtk = BA_length

            delta = (diff2 - diff1) / BA_length
            For k = 0 To BA_length - 1
                envH1data(k + locatorAtk) = diff1 + (k * delta)
            Next
            locatorAtk = BA_length * 2

            delta = (diff3 - diff2) / BA_length
            For k = 0 To BA_length - 1
                envH1data(k + locatorAtk) = diff2 + (k * delta)
            Next
            locatorAtk = BA_length * 3

            delta = (diff4 - diff3) / BA_length
            For k = 0 To BA_length - 1
                envH1data(k + locatorAtk) = diff3 + (k * delta)
            Next
            locatorAtk = BA_length * 4

            delta = (diff5 - diff4) / BA_length
            For k = 0 To BA_length - 1
                envH1data(k + locatorAtk) = diff4 + (k * delta)
            Next
            locatorAtk = BA_length * 5

            delta = (diff6 - diff5) / BA_length
            For k = 0 To BA_length - 1
                envH1data(k + locatorAtk) = diff5 + (k * delta)
            Next
            locatorAtk = BA_length * 6

        End If
        If harm = 2 Then
            For k = 0 To BA_length - 1
                envH2data(k) = k * delta
            Next
            locatorAtk = BA_length

            delta = (diff2 - diff1) / BA_length
            For k = 0 To BA_length - 1
                envH2data(k + locatorAtk) = diff1 + (k * delta)
            Next
            locatorAtk = BA_length * 2

            delta = (diff3 - diff2) / BA_length
            For k = 0 To BA_length - 1
                envH2data(k + locatorAtk) = diff2 + (k * delta)
            Next
            locatorAtk = BA_length * 3

            delta = (diff4 - diff3) / BA_length
            For k = 0 To BA_length - 1
                envH2data(k + locatorAtk) = diff3 + (k * delta)
            Next
            locatorAtk = BA_length * 4

            delta = (diff5 - diff4) / BA_length
            For k = 0 To BA_length - 1
                envH2data(k + locatorAtk) = diff4 + (k * delta)
            Next
            locatorAtk = BA_length * 5

            delta = (diff6 - diff5) / BA_length
            For k = 0 To BA_length - 1
                envH2data(k + locatorAtk) = diff5 + (k * delta)
            Next
            locatorAtk = BA_length * 6

        End If

        If harm = 3 Then
            For k = 0 To BA_length - 1
                envH3data(k) = k * delta
            Next
            locatorAtk = BA_length

            delta = (diff2 - diff1) / BA_length
            For k = 0 To BA_length - 1
                envH3data(k + locatorAtk) = diff1 + (k * delta)
            Next
            locatorAtk = BA_length * 2

            delta = (diff3 - diff2) / BA_length
            For k = 0 To BA_length - 1
                envH3data(k + locatorAtk) = diff2 + (k * delta)
            Next
            locatorAtk = BA_length * 3

            delta = (diff4 - diff3) / BA_length
            For k = 0 To BA_length - 1
                envH3data(k + locatorAtk) = diff3 + (k * delta)
            Next
            locatorAtk = BA_length * 4

            delta = (diff5 - diff4) / BA_length
            For k = 0 To BA_length - 1
                envH3data(k + locatorAtk) = diff4 + (k * delta)
            Next
            locatorAtk = BA_length * 5

            delta = (diff6 - diff5) / BA_length
            For k = 0 To BA_length - 1
                envH3data(k + locatorAtk) = diff5 + (k * delta)
            Next
            locatorAtk = BA_length * 6

        End If

        If harm = 4 Then
            For k = 0 To BA_length - 1
                envH4data(k) = k * delta
            Next
            locatorAtk = BA_length

            delta = (diff2 - diff1) / BA_length
            For k = 0 To BA_length - 1
                envH4data(k + locatorAtk) = diff1 + (k * delta)
            Next
            locatorAtk = BA_length * 2

            delta = (diff3 - diff2) / BA_length
            For k = 0 To BA_length - 1
                envH4data(k + locatorAtk) = diff2 + (k * delta)
            Next
            locatorAtk = BA_length * 3

            delta = (diff4 - diff3) / BA_length
            For k = 0 To BA_length - 1
                envH4data(k + locatorAtk) = diff3 + (k * delta)
            Next
            locatorAtk = BA_length * 4

            delta = (diff5 - diff4) / BA_length
            For k = 0 To BA_length - 1
                envH4data(k + locatorAtk) = diff4 + (k * delta)
            Next
            locatorAtk = BA_length * 5

            delta = (diff6 - diff5) / BA_length
            For k = 0 To BA_length - 1
                envH4data(k + locatorAtk) = diff5 + (k * delta)
            Next
            locatorAtk = BA_length * 6
        End If

        If harm = 5 Then
            For k = 0 To BA_length - 1
                envH5data(k) = k * delta
            Next
            locatorAtk = BA_length

            delta = (diff2 - diff1) / BA_length
            For k = 0 To BA_length - 1
                envH5data(k + locatorAtk) = diff1 + (k * delta)
            Next
            locatorAtk = BA_length * 2

            delta = (diff3 - diff2) / BA_length
            For k = 0 To BA_length - 1
                envH5data(k + locatorAtk) = diff2 + (k * delta)
            Next
            locatorAtk = BA_length * 3

            delta = (diff4 - diff3) / BA_length
            For k = 0 To BA_length - 1
                envH5data(k + locatorAtk) = diff3 + (k * delta)
            Next
            locatorAtk = BA_length * 4

            delta = (diff5 - diff4) / BA_length
            For k = 0 To BA_length - 1
                envH5data(k + locatorAtk) = diff4 + (k * delta)
            Next
            locatorAtk = BA_length * 5

            delta = (diff6 - diff5) / BA_length
            For k = 0 To BA_length - 1
                envH5data(k + locatorAtk) = diff5 + (k * delta)
            Next
            locatorAtk = BA_length * 6
        End If

    End Sub
    ''' <summary>
    ''' Picks the loop start and end as samples close to zero in two fixed windows of waveData,
    ''' widening the tolerance by 5 after each pass that finds nothing, so the loop joins the
    ''' waveform near a zero crossing.
    ''' </summary>
    Private Sub compute_Loop_Points()

        Dim delta As Short

        Dim mark_a1 As Integer

        Dim value As Short
        Dim previous_start_point As Integer
        delta = 5
        ' 0 means not found; the window starts at 8860, so a found point is never 0 and the While
        ' ends on the first hit.
        zero_startPoint = 0

        ' search loop start point

        While (zero_startPoint = 0)

            ' Samples 8860 to 10860 lie about 0.20 s to 0.25 s into the sound; the window fits
            ' inside waveData only when the sample has at least 10861 samples.
            For mark_a1 = 8860 To 10860

                value = waveData(mark_a1)

                If value > -(delta) And value < delta Then

                    zero_startPoint = mark_a1
                    ' The sample before the start shows the direction the waveform takes into the
                    ' loop, compared later with the sample before the end.
                    previous_start_point = waveData(mark_a1 - 1)

                    Form1.RTBox.Text = Form1.RTBox.Text + "nextpoint value :" + previous_start_point.ToString + vbCrLf
                    Form1.RTBox.Text = Form1.RTBox.Text & "loop start : " & mark_a1.ToString & "   value : " & value & "   inc : " & delta & vbCrLf
                    Form1.RTBox.Text = Form1.RTBox.Text + "loop start : " + Hex(zero_startPoint) + "   Value : " + Hex(value) + vbCrLf

                    Exit For
                End If
            Next

            ' The tolerance grows until it exceeds the smallest magnitude in the window: if that
            ' is 12, passes with 5 and 10 fail and the pass with 15 stops at the first sample
            ' under 15.
            delta += 5
        End While

        ' search loop end point

        Dim previous_end_point As Integer

        ' The end window spans the 4410 samples (0.1 s) ending 8860 samples before the last one:
        ' for 3 s, samples 119030 to 123440.
        Dim mark_last As Integer = sampleDuration * SampleRate - 8860
        Dim mark_b1 As Integer = mark_last - 4410
        delta = 5
        zero_endPoint = 0

        While (zero_endPoint = 0)

            For mark_a1 = mark_b1 To mark_last

                value = waveData(mark_a1)

                If value > -(delta) And value < delta Then
                    ' In the test below And binds tighter than Or, so it reads as: no start
                    ' direction, or both negative, or both positive.
                    previous_end_point = waveData(mark_a1 - 1)

                    ' This requires the same sign on both sides, so the waveform leaves the loop
                    ' end in the same direction it enters the loop start. A zero before the start,
                    ' as in a silent sample, gives no direction, and any end point then fits.
                    If previous_start_point = 0 Or previous_start_point < 0 And previous_end_point < 0 Or previous_start_point > 0 And previous_end_point > 0 Then
                        zero_endPoint = mark_a1
                        Form1.RTBox.Text = Form1.RTBox.Text + "previous point value " + previous_end_point.ToString + vbCrLf
                        Form1.RTBox.Text = Form1.RTBox.Text & "loop end : " & mark_a1.ToString & "   value : " & Int(value) & vbCrLf
                        Form1.RTBox.Text = Form1.RTBox.Text + "loop end : " + Hex(zero_endPoint) + "   Value : " + Hex(value) + vbCrLf
                        Exit For
                    End If
                End If
            Next

            ' Same widening as for the start, so a window with no matching direction keeps raising
            ' the tolerance.
            delta += 5
        End While

    End Sub
#End Region

End Module
