' Stand-in for the native engine's button object (LMHypButtonWrp6.CLMButton, kind LMBUT) and its labels (CLMLabel):
' settings in the base bag (set, then read back); the three states' pictures (raised 0, pressed 1, over 2) are worked
' with System.Drawing for real (masks regenerated into picture files, rotation, flips, crop, transparent colour,
' sizes). DrawInWindow does not draw into the window handle (the engine's renderer is not rebuilt); it does nothing.
Imports System.Runtime.CompilerServices

Public Enum BUTTON_STYLE
    BUTTON_INVISIBLE = 0
    BUTTON_STYLE_2D = 1
    BUTTON_STYLE_3D = 2
    BUTTON_STYLE_BITMAP = 3
End Enum

Public Enum E_BUTTONTYPE
    BEVEL = 0
    RECT = 1
    THREE_STATES = 2
    BITMAP = 3
End Enum

Public Enum STYLE_TEXT
    STYLE_TEXT_ENGRAVED = 0
    STYLE_TEXT_NONE = 1
    STYLE_TEXT_EMBOSSED = 2
End Enum

' A label: a view on the settings of its owner's bag (a button state's text, or a menu look's text settings).
Public Class CLMLabel
    Private ReadOnly m_bag As Dictionary(Of String, Object), m_pre As String, m_text As String, m_color As String
    Private ReadOnly m_owner As CLMObject

    Public Sub New()
        Me.New(New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), "", "Text", "TextColorStr", Nothing)
    End Sub
    ' Keys: text, pre & Position/Style/OffsetX/OffsetY/FontStr, the colour string, and colour & "NoColor".
    Protected Friend Sub New(ByVal bag As Dictionary(Of String, Object), ByVal pre As String, ByVal textKey As String, ByVal colorKey As String, ByVal owner As CLMObject)
        m_bag = bag : m_pre = pre : m_text = textKey : m_color = colorKey : m_owner = owner
    End Sub

    Private Function V(ByVal key As String, ByVal def As Object) As Object
        Dim o As Object = Nothing
        Return If(m_bag.TryGetValue(key, o), o, def)
    End Function

    Public Property Text() As String
        Get
            Return CStr(V(m_text, ""))
        End Get
        Set(ByVal value As String)
            m_bag(m_text) = value
        End Set
    End Property
    Public Property Position() As Integer
        Get
            Return CInt(V(m_pre & "Position", 0))
        End Get
        Set(ByVal value As Integer)
            m_bag(m_pre & "Position") = value
        End Set
    End Property
    Public Property Style() As Integer
        Get
            Return CInt(V(m_pre & "Style", STYLE_TEXT.STYLE_TEXT_NONE))
        End Get
        Set(ByVal value As Integer)
            m_bag(m_pre & "Style") = value
        End Set
    End Property
    Public Property OffsetX() As Integer
        Get
            Return CInt(V(m_pre & "OffsetX", 0))
        End Get
        Set(ByVal value As Integer)
            m_bag(m_pre & "OffsetX") = value
        End Set
    End Property
    Public Property OffsetY() As Integer
        Get
            Return CInt(V(m_pre & "OffsetY", 0))
        End Get
        Set(ByVal value As Integer)
            m_bag(m_pre & "OffsetY") = value
        End Set
    End Property

    ' A font handle LMUtilCOM6.CLMUtil.ChooseFontA reads and sets (the label's font string is FontConverter's form).
    Public Sub GetFont(ByRef hfont As Long)
        hfont = FontHandle(m_bag, m_pre & "FontStr")
    End Sub
    Public Sub SetFont(ByVal hfont As Long)
        Dim d As String = FontOf(hfont)
        If d IsNot Nothing Then m_bag(m_pre & "FontStr") = d
    End Sub

    Public Sub GetTextColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef nocolor As Boolean)
        Dim c As Color = ToColor(Kern(m_owner), CStr(V(m_color, "")), Color.Black)
        r = c.R : g = c.G : b = c.B : nocolor = CBool(V(m_color & "NoColor", False))
    End Sub
    Public Sub SetTextColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal nocolor As Boolean)
        m_bag(m_color) = ColorStr(r, g, b) : m_bag(m_color & "NoColor") = nocolor
    End Sub
End Class

