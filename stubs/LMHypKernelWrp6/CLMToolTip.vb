' Stand-in for the native engine's tooltip (LMHypKernelWrp6.CLMToolTip) and sound preview (CLMPreviewSound).
' The tooltip keeps its text, delay, sound, colours and font (FontDesc: a FontConverter invariant string) as state.
' Font handles: GetFont returns a number registered in the AppDomain as "LMFONT:<n>" -> this tooltip, so that
' LMUtilCOM6.CLMUtil.ChooseFontA can read and set FontDesc through it.
Imports System.Collections.Generic
Imports System.Xml.Linq

Public Class CLMToolTip
    Implements IBagValue, ICloneable
    Private Shared s_next As Long = &H4C4D0000L
    Public ReadOnly Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Private Function GetProp(ByVal name As String, ByVal def As Object) As Object
        Dim v As Object = Nothing
        Return If(Props.TryGetValue(name, v), v, def)
    End Function

    Public Property Message() As String
        Get
            Return CStr(GetProp("Message", ""))
        End Get
        Set(ByVal value As String)
            Props("Message") = value
        End Set
    End Property
    Public Property SoundFilename() As String
        Get
            Return CStr(GetProp("SoundFilename", ""))
        End Get
        Set(ByVal value As String)
            Props("SoundFilename") = value
        End Set
    End Property
    Public Property delay() As Integer
        Get
            Return CInt(GetProp("delay", 0))
        End Get
        Set(ByVal value As Integer)
            Props("delay") = value
        End Set
    End Property
    Public Property FontDesc() As String
        Get
            Return CStr(GetProp("FontDesc", "Arial, 9pt"))
        End Get
        Set(ByVal value As String)
            Props("FontDesc") = value
        End Set
    End Property

    Private Sub GetColor(ByVal key As String, ByVal def As Integer, ByRef r As Object, ByRef g As Object, ByRef b As Object, ByRef flag As Object)
        Dim c As Integer = CInt(GetProp(key, def))
        r = (c >> 16) And 255 : g = (c >> 8) And 255 : b = c And 255 : flag = CBool(GetProp(key & "Flag", False))
    End Sub
    Public Sub GetBackgroundColor(ByRef r As Object, ByRef g As Object, ByRef b As Object, ByRef flag As Object)
        GetColor("BackColor", &HFFFFE1, r, g, b, flag)
    End Sub
    Public Sub SetBackgroundColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal flag As Boolean)
        Props("BackColor") = (r << 16) Or (g << 8) Or b : Props("BackColorFlag") = flag
    End Sub
    Public Sub GetTextColor(ByRef r As Object, ByRef g As Object, ByRef b As Object, ByRef flag As Object)
        GetColor("TextColor", 0, r, g, b, flag)
    End Sub
    Public Sub SetTextColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal flag As Boolean)
        Props("TextColor") = (r << 16) Or (g << 8) Or b : Props("TextColorFlag") = flag
    End Sub

    Public Sub GetFont(ByRef handle As Long)
        handle = Threading.Interlocked.Increment(s_next)
        AppDomain.CurrentDomain.SetData("LMFONT:" & handle, Me)
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim t As New CLMToolTip()
        For Each kv As KeyValuePair(Of String, Object) In Props : t.Props(kv.Key) = kv.Value : Next
        Return t
    End Function
    Public Function ToXml() As XElement Implements IBagValue.ToXml
        Dim e As New XElement("tooltip")
        For Each kv As KeyValuePair(Of String, Object) In Props
            Dim p As XElement = CLMObject.ValueToXml("p", kv.Value) : p.SetAttributeValue("name", kv.Key) : e.Add(p)
        Next
        Return e
    End Function
    Public Sub FromXml(ByVal e As XElement) Implements IBagValue.FromXml
        Props.Clear()
        For Each p As XElement In e.Elements("p") : Props(CStr(p.Attribute("name"))) = CLMObject.ValueFromXml(p) : Next
    End Sub
End Class

' Plays a sound file for preview: WAV files through System.Media.SoundPlayer; other formats are not played.
' OnSoundTerminate is raised on the caller's thread when a preview ends by itself (not after StopSound).
Public Class CLMPreviewSound
    Private m_player As System.Media.SoundPlayer
    Private m_play As Integer

    Public Event OnSoundTerminate()

    Public Sub PlaySoundA(ByVal filename As String)
        StopSound()
        Dim n As Integer = m_play
        Dim ctx As Threading.SynchronizationContext = If(Threading.SynchronizationContext.Current, New Threading.SynchronizationContext())
        Dim p As System.Media.SoundPlayer = Nothing
        Try
            If IO.Path.GetExtension(filename).ToLowerInvariant() = ".wav" Then p = New System.Media.SoundPlayer(filename)
        Catch
        End Try
        m_player = p
        Threading.ThreadPool.QueueUserWorkItem(Sub()
                                                   Try
                                                       If p IsNot Nothing Then p.PlaySync()
                                                   Catch
                                                   End Try
                                                   ctx.Post(Sub()
                                                                If n = m_play Then RaiseEvent OnSoundTerminate()
                                                            End Sub, Nothing)
                                               End Sub)
    End Sub

    Public Sub StopSound()
        m_play += 1
        Try
            If m_player IsNot Nothing Then m_player.Stop()
        Catch
        End Try
        m_player = Nothing
    End Sub
End Class
