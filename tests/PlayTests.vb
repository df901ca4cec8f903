''' <summary>
''' Checks ButtonPlay with a sample that exists and with one that has been deleted. Both tests first
''' write a sample with ButtonCreateOneSample. The first then waits for played.wav to grow and
''' compares its first audio bytes with the written file; the second deletes the file before
''' pressing play.
''' </summary>
Public Class PlayTests

    ''' <summary>
    ''' Needs the sound stand-in stubs/asound.conf in ALSA_CONFIG_PATH, as the README's test command
    ''' sets it: what is played lands in played.wav in the working directory.
    ''' </summary>
    <Fact>
    Public Sub PlaySendsTheCurrentSampleToTheSoundDevice()
        WithForm1(
            Sub(form)
                Dim played As String = Path.Combine(Directory.GetCurrentDirectory(), "played.wav")
                ' Removing an old played.wav keeps a previous run from satisfying the wait below.
                If File.Exists(played) Then File.Delete(played)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.NumMidiNoteH1.Value = 57
                form.ButtonCreateOneSample.PerformClick()
                Dim sample() As Byte = File.ReadAllBytes(fullFileName)

                form.ButtonPlay.PerformClick()
                Dim received(4095) As Byte
                Dim deadline As Date = Now.AddSeconds(20)
                ' Waits up to 20 s for the 44-byte header and 4096 sample bytes; the file may
                ' still be growing, so it is opened below with FileShare.ReadWrite.
                Do While Not File.Exists(played) OrElse New FileInfo(played).Length < 44 + received.Length
                    Assert.True(Now < deadline, "nothing was played")
                    Threading.Thread.Sleep(100)
                Loop
                Using stream As New FileStream(played, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
                    stream.Position = 44
                    stream.Read(received, 0, received.Length)
                End Using
                Assert.Equal(sample.Skip(44).Take(received.Length), received)
            End Sub)
    End Sub

    <Fact>
    Public Sub PlayOfAMissingSampleShowsNotFoundAndTheProgramGoesOn()
        WithForm1(
            Sub(form)
                form.TBSampleSetPath.Text = NewSampleSetPath()
                form.NumMidiNoteH1.Value = 64
                form.ButtonCreateOneSample.PerformClick()
                File.Delete(fullFileName)

                ' Exactly one message box must appear, and the test getting past it shows the
                ' program keeps running.
                Assert.Equal(1, PressAndCloseMessageBoxes(form.ButtonPlay))
            End Sub)
    End Sub

End Class
