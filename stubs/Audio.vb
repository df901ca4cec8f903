' Stand-in for Visual Basic's My.Computer.Audio.Play(location), compiled into the program from
' src/SampleSetCreator.vbproj. Mono's player loads the file on a thread-pool thread: for a missing
' file nothing reaches the caller, and the error raised on that thread ends the whole program. As on
' .NET Framework, this one raises FileNotFoundException in the caller; any other file plays as before.
Namespace My

    Partial Friend Class MyComputer

        Private ReadOnly m_Audio As New CheckedAudio()

        Public Shadows ReadOnly Property Audio() As CheckedAudio
            Get
                Return m_Audio
            End Get
        End Property

    End Class

    Friend Class CheckedAudio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Public Shadows Sub Play(ByVal location As String)
            If Not System.IO.File.Exists(location) Then Throw New System.IO.FileNotFoundException(location & " not found", location)
            MyBase.Play(location)
        End Sub

    End Class

End Namespace
