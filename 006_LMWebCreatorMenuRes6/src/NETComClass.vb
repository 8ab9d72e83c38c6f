' Presents one menu object to a Windows Forms PropertyGrid through a COM-visible class. The
' constructor loads localized choice labels from the resources of FormMenu and UCLabelProps. Each
' choice property then converts between a label and a menu enum value by its array index. Setters
' push an undo snapshot to the kernel before changing the menu, and most end with RecalcWH and
' ReflectPropertyChange. Descriptor collections are built once per instance and cached; each
' wrapped descriptor decides read-only state from the menu's current frame, sizing and style
' settings. Init must run before PropsNormal or PropsOver is used, because it creates the two
' nested objects for the normal and mouse-over appearance.
Imports System.Resources
Imports System.ComponentModel
Imports MellaRex

''' <summary>
''' The class, interface and events identities come from the three constants below. It inherits from
''' ClassBasePropertiesObject the members used throughout, such as m_object (the edited object, cast
''' to CLMMenu in every menu property) and the GlobalizedProps cache.
''' </summary>
<Microsoft.VisualBasic.ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits MellaRex.ClassBasePropertiesObject

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "f8cf7b70-ac52-4768-b930-fdab6b44e08c"
    Public Const InterfaceId As String = "1a6ec98e-408d-40e6-a13d-0f2580b46a2f"
    Public Const EventsId As String = "7c30a12d-9e1f-4a2c-a7f8-39219b388b9a"
#End Region

    'Internatioanlization
    Public m_OrientationChoice(1) As String
    Public m_MenuStyleChoice(1) As String
    Public m_FrameChoice(2) As String
    ''' <summary>
    ''' Unlike the other arrays, this one is not filled by the constructor. The DimItemsRoot getter
    ''' refills it on every read and shrinks it to two labels for vertical menus, so its length
    ''' depends on the last getter call.
    ''' </summary>
    Public m_DimensionItemsRootChoice(2) As String
    Public m_DimensionSubItemsChoice(1) As String
    ''' <summary>
    ''' Text-style labels for the nested normal and mouse-over objects, which reach this array
    ''' late-bound through their m_netclass field. Indexes 0 to 2 are passed straight to
    ''' SetTextStyle.
    ''' </summary>
    Public m_StyleChoice(2) As String

    'Internatioanlization
    Public Sub New()
        ' Labels are read from the resources of the FormMenu type, keyed by control name plus
        ' .Text, so the grid shows the same wording as the radio buttons on that form for the
        ' current UI culture. GetString returns Nothing for a missing key.
        Dim rm As New ResourceManager(GetType(FormMenu))

        ' Index 0 must stay horizontal and index 1 vertical, because the Orientation setter maps
        ' these two positions to MENU_ORIENTATION_HORIZONTAL and MENU_ORIENTATION_VERTICAL.
        m_OrientationChoice(0) = rm.GetString("radHorz.Text")
        m_OrientationChoice(1) = rm.GetString("radVert.Text")

        m_MenuStyleChoice(0) = rm.GetString("rad2D.Text")
        m_MenuStyleChoice(1) = rm.GetString("radImage.Text")

        ' Three frame labels. The Frame setter pairs each with a fixed frame width: none with 0,
        ' simple with 1 and 3D with 2.
        m_FrameChoice(0) = rm.GetString("radNone.Text")
        m_FrameChoice(1) = rm.GetString("radSimple.Text")
        m_FrameChoice(2) = rm.GetString("rad3D.Text")

        ' Two sub-item sizing labels, largest first and fixed second, matching the order used by
        ' the DimSubItems setter.
        m_DimensionSubItemsChoice(0) = rm.GetString("radSubLargest.Text")
        m_DimensionSubItemsChoice(1) = rm.GetString("radSubFixed.Text")

        ' The manager is replaced so that the text-style labels come from UCLabelProps.
        ' radNone.Text is looked up again here in that type's resources, so m_StyleChoice(1) need
        ' not equal m_FrameChoice(0).
        rm = New ResourceManager(GetType(UCLabelProps))

        m_StyleChoice(0) = rm.GetString("radEngraved.Text")
        m_StyleChoice(1) = rm.GetString("radNone.Text")
        m_StyleChoice(2) = rm.GetString("radEmbossed.Text")

    End Sub

    'Delai
    <System.ComponentModel.Browsable(False)> Public Property Delai_App() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    <System.ComponentModel.Browsable(False)> Public Property Delai_DisApp() As String
        Get
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    'Delai

    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection

        ' The collection is built on the first request only and then reused from GlobalizedProps.
        ' The attributes filter given on that first call therefore decides the set returned by
        ' every later call, from either overload. Read-only state is not fixed here: each
        ' MenuPropPropertyDescriptor checks the menu again whenever the grid asks.
        If Me.GlobalizedProps Is Nothing Then
            ' Passing True for noCustomTypeDesc makes TypeDescriptor return the properties found
            ' by reflection on this type, ignoring any custom type descriptor the object supplies.
            Dim baseprops As PropertyDescriptorCollection = _
                TypeDescriptor.GetProperties(Me, attributes, True)
            ' An empty, writable collection that AddProp fills. It is stored in the cache before
            ' being filled.
            Me.GlobalizedProps = New PropertyDescriptorCollection(Nothing)
            AddProp(Me.GlobalizedProps, baseprops)
        End If
        Return Me.GlobalizedProps
    End Function

    ''' <summary>
    ''' Parameterless overload with the same caching. Both overloads share GlobalizedProps, so
    ''' whichever runs first fixes its contents.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection

        If Me.GlobalizedProps Is Nothing Then
            Dim baseprops As PropertyDescriptorCollection = _
                TypeDescriptor.GetProperties(Me, True)
            Me.GlobalizedProps = New PropertyDescriptorCollection(Nothing)
            AddProp(Me.GlobalizedProps, baseprops)
        End If
        Return Me.GlobalizedProps
    End Function

    ''' <summary>
    ''' Wraps every reflected property in a MenuPropPropertyDescriptor bound to the current menu.
    ''' Nothing is filtered out here, unlike the nested CMenuProps.AddProp, so every property stays
    ''' listed and only its read-only state varies.
    ''' </summary>
    Private Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)

        For Each baseProperty As PropertyDescriptor In baseprops

            Dim propname As String = baseProperty.Name

            ' m_object must already hold a CLMMenu, or CType throws InvalidCastException. The same
            ' menu reference is captured by every descriptor in the collection.
            globalizedProps.Add(New MenuPropPropertyDescriptor(baseProperty, CType(Me.m_object, LMHypMenuWRP6.CLMMenu)))
        Next
    End Sub

    'Menu property
    Class MenuPropPropertyDescriptor
        Inherits MellaRex.GlobalizedPropertyDescriptor
        Private m_kernel As LMHypKernelWrp6.CLMKernel
        ''' <summary>
        ''' The menu whose current frame and sizing settings decide, on each read of IsReadOnly,
        ''' whether a dependent property may be edited.
        ''' </summary>
        Private m_menu As LMHypMenuWRP6.CLMMenu

        ''' <summary>
        ''' Keeps the wrapped descriptor in the base class; IsReadOnly reads it back through
        ''' basePropertyDescriptor to get the property name.
        ''' </summary>
        Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal menu As LMHypMenuWRP6.CLMMenu)
            MyBase.New(basePropertyDescriptor)
            m_menu = menu
        End Sub

        ''' <summary>
        ''' Makes dependent fields read-only unless the setting that governs them allows editing.
        ''' Example: after Frame is set to the 3D label, frameStyle is MENU_FRAME_3D. FrameColor is
        ''' then not forced read-only, but FrameWidth is, and it keeps the width 2 that the Frame
        ''' setter wrote. With the simple frame neither is forced read-only; with no frame both are.
        ''' </summary>
        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                ' The names matched here are properties declared on NETComClass. A name that is
                ' not listed, or a listed one whose condition is false, falls through to the base
                ' answer.
                Select Case basePropertyDescriptor.Name

                    Case "FrameColor" 'As String 
                        If m_menu.frameStyle = LMHypMenuWRP6.MENU_FRAME_STYLE.MENU_FRAME_NONE Then
                            Return True
                        End If

                    Case "FrameWidth" 'As String 
                        If m_menu.frameStyle <> LMHypMenuWRP6.MENU_FRAME_STYLE.MENU_FRAME_SIMPLE Then
                            Return True
                        End If

                    ' Root width and height can be typed only while root sizing is
                    ' DIMENSION_ROOT_FIXED; under any other root sizing they are read-only.
                    Case "DimRootWidth" 'As String 
                        If m_menu.sizingRoot <> LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_FIXED Then
                            Return True
                        End If
                    Case "DimRootHeight" 'As String

                        If m_menu.sizingRoot <> LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_FIXED Then
                            Return True
                        End If

                    ' Sub-item width and height follow the same rule, using sizingSub and
                    ' DIMENSION_SUB_FIXED.
                    Case "DimSubWidth" 'As String 
                        If m_menu.sizingSub <> LMHypMenuWRP6.MENU_DIMENSION_SUB.DIMENSION_SUB_FIXED Then
                            Return True
                        End If
                    Case "DimSubHeight" 'As String 

                        If m_menu.sizingSub <> LMHypMenuWRP6.MENU_DIMENSION_SUB.DIMENSION_SUB_FIXED Then
                            Return True
                        End If
                End Select
                ' Also reached when a listed property's condition does not hold, so the wrapped
                ' descriptor's own answer is used.
                Return MyBase.IsReadOnly
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Created by Init, not by the constructor, so both are Nothing until Init runs. The MenuStyle
    ''' setter dereferences both of them.
    ''' </summary>
    Public m_PropsNormal As CPropsNormal
    Public m_PropsOver As CPropsOver

    ''' <summary>
    ''' Hands obj to SetObjectBase and reports True whenever that call returns without throwing.
    ''' </summary>
    Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        SetObject = True
    End Function

    ''' <summary>
    ''' The base Init runs first, then the normal and mouse-over objects are created. Each copies
    ''' m_object and m_kernel at construction and casts the object to CLMMenu, so both must be set
    ''' by then. A later change of edited object needs Init again for those copies to follow.
    ''' </summary>
    Public Overrides Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
        MyBase.Init(_kernel, _propertygrid)
        m_PropsNormal = New CPropsNormal(Me, m_object, m_kernel)
        m_PropsOver = New CPropsOver(Me, m_object, m_kernel)
    End Sub

    ''' <summary>
    ''' Shows FormMenu modally for the menu. It returns True only when the dialog closes with OK and
    ''' False for any other result; the form is disposed in both cases.
    ''' </summary>
    Function ModifyDialog(ByRef menuparam As Object, ByVal lang As String) As Boolean
        Dim menu As LMHypMenuWRP6.CLMMenu = CType(menuparam, LMHypMenuWRP6.CLMMenu)

        Dim form As FormMenu = New FormMenu(menu, lang)

        ' Assigns the same reference back through the ByRef parameter; no new menu is created
        ' here.
        menuparam = menu

        Dim menuForm As FormMenu = form

        ' The code expects a two-letter code, a separator and a two-letter region. For fr-CA,
        ' Mid(lang, 1, 2) gives fr and Mid(lang, 4, 2) gives CA. Mid does not throw on a shorter
        ' string, so en yields lang en and an empty slang.
        menuForm.lang = Mid(lang, 1, 2)
        menuForm.slang = Mid(lang, 4, 2)

        ModifyDialog = False

        If menuForm.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ModifyDialog = True
        End If
        menuForm.Dispose()
        menuForm = Nothing
    End Function

    ''' <summary>
    ''' Base members are redeclared here only to change their attributes. Those marked
    ''' Browsable(False) are hidden from the grid, while Width and Height become read-only entries
    ''' in the CAT_OPTIONS category. The getters that have a body return the base value, apart from
    ''' the integer conversion.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get

    End Property

    ''' <summary>
    ''' CInt rounds a fractional base value to the nearest integer, with halves going to the even
    ''' neighbour: 120.5 shows as 120 and 121.5 as 122.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OPTIONS")> _
    ReadOnly Property Width() As Integer
        Get
            Return CInt(MyBase.Width)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> ReadOnly Property Effect() As String
        Get
        End Get
    End Property

    <GlobalizedCategoryAttribute("CAT_OPTIONS")> _
    ReadOnly Property Height() As Integer
        Get
            Return CInt(MyBase.Height)
        End Get
    End Property

    ''' <summary>
    ''' Link, ToolTip, RollOver and Event_Action stay readable through this class but do not appear
    ''' in the grid.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> ReadOnly Property Link() As MellaRex.CLink
        Get
            Return MyBase.Link
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property

    'A orinetaion prty
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(OrientationChoice))> _
        Property Orientation() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            ' The enum value picks the label: if CInt(menu.Orientation) is 1, the label read from
            ' radVert.Text is returned. A value outside 0 to 1 raises IndexOutOfRangeException.
            Return m_OrientationChoice(CInt(menu.Orientation))
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            ' The undo snapshot is pushed before any change, so it captures the old state. It is
            ' pushed even when val matches no label, in which case the menu keeps its orientation.
            kernel.PushUndoModifyObject(m_object)

            Select Case val
                Case m_OrientationChoice(0)
                    menu.Orientation = LMHypMenuWRP6.MENU_ORIENTATION.MENU_ORIENTATION_HORIZONTAL
                Case m_OrientationChoice(1)
                    'parant est un menu vertical
                    If menu.sizingRoot = LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_VARIABLE Then
                        menu.sizingRoot = LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_LARGEST
                    End If
                    menu.Orientation = LMHypMenuWRP6.MENU_ORIENTATION.MENU_ORIENTATION_VERTICAL
            End Select
            ' Every orientation change, matched or not, ends with RecalcWH and then
            ' ReflectPropertyChange with the object's name. Most setters in this class close with
            ' the same pair.
            menu.RecalcWH()
            kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    'A menuStyle prty
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(MenuStyleChoice))> _
      Property MenuStyle() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            ' Index 0 is the 2D label and index 1 the image label, as in the setter below.
            Return m_MenuStyleChoice(CInt(menu.Style))
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)

            Select Case val
                Case m_MenuStyleChoice(0)
                    menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D
                    ' Leaving image style clears both image filenames through the nested objects'
                    ' ImageFilename setters. Each of those pushes its own undo entry, calls
                    ' RecalcWH and notifies the kernel, so one change to 2D yields three undo
                    ' pushes in total.
                    m_PropsNormal.ImageFilename = ""
                    m_PropsOver.ImageFilename = ""
                Case m_MenuStyleChoice(1)
                    ' Choosing image style keeps the stored filenames. The nested objects list
                    ' ImageFilename only while Style is MENU_STYLE_IMAGE, and list the colour and
                    ' thickness fields only for 2D.
                    menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE
            End Select
            menu.RecalcWH()
            kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    'A frame style prty
    <System.ComponentModel.TypeConverter(GetType(FrameChoice))> <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property Frame() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return m_FrameChoice(CInt(menu.frameStyle))
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)

            Select Case val
                ' Each frame choice also fixes frameWidth to 0, 1 or 2. Only the simple frame
                ' leaves FrameWidth editable afterwards, as MenuPropPropertyDescriptor.IsReadOnly
                ' shows.
                Case m_FrameChoice(0)
                    menu.frameStyle = LMHypMenuWRP6.MENU_FRAME_STYLE.MENU_FRAME_NONE
                    menu.frameWidth = 0
                Case m_FrameChoice(1)
                    menu.frameStyle = LMHypMenuWRP6.MENU_FRAME_STYLE.MENU_FRAME_SIMPLE
                    menu.frameWidth = 1
                Case m_FrameChoice(2)
                    menu.frameStyle = LMHypMenuWRP6.MENU_FRAME_STYLE.MENU_FRAME_3D
                    menu.frameWidth = 2
            End Select
            menu.RecalcWH()
            kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    'A frame color prty
    <System.ComponentModel.Editor(GetType(FrameColorEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Property FrameColor() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return menu.FrameColorStr
        End Get
        Set(ByVal val As String)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            ' The colour string is set late-bound on m_object through CObj, so the member is
            ' resolved at run time on the actual object rather than through the CLMMenu cast the
            ' getter uses.
            CObj(m_object).FrameColorStr = val
            m_kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Property FrameWidth() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.frameWidth)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            ' CInt parses the text from the grid. 12 is stored as 12, 2.5 is rounded to 2, and -3
            ' is stored and then raised to 0 by the next line. Text such as abc throws, and the
            ' empty Catch swallows it, so the menu keeps its width even though the undo entry
            ' above was already pushed.
            Try
                menu.frameWidth = CInt(val)
                ' Negative widths are clamped to 0 after the assignment, using the value read back
                ' from the menu.
                If menu.frameWidth < 0 Then menu.frameWidth = 0
                menu.RecalcWH()
                kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch e As Exception
            End Try
        End Set
    End Property


    '-----------------------------------------------------------------------------------
    'A comportement prty

    '-----------------------------------
    '- dimension item Root
    '-----------------------------------

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(DimItemsRootChoice))> Property DimItemsRoot() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            ' The three labels are reloaded from FormMenu resources on every read. ReDim first
            ' restores the array to three slots, in case an earlier read for a vertical menu
            ' shrank it.
            Dim rm As New ResourceManager(GetType(FormMenu))
            ReDim m_DimensionItemsRootChoice(2)
            m_DimensionItemsRootChoice(0) = rm.GetString("radRootLargest.Text")
            m_DimensionItemsRootChoice(1) = rm.GetString("radRootFixed.Text")
            m_DimensionItemsRootChoice(2) = rm.GetString("radRootVariable.Text")

            ' For vertical menus, ReDim Preserve keeps only the first two labels (largest and
            ' fixed), so the variable choice disappears from the array. The Orientation setter
            ' ensures such menus never hold VARIABLE.
            If menu.Orientation = LMHypMenuWRP6.MENU_ORIENTATION.MENU_ORIENTATION_VERTICAL Then
                'on fait un chice a deux item
                ReDim Preserve m_DimensionItemsRootChoice(1)
            End If

            ' sizingRoot must convert to an index still present in the array: 0 to 2 for
            ' horizontal menus and 0 to 1 for vertical ones.
            Return m_DimensionItemsRootChoice(CInt(menu.sizingRoot))
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)

            ' The setter compares against whatever the array held after the last getter call. The
            ' constructor never fills it, so before any read every slot is Nothing.
            Select Case val
                Case m_DimensionItemsRootChoice(0)
                    menu.sizingRoot = LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_LARGEST
                Case m_DimensionItemsRootChoice(1)
                    menu.sizingRoot = LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_FIXED
                Case m_DimensionItemsRootChoice(2)
                    menu.sizingRoot = LMHypMenuWRP6.MENU_DIMENSION_ROOT.DIMENSION_ROOT_VARIABLE
            End Select
            menu.RecalcWH()
            kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    '-----------------------------------------
    '- taille racine
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property DimRootWidth() As String
        Get
            ' Shown as text, and editable only while sizingRoot is DIMENSION_ROOT_FIXED, as the
            ' descriptor's IsReadOnly enforces.
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.widthRoot)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            ' Same parsing rules as FrameWidth: non-numeric input is ignored after the undo push,
            ' and negative values become 0 before RecalcWH runs.
            Try
                menu.widthRoot = CInt(val)
                If menu.widthRoot < 0 Then menu.widthRoot = 0
                menu.RecalcWH()
                kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property DimRootHeight() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.heightRoot)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            Try
                menu.heightRoot = CInt(val)
                If menu.heightRoot < 0 Then menu.heightRoot = 0
                menu.RecalcWH()
                kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property

    '-----------------------------------
    '- dimension item sub
    '-----------------------------------

    <System.ComponentModel.TypeConverter(GetType(DimSubItemsChoice)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Property DimSubItems() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            ' Index 0 is the largest-sub label and index 1 the fixed-sub label, so sizingSub must
            ' convert to 0 or 1.
            Return m_DimensionSubItemsChoice(CInt(menu.sizingSub))
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)

            ' Only the two sub sizing modes exist. A value matching neither label leaves sizingSub
            ' unchanged after the undo push.
            Select Case val
                Case m_DimensionSubItemsChoice(0)
                    menu.sizingSub = LMHypMenuWRP6.MENU_DIMENSION_SUB.DIMENSION_SUB_LARGEST
                Case m_DimensionSubItemsChoice(1)
                    menu.sizingSub = LMHypMenuWRP6.MENU_DIMENSION_SUB.DIMENSION_SUB_FIXED
            End Select
        End Set
    End Property

    '----------------------------------------------------------
    '- taille
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property DimSubWidth() As String
        Get
            ' Editable only while sizingSub is DIMENSION_SUB_FIXED.
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.widthSub)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            ' Parsed and clamped like the root sizes: 40 stays 40, -5 becomes 0, and non-numeric
            ' text is swallowed by the Catch.
            Try
                menu.widthSub = CInt(val)
                If menu.widthSub < 0 Then menu.widthSub = 0
            Catch
            End Try
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property DimSubHeight() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.heightSub)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            Try
                menu.heightSub = CInt(val)
                If menu.heightSub < 0 Then menu.heightSub = 0
            Catch
            End Try
        End Set
    End Property

    '-----------------------------------------------------
    '-

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property SubOffsetX() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.subOffsetX)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            Try
                ' Offsets accept 0 and above. A negative entry such as -8 is stored as 0, and the
                ' kernel is then notified without RecalcWH being called.
                menu.subOffsetX = CInt(val)
                If menu.subOffsetX < 0 Then menu.subOffsetX = 0
                kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property SubOffsetY() As String
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Return CStr(menu.subOffsetY)
        End Get
        Set(ByVal val As String)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            Try
                menu.subOffsetY = CInt(val)
                If menu.subOffsetY < 0 Then menu.subOffsetY = 0
                kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property

    '-----------------------------------------------------
    '- sous-menu

    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property AutoOpenRollOver() As Boolean
        Get
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            ' Any nonzero stored value reads as True. The TrueFalseConverter attribute supplies
            ' the grid's true/false display.
            Return menu.autoOpenRollOver <> 0
        End Get
        Set(ByVal val As Boolean)
            Dim menu As LMHypMenuWRP6.CLMMenu = CType(m_object, LMHypMenuWRP6.CLMMenu)
            Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
            kernel.PushUndoModifyObject(m_object)
            If val = True Then
                menu.autoOpenRollOver = True
            Else
                menu.autoOpenRollOver = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' Returns the normal-appearance object built by Init. CMenuProps carries
    ''' ExpandableObjectConverter, so the grid shows it as an expandable row whose children are
    ''' filtered by CMenuProps.AddProp.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property PropsNormal() As CPropsNormal
        Get
            Return m_PropsNormal
        End Get
        Set(ByVal Val As CPropsNormal)
            m_PropsNormal = Val
        End Set
    End Property

    ''' <summary>
    ''' Returns the mouse-over object built by Init, whose child rows come from CPropsOver.AddProp
    ''' and are wrapped in descriptors with live read-only checks.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Property PropsOver() As CPropsOver
        Get
            Return m_PropsOver
        End Get
        Set(ByVal Val As CPropsOver)
            m_PropsOver = Val
        End Set
    End Property

    '3 properté pour l'options pour pouvoir faire sauter l'editor et retirer la boitson d'edition dle grid
    'Item
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(ItemsNoEditableConverter)), System.ComponentModel.Editor(GetType(CItemsEditor), GetType(System.Drawing.Design.UITypeEditor))> _
      Property Items() As String
        Get
            Return ""
        End Get
        Set(ByVal val As String)
        End Set
    End Property


    '-----------------------------------------------------------------------
    '- prty normal
    '-----------------------------------------------------------------------
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))> _
    Class CMenuProps
        Inherits MellaRex.GlobalizedObject

        ''' <summary>
        ''' Typed Object, so m_netclass.m_StyleChoice in the subclasses is resolved late-bound at
        ''' run time. It must be the owning NETComClass or another object with an m_StyleChoice
        ''' array.
        ''' </summary>
        Public m_netclass As Object
        Public m_menu As LMHypMenuWRP6.CLMMenu
        Public m_kernel As LMHypKernelWrp6.CLMKernel

        ''' <summary>
        ''' Copies the owner, the edited object and the kernel. The CType cast throws if objet is
        ''' not a CLMMenu.
        ''' </summary>
        Sub New(ByVal netclass As Object, ByVal objet As Object, ByVal kernel As LMHypKernelWrp6.CLMKernel)
            MyBase.New()
            m_netclass = netclass
            m_menu = CType(objet, LMHypMenuWRP6.CLMMenu)
            m_kernel = kernel
        End Sub

        ''' <summary>
        ''' The overridable members below declare the grid-facing attributes (converters, editors
        ''' and visibility) together with default accessors. CPropsNormal and CPropsOver override
        ''' them to read and write their own set of menu props.
        ''' </summary>
        Overridable Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        ''' <summary>
        ''' Returns False here and True in CPropsOver, so code holding a CMenuProps can tell the two
        ''' sets apart. It is hidden from the grid.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Overridable ReadOnly Property IsMouseOver() As Boolean
            Get
                Return False
            End Get
        End Property

        <System.ComponentModel.Browsable(False)> _
        Overridable ReadOnly Property GetTexteColor() As String
            Get
            End Get
        End Property

        'Menu property
        <System.ComponentModel.TypeConverter(GetType(MellaRex.CPositionConverter)), _
         System.ComponentModel.Editor(GetType(CPositionLabelEditor), GetType(System.Drawing.Design.UITypeEditor))> _
        Overridable Property Position() As Integer
            Get
            End Get
            Set(ByVal val As Integer)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(StyleChoice))> _
        Overridable Property Style() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.CFontDisplayConverter)), _
         System.ComponentModel.Editor(GetType(CFontLabelEditor), GetType(System.Drawing.Design.UITypeEditor))> _
        Overridable Property Font() As String
            Get
            End Get
            Set(ByVal val As String)
            End Set
        End Property

        <System.ComponentModel.Editor(GetType(MenuPropsBGColorEditor), GetType(System.Drawing.Design.UITypeEditor))> _
        Overridable Property BGColor() As String
            Get
            End Get
            Set(ByVal val As String)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property BGColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal val As Boolean)
            End Set
        End Property

        <System.ComponentModel.Editor(GetType(MenuPropsFrameColorEditor), GetType(System.Drawing.Design.UITypeEditor))> _
        Overridable Property FrameColor() As String
            Get
            End Get
            Set(ByVal Val As String)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property FrameColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal Val As Boolean)
            End Set
        End Property

        Overridable Property FrameThickness() As String
            Get
            End Get
            Set(ByVal Val As String)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.FilenameNoEditableConverter)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
         System.ComponentModel.Editor(GetType(COpenFileEditor), GetType(System.Drawing.Design.UITypeEditor))> _
        Overridable Property ImageFilename() As String
            Get
            End Get
            Set(ByVal val As String)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property UseNormalStyle() As Boolean
            Get
            End Get
            Set(ByVal val As Boolean)
            End Set
        End Property

        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overridable Property UseNormalLook() As Boolean
            Get
            End Get
            Set(ByVal val As Boolean)
            End Set
        End Property

