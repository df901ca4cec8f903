''' <summary>
''' State shared by the forms and Fonctions_Audio: the five harmonics with their attack and
''' release envelopes, the paths of the sample being written, and the buffers of its samples.
''' </summary>
Module SharedState

    Structure HarmonicData
        Dim rank As Integer
        Dim frequency As Double
        Dim modFrequency As Double
        Dim modLevel As Integer
        Dim level As Integer
        Dim detune As Double
    End Structure

    Structure AttackData
        Dim level1, level2, level3, level4, level5 As Integer
        Dim duration36 As Double
        Dim duration96 As Double
        Dim duration As Double
    End Structure

    Structure ReleaseData
        Dim duration As Double
        Dim level1, level2, level3 As Integer
        Dim startpoint As Integer
        Dim segment As Double
    End Structure

    ' Entries 1 to 5 are used; entry 0 stays unused.
    Public harmonic(5) As HarmonicData
    Public attack(5) As AttackData
    Public release(5) As ReleaseData

    Public sampleSetPath, sampleSetFolder, stopFolder, fullSamplePath As String
    Public fullFileName, sampleName, StopName As String

    Public noteMidi As Byte
    Public freqRoot As Integer
    Public stopVolume As Short
    Public sampleDuration As Byte
    Public dumpStart, dumpEnd As Integer

    Public loopMarkerLength, cueMarkerLength As Integer
    Public marker_EndPoint, data_Length, dataBlocklength, totalFileLength As Integer
    Public locatorAtk, locatorRel As Integer
    Public zero_startPoint, zero_endPoint As Integer
    Public loopStartMSB, loopStartLSB, loopEndXSB, loopEndMSB, loopEndLSB As Byte
    Public markerEndXSB, markerEndMSB, markerEndLSB As Byte

    ' The longest sample is 8 s at 44100 Hz; the release's rounded segments may run a few samples
    ' past its last one.
    Const maxSamples As Integer = 8 * 44100 + 8
    Public waveData(maxSamples) As Short
    Public envH1data(maxSamples), envH2data(maxSamples), envH3data(maxSamples) As Short
    Public envH4data(maxSamples), envH5data(maxSamples) As Short

End Module
