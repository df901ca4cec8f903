<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module TestHelpers

    ''' <summary>
    ''' Runs body on a new STA thread, where My.Forms hands out a fresh default Form1; it is shown
    ''' as the program shows it, so Form1_Load runs first. What body throws is thrown again here.
    ''' </summary>
    Sub WithForm1(ByVal body As Action(Of Form1))
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Dim worker As New Threading.Thread(
            Sub()
                Try
                    Dim form As Form1 = SampleSetCreator.My.MyProject.Forms.Form1
                    form.Show()
                    body(form)
                    form.Close()
                Catch ex As Exception
                    failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                End Try
            End Sub)
        worker.SetApartmentState(Threading.ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' A new sample-set path under the temporary folder. The program joins the parts of a path with
    ''' "\", so on Linux a sample lands in the file "path\folder\stop\name" beside it.
    ''' </summary>
    Function NewSampleSetPath() As String
        Return Path.Combine(Path.GetTempPath(), "ssc-" & Guid.NewGuid().ToString("N"))
    End Function

    ''' <summary>
    ''' Presses the button and closes each modal box that the handler opens, from a timer that
    ''' ticks inside the box's modal loop. Returns how many boxes were closed.
    ''' </summary>
    Function PressAndCloseMessageBoxes(ByVal button As Button) As Integer
        Dim closed As Integer = 0
        Using closer As New Timer With {.Interval = 200}
            AddHandler closer.Tick,
                Sub()
                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                        If open.Modal Then open.Close() : closed += 1
                    Next
                End Sub
            closer.Start()
            button.PerformClick()
        End Using
        Return closed
    End Function

    ''' <summary>
    ''' Checks the canonical 44-byte WAV header and that the file ends after the data and the
    ''' chunksAfterData bytes of chunks that follow it.
    ''' </summary>
    Sub AssertHeader(ByVal data() As Byte, ByVal channels As Short, ByVal rate As Integer, ByVal bits As Short, ByVal dataSize As Integer,
                      Optional ByVal chunksAfterData As Integer = 0)
        Assert.Equal("RIFF", TextAt(data, 0))
        Assert.Equal(dataSize + 36 + chunksAfterData, Int32At(data, 4))
        Assert.Equal("WAVEfmt ", TextAt(data, 8) & TextAt(data, 12))
        Assert.Equal(16, Int32At(data, 16))
        Assert.Equal({1S, channels}, {Int16At(data, 20), Int16At(data, 22)})
        Assert.Equal({rate, rate * channels * bits \ 8}, {Int32At(data, 24), Int32At(data, 28)})
        Assert.Equal({CShort(channels * bits / 8), bits}, {Int16At(data, 32), Int16At(data, 34)})
        Assert.Equal("data", TextAt(data, 36))
        Assert.Equal(dataSize, Int32At(data, 40))
        Assert.Equal(44 + dataSize + chunksAfterData, data.Length)
    End Sub

    Function Int32At(ByVal data() As Byte, ByVal offset As Integer) As Integer
        Return BitConverter.ToInt32(data, offset)
    End Function

    Function Int16At(ByVal data() As Byte, ByVal offset As Integer) As Short
        Return BitConverter.ToInt16(data, offset)
    End Function

    Function TextAt(ByVal data() As Byte, ByVal offset As Integer) As String
        Return Text.Encoding.ASCII.GetString(data, offset, 4)
    End Function

End Module
