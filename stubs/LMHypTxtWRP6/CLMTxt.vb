' Stand-in for the native engine's text object (LMHypTxtWRP6.CLMTxt, kind LMTXT) and its hyperlink styles
' (CLMTxtBranch): margins, colours, font, paragraph and tab data kept in the base bag (set, then read back, saved with
' the page). The rich text itself was edited and drawn by the engine, which is not rebuilt; DrawSetupLinkWindow does
' not draw into the window handle, it does nothing.
Public Class CLMTxt
    Inherits CLMObject
    Private m_thumb As Integer

    Public Sub New()
        Kind = "LMTXT"
        SetProp("BgColorStr", "255, 255, 255") : SetProp("BgColorInvisible", True)
    End Sub

    Private Function I(ByVal key As String) As Integer
        Return CInt(GetProp(key, 0))
    End Function
    Public Property margeleft() As Integer
        Get
            Return I("margeleft")
        End Get
        Set(ByVal value As Integer)
            SetProp("margeleft", value)
        End Set
    End Property
    Public Property margetop() As Integer
        Get
            Return I("margetop")
        End Get
        Set(ByVal value As Integer)
            SetProp("margetop", value)
        End Set
    End Property
    Public Property margeright() As Integer
        Get
            Return I("margeright")
        End Get
        Set(ByVal value As Integer)
            SetProp("margeright", value)
        End Set
    End Property
    Public Property margebottom() As Integer
        Get
            Return I("margebottom")
        End Get
        Set(ByVal value As Integer)
            SetProp("margebottom", value)
        End Set
    End Property
    Public Property marquee() As Boolean
        Get
            Return CBool(GetProp("marquee", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("marquee", value)
        End Set
    End Property
    Public Property ShowTabRuler() As Boolean
        Get
            Return CBool(GetProp("ShowTabRuler", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("ShowTabRuler", value)
        End Set
    End Property

    ' ---- colours: the document's background is the object's BgColorStr / BgColorInvisible ----
    Private Sub GetCol(ByVal key As String, ByVal def As Color, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer)
        Dim c As Color = ToColor(Kern(Me), CStr(GetProp(key, "")), def)
        r = c.R : g = c.G : b = c.B
    End Sub
    Private Sub SetCol(ByVal key As String, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer)
        SetProp(key, ColorStr(r, g, b))
    End Sub
    Public Sub GetDocumentBackgroundColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef transparent As Boolean)
        GetCol("BgColorStr", Color.White, r, g, b) : transparent = BgColorInvisible
    End Sub
    Public Sub SetDocumentBackgroundColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal transparent As Boolean)
        SetCol("BgColorStr", r, g, b) : BgColorInvisible = transparent
    End Sub
    Public Sub GetTextColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef transparent As Boolean)
        GetCol("TextColorStr", Color.Black, r, g, b) : transparent = CBool(GetProp("TextColorInvisible", False))
    End Sub
    Public Sub SetTextColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal transparent As Boolean)
        SetCol("TextColorStr", r, g, b) : SetProp("TextColorInvisible", transparent)
    End Sub
    Public Sub GetTextBackgroundColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef transparent As Boolean)
        GetCol("TextBgColorStr", Color.White, r, g, b) : transparent = CBool(GetProp("TextBgColorInvisible", True))
    End Sub
    Public Sub SetTextBackgroundColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal transparent As Boolean)
        SetCol("TextBgColorStr", r, g, b) : SetProp("TextBgColorInvisible", transparent)
    End Sub

    ' A font handle LMUtilCOM6.CLMUtil.ChooseFontA reads and sets (the text's FontStr, in FontConverter's form).
    Public Sub GetFont(ByRef hfont As Long)
        hfont = FontHandle(Props, "FontStr")
    End Sub

    ' ---- paragraph: alignment, left, right, first line, space before, after, line spacing ----
    Public Sub GetParagraphData(ByRef align As Integer, ByRef left As Integer, ByRef right As Integer, ByRef firstLine As Integer, ByRef before As Integer, ByRef after As Integer, ByRef lineSpacing As Integer)
        Dim p As Integer() = CType(GetProp("ParagraphData", New Integer(6) {}), Integer())
        align = p(0) : left = p(1) : right = p(2) : firstLine = p(3) : before = p(4) : after = p(5) : lineSpacing = p(6)
    End Sub
    Public Sub SetParagraphData(ByVal align As Integer, ByVal left As Integer, ByVal right As Integer, ByVal firstLine As Integer, ByVal before As Integer, ByVal after As Integer, ByVal lineSpacing As Integer)
        SetProp("ParagraphData", New Integer() {align, left, right, firstLine, before, after, lineSpacing})
    End Sub

    ' ---- tabs: default step, ruler shown, and the tab stops (positions, alignments, leaders; Nothing when none) ----
    Public Sub GetTabData(ByRef defaultTab As Integer, ByRef ruler As Integer, ByRef positions As Integer(), ByRef alignments As Integer(), ByRef leaders As Integer())
        defaultTab = CInt(GetProp("DefaultTab", 25)) : ruler = If(ShowTabRuler, -1, 0)
        positions = TabList("TabPositions") : alignments = TabList("TabAlignments") : leaders = TabList("TabLeaders")
    End Sub
    Private Function TabList(ByVal key As String) As Integer()
        Dim a As Integer() = CType(GetProp(key, New Integer() {}), Integer())
        Return If(a.Length = 0, Nothing, CType(a.Clone(), Integer()))
    End Function
    Public Sub SetTabData(ByVal defaultTab As Integer, ByVal ruler As Boolean, ByVal positions As Integer(), ByVal alignments As Integer(), ByVal leaders As Integer())
        SetProp("DefaultTab", defaultTab) : ShowTabRuler = ruler
        SetProp("TabPositions", If(positions, New Integer() {}).Clone()) : SetProp("TabAlignments", If(alignments, New Integer() {}).Clone()) : SetProp("TabLeaders", If(leaders, New Integer() {}).Clone())
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 200 : h = 100
    End Sub

    ' A number naming the thumbnail Bitmap in the AppDomain ("LMTHUMB:<n>"): the background with the object's name.
    Public Overrides Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
        Dim r, g, b As Integer
        GetCol("BgColorStr", Color.White, r, g, b)
        Return Thumb(m_thumb, Nothing, If(BgColorInvisible, Color.White, Color.FromArgb(r, g, b)), ObjectName, w, h)
    End Function
