' Stand-in for the native engine's menu object (LMHypMenuWRP6.CLMMenu / ILMMenu, kind LMMENU), its items
' (CLMMenuItem), looks (CLMMenuProps: normal and mouse-over) and their labels (CLMLabel): all kept as state in bags,
' copied whole and written with the page (IBagValue). A menu's template (MenuFilename, a file beside the page) is
' written when the page is saved and read back by LoadEx. Pictures of image menus are set up with System.Drawing;
' the menu is not drawn (the engine's renderer is not rebuilt).
Imports System.Runtime.CompilerServices
Imports System.Xml.Linq

Public Enum LMMenuStyle
    LMMenuStyle2D = 0
    LMMenuStyleImage = 1
    LM_MENUSTYLE_DEFAULT = 0
    LM_MENUSTYLE_IMAGE = 1
End Enum
Public Enum MENU_STYLE
    MENU_STYLE_2D = 0
    MENU_STYLE_IMAGE = 1
End Enum
Public Enum ItemStyleConstants
    BOX_STYLE = 0
    IMAGE_STYLE = 1
End Enum
Public Enum LMFrameStyle
    FrameNone = 0
    FrameFlat = 1
    Frame3D = 2
End Enum
Public Enum MENU_FRAME_STYLE
    MENU_FRAME_NONE = 0
    MENU_FRAME_SIMPLE = 1
    MENU_FRAME_3D = 2
End Enum
Public Enum LMMenuMode
    MenuModeHorizontal = 0
    MenuModeVertical = 1
End Enum
Public Enum MENU_ORIENTATION
    MENU_ORIENTATION_HORIZONTAL = 0
    MENU_ORIENTATION_VERTICAL = 1
End Enum
Public Enum LMSizingMode
    LMSizingRegular = 0
    LMSizingFixed = 1
    LMSizingVariable = 2
End Enum
Public Enum MENU_DIMENSION_ROOT
    DIMENSION_ROOT_LARGEST = 0
    DIMENSION_ROOT_FIXED = 1
    DIMENSION_ROOT_VARIABLE = 2
End Enum
Public Enum MENU_DIMENSION_SUB
    DIMENSION_SUB_LARGEST = 0
    DIMENSION_SUB_FIXED = 1
End Enum

Public Interface ILMMenu
    ReadOnly Property PropsNormal() As CLMMenuProps
    ReadOnly Property PropsOver() As CLMMenuProps
    Property UseNormalStyle() As Boolean
    Property UseNormalLook() As Boolean
End Interface

' A look's text settings (font, colour, style, position, offsets) as a label.
Public Class CLMLabel
    Inherits LMHypButtonWrp6.CLMLabel
    Public Sub New()
    End Sub
    Friend Sub New(ByVal bag As Dictionary(Of String, Object), ByVal owner As CLMObject)
        MyBase.New(bag, "", "Text", "TextColorStr", owner)
    End Sub
End Class

