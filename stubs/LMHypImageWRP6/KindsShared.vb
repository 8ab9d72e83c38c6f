' Helpers shared by the stand-ins of the engine's object kinds (compiled into LMHypImageWRP6, LMHypButtonWrp6, LMHypTxtWRP6 and
' LMHypMenuWRP6; not part of the engine's interface): colour strings, bags written as XML, image work with
' System.Drawing (load, rotate, flip, crop, transparency, masks), font handles that LMUtilCOM6.CLMUtil.ChooseFontA
' reads ("LMFONT:<n>" in the AppDomain names an object with FontDesc) and thumbnails ("LMTHUMB:<n>" -> Bitmap).
Imports System.Collections.Generic
Imports System.IO
Imports System.Xml.Linq
Imports System.Drawing.Imaging
Imports LMHypKernelWrp6

Friend Module KindsShared
    ' Handle numbers, unique in the AppDomain (the kinds live in several assemblies).
    Public Function NextHandle() As Integer
        SyncLock GetType(AppDomain)
            Dim n As Integer = CInt(If(AppDomain.CurrentDomain.GetData("LMHANDLE:next"), &H4C460000)) + 1
            AppDomain.CurrentDomain.SetData("LMHANDLE:next", n)
            Return n
        End SyncLock
    End Function

    Public Function Kern(ByVal o As CLMObject) As CLMKernel
        Dim k As CLMKernel = Nothing
        If o IsNot Nothing Then o.GetKernel(k)
        Return k
    End Function

    ' ---- colours: a palette colour's name, "ARGB:AARRGGBB" or "r, g, b" (as the program's colour editors write it) ----
    Public Function ToColor(ByVal k As CLMKernel, ByVal s As String, ByVal def As Color) As Color
        If String.IsNullOrEmpty(s) Then Return def
        Dim a As Double = 1, r, g, b As Integer
        If k IsNot Nothing Then
            k.FindColorInPalette(s, a, r, g, b)
            Return Color.FromArgb(CInt(Math.Max(0, Math.Min(1, a)) * 255), r, g, b)
        End If
        If s.StartsWith("ARGB:", StringComparison.OrdinalIgnoreCase) AndAlso s.Length >= 13 Then
            Try
                Dim v As Long = Convert.ToInt64(s.Substring(5, 8), 16)
                Return Color.FromArgb(CInt((v >> 24) And 255), CInt((v >> 16) And 255), CInt((v >> 8) And 255), CInt(v And 255))
            Catch
            End Try
        End If
        Dim rgb As String() = s.Split(","c)
        If rgb.Length = 3 AndAlso IsNumeric(rgb(0)) AndAlso IsNumeric(rgb(1)) AndAlso IsNumeric(rgb(2)) Then Return Color.FromArgb(CInt(rgb(0)) And 255, CInt(rgb(1)) And 255, CInt(rgb(2)) And 255)
        Return def
    End Function

    Public Function ColorStr(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer) As String
        Return (r And 255) & ", " & (g And 255) & ", " & (b And 255)
    End Function

    ' ---- bags ----
    Public Function BagToXml(ByVal name As String, ByVal bag As Dictionary(Of String, Object)) As XElement
        Dim e As New XElement(name)
        For Each kv As KeyValuePair(Of String, Object) In bag
            Dim p As XElement = CLMObject.ValueToXml("p", kv.Value) : p.SetAttributeValue("name", kv.Key) : e.Add(p)
        Next
        Return e
    End Function

    Public Sub BagFromXml(ByVal e As XElement, ByVal bag As Dictionary(Of String, Object))
        bag.Clear()
        For Each p As XElement In e.Elements("p") : bag(CStr(p.Attribute("name"))) = CLMObject.ValueFromXml(p) : Next
    End Sub

    Public Sub BagCopy(ByVal src As Dictionary(Of String, Object), ByVal dst As Dictionary(Of String, Object))
        dst.Clear()
        For Each kv As KeyValuePair(Of String, Object) In src : dst(kv.Key) = CLMObject.CloneValue(kv.Value) : Next
    End Sub

    ' ---- images ----
    Public Function FilePath(ByVal k As CLMKernel, ByVal f As String) As String
        If String.IsNullOrEmpty(f) Then Return ""
        Dim p As String = f.Replace("\"c, Path.DirectorySeparatorChar)
        If Not Path.IsPathRooted(p) AndAlso k IsNot Nothing AndAlso k.ScnPath <> "" Then p = Path.Combine(k.ScnPath.Replace("\"c, Path.DirectorySeparatorChar), p)
        Return p
    End Function

    Public Function IsValue(ByVal spec As String) As Boolean
        Return spec IsNot Nothing AndAlso spec.StartsWith("Value:", StringComparison.OrdinalIgnoreCase)
    End Function

    ' The file as a 32-bit bitmap (Nothing when it cannot be read); fmt gets the file's own pixel format.
    Public Function LoadBitmap(ByVal k As CLMKernel, ByVal f As String, Optional ByRef fmt As PixelFormat = PixelFormat.Undefined) As Bitmap
        If String.IsNullOrEmpty(f) OrElse IsValue(f) Then Return Nothing
        Try
            Using fs As New FileStream(FilePath(k, f), FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(fs)
                fmt = img.PixelFormat
                Return New Bitmap(img)
            End Using
        Catch
            Return Nothing
        End Try
    End Function

    ' Rotation (clockwise, multiples of 90), vertical then horizontal flip, crop (inclusive corners; right or bottom 0 =
    ' whole picture), then the transparent colour when inv is set. The result is a new bitmap.
    Public Function Transform(ByVal src As Bitmap, ByVal rot As Integer, ByVal fh As Boolean, ByVal fv As Boolean, ByVal crop As Integer(), ByVal trans As Integer(), ByVal inv As Boolean) As Bitmap
        Dim b As New Bitmap(src)
        Select Case ((rot Mod 360) + 360) Mod 360
            Case 90 : b.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Case 180 : b.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Case 270 : b.RotateFlip(RotateFlipType.Rotate270FlipNone)
        End Select
        If fv Then b.RotateFlip(RotateFlipType.RotateNoneFlipY)
        If fh Then b.RotateFlip(RotateFlipType.RotateNoneFlipX)
        If crop IsNot Nothing AndAlso crop(2) > 0 AndAlso crop(3) > 0 Then
            Dim r As Rectangle = Rectangle.Intersect(New Rectangle(crop(0), crop(1), crop(2) - crop(0) + 1, crop(3) - crop(1) + 1), New Rectangle(0, 0, b.Width, b.Height))
            If r.Width > 0 AndAlso r.Height > 0 AndAlso r.Size <> b.Size Then
                Dim c As Bitmap = b.Clone(r, PixelFormat.Format32bppArgb) : b.Dispose() : b = c
            End If
        End If
        If inv AndAlso trans IsNot Nothing Then b.MakeTransparent(Color.FromArgb(trans(0) And 255, trans(1) And 255, trans(2) And 255))
        Return b
    End Function

    Private Function Pixels(ByVal b As Bitmap) As Integer()
        Dim d As BitmapData = b.LockBits(New Rectangle(0, 0, b.Width, b.Height), ImageLockMode.ReadOnly, PixelFormat.Format32bppArgb)
        Dim a(b.Width * b.Height - 1) As Integer
        Runtime.InteropServices.Marshal.Copy(d.Scan0, a, 0, a.Length)
        b.UnlockBits(d)
        Return a
    End Function

    Private Function Grey(ByVal p As Integer) As Double
        Return (((p >> 16) And 255) * 0.299 + ((p >> 8) And 255) * 0.587 + (p And 255) * 0.114) / 255
    End Function

    Private Function ValueOf(ByVal spec As String) As Integer
        Return Math.Max(0, Math.Min(255, CInt(Val(spec.Substring(6)))))
    End Function

    ' Masks: {source0, colour0, source1, colour1...}. The picture is the source (a file, or "Value:n": a flat grey n),
    ' each mask (a file's grey levels, or "Value:n" everywhere) laying its colour over the source's shading with that
    ' weight. Size: the source file's, else the first mask file's, else w x h.
    Public Function Compose(ByVal k As CLMKernel, ByVal source As String, ByVal masks As String(), ByVal w As Integer, ByVal h As Integer) As Bitmap
        Dim src As Bitmap = LoadBitmap(k, source)
        Dim mb As New List(Of Bitmap)
        For i As Integer = 0 To masks.Length \ 2 - 1 : mb.Add(LoadBitmap(k, masks(2 * i))) : Next
        Dim sz As New Size(Math.Max(1, w), Math.Max(1, h))
        If src IsNot Nothing Then
            sz = src.Size
        Else
            For Each m As Bitmap In mb
                If m IsNot Nothing Then sz = m.Size : Exit For
            Next
        End If
        Dim outb As New Bitmap(sz.Width, sz.Height, PixelFormat.Format32bppArgb)
        Using g As Graphics = Graphics.FromImage(outb)
            If src IsNot Nothing Then
                g.DrawImage(src, 0, 0, sz.Width, sz.Height)
            Else
                Dim v As Integer = If(IsValue(source), ValueOf(source), 255)
                g.Clear(Color.FromArgb(v, v, v))
            End If
        End Using
        Dim px As Integer() = Pixels(outb)
        For i As Integer = 0 To mb.Count - 1
            Dim c As Color = ToColor(k, masks(2 * i + 1), Color.Black)
            Dim mp As Integer() = Nothing
            Dim cw As Double = If(IsValue(masks(2 * i)), ValueOf(masks(2 * i)) / 255.0, 1)
            If mb(i) IsNot Nothing Then
                Using sc As New Bitmap(mb(i), sz) : mp = Pixels(sc) : End Using
            ElseIf Not IsValue(masks(2 * i)) Then
                Continue For
            End If
            Dim cc As Integer() = {c.R, c.G, c.B}
            For j As Integer = 0 To px.Length - 1
                Dim wgt As Double = If(mp Is Nothing, cw, Grey(mp(j))) * c.A / 255.0
                If wgt <= 0 Then Continue For
                Dim p As Integer = px(j), lum As Double = Grey(p), n As Integer = p And &HFF000000
                For ch As Integer = 0 To 2
                    Dim pv As Integer = (p >> (16 - 8 * ch)) And 255
                    Dim t As Double = If(lum < 0.5, 2 * lum * cc(ch), 255 - 2 * (1 - lum) * (255 - cc(ch)))
                    n = n Or (CInt(Math.Max(0, Math.Min(255, pv + (t - pv) * wgt))) << (16 - 8 * ch))
                Next
                px(j) = n
            Next
        Next
        Dim d As BitmapData = outb.LockBits(New Rectangle(0, 0, sz.Width, sz.Height), ImageLockMode.WriteOnly, PixelFormat.Format32bppArgb)
        Runtime.InteropServices.Marshal.Copy(px, 0, d.Scan0, px.Length)
        outb.UnlockBits(d)
        If src IsNot Nothing Then src.Dispose()
        For Each m As Bitmap In mb
            If m IsNot Nothing Then m.Dispose()
        Next
        Return outb
    End Function

    ' Saves a generated picture in the kernel's cache folder under a name made from what it was made of.
    Public Function SaveGenerated(ByVal k As CLMKernel, ByVal b As Bitmap, ByVal recipe As String) As String
        Dim dir As String = Nothing
        If k IsNot Nothing Then k.GetCacheDir(dir)
        If String.IsNullOrEmpty(dir) Then dir = Path.Combine(Path.GetTempPath(), "LMHypKernelCache")
        Directory.CreateDirectory(dir)
        Dim hash As Byte()
        Using md As Security.Cryptography.MD5 = Security.Cryptography.MD5.Create()
            hash = md.ComputeHash(Text.Encoding.UTF8.GetBytes(recipe))
        End Using
        Dim f As String = Path.Combine(dir, "gen_" & BitConverter.ToString(hash).Replace("-", "") & ".png")
        b.Save(f, ImageFormat.Png)
        Return f
    End Function

    ' The largest rectangle of w x h's proportions inside w1 x h1, centred.
    Public Sub BestFit(ByVal w As Integer, ByVal h As Integer, ByVal w1 As Integer, ByVal h1 As Integer, ByRef l As Integer, ByRef t As Integer, ByRef wf As Integer, ByRef hf As Integer)
        If w <= 0 OrElse h <= 0 Then l = 0 : t = 0 : wf = w1 : hf = h1 : Return
        Dim s As Double = Math.Min(w1 / w, h1 / h)
        wf = CInt(Math.Floor(w * s)) : hf = CInt(Math.Floor(h * s))
        l = (w1 - wf) \ 2 : t = (h1 - hf) \ 2
    End Sub

    ' A w x h thumbnail (magenta is the transparent colour the program's list takes out) of a picture, or of a filled
    ' box with a caption, registered under handle (made on first use).
    Public Function Thumb(ByRef handle As Integer, ByVal pic As Bitmap, ByVal fill As Color, ByVal caption As String, ByVal w As Integer, ByVal h As Integer) As Integer
        w = Math.Max(1, w) : h = Math.Max(1, h)
        Dim t As New Bitmap(w, h)
        Using g As Graphics = Graphics.FromImage(t)
            g.Clear(Color.Magenta)
            If pic IsNot Nothing Then
                Dim l, tp, wf, hf As Integer
                BestFit(pic.Width, pic.Height, w, h, l, tp, wf, hf)
                g.DrawImage(pic, l, tp, wf, hf)
            Else
                Using br As New SolidBrush(fill) : g.FillRectangle(br, 0, 0, w, h) : End Using
                g.DrawRectangle(Pens.Gray, 0, 0, w - 1, h - 1)
                If Not String.IsNullOrEmpty(caption) Then
                    Using f As New Font(FontFamily.GenericSansSerif, Math.Max(5, h / 4.0F), GraphicsUnit.Pixel)
                        g.DrawString(caption, f, Brushes.Black, New RectangleF(1, 1, w - 2, h - 2))
                    End Using
                End If
            End If
        End Using
        If handle = 0 Then handle = NextHandle()
        Dim old As Bitmap = TryCast(AppDomain.CurrentDomain.GetData("LMTHUMB:" & handle), Bitmap)
        AppDomain.CurrentDomain.SetData("LMTHUMB:" & handle, t)
        If old IsNot Nothing Then old.Dispose()
        Return handle
    End Function

    Public Sub DropThumb(ByRef handle As Integer)
        If handle = 0 Then Return
        Dim old As Bitmap = TryCast(AppDomain.CurrentDomain.GetData("LMTHUMB:" & handle), Bitmap)
        AppDomain.CurrentDomain.SetData("LMTHUMB:" & handle, Nothing)
        If old IsNot Nothing Then old.Dispose()
        handle = 0
    End Sub

    ' ---- fonts ----
    Public Function FontHandle(ByVal bag As Dictionary(Of String, Object), ByVal key As String) As Integer
        Dim n As Integer = NextHandle()
        AppDomain.CurrentDomain.SetData("LMFONT:" & n, New FontRef(bag, key))
        Return n
    End Function

    ' The FontDesc of the holder a font handle names (Nothing when none).
    Public Function FontOf(ByVal handle As Long) As String
        Dim o As Object = AppDomain.CurrentDomain.GetData("LMFONT:" & handle)
        If o Is Nothing Then Return Nothing
        Try
            Return CStr(o.FontDesc)
        Catch
            Return Nothing
        End Try
    End Function

    Public Function MakeFont(ByVal desc As String) As Font
        Try
            If Not String.IsNullOrEmpty(desc) Then Return CType(New FontConverter().ConvertFromInvariantString(desc), Font)
        Catch
        End Try
        Return New Font(FontFamily.GenericSansSerif, 9)
    End Function
End Module

' The font of one bag entry (a FontConverter invariant string), as LMUtilCOM6.CLMUtil.ChooseFontA reads and sets it.
Friend NotInheritable Class FontRef
    Private ReadOnly m_bag As Dictionary(Of String, Object), m_key As String
    Friend Sub New(ByVal bag As Dictionary(Of String, Object), ByVal key As String)
        m_bag = bag : m_key = key
    End Sub
    Public Property FontDesc() As String
        Get
            Dim v As Object = Nothing
            Return If(m_bag.TryGetValue(m_key, v) AndAlso CStr(v) <> "", CStr(v), "Arial, 9pt")
        End Get
        Set(ByVal value As String)
            m_bag(m_key) = value
        End Set
    End Property
End Class