#Region "Property class"
        ''' <summary>
        ''' Holds the menu's normal or mouse-over props object, assigned by each subclass
        ''' constructor. AddProp reads BgColorInvisible and FrameColorInvisible from it late-bound,
        ''' so it must be set before the first property request.
        ''' </summary>
        Public m_props As Object

        ''' <summary>
        ''' Builds the visible subset. Colour fields appear only for 2D menus and only while their
        ''' invisible flag is off. The invisible flags and FrameThickness appear only for 2D,
        ''' ImageFilename only for image menus, and everything else always. Example: a 2D menu with
        ''' BgColorInvisible True lists BGColorInvisible but not BGColor.
        ''' </summary>
        Private Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)

            For Each baseProperty As PropertyDescriptor In baseprops

                Dim propname As String = baseProperty.Name
                Select Case propname
                    Case "BGColor"
                        ' And evaluates both operands, so m_props is read even for image-style
                        ' menus. The late-bound result is an Object, which CBool turns back into a
                        ' Boolean for the If.
                        If CBool(m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D And Not m_props.BgColorInvisible) Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "BGColorInvisible"
                        If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameColor"
                        If CBool(m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D And Not m_props.FrameColorInvisible) Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameColorInvisible"
                        If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameThickness"
                        If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "ImageFilename"
                        If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case Else
                        globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(baseProperty, m_menu))
                End Select
            Next

        End Sub


        ''' <summary>
        ''' Built once per instance, like the owner's collection. The visibility choices AddProp
        ''' makes are taken at the first request and not revisited for this instance.
        ''' </summary>
        Overloads Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection

            If Me.globalizedProps Is Nothing Then
                Dim baseprops As PropertyDescriptorCollection = _
                    TypeDescriptor.GetProperties(Me, attributes, True)
                Me.globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(Me.globalizedProps, baseprops)
            End If
            Return Me.globalizedProps
        End Function

        Overloads Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection

            If Me.globalizedProps Is Nothing Then
                Dim baseprops As PropertyDescriptorCollection = _
                    TypeDescriptor.GetProperties(Me, True)
                Me.globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(Me.globalizedProps, baseprops)
            End If
            Return Me.globalizedProps
        End Function

#End Region

    End Class

    Class CPropsNormal
        Inherits CMenuProps

        Sub New(ByVal netclass As Object, ByVal objet As Object, ByVal kernel As LMHypKernelWrp6.CLMKernel)
            MyBase.New(netclass, objet, kernel)
            ' m_props points at the menu's normal props, obtained through the ILMMenu interface.
            m_props = CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal
        End Sub

        Overrides ReadOnly Property GetTexteColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.TextColorStr
            End Get
        End Property

        <System.ComponentModel.Browsable(False)> _
        Overrides Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        'Menu property
        Overrides Property Position() As Integer
            Get
                ' Reads the normal position directly from the menu; the setter below pushes undo
                ' first, then writes and notifies the kernel.
                Return m_menu.PropsNormal.Position
            End Get
            Set(ByVal val As Integer)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.Position = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property Style() As String
            Get
                Dim menuprops As LMHypMenuWRP6.CLMMenuProps
                m_menu.GetPropsNormal(menuprops)
                ' GetPropsNormal fills menuprops, and its text-style number indexes the owner's
                ' m_StyleChoice labels. A style outside 0 to 2 raises IndexOutOfRangeException.
                Return m_netclass.m_StyleChoice(menuprops.GetTextStyle())
            End Get
            Set(ByVal Value As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                ' The chosen label's position is passed to SetTextStyle, so the label order in
                ' m_StyleChoice defines the style numbers: engraved 0, none 1, embossed 2. A value
                ' matching no label changes nothing after the undo push.
                Select Case Value
                    Case m_netclass.m_StyleChoice(0)
                        m_menu.PropsNormal.SetTextStyle(0)
                    Case m_netclass.m_StyleChoice(1)
                        m_menu.PropsNormal.SetTextStyle(1)
                    Case m_netclass.m_StyleChoice(2)
                        m_menu.PropsNormal.SetTextStyle(2)
                End Select
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property Font() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.FontStr
            End Get
            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.FontStr = val
                m_menu.RecalcWH()
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property BGColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.BgColorStr
            End Get

            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.BgColorStr = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property BGColorInvisible() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.BgColorInvisible
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.BgColorInvisible = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.FrameColorStr
            End Get

            Set(ByVal Val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.FrameColorStr = Val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameColorInvisible() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.FrameColorInvisible
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.FrameColorInvisible = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameThickness() As String
            Get
                Return CStr(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.FrameWidth)
            End Get
            Set(ByVal val As String)
                Try
                    ' The parse happens before the undo push here, so non-numeric text leaves
                    ' neither a change nor an undo entry. nVal is an Object holding the Integer,
                    ' so the comparison with 0 is late-bound. Example: -4 becomes 0, and 3 is
                    ' stored as 3.
                    Dim nVal As Object = CInt(val)
                    If nVal < 0 Then nVal = 0
                    Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                    kernel.PushUndoModifyObject(m_menu)
                    m_menu.PropsNormal.FrameWidth = nVal
                    m_menu.RecalcWH()
                    m_kernel.ReflectPropertyChange(m_menu.ObjectName)
                Catch
                End Try
            End Set
        End Property

        Overrides Property ImageFilename() As String
            Get
                ' The stored bitmap path is passed through the kernel's FileToRelatifPath for
                ' display, while the setter stores the chosen text unchanged.
                Return m_kernel.FileToRelatifPath(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsNormal.BmpFilename)
            End Get
            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsNormal.BmpFilename = val
                m_menu.RecalcWH()
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        ''' <summary>
        ''' Hidden for the normal set; only CPropsOver exposes UseNormalStyle and UseNormalLook with
        ''' real accessors.
        ''' </summary>
        <System.ComponentModel.Browsable(False)> _
        Overrides Property UseNormalStyle() As Boolean
            Get
            End Get
            Set(ByVal val As Boolean)
            End Set
        End Property
        <System.ComponentModel.Browsable(False)> _
        Overrides Property UseNormalLook() As Boolean
            Get
            End Get
            Set(ByVal val As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' An empty string keeps the grid's value cell blank for the expandable row instead of
        ''' showing the type name.
        ''' </summary>
        Overrides Function ToString() As String
            Return ""
        End Function

    End Class 'prty normal

    Class CPropsOver
        Inherits CMenuProps

        Sub New(ByVal netclass As Object, ByVal objet As Object, ByVal kernel As LMHypKernelWrp6.CLMKernel)
            MyBase.New(netclass, objet, kernel)
            ' Same as CPropsNormal but bound to the menu's mouse-over props, so AddProp's
            ' invisible-flag checks follow the mouse-over settings.
            m_props = CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver
        End Sub

        <System.ComponentModel.Browsable(False)> _
        Overrides ReadOnly Property IsMouseOver() As Boolean
            Get
                Return True
            End Get
        End Property

        ''' <summary>
        ''' CMenuProps.AddProp is Private, so the inherited builders would always call it and
        ''' produce plain descriptors. Overriding both builders routes them to this class's AddProp,
        ''' which wraps every property in CPropsOverPropertyDescriptor.
        ''' </summary>
        Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
            If Me.globalizedProps Is Nothing Then
                Dim baseprops As PropertyDescriptorCollection = _
                    TypeDescriptor.GetProperties(Me, attributes, True)
                Me.globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(Me.globalizedProps, baseprops)
            End If
            Return Me.globalizedProps
        End Function

        Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
            If Me.globalizedProps Is Nothing Then
                Dim baseprops As PropertyDescriptorCollection = _
                    TypeDescriptor.GetProperties(Me, True)
                Me.globalizedProps = New PropertyDescriptorCollection(Nothing)
                AddProp(Me.globalizedProps, baseprops)
            End If
            Return Me.globalizedProps
        End Function

        Private Overloads Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)
            ' Local alias of m_menu; both names refer to the same menu below.
            Dim menu As LMHypMenuWRP6.CLMMenu = m_menu
            For Each baseProperty As PropertyDescriptor In baseprops

                Dim propname As String = baseProperty.Name
                Select Case propname
                    Case "BGColor"
                        ' Applies the same visibility rules as CMenuProps.AddProp, evaluated
                        ' against the mouse-over flags in m_props.
                        If CBool(m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D And Not m_props.BgColorInvisible) Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "BGColorInvisible"
                        If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameColor"
                        If CBool(menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D And Not m_props.FrameColorInvisible) Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameColorInvisible"
                        If menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "FrameThickness"
                        If menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    Case "ImageFilename"
                        If menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                            globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                        End If
                    ' Every property not filtered above, including Position, Style, Font,
                    ' UseNormalStyle, UseNormalLook, OffsetX and OffsetY, gets a descriptor whose
                    ' read-only state is checked live.
                    Case Else
                        globalizedProps.Add(New CPropsOverPropertyDescriptor(baseProperty, m_menu))
                End Select

            Next
        End Sub

        Overrides ReadOnly Property GetTexteColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.TextColorStr
            End Get
        End Property

        <System.ComponentModel.Browsable(False)> _
        Overrides Property Texte() As String
            Get
                Return ""
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        'Menu property
        Overrides Property Position() As Integer
            Get
                Return m_menu.PropsOver.Position
            End Get
            Set(ByVal val As Integer)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.Position = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property Style() As String
            Get
                Dim menuprops As LMHypMenuWRP6.CLMMenuProps
                m_menu.GetPropsMouseOver(menuprops)
                ' GetPropsMouseOver fills menuprops, so the label shown is the mouse-over text
                ' style, indexed into the owner's m_StyleChoice.
                Return m_netclass.m_StyleChoice(menuprops.GetTextStyle())
            End Get
            Set(ByVal Value As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                Select Case Value
                    Case m_netclass.m_StyleChoice(0)
                        m_menu.PropsOver.SetTextStyle(0)
                    Case m_netclass.m_StyleChoice(1)
                        m_menu.PropsOver.SetTextStyle(1)
                    Case m_netclass.m_StyleChoice(2)
                        m_menu.PropsOver.SetTextStyle(2)
                End Select
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property Font() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.FontStr
            End Get
            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.FontStr = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property BGColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.BgColorStr
            End Get
            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.BgColorStr = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property BGColorInvisible() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.BgColorInvisible
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.BgColorInvisible = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameColor() As String
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.FrameColorStr
            End Get
            Set(ByVal Val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.FrameColorStr = Val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameColorInvisible() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.FrameColorInvisible
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.FrameColorInvisible = val
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        Overrides Property FrameThickness() As String
            Get
                Return CStr(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.FrameWidth)
            End Get
            Set(ByVal val As String)
                Try
                    ' Parsed before the undo push, as in the normal set: non-numeric input is
                    ' dropped silently, and -2 becomes 0.
                    Dim nVal As Object = CInt(val)
                    If nVal < 0 Then nVal = 0
                    Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                    kernel.PushUndoModifyObject(m_menu)
                    m_menu.PropsOver.FrameWidth = nVal
                    m_kernel.ReflectPropertyChange(m_menu.ObjectName)
                Catch
                End Try
            End Set
        End Property

        Overrides Property ImageFilename() As String
            Get
                Return m_kernel.FileToRelatifPath(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.BmpFilename)
            End Get
            Set(ByVal val As String)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                m_menu.PropsOver.BmpFilename = val
                m_menu.RecalcWH()
                m_kernel.ReflectPropertyChange(m_menu.ObjectName)
            End Set
        End Property

        ''' <summary>
        ''' When True, CPropsOverPropertyDescriptor makes Position, Style and Font read-only in this
        ''' set.
        ''' </summary>
        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overrides Property UseNormalStyle() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).UseNormalStyle
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                If val = True Then
                    m_menu.UseNormalStyle = True
                Else
                    m_menu.UseNormalStyle = False
                End If
            End Set
        End Property

        ''' <summary>
        ''' When True, BGColor, BGColorInvisible, FrameColor, FrameColorInvisible, FrameThickness
        ''' and ImageFilename become read-only in this set.
        ''' </summary>
        <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
        Overrides Property UseNormalLook() As Boolean
            Get
                Return CType(m_menu, LMHypMenuWRP6.ILMMenu).UseNormalLook
            End Get
            Set(ByVal val As Boolean)
                Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                kernel.PushUndoModifyObject(m_menu)
                If val = True Then
                    m_menu.UseNormalLook = True
                Else
                    m_menu.UseNormalLook = False
                End If
            End Set
        End Property

        ''' <summary>
        ''' Declared only on the mouse-over set, so the normal set has no offsets. The text is
        ''' parsed before the undo push, and negative values such as -6 are stored as 0.
        ''' </summary>
        Property OffsetX() As String
            Get
                Return CStr(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.OffsetX)
            End Get
            Set(ByVal val As String)
                Try
                    Dim nVal As Object = CInt(val)
                    If nVal < 0 Then nVal = 0
                    Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                    kernel.PushUndoModifyObject(m_menu)
                    m_menu.PropsOver.OffsetX = nVal
                    m_kernel.ReflectPropertyChange(m_menu.ObjectName)
                Catch
                End Try
            End Set
        End Property
        Property OffsetY() As String
            Get
                Return CStr(CType(m_menu, LMHypMenuWRP6.ILMMenu).PropsOver.OffsetY)
            End Get
            Set(ByVal val As String)
                Try
                    Dim nVal As Object = CInt(val)
                    If nVal < 0 Then nVal = 0
                    Dim kernel As LMHypKernelWrp6.CLMKernel = m_kernel
                    kernel.PushUndoModifyObject(m_menu)
                    m_menu.PropsOver.OffsetY = nVal
                    m_kernel.ReflectPropertyChange(m_menu.ObjectName)
                Catch
                End Try
            End Set
        End Property

        Overrides Function ToString() As String
            Return ""
        End Function

        ' Menu property
        Public Class CPropsOverPropertyDescriptor
            Inherits MellaRex.GlobalizedPropertyDescriptor
            Private m_kernel As LMHypKernelWrp6.CLMKernel
            ''' <summary>
            ''' Read on every IsReadOnly call, so the answer follows the menu's current flags rather
            ''' than those at the time the descriptor was created.
            ''' </summary>
            Private m_menu As LMHypMenuWRP6.CLMMenu

            Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal menu As LMHypMenuWRP6.CLMMenu)
                MyBase.New(basePropertyDescriptor)
                m_menu = menu
            End Sub

            ''' <summary>
            ''' Checked each time the grid asks. This also covers a property that was listed while
            ''' the menu was 2D after Style has since changed to image. Example: with UseNormalLook
            ''' False, an image menu gets BGColor forced read-only while ImageFilename is not, and a
            ''' 2D menu gets the reverse. With UseNormalLook True, all six look fields are read-only
            ''' whatever the style.
            ''' </summary>
            Public Overrides ReadOnly Property IsReadOnly() As Boolean
                Get
                    Select Case basePropertyDescriptor.Name
                        Case "Position"
                            If m_menu.UseNormalStyle Then
                                Return True
                            End If

                        Case "Style"
                            If m_menu.UseNormalStyle Then
                                Return True
                            End If

                        Case "Font"
                            If m_menu.UseNormalStyle Then
                                Return True
                            End If

                        Case "BGColor"
                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                                Return True
                            End If

                        Case "BGColorInvisible"
                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                                Return True
                            End If

                        Case "FrameColor" 'As String
                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                                Return True
                            End If

                        Case "FrameColorInvisible" 'As String

                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                                Return True
                            End If

                        Case "FrameThickness" 'As String
                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_IMAGE Then
                                Return True
                            End If

                        Case "ImageFilename" 'As String
                            If m_menu.UseNormalLook Then
                                Return True
                            End If
                            If m_menu.Style = LMHypMenuWRP6.MENU_STYLE.MENU_STYLE_2D Then
                                Return True
                            End If

                    End Select
                    ' Names not matched, or matched with no blocking condition, take the base
                    ' descriptor's answer.
                    Return MyBase.IsReadOnly
                End Get
            End Property
        End Class

    End Class ' prty over
End Class