' A look (normal or mouse-over) of a menu or of an item: colours, frame, text settings and the picture of image menus.
Public Class CLMMenuProps
    Implements IBagValue, ICloneable
    Public ReadOnly Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Friend m_owner As CLMMenu

    Public Sub New()
        Me.New(False)
    End Sub
    Friend Sub New(ByVal over As Boolean)
        Props("BgColorStr") = If(over, "GlobalRollover", "GlobalColor1") : Props("TextColorStr") = "GlobalColor2"
        Props("FrameColorStr") = "Color5" : Props("frameWidth") = 1 : Props("Style") = 1
        Props("FontStr") = "Arial, 9pt"
    End Sub

    Private Function P(<CallerMemberName> Optional ByVal name As String = "") As Object
        Dim v As Object = Nothing
        Return If(Props.TryGetValue(name, v), v, Nothing)
    End Function
    Private Sub SetP(ByVal v As Object, <CallerMemberName> Optional ByVal name As String = "")
        Props(name) = v
    End Sub
    Private Function Kernel() As CLMKernel
        Return Kern(m_owner)
    End Function

    Public Property BmpFilename() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property Style() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property Position() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property OffsetX() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property OffsetY() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property frameWidth() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property FontStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property BgColorStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property BgColorInvisible() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorInvisible() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public ReadOnly Property TextColorStr() As String
        Get
            Return CStr(P())
        End Get
    End Property

    Public Function GetTextStyle() As Integer
        Return Style
    End Function
    Public Sub SetTextStyle(ByVal value As Integer)
        Style = value
    End Sub
    Public Sub GetLabel(ByRef label As CLMLabel)
        label = New CLMLabel(Props, m_owner)
    End Sub

    Public Sub GetBackgroundColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef invisible As Boolean)
        Dim c As Color = ToColor(Kernel(), BgColorStr, Color.Silver)
        r = c.R : g = c.G : b = c.B : invisible = BgColorInvisible
    End Sub
    Public Sub SetBackgroundColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal invisible As Boolean)
        BgColorStr = ColorStr(r, g, b) : BgColorInvisible = invisible
    End Sub
    Public Sub GetFrameColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef invisible As Boolean)
        Dim c As Color = ToColor(Kernel(), FrameColorStr, Color.Black)
        r = c.R : g = c.G : b = c.B : invisible = FrameColorInvisible
    End Sub
    Public Sub SetFrameColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal invisible As Boolean)
        FrameColorStr = ColorStr(r, g, b) : FrameColorInvisible = invisible
    End Sub

    ' ---- picture set-up (image menus) ----
    Public Function GetRotation() As Integer
        Return CInt(If(P("Rotation"), 0))
    End Function
    Public Sub SetRotation(ByVal angle As Integer)
        Props("Rotation") = angle
    End Sub
    Public Function GetFlipHorz() As Boolean
        Return CBool(If(P("FlipHorz"), False))
    End Function
    Public Sub SetFlipHorz(ByVal flip As Boolean)
        Props("FlipHorz") = flip
    End Sub
    Public Function GetFlipVert() As Boolean
        Return CBool(If(P("FlipVert"), False))
    End Function
    Public Sub SetFlipVert(ByVal flip As Boolean)
        Props("FlipVert") = flip
    End Sub
    Public Sub GetTransColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef invisible As Boolean)
        Dim c As Integer() = CType(If(P("TransColor"), New Integer() {255, 255, 255}), Integer())
        r = c(0) : g = c(1) : b = c(2) : invisible = CBool(If(P("TransInvisible"), False))
    End Sub
    Public Sub SetTransColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal invisible As Boolean)
        Props("TransColor") = New Integer() {r, g, b} : Props("TransInvisible") = invisible
    End Sub
    Public Sub GetCropRgn(ByRef left As Integer, ByRef top As Integer, ByRef right As Integer, ByRef bottom As Integer)
        Dim c As Integer() = CType(If(P("CropRgn"), New Integer() {0, 0, 0, 0}), Integer())
        left = c(0) : top = c(1) : right = c(2) : bottom = c(3)
    End Sub
    Public Sub SetCropRgn(ByVal left As Integer, ByVal top As Integer, ByVal right As Integer, ByVal bottom As Integer)
        Props("CropRgn") = New Integer() {left, top, right, bottom}
    End Sub

    ' The picture as set up (file, rotation, flips, crop, transparent colour); Nothing without file.
    Friend Function Picture() As Bitmap
        Using b As Bitmap = LoadBitmap(Kernel(), BmpFilename)
            If b Is Nothing Then Return Nothing
            Return Transform(b, GetRotation(), GetFlipHorz(), GetFlipVert(), CType(P("CropRgn"), Integer()), CType(P("TransColor"), Integer()), CBool(If(P("TransInvisible"), False)))
        End Using
    End Function

    ' Renders the set-up picture into the kernel's cache (RenderedBmp) and resizes the menu to it.
    Public Sub RenderBitmap()
        Using pic As Bitmap = Picture()
            If pic Is Nothing Then Props.Remove("RenderedBmp") : Return
            Props("RenderedBmp") = SaveGenerated(Kernel(), pic, "MNU|" & BmpFilename & "|" & GetRotation() & GetFlipHorz() & GetFlipVert() & "|" & String.Join(",", CType(If(P("CropRgn"), New Integer() {}), Integer())) & "|" & String.Join(",", CType(If(P("TransColor"), New Integer() {}), Integer())) & CBool(If(P("TransInvisible"), False)))
        End Using
        If m_owner IsNot Nothing Then m_owner.RecalcWH()
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim c As New CLMMenuProps() : BagCopy(Props, c.Props) : c.m_owner = m_owner : Return c
    End Function
    Public Function ToXml() As XElement Implements IBagValue.ToXml
        Return BagToXml("menuprops", Props)
    End Function
    Public Sub FromXml(ByVal e As XElement) Implements IBagValue.FromXml
        BagFromXml(e, Props)
    End Sub
End Class

