' Stand-in for the native engine's animation object (LMHypAnimWRP6.CLMAnim, kind LMFLC): a video file or a series
' of images; settings in the base bag (set, then read back); sizes come from the files (AVI/FLC headers, images).
' QuickTime is not available here. Playback and the preview window are not rebuilt: CreatePreviewWindow,
' LoadPreviewFiles, PlayAnim and StopAnim only keep the preview state so callers go on.
Public Class CLMAnim
    Inherits CLMObject
    Private m_previewWnd As Object
    Private m_playing As Boolean

    Public Sub New()
        Kind = "LMFLC"
        SetProp("NLoop", 1)
        SetProp("NBranch", 2)
    End Sub

    Public Property IsIAnim() As Boolean
        Get
            Return CBool(GetProp("IsIAnim", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsIAnim", value)
        End Set
    End Property
    Public Property IsUsingQuicktime() As Boolean
        Get
            Return CBool(GetProp("IsUsingQuicktime", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsUsingQuicktime", value)
        End Set
    End Property
    Public Function IsQuicktimeAvailable() As Boolean
        Return False
    End Function
    ' the images of an image-series animation, in order
    Public Property ListAnimFilenames() As String()
        Get
            Return CType(CType(GetProp("ListAnimFilenames", New String() {}), String()).Clone(), String())
        End Get
        Set(ByVal value As String())
            SetProp("ListAnimFilenames", CType(value.Clone(), String()))
        End Set
    End Property

    Public Sub GetToolTip(ByRef tip As CLMToolTip)
        tip = TryCast(GetProp("ToolTip"), CLMToolTip)
        If tip Is Nothing Then tip = New CLMToolTip() : SetProp("ToolTip", tip)
    End Sub

    Public Sub CreatePreviewWindow(ByVal hwnd As Object)
        m_previewWnd = hwnd
    End Sub
    Public Sub DestroyPreviewWindow()
        StopAnim() : m_previewWnd = Nothing
    End Sub
    Public Sub LoadPreviewFiles()
        StopAnim()
    End Sub
    Public Sub PlayAnim()
        m_playing = m_previewWnd IsNot Nothing
    End Sub
    Public Sub StopAnim()
        m_playing = False
    End Sub

    Private Function Files() As String()
        Return If(IsIAnim, ListAnimFilenames, New String() {Filename})
    End Function

    ' bytes decoded in memory, bytes on the web, seconds over a 56 kbit/s modem (7000 bytes/s)
    Public Sub GetTimeAndSizeInfo(ByRef sizeMem As Integer, ByRef sizeWeb As Integer, ByRef seconds As Integer)
        sizeMem = 0 : sizeWeb = 0
        For Each f As String In Files()
            If f <> "" AndAlso IO.File.Exists(f) Then
                Dim n As Integer = CInt(New IO.FileInfo(f).Length)
                Dim s As Size = MediaSize(f)
                sizeWeb += n
                sizeMem += If(IsIAnim AndAlso Not s.IsEmpty, s.Width * s.Height * 4, n)
            End If
        Next
        seconds = CInt(Math.Ceiling(sizeWeb / 7000.0))
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        Dim f() As String = Files()
        Dim s As Size = If(f.Length > 0, MediaSize(f(0)), Size.Empty)
        If s.IsEmpty Then w = 160 : h = 120 Else w = s.Width : h = s.Height
    End Sub

    ' frame size from an AVI (avih) or FLI/FLC header, else from the image itself
    Private Shared Function MediaSize(ByVal f As String) As Size
        Try
            Dim b(71) As Byte, n As Integer
            Using s As New IO.FileStream(f, IO.FileMode.Open, IO.FileAccess.Read)
                n = s.Read(b, 0, 72)
            End Using
            If n = 72 AndAlso Text.Encoding.ASCII.GetString(b, 0, 4) = "RIFF" AndAlso Text.Encoding.ASCII.GetString(b, 8, 4) = "AVI " Then
                Return New Size(BitConverter.ToInt32(b, 64), BitConverter.ToInt32(b, 68))
            End If
            If n >= 12 AndAlso (BitConverter.ToUInt16(b, 4) = &HAF11 OrElse BitConverter.ToUInt16(b, 4) = &HAF12) Then
                Return New Size(BitConverter.ToUInt16(b, 8), BitConverter.ToUInt16(b, 10))
            End If
            Using img As Image = Image.FromFile(f)
                Return img.Size
            End Using
        Catch
            Return Size.Empty
        End Try
    End Function

    Public Overrides Sub GetEventsName(ByRef names As Object)
        names = New String() {"OnClick", "OnMouseEnter", "OnMouseLeave", "OnTerminate"}
    End Sub
    Public Overrides Sub GetEventsDescription(ByRef names As Object)
        names = New String() {"Click on the animation", "Mouse enters the animation", "Mouse leaves the animation", "End of the animation"}
    End Sub
End Class
