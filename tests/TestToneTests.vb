''' <summary>
''' Each test shows Form1 through WithForm1 and presses one tone button with PressAndCloseMessage.
''' It then checks the WAV header with AssertHeader and one or two samples, read at computed byte
''' offsets after the 44-byte header.
''' </summary>
Public Class TestToneTests

    ''' <summary>
    ''' Presses the button, closes the message box that the handler ends with and returns the file
    ''' the handler names.
    ''' </summary>
    Private Shared Function PressAndCloseMessage(ByVal button As Button, ByVal fileName As String) As Byte()
        Dim file As String = Application.StartupPath & "\" & fileName
        ' Deleting the file first makes the bytes read back come from this press, not from an
        ' earlier run.
        If IO.File.Exists(file) Then IO.File.Delete(file)
        ' The handler ends with exactly one message box, so any other count fails here.
        Assert.Equal(1, PressAndCloseMessageBoxes(button))
        Return IO.File.ReadAllBytes(file)
    End Function

    <Fact>
    Public Sub SinusStereo8WritesOneSecondOf500And800Hz()
        WithForm1(
            Sub(form)
                Dim data() As Byte = PressAndCloseMessage(form.btnSinusStereo8, "SinusStereo8.wav")
                ' One second is 8000 frames × 2 channels × 1 byte = 16000 bytes.
                AssertHeader(data, 2, 8000, 8, 16000)
                ' Frame 4 holds a left then a right byte, each 127 + 127 sin(4 × 6.28 × f / 8000).
                Assert.Equal({CByte(127 * Math.Sin(4 * 6.28 * 500 / 8000) + 127), CByte(127 * Math.Sin(4 * 6.28 * 800 / 8000) + 127)},
                             {data(44 + 8), data(44 + 9)})
            End Sub)
    End Sub

    <Fact>
    Public Sub SinusMono16WritesOneSecondOf440Hz()
        WithForm1(
            Sub(form)
                Dim data() As Byte = PressAndCloseMessage(form.btnSinusMono16, "SinusMono16.wav")
                AssertHeader(data, 1, 44100, 16, 88200)
                ' Sample 0 is sin(0), so it holds just the offset 4095.
                Assert.Equal(4095S, Int16At(data, 44))
                ' Byte 50 after the header is sample 25, at 2 bytes per sample.
                Assert.Equal(CShort(7000 * Math.Sin(25 * 6.28318 * 440 / 44100) + 4095), Int16At(data, 44 + 50))
            End Sub)
    End Sub

    <Fact>
    Public Sub QuinteMono16WritesOneSecondOf440And1320Hz()
        WithForm1(
            Sub(form)
                Dim data() As Byte = PressAndCloseMessage(form.ButtonQuinteMono16, "SinQuinteMono16.wav")
                AssertHeader(data, 1, 44100, 16, 88200)
                Dim delta As Double = 6.28318 * 440 / 44100
                Assert.Equal(CShort(12000 * Math.Sin(25 * delta) + 3500 * Math.Sin(25 * 3 * delta)), Int16At(data, 44 + 50))
            End Sub)
    End Sub

End Class
