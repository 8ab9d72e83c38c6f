' Stand-in for the native engine's image object (LMHypImageWRP6.CLMImage, kind LMIMG): settings in the base bag
' (set, then read back); the picture work is done for real with System.Drawing (size, colours, rotation, flips, crop,
' transparent colour, masks regenerated into a picture file, download size). DrawInWindow does not draw into the
' window handle (the engine's renderer is not rebuilt); it does nothing.
Imports System.Drawing.Imaging

Public Class CLMImage
    Inherits CLMObject
    Private m_thumb As Integer

    Public Sub New()
        Kind = "LMIMG"
    End Sub

    ' ---- masks: {source0, colour0, source1, colour1...} ----
    Private Function Masks() As String()
        Return CType(GetProp("Masks", New String() {}), String())
    End Function
    Public Overrides Sub GetNMasks(ByRef n As Integer, Optional ByRef n2 As Integer = 0)
        n = Masks().Length \ 2 : n2 = n
    End Sub
    Public Sub GetMask(ByVal index As Integer, ByRef source As String, ByRef color As String)
        Dim m As String() = Masks()
        If index < 0 OrElse 2 * index + 1 >= m.Length Then source = "" : color = "" : Return
        source = m(2 * index) : color = m(2 * index + 1)
    End Sub
    Public Sub AddMask(ByVal source As String, ByVal color As String)
        Dim l As New List(Of String)(Masks())
        l.Add(If(source, "")) : l.Add(If(color, ""))
        SetProp("Masks", l.ToArray())
    End Sub
    Public Sub ClearMasks()
        SetProp("Masks", New String() {})
    End Sub
    Public Sub SetMaskSource(ByVal source As String)
        SetProp("MaskSource", If(source, ""))
    End Sub
    Public Sub GetMaskSource(ByRef source As String)
        source = CStr(GetProp("MaskSource", ""))
    End Sub
    Public ReadOnly Property IsMaskAvailable() As Boolean
        Get
            Return Masks().Length > 0
        End Get
    End Property
    ' Something to regenerate: the masks (the answer follows them, nothing sets it).
    Public Overrides Property supportsRegenerate() As Boolean
        Get
            Return IsMaskAvailable
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ' Builds the picture from the mask source and the masks (at w x h when no file gives a size) and uses it.
    Public Overrides Sub ReGenerate()
        Dim m As String() = Masks()
        If m.Length = 0 Then Return
        Dim k As CLMKernel = Kern(Me), src As String = CStr(GetProp("MaskSource", ""))
        Using b As Bitmap = Compose(k, src, m, w, h)
            Filename = SaveGenerated(k, b, "IMG|" & src & "|" & String.Join("|", m) & "|" & w & "x" & h & "|" & String.Join(",", PaletteOf(k, m)))
        End Using
    End Sub
    Private Shared Function PaletteOf(ByVal k As CLMKernel, ByVal m As String()) As String()
        Dim l As New List(Of String)
        For i As Integer = 1 To m.Length - 1 Step 2 : l.Add(ToColor(k, m(i), Color.Black).ToArgb().ToString()) : Next
        Return l.ToArray()
    End Function

    ' ---- picture settings ----
    Public Property Rotation() As Integer
        Get
            Return CInt(GetProp("Rotation", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Rotation", value)
        End Set
    End Property
    Public Property FlipHorz() As Boolean
        Get
            Return CBool(GetProp("FlipHorz", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("FlipHorz", value)
        End Set
    End Property
    Public Property FlipVert() As Boolean
        Get
            Return CBool(GetProp("FlipVert", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("FlipVert", value)
        End Set
    End Property
    Public Sub GetTransColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef invisible As Boolean)
        Dim c As Integer() = CType(GetProp("TransColor", New Integer() {255, 255, 255}), Integer())
        r = c(0) : g = c(1) : b = c(2) : invisible = CBool(GetProp("TransInvisible", False))
    End Sub
    Public Sub SetTransColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal invisible As Boolean)
        SetProp("TransColor", New Integer() {r, g, b}) : SetProp("TransInvisible", invisible)
    End Sub
    Public Sub GetCropRgn(ByRef left As Integer, ByRef top As Integer, ByRef right As Integer, ByRef bottom As Integer)
        Dim c As Integer() = CType(GetProp("CropRgn", New Integer() {0, 0, 0, 0}), Integer())
        left = c(0) : top = c(1) : right = c(2) : bottom = c(3)
    End Sub
    Public Sub SetCropRgn(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        SetProp("CropRgn", New Integer() {left, top, right, bottom})
    End Sub

    ' The picture as shown: the file with rotation, flips, crop and transparent colour applied (Nothing without file).
    Private Function Picture() As Bitmap
        Using b As Bitmap = LoadBitmap(Kern(Me), Filename)
            If b Is Nothing Then Return Nothing
            Return Transform(b, Rotation, FlipHorz, FlipVert, CType(GetProp("CropRgn", Nothing), Integer()), CType(GetProp("TransColor", Nothing), Integer()), CBool(GetProp("TransInvisible", False)))
        End Using
    End Function

    ' After the setup dialog the object takes the size of the picture as now set up.
    Public Sub SetImageAfterConfigure()
        Using p As Bitmap = Picture()
            If p IsNot Nothing Then w = p.Width : h = p.Height
        End Using
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        Using p As Bitmap = Picture()
            If p Is Nothing Then w = 100 : h = 100 Else w = p.Width : h = p.Height
        End Using
    End Sub

    Public Sub GetWHBitmap(ByRef w As Integer, ByRef h As Integer)
        Using b As Bitmap = LoadBitmap(Kern(Me), Filename)
            If b Is Nothing Then w = 0 : h = 0 Else w = b.Width : h = b.Height
        End Using
    End Sub

    ' Colours the file's pixel format can hold.
    Public Sub GetNColors(ByRef n As Integer)
        Dim fmt As PixelFormat = PixelFormat.Undefined
        Using b As Bitmap = LoadBitmap(Kern(Me), Filename, fmt)
            If b Is Nothing Then n = 0 : Return
        End Using
        Dim bits As Integer = Image.GetPixelFormatSize(fmt)
        n = If(bits >= 24 OrElse bits = 0, 16777216, 1 << bits)
    End Sub

    ' The global compression: the program's preference handed to the kernel, else 75.
    Public Sub GetGlobalCompression(ByRef pc As Integer)
        pc = 75
        Dim k As Object = Kern(Me)
        If k Is Nothing OrElse k.GetType().GetMethod("GetApplicationData") Is Nothing Then Return
        Dim v As Object = k.GetApplicationData("Compression")
        If v IsNot Nothing AndAlso IsNumeric(v) AndAlso CInt(v) > 0 Then pc = CInt(v)
    End Sub

    ' size: the file's bytes; compressed: the picture at w x h as JPEG at the object's (else the global) compression
    ' (2 = best quality, 255 = smallest) except GIF and PNG files, kept as they are; seconds: compressed at 56 kbit/s.
    Public Sub GetTimeAndSizeInfo(ByRef size As Integer, ByRef compressed As Integer, ByRef seconds As Integer)
        size = 0 : compressed = 0 : seconds = 0
        Dim f As String = FilePath(Kern(Me), Filename)
        If f = "" OrElse Not IO.File.Exists(f) Then Return
        size = CInt(New IO.FileInfo(f).Length)
        compressed = size
        Dim ext As String = IO.Path.GetExtension(f).ToLowerInvariant()
        If ext <> ".gif" AndAlso ext <> ".png" Then
            Dim c As Integer = Compression
            If c = 0 Then GetGlobalCompression(c)
            Try
                Using p As Bitmap = Picture(), s As New Bitmap(p, Math.Max(1, If(w > 0, w, p.Width)), Math.Max(1, If(h > 0, h, p.Height))), ms As New IO.MemoryStream()
                    Dim enc As ImageCodecInfo = Array.Find(ImageCodecInfo.GetImageEncoders(), Function(e) e.MimeType = "image/jpeg")
                    Dim ps As New EncoderParameters(1)
                    ps.Param(0) = New EncoderParameter(Encoder.Quality, CLng(Math.Max(1, Math.Min(100, 100 - (c - 2) * 99 \ 253))))
                    s.Save(ms, enc, ps)
                    compressed = CInt(ms.Length)
                End Using
            Catch
            End Try
        End If
        seconds = CInt(Math.Ceiling(compressed * 8 / 56000.0))
    End Sub

    Public Sub GetToolTip(ByRef tip As CLMToolTip)
        tip = TryCast(GetProp("ToolTip"), CLMToolTip)
        If tip Is Nothing Then tip = New CLMToolTip() : SetProp("ToolTip", tip)
    End Sub

    ' The engine drew the picture into the window; the stand-in does not (see the top of the file).
    Public Sub DrawInWindow(ByVal hwnd As Object)
    End Sub

    ' A number naming the thumbnail Bitmap in the AppDomain ("LMTHUMB:<n>"); 0 without picture.
    Public Overrides Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
        Using p As Bitmap = Picture()
            If p Is Nothing Then Return 0
            Return Thumb(m_thumb, p, Color.White, "", w, h)
        End Using
    End Function
End Class