' An item of a menu: captions, its own looks (used when IsOverride), link, tooltip.
Public Class CLMMenuItem
    Implements IBagValue, ICloneable
    Public ReadOnly Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Friend m_menu As CLMMenu

    Public Sub New()
        Props("UseNormalLook") = True : Props("UseNormalStyle") = True
    End Sub

    Private Function P(<CallerMemberName> Optional ByVal name As String = "") As Object
        Dim v As Object = Nothing
        Return If(Props.TryGetValue(name, v), v, Nothing)
    End Function
    Private Sub SetP(ByVal v As Object, <CallerMemberName> Optional ByVal name As String = "")
        Props(name) = v
    End Sub

    Public Property CaptionNormal() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property CaptionRollover() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property IsOverride() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property UseNormalLook() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property UseNormalStyle() As Boolean
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public ReadOnly Property LogicalName() As String
        Get
            Return CStr(P())
        End Get
    End Property

    Private Function Look(ByVal key As String) As CLMMenuProps
        Dim l As CLMMenuProps = TryCast(P(key), CLMMenuProps)
        If l Is Nothing Then l = New CLMMenuProps(key = "PropsOver") : Props(key) = l
        l.m_owner = m_menu
        Return l
    End Function
    Public ReadOnly Property PropsNormal() As CLMMenuProps
        Get
            Return Look("PropsNormal")
        End Get
    End Property
    Public ReadOnly Property PropsOver() As CLMMenuProps
        Get
            Return Look("PropsOver")
        End Get
    End Property
    Public Sub GetPropsNormal(ByRef props As CLMMenuProps)
        props = PropsNormal
    End Sub

    Public Sub GetToolTip(ByRef tip As CLMToolTip)
        tip = TryCast(P("ToolTip"), CLMToolTip)
        If tip Is Nothing Then tip = New CLMToolTip() : Props("ToolTip") = tip
    End Sub
    ' The item's link, joined to the menu's kernel (through the menu's GetBranch, which joins the branch it holds).
    Public Sub GetBranch(ByRef branch As CLMBranch)
        branch = TryCast(P("Branch"), CLMBranch)
        If branch Is Nothing Then branch = New CLMBranch() : branch.SetProp("BranchName", If(LogicalName <> "", LogicalName, "Link")) : Props("Branch") = branch
        If m_menu IsNot Nothing Then
            m_menu.SetProp("Branch-1", branch)
            m_menu.GetBranch(-1, branch)
            m_menu.Props.Remove("Branch-1")
        End If
    End Sub
    Public Sub GetEventsName(ByRef names As Object)
        names = New String() {"OnClick", "OnMouseEnter", "OnMouseLeave"}
    End Sub
    Public Sub GetEventsDescription(ByRef names As Object)
        names = New String() {"Click", "Mouse enter", "Mouse leave"}
    End Sub

    Public Function Clone() As Object Implements ICloneable.Clone
        Dim c As New CLMMenuItem() : BagCopy(Props, c.Props) : c.m_menu = m_menu : Return c
    End Function
    Public Function ToXml() As XElement Implements IBagValue.ToXml
        Return BagToXml("menuitem", Props)
    End Function
    Public Sub FromXml(ByVal e As XElement) Implements IBagValue.FromXml
        BagFromXml(e, Props)
    End Sub
End Class

