' Stand-in for the native engine's background sound object (LMHypSoundWRP6.CLMSound, kind LMSND): file, loop and
' loop count are the base bag's; size and download time come from the file. Playback and the preview are not
' rebuilt: PlaySoundA/StopSound/CreatePreview/DestroyPreview only keep the playing state so callers go on.
Public Class CLMSound
    Inherits CLMObject
    Private m_playing As String
    Private m_preview As Boolean

    Public Sub New()
        Kind = "LMSND"
        SetProp("NLoop", 1)
    End Sub

    Public Sub PlaySoundA(ByVal filename As String)
        m_playing = filename
    End Sub
    Public Sub StopSound()
        m_playing = Nothing
    End Sub
    Public Sub CreatePreview()
        m_preview = True
    End Sub
    Public Sub DestroyPreview()
        StopSound() : m_preview = False
    End Sub

    Public Sub GetFileSize(ByRef size As Integer)
        size = 0
        If Filename <> "" AndAlso IO.File.Exists(Filename) Then size = CInt(New IO.FileInfo(Filename).Length)
    End Sub
    ' seconds over a 56 kbit/s modem (7000 bytes/s), rounded up
    Public Sub GetDownloadTime(ByRef seconds As Integer)
        Dim n As Integer : GetFileSize(n)
        seconds = CInt(Math.Ceiling(n / 7000.0))
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 32 : h = 32
    End Sub
    Public Overrides Sub GetEventsName(ByRef names As Object)
        names = New String() {"OnTerminate"}
    End Sub
    Public Overrides Sub GetEventsDescription(ByRef names As Object)
        names = New String() {"End of the sound"}
    End Sub
End Class