End Class

' The styles of a text link (active and visited: used, colour, strike, underline, background colour, transparent
' background) and the events a link offers.
Public Class CLMTxtBranch
    Private ReadOnly m_data As New Dictionary(Of String, Object())(StringComparer.OrdinalIgnoreCase) From {
        {"Active", New Object() {True, 0, 0, 255, False, True, 255, 255, 255, True}},
        {"Visited", New Object() {False, 128, 0, 128, False, True, 255, 255, 255, True}}}

    Private Sub GetData(ByVal key As String, ByRef used As Boolean, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef bgr As Integer, ByRef bgg As Integer, ByRef bgb As Integer, ByRef transparent As Boolean)
        Dim d As Object() = m_data(key)
        used = CBool(d(0)) : r = CInt(d(1)) : g = CInt(d(2)) : b = CInt(d(3)) : strike = CBool(d(4)) : underline = CBool(d(5))
        bgr = CInt(d(6)) : bgg = CInt(d(7)) : bgb = CInt(d(8)) : transparent = CBool(d(9))
    End Sub
    Public Sub GetDataActiveLink(ByRef used As Boolean, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef bgr As Integer, ByRef bgg As Integer, ByRef bgb As Integer, ByRef transparent As Boolean)
        GetData("Active", used, r, g, b, strike, underline, bgr, bgg, bgb, transparent)
    End Sub
    Public Sub GetDataVisitedLink(ByRef used As Boolean, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef bgr As Integer, ByRef bgg As Integer, ByRef bgb As Integer, ByRef transparent As Boolean)
        GetData("Visited", used, r, g, b, strike, underline, bgr, bgg, bgb, transparent)
    End Sub
    Public Sub SetDataActiveLink(ByVal used As Boolean, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal bgr As Integer, ByVal bgg As Integer, ByVal bgb As Integer, ByVal transparent As Boolean)
        m_data("Active") = New Object() {used, r, g, b, strike, underline, bgr, bgg, bgb, transparent}
    End Sub
    Public Sub SetDataVisitedLink(ByVal used As Boolean, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal bgr As Integer, ByVal bgg As Integer, ByVal bgb As Integer, ByVal transparent As Boolean)
        m_data("Visited") = New Object() {used, r, g, b, strike, underline, bgr, bgg, bgb, transparent}
    End Sub
    ' The visited style a link starts from: the text's own colour and text background, underlined.
    Public Sub GetDataDefaultVisitedLink(ByVal txt As CLMTxt, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef strike As Boolean, ByRef underline As Boolean, ByRef bgr As Integer, ByRef bgg As Integer, ByRef bgb As Integer, ByRef transparent As Boolean)
        Dim t As Boolean
        txt.GetTextColor(r, g, b, t)
        txt.GetTextBackgroundColor(bgr, bgg, bgb, transparent)
        strike = False : underline = True
    End Sub
    ' The engine drew a sample of the style into the window; the stand-in does not (see the top of the file).
    Public Sub DrawSetupLinkWindow(ByVal txt As CLMTxt, ByVal hwnd As Object, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal strike As Boolean, ByVal underline As Boolean, ByVal bgr As Integer, ByVal bgg As Integer, ByVal bgb As Integer, ByVal transparent As Boolean)
    End Sub
    Public Sub GetEventsName(ByRef names As Object)
        names = New String() {"OnClick", "OnMouseEnter", "OnMouseLeave"}
    End Sub
    Public Sub GetEventsDescription(ByRef names As Object)
        names = New String() {"Click", "Mouse enter", "Mouse leave"}
    End Sub
End Class
