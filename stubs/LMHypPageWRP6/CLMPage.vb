' Stand-in for the native engine's page object (LMHypPageWRP6.CLMPage): the kernel's current page; title, colour,
' background, password, meta tags and masks are kept in the base bag (set, then read back). ReGenerate paints the
' mask colours over the mask source with System.Drawing and makes the result the page's background file.
Public Class CLMPage
    Inherits CLMObject

    Public Sub New()
        Kind = "LMPAGE"
    End Sub

    Public Property CaptionTitle() As String
        Get
            Return CStr(GetProp("CaptionTitle", ""))
        End Get
        Set(ByVal value As String)
            SetProp("CaptionTitle", value)
        End Set
    End Property
    Public Property BackgroundFile() As String
        Get
            Return CStr(GetProp("BackgroundFile", ""))
        End Get
        Set(ByVal value As String)
            SetProp("BackgroundFile", value)
        End Set
    End Property
    Public Property BackgroundFileFlag() As Boolean
        Get
            Return CBool(GetProp("BackgroundFileFlag", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BackgroundFileFlag", value)
        End Set
    End Property
    Public Property Login() As String
        Get
            Return CStr(GetProp("Login", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Login", value)
        End Set
    End Property
    Public Property Password() As String
        Get
            Return CStr(GetProp("Password", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Password", value)
        End Set
    End Property
    ' seconds
    Public Property TimeSession() As Integer
        Get
            Return CInt(GetProp("TimeSession", 1800))
        End Get
        Set(ByVal value As Integer)
            SetProp("TimeSession", value)
        End Set
    End Property

    ' background colour: the bag's BgGColorStr, "r, g, b" as the colour editors write it (white until one is set)
    Public Overrides Property BgGColorStr() As String
        Get
            Return CStr(GetProp("BgGColorStr", "255, 255, 255"))
        End Get
        Set(ByVal value As String)
            SetProp("BgGColorStr", value)
        End Set
    End Property
    Public Sub SetColor(ByVal r As Byte, ByVal g As Byte, ByVal b As Byte, ByVal flag As Boolean)
        BgGColorStr = r & ", " & g & ", " & b
        SetProp("ColorFlag", flag)
    End Sub
    Public Sub GetColor(ByRef r As Byte, ByRef g As Byte, ByRef b As Byte, ByRef flag As Boolean)
        Dim p() As String = Split(BgGColorStr, ",")
        If p.Length < 3 Then p = New String() {"255", "255", "255"}
        r = CByte(Val(p(0))) : g = CByte(Val(p(1))) : b = CByte(Val(p(2)))
        flag = CBool(GetProp("ColorFlag", False))
    End Sub

    Public Sub GetToolTip(ByRef tip As CLMToolTip)
        tip = TryCast(GetProp("ToolTip"), CLMToolTip)
        If tip Is Nothing Then tip = New CLMToolTip() : SetProp("ToolTip", tip)
    End Sub

    ' masks: a source image and, in order, mask files with the colour painted where each mask is light
    Public Sub SetMaskSource(ByVal f As String)
        SetProp("MaskSource", f)
    End Sub
    Public Sub GetMaskSource(ByRef f As String)
        f = CStr(GetProp("MaskSource", ""))
    End Sub
    Public Sub ClearMasks()
        SetProp("MaskFiles", New String() {}) : SetProp("MaskColors", New String() {})
    End Sub
    Private Function MaskList(ByVal key As String) As List(Of String)
        Return New List(Of String)(CType(GetProp(key, New String() {}), String()))
    End Function
    Public Sub AddMask(ByVal f As String, ByVal color As String)
        Dim fs As List(Of String) = MaskList("MaskFiles"), cs As List(Of String) = MaskList("MaskColors")
        fs.Add(f) : cs.Add(color)
        SetProp("MaskFiles", fs.ToArray()) : SetProp("MaskColors", cs.ToArray())
    End Sub
    Public Overrides Sub GetNMasks(ByRef n As Integer, Optional ByRef n2 As Integer = 0)
        n = MaskList("MaskFiles").Count : n2 = n
    End Sub
    Public Sub GetMask(ByVal i As Integer, ByRef f As String, ByRef color As String)
        f = MaskList("MaskFiles")(i) : color = MaskList("MaskColors")(i)
    End Sub

    Public Overrides Sub ReGenerate()
        Dim src As String = CStr(GetProp("MaskSource", ""))
        If src = "" OrElse Not IO.File.Exists(src) Then Return
        Dim k As CLMKernel = Kernel()
        Dim outDir As String = IO.Path.GetTempPath()
        If k IsNot Nothing Then
            Dim d As String = "" : k.GetCacheDir(d)
            If d <> "" Then outDir = d
        End If
        Dim outFile As String = IO.Path.Combine(outDir, ObjectName & "_" & IO.Path.GetFileNameWithoutExtension(src) & ".png")
        Using s0 As Image = Image.FromFile(src), bmp As New Bitmap(s0)
            Dim fs As List(Of String) = MaskList("MaskFiles"), cs As List(Of String) = MaskList("MaskColors")
            For i As Integer = 0 To fs.Count - 1
                If k Is Nothing OrElse Not IO.File.Exists(fs(i)) Then Continue For
                Dim a As Double = 1, r As Integer, g As Integer, b As Integer
                k.FindColorInPalette(cs(i), a, r, g, b)
                Using m As New Bitmap(fs(i))
                    For y As Integer = 0 To Math.Min(bmp.Height, m.Height) - 1
                        For x As Integer = 0 To Math.Min(bmp.Width, m.Width) - 1
                            Dim t As Double = m.GetPixel(x, y).GetBrightness() * a
                            If t > 0 Then
                                Dim p As Color = bmp.GetPixel(x, y)
                                bmp.SetPixel(x, y, Color.FromArgb(p.A, CInt(p.R + (r - p.R) * t), CInt(p.G + (g - p.G) * t), CInt(p.B + (b - p.B) * t)))
                            End If
                        Next
                    Next
                End Using
            Next
            bmp.Save(outFile, Imaging.ImageFormat.Png)
        End Using
        BackgroundFile = outFile
        BackgroundFileFlag = True
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 800 : h = 600
    End Sub
    Public Overrides Sub GetEventsName(ByRef names As Object)
        names = New String() {"OnLoad", "OnUnload"}
    End Sub
    Public Overrides Sub GetEventsDescription(ByRef names As Object)
        names = New String() {"Page loaded", "Page left"}
    End Sub
End Class
