' Stand-in for Visual Basic's My.Computer.Audio.Play: under Mono a background sound loads its file
' on another thread, where a file that can't be read ends the program; this one reads the file on
' the caller's thread first, so the caller's Catch sees the error, then plays it in the background
' from a stream left open for the player.
Namespace My

    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Audio As New MyAudio
    End Class

    Friend Class MyAudio
        Inherits Microsoft.VisualBasic.Devices.Audio

        Public Shadows Sub Play(ByVal location As String, ByVal playMode As AudioPlayMode)
            MyBase.Play(New IO.MemoryStream(IO.File.ReadAllBytes(location)), playMode)
        End Sub
    End Class

End Namespace