Public Class CLMButton
    Inherits CLMObject
    Private m_thumb As Integer

    Private Shared ReadOnly Defaults As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
        {"FrameWidthRaised", 1}, {"FrameWidthPressed", 1}, {"FrameWidthOver", 1},
        {"TexteUpStyle", 1}, {"TexteDnStyle", 1}, {"TexteOverStyle", 1},
        {"PressUseTxtRaisedText", True}, {"PressUseTxtRaisedSetting", True}, {"PressUseTxtRaisedColorSetting", True},
        {"OverUseTxtRaisedText", True}, {"OverUseTxtRaisedSetting", True}, {"OverUseTxtRaisedColorSetting", True},
        {"BgGColorRaisedStr", "192, 192, 192"}, {"BgGColorPressedStr", "192, 192, 192"}, {"BgGColorOverStr", "192, 192, 192"},
        {"FrameColorRaisedStr", "0, 0, 0"}, {"FrameColorPressedStr", "0, 0, 0"}, {"FrameColorOverStr", "0, 0, 0"},
        {"TexteUpColorStr", "0, 0, 0"}, {"TexteDnColorStr", "0, 0, 0"}, {"TexteOverColorStr", "0, 0, 0"}}
    Private Shared ReadOnly Files As String() = {"FilenameBitmapNotPress", "FilenameBitmapPress", "FilenameBitmapMouseOver"}
    Private Shared ReadOnly States As String() = {"Raised", "Pressed", "Over"}

    Public Sub New()
        Kind = "LMBUT"
        SetProp("ButtonStyle", CInt(BUTTON_STYLE.BUTTON_STYLE_2D))
        SetProp("NBranch", 2)
    End Sub

    Private Function P(<CallerMemberName> Optional ByVal name As String = "") As Object
        Dim d As Object = Nothing
        Defaults.TryGetValue(name, d)
        Return GetProp(name, d)
    End Function
    Private Sub SetP(ByVal v As Object, <CallerMemberName> Optional ByVal name As String = "")
        SetProp(name, v)
    End Sub

    Public Property FilenameBitmapNotPress() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FilenameBitmapPress() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FilenameBitmapMouseOver() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameWidthRaised() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property FrameWidthPressed() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property FrameWidthOver() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteUpStyle() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteDnStyle() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteOverStyle() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property PressUseTxtRaisedText() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property PressUseTxtRaisedSetting() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property PressUseTxtRaisedColorSetting() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property OverUseTxtRaisedText() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property OverUseTxtRaisedSetting() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property OverUseTxtRaisedColorSetting() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorRaisedStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorInvisibleRaised() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorRaisedStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorInvisibleRaised() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorPressedStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorInvisiblePressed() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorPressedStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorInvisiblePressed() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorOverStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property BgGColorInvisibleOver() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorOverStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorInvisibleOver() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property TexteUp() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteUpPosition() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteUpFontStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteDn() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteDnPosition() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteDnFontStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteDnOffsetX() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteDnOffsetY() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteOver() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteOverPosition() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteOverFontStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property TexteOverOffsetX() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property TexteOverOffsetY() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public ReadOnly Property TexteUpColorStr() As String
        Get
            Return CStr(P())
        End Get
    End Property
    Public ReadOnly Property TexteDnColorStr() As String
        Get
            Return CStr(P())
        End Get
    End Property
    Public ReadOnly Property TexteOverColorStr() As String
        Get
            Return CStr(P())
        End Get
    End Property

    ' ---- labels ----
    Public Sub GetLabelUp(ByRef label As CLMLabel)
        label = New CLMLabel(Props, "TexteUp", "TexteUp", "TexteUpColorStr", Me)
    End Sub
    Public Sub GetLabelDn(ByRef label As CLMLabel)
        label = New CLMLabel(Props, "TexteDn", "TexteDn", "TexteDnColorStr", Me)
    End Sub
    Public Sub GetLabelOver(ByRef label As CLMLabel)
        label = New CLMLabel(Props, "TexteOver", "TexteOver", "TexteOverColorStr", Me)
    End Sub

    ' ---- 2D colours of the states ----
    Private Sub GetCol(ByVal key As String, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer)
        Dim d As Object = Nothing
        Defaults.TryGetValue(key & "Str", d)
        Dim c As Color = ToColor(Kern(Me), CStr(GetProp(key & "Str", d)), Color.Black)
        r = c.R : g = c.G : b = c.B
    End Sub
    Private Sub SetCol(ByVal key As String, ByVal state As String, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetProp(key & state & "Str", ColorStr(r, g, b)) : SetProp(key & "Invisible" & state, inv)
    End Sub
    Public Sub GetBackgroundColorRaised(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("BgGColorRaised", r, g, b) : inv = BgGColorInvisibleRaised
    End Sub
    Public Sub SetBackgroundColorRaised(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("BgGColor", "Raised", r, g, b, inv)
    End Sub
    Public Sub GetBackgroundColorPressed(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("BgGColorPressed", r, g, b) : inv = BgGColorInvisiblePressed
    End Sub
    Public Sub SetBackgroundColorPressed(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("BgGColor", "Pressed", r, g, b, inv)
    End Sub
    Public Sub GetBackgroundColorOver(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("BgGColorOver", r, g, b) : inv = BgGColorInvisibleOver
    End Sub
    Public Sub SetBackgroundColorOver(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("BgGColor", "Over", r, g, b, inv)
    End Sub
    Public Sub GetFrameColorRaised(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("FrameColorRaised", r, g, b) : inv = FrameColorInvisibleRaised
    End Sub
    Public Sub SetFrameColorRaised(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("FrameColor", "Raised", r, g, b, inv)
    End Sub
    Public Sub GetFrameColorPressed(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("FrameColorPressed", r, g, b) : inv = FrameColorInvisiblePressed
    End Sub
    Public Sub SetFrameColorPressed(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("FrameColor", "Pressed", r, g, b, inv)
    End Sub
    Public Sub GetFrameColorOver(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef inv As Boolean)
        GetCol("FrameColorOver", r, g, b) : inv = FrameColorInvisibleOver
    End Sub
    Public Sub SetFrameColorOver(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal inv As Boolean)
        SetCol("FrameColor", "Over", r, g, b, inv)
    End Sub

    ' ---- masks of a state: {source0, colour0, source1, colour1...} ----
    Private Function Masks(ByVal state As Integer) As String()
        Return CType(GetProp("Masks" & state, New String() {}), String())
    End Function
    Public Overrides Sub GetNMasks(ByRef state As Integer, Optional ByRef n As Integer = 0)
        n = Masks(state).Length \ 2
    End Sub
    Public Sub GetMask(ByVal state As Integer, ByVal index As Integer, ByRef source As String, ByRef color As String)
        Dim m As String() = Masks(state)
        If index < 0 OrElse 2 * index + 1 >= m.Length Then source = "" : color = "" : Return
        source = m(2 * index) : color = m(2 * index + 1)
    End Sub
    Public Sub AddMask(ByVal state As Integer, ByVal source As String, ByVal color As String)
        Dim l As New List(Of String)(Masks(state))
        l.Add(If(source, "")) : l.Add(If(color, ""))
        SetProp("Masks" & state, l.ToArray())
    End Sub
    Public Sub ClearMasks(ByVal state As Integer)
        SetProp("Masks" & state, New String() {})
    End Sub
    Public Sub SetMaskSource(ByVal state As Integer, ByVal source As String)
        SetProp("MaskSource" & state, If(source, ""))
    End Sub
    Public Sub GetMaskSource(ByVal state As Integer, ByRef source As String)
        source = CStr(GetProp("MaskSource" & state, ""))
    End Sub
    Public ReadOnly Property IsMaskAvailable() As Boolean
        Get
            Return Masks(0).Length + Masks(1).Length + Masks(2).Length > 0
        End Get
    End Property
    ' Something to regenerate: masks on a state (the answer follows them, nothing sets it).
    Public Overrides Property supportsRegenerate() As Boolean
        Get
            Return IsMaskAvailable
        End Get
        Set(ByVal value As Boolean)
        End Set
    End Property

    ' Each state with masks gets its picture built from its mask source and masks (w x h when no file gives a size).
    Public Overrides Sub ReGenerate()
        Dim k As CLMKernel = Kern(Me)
        For s As Integer = 0 To 2
            Dim m As String() = Masks(s)
            If m.Length = 0 Then Continue For
            Dim src As String = CStr(GetProp("MaskSource" & s, ""))
            Dim cols As New List(Of String)
            For i As Integer = 1 To m.Length - 1 Step 2 : cols.Add(ToColor(k, m(i), Color.Black).ToArgb().ToString()) : Next
            Using b As Bitmap = Compose(k, src, m, w, h)
                SetProp(Files(s), SaveGenerated(k, b, "BUT|" & src & "|" & String.Join("|", m) & "|" & w & "x" & h & "|" & String.Join(",", cols)))
            End Using
        Next
    End Sub

    ' ---- pictures of the states: 0 raised, 1 pressed, 2 over ----
    Public Function GetBmpFilename(ByVal state As Integer) As String
        If state < 0 OrElse state > 2 Then Return ""
        Return CStr(GetProp(Files(state), ""))
    End Function
    Public Sub SetRotation(ByVal state As Integer, ByVal angle As Integer)
        SetProp("Rotation" & state, angle)
    End Sub
    Public Function GetRotation(ByVal state As Integer) As Integer
        Return CInt(GetProp("Rotation" & state, 0))
    End Function
    Public Sub SetFlipHorz(ByVal state As Integer, ByVal flip As Boolean)
        SetProp("FlipHorz" & state, flip)
    End Sub
    Public Function GetFlipHorz(ByVal state As Integer) As Boolean
        Return CBool(GetProp("FlipHorz" & state, False))
    End Function
    Public Sub SetFlipVert(ByVal state As Integer, ByVal flip As Boolean)
        SetProp("FlipVert" & state, flip)
    End Sub
    Public Function GetFlipVert(ByVal state As Integer) As Boolean
        Return CBool(GetProp("FlipVert" & state, False))
    End Function
    Public Sub SetTransColor(ByVal state As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal invisible As Boolean)
        SetProp("TransColor" & state, New Integer() {r, g, b}) : SetProp("TransInvisible" & state, invisible)
    End Sub
    Public Sub GetTransColor(ByVal state As Integer, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef invisible As Boolean)
        Dim c As Integer() = CType(GetProp("TransColor" & state, New Integer() {255, 255, 255}), Integer())
        r = c(0) : g = c(1) : b = c(2) : invisible = CBool(GetProp("TransInvisible" & state, False))
    End Sub
    Public Sub SetCropRgn(ByVal state As Integer, ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        SetProp("CropRgn" & state, New Integer() {left, top, right, bottom})
    End Sub
    Public Sub GetCropRgn(ByVal state As Integer, ByRef left As Integer, ByRef top As Integer, ByRef right As Integer, ByRef bottom As Integer)
        Dim c As Integer() = CType(GetProp("CropRgn" & state, New Integer() {0, 0, 0, 0}), Integer())
        left = c(0) : top = c(1) : right = c(2) : bottom = c(3)
    End Sub

    ' A state's picture as shown (file, rotation, flips, crop, transparent colour); Nothing without file.
    Private Function Picture(ByVal s As Integer) As Bitmap
        Using b As Bitmap = LoadBitmap(Kern(Me), GetBmpFilename(s))
            If b Is Nothing Then Return Nothing
            Return Transform(b, GetRotation(s), GetFlipHorz(s), GetFlipVert(s), CType(GetProp("CropRgn" & s, Nothing), Integer()), CType(GetProp("TransColor" & s, Nothing), Integer()), CBool(GetProp("TransInvisible" & s, False)))
        End Using
    End Function

    ' After the setup dialog a picture button takes the size of its raised picture as now set up.
    Public Sub SetButtonAfterConfigure()
        If ButtonStyle <> BUTTON_STYLE.BUTTON_STYLE_BITMAP Then Return
        Using p As Bitmap = Picture(0)
            If p IsNot Nothing Then w = p.Width : h = p.Height
        End Using
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 100 : h = 30
        If ButtonStyle <> BUTTON_STYLE.BUTTON_STYLE_BITMAP Then Return
        Using p As Bitmap = Picture(0)
            If p IsNot Nothing Then w = p.Width : h = p.Height
        End Using
    End Sub

    Public Sub GetBestFitRect(ByVal w As Integer, ByVal h As Integer, ByVal w1 As Integer, ByVal h1 As Integer, ByRef left As Integer, ByRef top As Integer, ByRef wfinal As Integer, ByRef hfinal As Integer)
        BestFit(w, h, w1, h1, left, top, wfinal, hfinal)
    End Sub

    Public Sub GetToolTip(ByRef tip As CLMToolTip)
        tip = TryCast(GetProp("ToolTip"), CLMToolTip)
        If tip Is Nothing Then tip = New CLMToolTip() : SetProp("ToolTip", tip)
    End Sub

    ' The engine drew the state into the window; the stand-in does not (see the top of the file).
    Public Sub DrawInWindow(ByVal state As Integer, ByVal hwnd As Object)
    End Sub

    ' A number naming the thumbnail Bitmap in the AppDomain ("LMTHUMB:<n>"): the raised picture, or the 2D face.
    Public Overrides Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
        Using p As Bitmap = If(ButtonStyle = BUTTON_STYLE.BUTTON_STYLE_BITMAP, Picture(0), Nothing)
            Return Thumb(m_thumb, p, ToColor(Kern(Me), BgGColorRaisedStr, Color.Silver), TexteUp, w, h)
        End Using
    End Function

    Public Sub Dispose()
        DropThumb(m_thumb)
    End Sub
End Class