Public Class CLMMenu
    Inherits CLMObject
    Implements ILMMenu
    Private m_thumb As Integer
    ' What a menu's template holds.
    Private Shared ReadOnly TemplateKeys As String() = {"Style", "Orientation", "frameStyle", "frameWidth", "FrameColorStr", "FrameColorFlag",
        "sizingRoot", "sizingSub", "widthRoot", "heightRoot", "widthSub", "heightSub", "subOffsetX", "subOffsetY", "autoOpenRollOver",
        "UseNormalLook", "UseNormalStyle", "PropsNormal", "PropsOver", "Items"}

    Public Sub New()
        Kind = "LMMENU"
        SetProp("frameWidth", 1) : SetProp("frameStyle", 1) : SetProp("FrameColorStr", "Color5")
        SetProp("widthRoot", 100) : SetProp("heightRoot", 24) : SetProp("widthSub", 100) : SetProp("heightSub", 24)
        SetProp("UseNormalLook", False) : SetProp("UseNormalStyle", True) : SetProp("autoOpenRollOver", 1)
    End Sub

    Private Function P(<CallerMemberName> Optional ByVal name As String = "") As Object
        Return GetProp(name)
    End Function
    Private Sub SetP(ByVal v As Object, <CallerMemberName> Optional ByVal name As String = "")
        SetProp(name, v)
    End Sub

    Public Property Style() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property Orientation() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property sizingRoot() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property sizingSub() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property frameWidth() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property widthRoot() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property heightRoot() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property widthSub() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property heightSub() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property subOffsetX() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property subOffsetY() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property autoOpenRollOver() As Integer
        Get
            Return CInt(P())
        End Get
        Set(ByVal v As Integer)
            SetP(v)
        End Set
    End Property
    Public Property MenuFilename() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property
    Public Property FrameColorStr() As String
        Get
            Return CStr(P())
        End Get
        Set(ByVal v As String)
            SetP(v)
        End Set
    End Property

    Public Property UseNormalLook() As Boolean Implements ILMMenu.UseNormalLook
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property
    Public Property UseNormalStyle() As Boolean Implements ILMMenu.UseNormalStyle
        Get
            Return CBool(P())
        End Get
        Set(ByVal v As Boolean)
            SetP(v)
        End Set
    End Property

    Private Function Look(ByVal key As String) As CLMMenuProps
        Dim l As CLMMenuProps = TryCast(GetProp(key), CLMMenuProps)
        If l Is Nothing Then l = New CLMMenuProps(key = "PropsOver") : SetProp(key, l)
        l.m_owner = Me
        Return l
    End Function
    Public ReadOnly Property PropsNormal() As CLMMenuProps Implements ILMMenu.PropsNormal
        Get
            Return Look("PropsNormal")
        End Get
    End Property
    Public ReadOnly Property PropsOver() As CLMMenuProps Implements ILMMenu.PropsOver
        Get
            Return Look("PropsOver")
        End Get
    End Property
    Public Sub GetPropsNormal(ByRef props As CLMMenuProps)
        props = PropsNormal
    End Sub
    Public Sub GetPropsMouseOver(ByRef props As CLMMenuProps)
        props = PropsOver
    End Sub

    Public Sub GetFrameColor(ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByRef flag As Boolean)
        Dim c As Color = ToColor(Kern(Me), FrameColorStr, Color.Black)
        r = c.R : g = c.G : b = c.B : flag = CBool(GetProp("FrameColorFlag", False))
    End Sub
    Public Sub SetFrameColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal flag As Boolean)
        FrameColorStr = ColorStr(r, g, b) : SetProp("FrameColorFlag", flag)
    End Sub

    ' ---- items ----
    Private Function Items() As CLMMenuItem()
        Dim a As CLMMenuItem() = TryCast(GetProp("Items"), CLMMenuItem())
        If a Is Nothing Then a = New CLMMenuItem() {}
        For Each i As CLMMenuItem In a : i.m_menu = Me : Next
        Return a
    End Function
    Public Sub GetMenuItemsCount(ByRef n As Integer)
        n = Items().Length
    End Sub
    Public Sub GetMenuItem(ByVal index As Integer, ByRef item As CLMMenuItem)
        Dim a As CLMMenuItem() = Items()
        item = If(index >= 0 AndAlso index < a.Length, a(index), Nothing)
    End Sub

    ' ---- size ----
    ' Items (at least one) laid out by orientation: fixed sizes, the largest caption (or picture) for all, or each
    ' its own width (variable, horizontal only); plus the frame.
    Private Sub Measure(ByRef mw As Integer, ByRef mh As Integer)
        Dim caps As New List(Of String)
        For Each i As CLMMenuItem In Items() : caps.Add(If(i.CaptionNormal, "")) : Next
        If caps.Count = 0 Then caps.Add("Menu")
        Dim ws As New List(Of Integer), hs As New List(Of Integer)
        Using pic As Bitmap = If(Style = LMMenuStyle.LMMenuStyleImage, PropsNormal.Picture(), Nothing), f As Font = MakeFont(PropsNormal.FontStr), bm As New Bitmap(1, 1), g As Graphics = Graphics.FromImage(bm)
            For Each c As String In caps
                Dim s As SizeF = g.MeasureString(If(c = "", " ", c), f)
                ws.Add(If(pic IsNot Nothing, pic.Width, CInt(Math.Ceiling(s.Width)) + 12))
                hs.Add(If(pic IsNot Nothing, pic.Height, CInt(Math.Ceiling(s.Height)) + 6))
            Next
        End Using
        Dim maxw As Integer = 0, maxh As Integer = 0, sumw As Integer = 0, sumh As Integer = 0
        For i As Integer = 0 To ws.Count - 1
            If sizingRoot = LMSizingMode.LMSizingFixed Then ws(i) = widthRoot : hs(i) = heightRoot
            maxw = Math.Max(maxw, ws(i)) : maxh = Math.Max(maxh, hs(i))
        Next
        For i As Integer = 0 To ws.Count - 1
            sumw += If(sizingRoot = LMSizingMode.LMSizingVariable AndAlso Orientation = LMMenuMode.MenuModeHorizontal, ws(i), maxw)
            sumh += maxh
        Next
        Dim fr As Integer = If(frameStyle = LMFrameStyle.FrameNone, 0, If(frameStyle = LMFrameStyle.Frame3D, 2, Math.Max(0, frameWidth)))
        If Orientation = LMMenuMode.MenuModeHorizontal Then mw = sumw : mh = maxh Else mw = maxw : mh = sumh
        mw += 2 * fr : mh += 2 * fr
    End Sub
    Public Sub RecalcWH()
        Dim mw, mh As Integer
        Measure(mw, mh)
        w = mw : h = mh
    End Sub
    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        Measure(w, h)
    End Sub

    ' ---- copies: the looks callers hold stay the same objects ----
    Private Sub Assign(ByVal key As String, ByVal v As Object, ByVal old As Object)
        If TypeOf old Is CLMMenuProps AndAlso TypeOf v Is CLMMenuProps Then BagCopy(CType(v, CLMMenuProps).Props, CType(old, CLMMenuProps).Props) : v = old
        SetProp(key, v)
    End Sub
    Public Overrides Sub CopyStateFrom(ByVal other As CLMObject)
        Dim pn As Object = GetProp("PropsNormal"), po As Object = GetProp("PropsOver")
        MyBase.CopyStateFrom(other)
        Assign("PropsNormal", GetProp("PropsNormal"), pn) : Assign("PropsOver", GetProp("PropsOver"), po)
    End Sub
    Public Sub CopyTo(ByVal target As CLMMenu)
        Dim old As String = target.ObjectName
        target.CopyStateFrom(Me)
        If old <> target.ObjectName Then target.ObjectNameChanged(old, target.ObjectName)
    End Sub

    ' ---- template ----
    Private Function TemplateFile() As String
        If MenuFilename = "" Then Return ""
        Dim k As CLMKernel = Kern(Me), dir As String = ""
        If k IsNot Nothing Then
            If k.GetCurrentPageFilename() <> "" Then dir = IO.Path.GetDirectoryName(IO.Path.GetFullPath(FilePath(Nothing, k.GetCurrentPageFilename()))) Else dir = FilePath(Nothing, k.ScnPath)
        End If
        Return If(dir = "", "", IO.Path.Combine(dir, MenuFilename))
    End Function
    ' Reads the template named by MenuFilename (look, sizes and items) into the menu.
    Public Sub LoadEx()
        Dim f As String = TemplateFile()
        If f = "" OrElse Not IO.File.Exists(f) Then Return
        Try
            Dim e As XElement = XElement.Load(f)
            For Each px As XElement In e.Elements("p")
                Dim key As String = CStr(px.Attribute("name"))
                If Array.IndexOf(TemplateKeys, key) >= 0 Then Assign(key, CLMObject.ValueFromXml(px), GetProp(key))
            Next
        Catch
            Return
        End Try
        RecalcWH()
    End Sub
    ' Writes the menu's template beside the page as the page is saved.
    Public Overrides Function SaveXml() As XElement
        Dim f As String = TemplateFile()
        If f <> "" Then
            Dim e As New XElement("lmmenu")
            For Each key As String In TemplateKeys
                Dim v As Object = GetProp(key)
                If v Is Nothing Then Continue For
                Dim px As XElement = CLMObject.ValueToXml("p", v) : px.SetAttributeValue("name", key) : e.Add(px)
            Next
            Try
                e.Save(f)
            Catch
            End Try
        End If
        Return MyBase.SaveXml()
    End Function

    ' A number naming the thumbnail Bitmap in the AppDomain ("LMTHUMB:<n>"): the normal look with the first caption.
    Public Overrides Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
        Dim a As CLMMenuItem() = Items()
        Return Thumb(m_thumb, Nothing, ToColor(Kern(Me), PropsNormal.BgColorStr, Color.Silver), If(a.Length > 0, a(0).CaptionNormal, ObjectName), w, h)
    End Function

    Public Sub Dispose()
        DropThumb(m_thumb)
    End Sub
End Class
