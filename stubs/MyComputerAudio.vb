' Stand-in for one member of the runtime: My.Computer.Audio.Play.
' Mono does not turn the backslashes of the program's relative paths (signal\OK.wav) into the
' platform's separator, so this maps them and hands on to the runtime's own Audio.Play. The calls
' in the program stay as they are.
Namespace My

    Partial Friend Class MyComputer

        Public Shadows ReadOnly Property Audio() As MyAudio
            Get
                Return New MyAudio
            End Get
        End Property

    End Class

    Friend Class MyAudio

        Public Sub Play(ByVal location As String, ByVal playMode As AudioPlayMode)
            Dim runtime_audio As New Microsoft.VisualBasic.Devices.Audio
            runtime_audio.Play(location.Replace("\"c, IO.Path.DirectorySeparatorChar), playMode)
        End Sub

    End Class

End Namespace
