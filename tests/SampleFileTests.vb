''' <summary>
''' Checks the WAV files the main window writes, byte by byte against the shared state.
''' AssertSampleFile reads a file back and compares its header, a spread of samples from waveData,
''' and the loop and marker values in the smpl and cue chunks with zero_startPoint, zero_endPoint
''' and marker_EndPoint, so it must run before anything rewrites those fields. The tests cover the
''' startup sample, a typed set path and duration, the two parameter windows, and a whole sample set
''' written across a key range.
''' </summary>
Public Class SampleFileTests

    ''' <summary>
    ''' Checks a sample file as the program writes it: the canonical 44-byte header for 44100 Hz
    ''' 16-bit mono, the samples held in waveData, then the smpl chunk with the loop points and the
    ''' cue chunk at marker_EndPoint.
    ''' </summary>
    Private Shared Sub AssertSampleFile(ByVal fileName As String, ByVal seconds As Integer)
        Dim data() As Byte = File.ReadAllBytes(fileName)
        ' Two bytes per sample at 44100 Hz mono, so 2 s gives 176400 data bytes.
        Dim dataSize As Integer = 2 * 44100 * seconds
        ' Expects format 1, 44100 Hz and 16 bits, then the data size, and finally 104 bytes of
        ' smpl and cue chunks after the data.
        AssertHeader(data, 1, 44100, 16, dataSize, 68 + 36)
        ' Comparing every 997th sample is enough to catch a shifted or wrongly ordered block
        ' without reading all of them.
        For k As Integer = 0 To dataSize \ 2 - 1 Step 997
            Assert.Equal(waveData(k), Int16At(data, 44 + 2 * k))
        Next
        Dim smpl As Integer = 44 + dataSize
        Assert.Equal("smpl", TextAt(data, smpl))
        Assert.Equal(60, Int32At(data, smpl + 4))
        ' One loop is declared, and its start and end sit 52 and 56 bytes into the chunk.
        Assert.Equal(1, Int32At(data, smpl + 36))
        Assert.Equal(zero_startPoint, Int32At(data, smpl + 52))
        Assert.Equal(zero_endPoint, Int32At(data, smpl + 56))
        Dim cue As Integer = smpl + 68
        Assert.Equal("cue ", TextAt(data, cue))
        ' A cue body of 28 bytes holds one cue point; the marker is written at both offsets 16 and
        ' 32.
        Assert.Equal(28, Int32At(data, cue + 4))
        Assert.Equal(marker_EndPoint, Int32At(data, cue + 16))
        Assert.Equal(marker_EndPoint, Int32At(data, cue + 32))
    End Sub

    <Fact>
    Public Sub StartShowsTheDefaultsAndWritesNote69()
        WithForm1(
            Sub(form)
                Assert.True(form.RB8Ft.Checked)
                Assert.Equal(69D, form.NumMidiNoteH1.Value)
                Assert.Equal({"440", "880", "1320", "1760", "2200"},
                             {form.TBFreqH1.Text, form.TBFreqH2.Text, form.TBFreqH3.Text, form.TBFreqH4.Text, form.TBFreqH5.Text})
                ' Attack 200 ms at note 36 and 100 ms at note 96 give 145 ms at note 69; release
                ' 180 and 60 give 114.
                Assert.Equal("145", form.TBEnv1Duration.Text)
                Assert.Equal("114", form.TBH1Release.Text)
                ' The startup path d:\sampleset-creator is joined with 800500, Stop001 and the
                ' note-69 name.
                Assert.Equal("d:\sampleset-creator\800500\Stop001\069-A.wav", fullFileName)
                AssertSampleFile(fullFileName, 2)
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateWritesTheSampleUnderTheTypedPath()
        WithForm1(
            Sub(form)
                Dim setPath As String = NewSampleSetPath()
                form.TBSampleSetPath.Text = setPath
                form.NumSampleDuration.Value = 3
                form.NumMidiNoteH1.Value = 60
                form.ButtonCreateOneSample.PerformClick()
                Dim fileName As String = setPath & "\800500\Stop001\060-C.wav"
                Assert.Equal(fileName, fullFileName)
                ' 3 s less the 132 ms release at note 60.
                Assert.Equal(CInt((3 - 0.132) * 44100), marker_EndPoint)
                AssertSampleFile(fileName, 3)
                ' Once saving ends, the info box gives the name and whole seconds, and the button
                ' reads CREATE again.
                Assert.Equal("060-C.wav is saved, duration = 3", form.infobox.Text)
                Assert.Equal("CREATE", form.ButtonCreateOneSample.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ControlWindowsShowTheAudioAndTheLastFileParameters()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.ButtonControlAudio.PerformClick()
                Dim audio As Form2 = SampleSetCreator.My.MyProject.Forms.Form2
                Assert.True(audio.Visible)
                Assert.Equal("44100", audio.LabelSampleRate.Text)
                Assert.Equal("16", audio.LabelBitR.Text)

                ' Two notes in turn show that the open file window follows the last file written.
                For Each note As Integer In {72, 48}
                    form.NumMidiNoteH1.Value = note
                    form.ButtonCreateOneSample.PerformClick()
                    form.ButtonControlFile.PerformClick()
                    Dim fileWindow As Form3 = SampleSetCreator.My.MyProject.Forms.Form3
                    Assert.True(fileWindow.Visible)
                    Assert.Equal(fullFileName, fileWindow.LabelFullFileName.Text)
                    Assert.EndsWith(sampleName, fileWindow.LabelFullFileName.Text)
                    ' The total length is the file size less 8, as the RIFF size field leaves out
                    ' the RIFF id and the field itself.
                    Assert.Equal((New FileInfo(fullFileName).Length - 8).ToString, fileWindow.LabelTotalFileLength.Text)
                    ' The data length is 176400 for both notes, because the duration, not the
                    ' note, sets it.
                    Assert.Equal("176400", fileWindow.LabelDataLength.Text)
                    Assert.Equal("176400", fileWindow.LabelDataBlockLength.Text)
                    Assert.Equal(zero_startPoint.ToString, fileWindow.LabelLoopStart.Text)
                    Assert.Equal(zero_endPoint.ToString, fileWindow.LabelLoopEnd.Text)
                    Assert.Equal(marker_EndPoint.ToString, fileWindow.LabelMarkerEnd.Text)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub CreateSampleSetWritesOneFilePerKeyThenReturnsToNote69()
        WithForm1(
            Sub(form)
                Dim setPath As String = NewSampleSetPath()
                form.TBSampleSetPath.Text = setPath
                form.NumSampleDuration.Value = 1
                form.NumericStartKey.Value = 36
                form.NumericEndKey.Value = 49
                ' Keys 36 to 49 in steps of 4 give 36, 40, 44 and 48; 52 lies past the end key and
                ' must not be written.
                form.NumericIncrement.Value = 4
                form.ButtonCreateSampleSet.PerformClick()
                For Each name As String In {"036-C", "040-E", "044-G#", "048-C"}
                    AssertSampleFileExists(setPath & "\800500\Stop001\" & name & ".wav")
                Next
                Assert.False(File.Exists(setPath & "\800500\Stop001\052-E.wav"))
                ' After the set is written, the note, the sample name and the button text return
                ' to their single-sample state.
                Assert.Equal(69D, form.NumMidiNoteH1.Value)
                Assert.Equal("069-A.wav", sampleName)
                Assert.Equal("Create SampleSet", form.ButtonCreateSampleSet.Text)
            End Sub)
    End Sub

    Private Shared Sub AssertSampleFileExists(ByVal fileName As String)
        Assert.True(File.Exists(fileName), fileName)
        ' A 1 s sample has 88200 data bytes, plus the 44-byte header and the 104 bytes of chunks.
        Assert.Equal(44 + 88200 + 68 + 36, New FileInfo(fileName).Length)
    End Sub

End Class
