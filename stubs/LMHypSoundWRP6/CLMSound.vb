' Stand-in for the native engine's background sound object (LMHypSoundWRP6.CLMSound, kind LMSND): file, loop and
' loop count are the base bag's; size and download time come from the file. Playback and the preview are not
' rebuilt: PlaySoundA/StopSound/CreatePreview/DestroyPreview only keep the playing state (and its end) so callers go on.
Public Class CLMSound
    Inherits CLMObject
    Private m_playing As String
    Private m_preview As Boolean

    Public Sub New()
        Kind = "LMSND"
        SetProp("NLoop", 1)
    End Sub

    ' The end of playback: nothing is heard; a sound "plays" for its length (a WAV header's; other files end at once),
    ' then SoundTerminate is raised on the thread that started it.
    Public Event SoundTerminate()
    Private WithEvents m_end As System.Windows.Forms.Timer

    Public Sub PlaySoundA(ByVal filename As String)
        StopSound()
        m_playing = filename
        m_end = New System.Windows.Forms.Timer With {.Interval = Math.Max(1, WavLength(filename))}
        m_end.Start()
    End Sub
    Public Sub StopSound()
        m_playing = Nothing
        If m_end IsNot Nothing Then m_end.Dispose() : m_end = Nothing
    End Sub
    Private Sub m_end_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_end.Tick
        StopSound()
        RaiseEvent SoundTerminate()
    End Sub
    ' milliseconds of a WAV file (data bytes / byte rate), else 0
    Private Shared Function WavLength(ByVal f As String) As Integer
        Try
            Dim b(43) As Byte
            Using s As New IO.FileStream(f, IO.FileMode.Open, IO.FileAccess.Read)
                If s.Read(b, 0, 44) = 44 AndAlso Text.Encoding.ASCII.GetString(b, 8, 4) = "WAVE" AndAlso BitConverter.ToInt32(b, 28) > 0 Then
                    Return CInt(Math.Min(Integer.MaxValue, (s.Length - 44) * 1000L \ BitConverter.ToInt32(b, 28)))
                End If
            End Using
        Catch
        End Try
        Return 0
    End Function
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
