''' <summary>
''' Read-only window with the audio parameters that Fonctions_Audio uses for every sample.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LabelSampleRate.Text = SampleRate.ToString
        LabelBitR.Text = BitR.ToString
    End Sub

End Class
