''' <summary>
''' Read-only window with the parameters of the last sample file, as create_header,
''' create_sample_44Khz_16b_mono and compute_Loop_Points left them in shared state.
''' </summary>
Public Class Form3

    ''' <summary>
    ''' Form1 calls Refresh each time its button is pressed, so the labels show the values of the
    ''' last file written, also when the window was already open.
    ''' </summary>
    Public Overrides Sub Refresh()
        LabelFullFileName.Text = fullFileName
        LabelTotalFileLength.Text = totalFileLength.ToString
        LabelDataLength.Text = data_Length.ToString
        LabelDataBlockLength.Text = dataBlocklength.ToString
        LabelLoopStart.Text = zero_startPoint.ToString
        LabelLoopEnd.Text = zero_endPoint.ToString
        LabelMarkerEnd.Text = marker_EndPoint.ToString
        MyBase.Refresh()
    End Sub

End Class
