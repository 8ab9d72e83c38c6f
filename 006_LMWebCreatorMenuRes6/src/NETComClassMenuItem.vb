' Wraps one menu item and its parent menu so that a PropertyGrid can show and edit the item,
' sending every read and write straight to the wrapped item objects. Callers must run Init after
' construction and before the grid reads any property, because Init stores the kernel, grid, menu,
' item and list box that the properties use, and it builds the two nested appearance objects.
' CPropsNormal and CPropsOver both derive from CMenuProps and appear as expandable sub-objects for
' the normal and mouse-over appearance. Each builds its property list once into the inherited
' globalizedProps cache and filters it by the menu's style. Setters that change those filter
' conditions clear the cache and refresh the grid so the list is rebuilt.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design
Imports LMHypMenuWRP6.LMHypMenu6Constants
Imports LMHypKernelWrp6.LMHypKernel6Constants
Imports MellaRex

Public Class NETComClassMenuItem
    Inherits GlobalizedObject

	Public m_kernel As LMHypKernelWrp6.CLMKernel
	Public m_menu As LMHypMenuWRP6.CLMMenu
	Public m_menuItem As LMHypMenuWRP6.CLMMenuItem
	''' <summary>
	''' Created with the object, but it only becomes usable once Init gives it the item's branch,
	''' the kernel and the grid.
	''' </summary>
	Public m_link As CLink = New CLink
	Public m_propertygrid As PropertyGrid
	''' <summary>
	''' Only RollOver uses this parser, to read which rollover objects the item's mouse-enter script
	''' function refers to.
	''' </summary>
	Public m_scriptparser As LMScriptParserPrj.CLMScriptParser = New LMScriptParserPrj.CLMScriptParserClass
	Public m_listbox As ListBox
	''' <summary>
	''' Holds three localized style labels, whose indices 0, 1 and 2 match the numeric Style values
	''' stored on the item props and the TS_ constants below. The Style getters index this array
	''' directly, so a stored Style outside 0..2 makes the lookup throw.
	''' </summary>
	Public m_StyleChoice(2) As String
	Public m_PropsNormal As CPropsNormal
	Public m_PropsOver As CPropsOver

	''' <summary>
	''' These values are the same indices used in m_StyleChoice: engraved 0, none 1, embossed 2.
	''' </summary>
	Public Const TS_ENGRAVED As Integer = 0
	Public Const TS_NONE As Integer = 1
	Public Const TS_EMBOSSED As Integer = 2
	
	''' <summary>
	''' Loads the three style labels from the resources of UCLabelProps, so the choices shown match
	''' that control's radio button captions in the current UI language.
	''' </summary>
	Public Sub New()
        MyBase.New()
        ' Declared as Object, so GetString is bound late, which Option Strict Off allows.
        Dim myrm As Object = New Resources.ResourceManager(GetType(UCLabelProps))
        m_StyleChoice(0) = myrm.GetString("radEngraved.Text")
		m_StyleChoice(1) = myrm.GetString("radNone.Text")
		m_StyleChoice(2) = myrm.GetString("radEmbossed.Text")
	End Sub
	
	''' <summary>
	''' Must run before the grid reads any property. The order matters because the nested props
	''' objects created at the end capture the menu, item and kernel passed in here.
	''' </summary>
	Public Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As PropertyGrid, ByRef menu As LMHypMenuWRP6.CLMMenu, ByRef menuitem As LMHypMenuWRP6.CLMMenuItem, ByRef _listbox As ListBox)
		m_kernel = _kernel
		m_propertygrid = _propertygrid
		m_menu = menu
		m_menuItem = menuitem
		m_listbox = _listbox
		Dim branch As LMHypKernelWrp6.CLMBranch
		
		' GetBranch fills the local through its output argument, and the branch is then handed to
		' the link object that the Link editor works on.
		Call m_menuItem.GetBranch(branch)
		m_link.branch = branch
		' Goes through the Link property, so it sets Kernel on the same m_link object that the
		' lines around it set up.
		Link.Kernel = m_kernel
		m_link.m_propertygrid = m_propertygrid


        ' Both appearance objects wrap the same item, and each one picks its own PropsNormal or
        ' PropsOver block in its constructor.
        m_PropsNormal = New CPropsNormal(Me, menu, m_menuItem, m_kernel)
        m_PropsOver = New CPropsOver(Me, menu, m_menuItem, m_kernel)
    End Sub

    ''' <summary>
    ''' Builds the grid's property list only on the first call and wraps each reflected descriptor
    ''' in CMenuItemPropertyDescriptor. Later calls return the cached collection whatever attributes
    ''' they pass, so the first attribute filter used decides the list until globalizedProps is
    ''' cleared.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        Dim baseprops As PropertyDescriptorCollection
        Dim baseprop As PropertyDescriptor
        If globalizedProps Is Nothing Then
            ' The first time the method is called, we
            ' proceed to actually get the properties
            ' In this example, for simplicity of code
            ' we call the base class method
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each baseprop In baseprops
                globalizedProps.Add( _
                    New CMenuItemPropertyDescriptor(baseprop, Me))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <summary>
    ''' Shares the same globalizedProps cache as the attribute-filtered overload, so whichever
    ''' overload runs first fills the list that both return.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        Dim baseprops As PropertyDescriptorCollection
        Dim baseprop As PropertyDescriptor
        If globalizedProps Is Nothing Then
            ' The first time the method is called, we
            ' proceed to actually get the properties
            ' In this example, for simplicity of code
            ' we call the base class method
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each baseprop In baseprops
                globalizedProps.Add( _
                    New CMenuItemPropertyDescriptor(baseprop, Me))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <summary>
    ''' Joins the menu's object name and the item's logical name with an underscore, for example
    ''' "Menu1" and "Item2" give "Menu1_Item2". RollOver builds its script function name from the
    ''' same prefix.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> ReadOnly Property Name() As String
        Get
            Return m_menu.ObjectName & "_" & m_menuItem.LogicalName
        End Get
    End Property

    ''' <summary>
    ''' The setter writes the caption to the item and then repaints only the list box row that is
    ''' currently selected. It assumes the item being edited is the selected row, and a selected row
    ''' must exist for GetItemRectangle to succeed.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property TextNormal() As String
        Get
            Return m_menuItem.CaptionNormal
        End Get
        Set(ByVal Value As String)
            m_menuItem.CaptionNormal = Value
            Dim rec As Rectangle = Me.m_listbox.GetItemRectangle(Me. _
                m_listbox.SelectedIndex)
            Me.m_listbox.Invalidate(rec)
        End Set
    End Property

    ''' <summary>
    ''' Works like TextNormal, but for the rollover caption, and it also repaints only the selected
    ''' row.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property TextOver() As String
        Get
            Return m_menuItem.CaptionRollover
        End Get
        Set(ByVal Value As String)
            m_menuItem.CaptionRollover = Value
            Dim rec As Rectangle = Me.m_listbox.GetItemRectangle(Me. _
                m_listbox.SelectedIndex)
            Me.m_listbox.Invalidate(rec)
        End Set
    End Property

    ''' <summary>
    ''' The grid edits this value through CMenuItemLinkEditor, which works on the CLink that Init
    ''' prepared with the item's branch and kernel.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), _
    Editor(GetType(CMenuItemLinkEditor), _
    GetType(UITypeEditor)) _
    > _
    Property Link() As CLink
        Get
            Return m_link
        End Get
        Set(ByVal Value As CLink)
            m_link = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), _
    Editor(GetType(CMenuItemToolTipEditor), _
    GetType(UITypeEditor)) _
    > _
    Property ToolTip() As String
        Get
            ' The tooltip object comes back through the output argument of GetToolTip, and only
            ' its Message text is shown.
            Dim m_tooltip As LMHypKernelWrp6.CLMToolTip
            m_menuItem.GetToolTip(m_tooltip)
            Return m_tooltip.Message
        End Get
        Set(ByVal Value As String)
            Dim m_tooltip As LMHypKernelWrp6.CLMToolTip
            m_menuItem.GetToolTip(m_tooltip)
            m_tooltip.Message = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), _
    TypeConverter(GetType(StringComboNoEditableConverter)), _
    Editor(GetType(CMenuItemRollOverEditor), GetType(UITypeEditor)) > _
    Property RollOver() As String
        Get
            ' Builds the mouse-enter script function name, for example "Menu1_Item2_OnMouseEnter",
            ' and asks the parser which rollover objects that function in the kernel script refers
            ' to.
            Dim fctname = m_menu.ObjectName & "_" & m_menuItem.LogicalName & "" _
                & "_OnMouseEnter"
            Dim listrollover() As String
            m_scriptparser.GetRollOverObjectsInFunction(m_kernel.LMScript, fctname, _
                                            listrollover)
            ' Joins the names with commas and no spaces, so {"Img1", "Img2"} gives "Img1,Img2". If
            ' the parser returns no array, the result is an empty string.
            Dim s = ""
            If Not (listrollover Is Nothing) Then
                Dim i
                For i = 0 To UBound(listrollover)
                    If i <> 0 Then s = s & ","
                    s = s & listrollover(i)
                Next
            End If
            Return s
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), _
    Editor(GetType(CMenuItemEventActionEditor), _
    GetType(UITypeEditor)), _
    TypeConverter(GetType(StringComboNoEditableConverter))> _
    Property Event_Action() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' Setting this refreshes the whole grid so that other rows re-read the item's state after the
    ''' override flag changes.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
    Property [Override]() As Boolean
        Get
            Return m_menuItem.IsOverride
        End Get
        Set(ByVal Value As Boolean)
            m_menuItem.IsOverride = Value
            m_propertygrid.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Shown as an expandable sub-object because CMenuProps carries CExpandableObjectConverter. It
    ''' holds the normal-state appearance.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Property PropsNormal() As CPropsNormal
        Get
            Return m_PropsNormal
        End Get
        Set(ByVal Value As CPropsNormal)
            m_PropsNormal = Value
        End Set
    End Property

    ''' <summary>
    ''' Shown as an expandable sub-object that holds the mouse-over appearance. Its rows can become
    ''' read-only when the item reuses the normal style or look.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Property PropsOver() As CPropsOver
        Get
            Return m_PropsOver
        End Get
        Set(ByVal Value As CPropsOver)
            m_PropsOver = Value
        End Set
    End Property

    ''' <summary>
    ''' Normal-state view of the item. It uses the base CMenuProps property list, which filters rows
    ''' by menu style and the PropsNormal invisibility flags, and it reads and writes
    ''' m_menuitem.PropsNormal directly.
    ''' </summary>
    Public Class CPropsNormal
        Inherits CMenuProps

        Public Sub New(ByVal netclassmenuitems As NETComClassMenuItem, _
                       ByVal menu As LMHypMenuWRP6.CLMMenu, _
                       ByVal menuitem As LMHypMenuWRP6.CLMMenuItem, _
                       ByVal kernel As LMHypKernelWrp6.CLMKernel)
            MyBase.New(netclassmenuitems, menu, menuitem, kernel)
            ' Set after the base constructor because CMenuProps does not assign m_props itself.
            Me.m_props = menuitem.PropsNormal
        End Sub

        <Browsable(False)> _
        Overrides ReadOnly Property IsMouseOver() As Boolean
            Get
                Return False
            End Get
        End Property
        Overrides ReadOnly Property GetTexteColor() As String
            Get
                Return m_menuitem.PropsNormal.TextColorStr
            End Get
        End Property

        <Browsable(False)> _
        Overrides Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        Overrides Property Position() As Integer
            Get
                Return m_menuitem.PropsNormal.Position
            End Get
            Set(ByVal Value As Integer)
                m_menuitem.PropsNormal.Position = Value
            End Set
        End Property

        ''' <summary>
        ''' Hidden, because only the mouse-over state can reuse the normal style. Returning Nothing
        ''' gives False for a Boolean.
        ''' </summary>
        <Browsable(False)> _
        Overrides Property UseNormalStyle() As Boolean
            Get
                Return Nothing
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        <Browsable(False)> _
        Overrides Property UseNormalLook() As Boolean
            Get
                Return Nothing
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' The getter turns the stored number into its label, so Style 2 shows the embossed label.
        ''' The setter does the reverse by comparing the text with the three labels. Text that
        ''' matches none of them leaves Style unchanged.
        ''' </summary>
        Overrides Property Style() As String
            Get
                Return m_netclassmenuitem.m_StyleChoice(m_menuitem.PropsNormal. _
                   Style)
            End Get
            Set(ByVal Value As String)
                Select Case Value
                    Case m_netclassmenuitem.m_StyleChoice(0)
                        m_menuitem.PropsNormal.Style = 0
                    Case m_netclassmenuitem.m_StyleChoice(1)
                        m_menuitem.PropsNormal.Style = 1
                    Case m_netclassmenuitem.m_StyleChoice(2)
                        m_menuitem.PropsNormal.Style = 2
                End Select
            End Set
        End Property

        Overrides Property Font() As String
            Get
                Return m_menuitem.PropsNormal.FontStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsNormal.FontStr = Value

            End Set
        End Property

        Overrides Property BGColor() As String
            Get
                Return m_menuitem.PropsNormal.BgColorStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsNormal.BgColorStr = Value
            End Set
        End Property

        ''' <summary>
        ''' Clearing globalizedProps makes the next property request run AddProp again. In box
        ''' style, that adds or drops the BGColor row to follow the new flag, and the grid refresh
        ''' triggers that request.
        ''' </summary>
        Overrides Property BGColorInvisible() As Boolean
            Get
                Return m_menuitem.PropsNormal.BgColorInvisible
            End Get
            Set(ByVal Value As Boolean)
                m_menuitem.PropsNormal.BgColorInvisible = Value
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh()
            End Set
        End Property

        Overrides Property FrameColor() As String
            Get
                Return m_menuitem.PropsNormal.FrameColorStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsNormal.FrameColorStr = Value
            End Set
        End Property

        ''' <summary>
        ''' Works like BGColorInvisible, but here the FrameColor row is the one that appears or
        ''' disappears after the cache is cleared and the grid refreshes.
        ''' </summary>
        Overrides Property FrameColorInvisible() As Boolean
            Get
                Return m_menuitem.PropsNormal.FrameColorInvisible
            End Get
            Set(ByVal Value As Boolean)
                m_menuitem.PropsNormal.FrameColorInvisible = Value
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh()
            End Set
        End Property

        ''' <summary>
        ''' The setter accepts only text that CInt can convert. "7" stores 7, "-3" is clamped to 0,
        ''' "2.5" rounds to 2, and text such as "abc" throws inside the Try, so the width stays
        ''' unchanged. The getter returns the stored number, converted to a string.
        ''' </summary>
        Overrides Property FrameThickness() As String
            Get
                Return m_menuitem.PropsNormal.FrameWidth
            End Get
            Set(ByVal Value As String)
                Try
                    Dim thick
                    thick = CInt(Value)
                    If thick < 0 Then thick = 0
                    m_menuitem.PropsNormal.FrameWidth = thick
                Catch
                End Try
            End Set
        End Property

        ''' <summary>
        ''' The getter shows the stored file as a path made relative through the kernel. The setter
        ''' stores the given text without converting it.
        ''' </summary>
        Overrides Property ImageFilename() As String
            Get
                Return m_kernel.FileToRelatifPath(m_menuitem.PropsNormal. _
                                    BmpFilename)
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsNormal.BmpFilename = (Value)
            End Set
        End Property

        ''' <summary>
        ''' Returns an empty string so the collapsed parent row in the grid shows no summary text.
        ''' </summary>
        Overrides Function ToString() As String
            Return ("")
        End Function
    End Class

    ''' <summary>
    ''' Mouse-over view of the item. It builds its own filtered list with
    ''' CPropsOverPropertyDescriptor, so its rows can turn read-only when the item reuses normal
    ''' style or look. It reads and writes m_menuitem.PropsOver.
    ''' </summary>
    Public Class CPropsOver
        Inherits CMenuProps

        Public Sub New(ByVal netclassmenuitems As NETComClassMenuItem, _
                       ByVal menu As LMHypMenuWRP6.CLMMenu, _
                       ByVal menuitem As LMHypMenuWRP6.CLMMenuItem, _
                       ByVal kernel As LMHypKernelWrp6.CLMKernel)
            MyBase.New(netclassmenuitems, menu, menuitem, kernel)
            Me.m_props = menuitem.PropsOver
        End Sub
        
        <Browsable(False)> _
        Overrides ReadOnly Property IsMouseOver() As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' Overrides the base list building so that the private AddProp below runs instead of the
        ''' base one. That AddProp checks the PropsOver invisibility flags and uses the
        ''' read-only-aware descriptor.
        ''' </summary>
        Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
            If globalizedProps Is Nothing Then
                Dim baseprops As _
                PropertyDescriptorCollection = System.ComponentModel. _
                                            TypeDescriptor.GetProperties _
                                            (Me, attributes, True)
                globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(globalizedProps, baseprops)

            End If
            Return globalizedProps
        End Function

        Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
            If globalizedProps Is Nothing Then
                Dim baseprops As _
                PropertyDescriptorCollection = System.ComponentModel. _
                                        TypeDescriptor.GetProperties(Me, True)
                globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(globalizedProps, baseprops)
            End If
            Return globalizedProps
        End Function

        ''' <summary>
        ''' Decides which rows exist for the current menu style. BGColor and FrameColor appear only
        ''' in box style and only while their PropsOver invisible flag is off. The two invisible
        ''' flags and FrameThickness appear only in box style, and ImageFilename only in image
        ''' style. Every other property is always added. For example, an image-style menu drops the
        ''' five box rows and keeps ImageFilename.
        ''' </summary>
        Private Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)
            Dim baseprop As PropertyDescriptor
            Dim thename As String
            For Each baseprop In baseprops
                thename = baseprop.Name
                If thename = "BGColor" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE And Not m_menuitem.PropsOver.BGColorInvisible Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                ElseIf thename = "BGColorInvisible" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                ElseIf thename = "FrameColor" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE And Not m_menuitem.PropsOver.FrameColorInvisible Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                ElseIf thename = "FrameColorInvisible" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                ElseIf thename = "FrameThickness" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                ElseIf thename = "ImageFilename" Then
                    If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then
                        globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                    End If
                Else
                    globalizedProps.Add(New CPropsOver.CPropsOverPropertyDescriptor(baseprop, m_menu, m_menuitem))
                End If

            Next
        End Sub

        Overrides ReadOnly Property GetTexteColor() As String
            Get
                Return m_menuitem.PropsOver.TextColorStr
            End Get
        End Property

        <Browsable(False)> _
        Overrides Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        Overrides Property Position() As Integer
            Get
                Return m_menuitem.PropsOver.Position
            End Get
            Set(ByVal Value As Integer)
                m_menuitem.PropsOver.Position = Value
            End Set
        End Property

        ''' <summary>
        ''' The setter clears the cached list and refreshes the grid, so Position, Style and Font
        ''' show as read-only or editable to follow the new value.
        ''' </summary>
        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overrides Property UseNormalStyle() As Boolean
            Get
                Return m_menuitem.UseNormalStyle
            End Get
            Set(ByVal Value As Boolean)
                If Value = True Then
                    m_menuitem.UseNormalStyle = True
                Else
                    m_menuitem.UseNormalStyle = False
                End If
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh
            End Set
        End Property

        ''' <summary>
        ''' Works like UseNormalStyle, but it locks or unlocks the colour, frame and image rows that
        ''' CPropsOverPropertyDescriptor checks against UseNormalLook.
        ''' </summary>
        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overrides Property UseNormalLook() As Boolean
            Get
                Return m_menuitem.UseNormalLook
            End Get
            Set(ByVal Value As Boolean)
                If Value = True Then
                    m_menuitem.UseNormalLook = True
                Else
                    m_menuitem.UseNormalLook = False
                End If
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh()
            End Set
        End Property

        ''' <summary>
        ''' Uses the same label-to-number mapping as the normal Style, applied to PropsOver.
        ''' Unmatched text is ignored.
        ''' </summary>
        Overrides Property Style() As String
            Get
                Return m_netclassmenuitem.m_StyleChoice(m_menuitem.PropsOver. _
                   Style)
            End Get
            Set(ByVal Value As String)
                Select Case Value
                    Case m_netclassmenuitem.m_StyleChoice(0)
                        m_menuitem.PropsOver.Style = 0
                    Case m_netclassmenuitem.m_StyleChoice(1)
                        m_menuitem.PropsOver.Style = 1
                    Case m_netclassmenuitem.m_StyleChoice(2)
                        m_menuitem.PropsOver.Style = 2
                End Select
            End Set
        End Property

        Overrides Property Font() As String
            Get
                Return m_menuitem.PropsOver.FontStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsOver.FontStr = Value
            End Set
        End Property

        Overrides Property BGColor() As String
            Get
                Return m_menuitem.PropsOver.BgColorStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsOver.BgColorStr = Value
            End Set
        End Property

        ''' <summary>
        ''' Clears the cache so that, in box style, the BGColor row of the mouse-over view appears
        ''' or disappears to follow this flag.
        ''' </summary>
        Overrides Property BGColorInvisible() As Boolean
            Get
                Return m_menuitem.PropsOver.BgColorInvisible
            End Get
            Set(ByVal Value As Boolean)
                m_menuitem.PropsOver.BgColorInvisible = Value
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh()
            End Set
        End Property

        Overrides Property FrameColor() As String
            Get
                Return m_menuitem.PropsOver.FrameColorStr
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsOver.FrameColorStr = Value
            End Set
        End Property

        ''' <summary>
        ''' Clears the cache so that, in box style, the FrameColor row of the mouse-over view
        ''' appears or disappears to follow this flag.
        ''' </summary>
        Overrides Property FrameColorInvisible() As Boolean
            Get
                Return m_menuitem.PropsOver.FrameColorInvisible
            End Get
            Set(ByVal Value As Boolean)
                m_menuitem.PropsOver.FrameColorInvisible = Value
                globalizedProps = Nothing
                m_netclassmenuitem.m_propertygrid.Refresh()
            End Set
        End Property

        ''' <summary>
        ''' Uses the same parsing as the normal FrameThickness: negatives become 0 and text that
        ''' cannot be converted leaves the width unchanged.
        ''' </summary>
        Overrides Property FrameThickness() As String
            Get
                Return m_menuitem.PropsOver.FrameWidth
            End Get
            Set(ByVal Value As String)
                Try
                    Dim thick
                    thick = CInt(Value)
                    If thick < 0 Then thick = 0
                    m_menuitem.PropsOver.FrameWidth = thick
                Catch
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Stored as given, and shown as a path made relative through the kernel.
        ''' </summary>
        Overrides Property ImageFilename() As String
            Get
                Return m_kernel.FileToRelatifPath(m_menuitem.PropsOver. _
                                    BmpFilename)
            End Get
            Set(ByVal Value As String)
                m_menuitem.PropsOver.BmpFilename = Value

            End Set
        End Property

        ''' <summary>
        ''' Exists only in the mouse-over state. It uses the same CInt rule as FrameThickness, so
        ''' "-4" is stored as 0 and text that cannot be converted is ignored.
        ''' </summary>
        Public Property OffsetX() As String
            Get
                Return m_menuitem.PropsOver.OffsetX
            End Get
            Set(ByVal Value As String)
                Try
                    Dim thick
                    thick = CInt(Value)
                    If thick < 0 Then thick = 0
                    m_menuitem.PropsOver.OffsetX = thick
                Catch
                End Try
            End Set
        End Property

        ''' <summary>
        ''' Uses the same rule as OffsetX: values below zero become 0, and invalid text leaves the
        ''' stored offset unchanged.
        ''' </summary>
        Public Property OffsetY() As String
            Get
                Return m_menuitem.PropsOver.OffsetY
            End Get
            Set(ByVal Value As String)
                Try
                    Dim thick
                    thick = CInt(Value)
                    If thick < 0 Then thick = 0
                    m_menuitem.PropsOver.OffsetY = thick
                Catch
                End Try
            End Set
        End Property

        Overrides Function ToString() As String
            Return ("")
        End Function

        ''' <summary>
        ''' Wraps a reflected descriptor of the mouse-over props and adds read-only rules that
        ''' depend on the live menu and item state.
        ''' </summary>
        Public Class CPropsOverPropertyDescriptor
            Inherits GlobalizedPropertyDescriptor
            Private m_kernel As LMHypKernelWrp6.CLMKernel
            Private m_menu As LMHypMenuWRP6.CLMMenu
            Private m_menuitem As LMHypMenuWRP6.CLMMenuItem
            Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, _
                ByVal menu As LMHypMenuWRP6.CLMMenu, _
                 ByVal menuitem As LMHypMenuWRP6.CLMMenuItem)
                MyBase.New(basePropertyDescriptor)
                m_menu = menu
                m_menuitem = menuitem
            End Sub

            ''' <summary>
            ''' Checked each time the grid asks, so it always reflects the current flags. Position,
            ''' Style and Font lock while UseNormalStyle is on. The colour and frame rows lock while
            ''' UseNormalLook is on or the menu is in image style. ImageFilename locks while
            ''' UseNormalLook is on or the menu is in box style. For example, with UseNormalStyle on
            ''' and UseNormalLook off in box style, Font is read-only but BGColor stays editable.
            ''' Any other case falls back to the base descriptor.
            ''' </summary>
            Overrides ReadOnly Property IsReadOnly() As Boolean
                Get
                    Select Case basePropertyDescriptor.Name
                        Case "Position"
                            If m_menuitem.UseNormalStyle Then Return True
                        Case "Style"
                            If m_menuitem.UseNormalStyle Then Return True
                        Case "Font"
                            If m_menuitem.UseNormalStyle Then Return True
                        Case "BGColor"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then Return True
                        Case "BGColorInvisible"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then Return True
                        Case "FrameColor"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then Return True
                        Case "FrameColorInvisible"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then Return True
                        Case "FrameThickness"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then Return True
                        Case "ImageFilename"
                            If m_menuitem.UseNormalLook Then Return True
                            If m_menu.Style = ItemStyleConstants.BOX_STYLE Then Return True

                    End Select
                    Return MyBase.IsReadOnly
                End Get
            End Property

        End Class

    End Class

    ''' <summary>
    ''' Base for both appearance views. It declares the shared set of properties with their editors
    ''' and converters, and its default list building filters rows by menu style using the
    ''' PropsNormal flags.
    ''' </summary>
    <TypeConverter(GetType(CExpandableObjectConverter))> _
    Public Class CMenuProps
        Inherits GlobalizedObject
        Public m_netclassmenuitem As NETComClassMenuItem
        Public m_menu As LMHypMenuWRP6.CLMMenu
        Public m_menuitem As LMHypMenuWRP6.CLMMenuItem
        Public m_kernel As LMHypKernelWrp6.CLMKernel
        ''' <summary>
        ''' Points to the PropsNormal or PropsOver block that the subclass constructor chose. The
        ''' subclasses read the item's blocks directly instead.
        ''' </summary>
        Public m_props As LMHypMenuWRP6.CLMMenuProps

        <Browsable(False)> _
        Overridable ReadOnly Property IsMouseOver() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Builds the list once and caches it in globalizedProps, just like the outer class.
        ''' Setters that set globalizedProps to Nothing force a rebuild on the next call.
        ''' </summary>
        Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
            If globalizedProps Is Nothing Then
                Dim baseprops As _
                PropertyDescriptorCollection = System.ComponentModel. _
                                            TypeDescriptor.GetProperties _
                                            (Me, attributes, True)
                globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(globalizedProps, baseprops)
            End If
            Return globalizedProps
        End Function

        Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
            If globalizedProps Is Nothing Then
                Dim baseprops As _
                PropertyDescriptorCollection = System.ComponentModel. _
                                        TypeDescriptor.GetProperties(Me, True)
                globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(globalizedProps, baseprops)
            End If
            Return globalizedProps
        End Function

        ''' <summary>
        ''' Keeps box-only rows (colours, their invisible flags, thickness) only in box style, and
        ''' keeps ImageFilename only in image style. BGColor and FrameColor also need their
        ''' PropsNormal invisible flag to be off. Each kept row is wrapped with the menu in
        ''' GlobalizedBaseObjectPropertyDescriptor.
        ''' </summary>
        Private Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)
            Dim baseprop As PropertyDescriptor
            Dim thename As String
            For Each baseprop In baseprops
                thename = baseprop.Name
                If thename = "BGColor" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE And Not m_menuitem.PropsNormal.BGColorInvisible Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                ElseIf thename = "BGColorInvisible" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                ElseIf thename = "FrameColor" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE And Not m_menuitem.PropsNormal.FrameColorInvisible Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                ElseIf thename = "FrameColorInvisible" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                ElseIf thename = "FrameThickness" Then
                    If m_menu.Style = ItemStyleConstants.BOX_STYLE Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                ElseIf thename = "ImageFilename" Then
                    If m_menu.Style = ItemStyleConstants.IMAGE_STYLE Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                    End If
                Else
                    globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(baseprop, m_menu))
                End If

            Next
        End Sub

        ''' <summary>
        ''' Has an empty body here, so the getter returns False. CPropsOver gives it real behaviour,
        ''' and CPropsNormal hides it.
        ''' </summary>
        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property UseNormalStyle() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property UseNormalLook() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' Only stores the references. m_props is left for the subclass constructor to set.
        ''' </summary>
        Public Sub New(ByVal netclassmenuitem As NETComClassMenuItem, _
                       ByVal menu As LMHypMenuWRP6.CLMMenu, _
                       ByVal menuitem As LMHypMenuWRP6.CLMMenuItem, _
                       ByVal kernel As LMHypKernelWrp6.CLMKernel)
            m_netclassmenuitem = netclassmenuitem
            m_menuitem = menuitem
            m_menu = menu
            m_kernel = kernel

        End Sub
        Overridable Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <Browsable(False)> _
        Overridable ReadOnly Property GetTexteColor() As String
            Get
            End Get
        End Property

        ''' <summary>
        ''' The grid edits Position through the position label editor and shows it through
        ''' CPositionConverter.
        ''' </summary>
        <Editor(GetType(CMenuItemPositionLabelEditor), _
        GetType(UITypeEditor)), _
        TypeConverter(GetType(CPositionConverter)) > _
        Overridable Property Position() As Integer
            Get
            End Get
            Set(ByVal Value As Integer)
            End Set
        End Property

        ''' <summary>
        ''' CMenuItemStyleChoice supplies the list of choices, and the Style overrides map those
        ''' labels to and from 0..2.
        ''' </summary>
        <TypeConverter(GetType(CMenuItemStyleChoice))> _
        Overridable Property Style() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        ''' <summary>
        ''' The font string is shown through CFontDisplayConverter and edited with the font label
        ''' editor.
        ''' </summary>
        <Editor(GetType(CMenuItemFontLabelEditor), _
        GetType(UITypeEditor)), _
        TypeConverter(GetType(CFontDisplayConverter))> _
        Overridable Property Font() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <Editor(GetType(CMenuItemPropsBGColorEditor), _
        GetType(UITypeEditor)) > _
        Overridable Property BGColor() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property BGColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        <Editor(GetType(CMenuItemPropsFrameColorEditor), _
        GetType(UITypeEditor)) > _
        Overridable Property FrameColor() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property FrameColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        Overridable Property FrameThickness() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        ''' <summary>
        ''' Shown in the item's own category. The filename converter and the open-file editor mean
        ''' that a new file is picked through the editor rather than typed in.
        ''' </summary>
        <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
        TypeConverter(GetType(MellaRex.FilenameNoEditableConverter)), _
        Editor(GetType(CMenuItemOpenFileEditor), GetType(UITypeEditor))> _
        Overridable Property ImageFilename() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property
    End Class
    

End Class
