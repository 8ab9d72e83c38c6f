' Shows one button object's settings in a PropertyGrid and keeps the grid in step with the
' button's style. NETComClass wraps the button held in m_object and builds a filtered property
' list through AddProp. That list is cached in globalizedProps and dropped whenever the style
' changes. Each setter pushes an undo record to the kernel, writes the button member, then calls
' ReflectPropertyChange. Nested CBut2D and CLabel subclasses each present one state of the same
' button (raised/up, pressed/down, mouse over) as an expandable sub-object. Their descriptors make
' fields read-only while that state copies the raised or up settings, and Init must run before
' these sub-objects exist.
Option Strict Off
Option Explicit On

Imports MellaRex
Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports System.ComponentModel
Imports System.Resources

<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Partial Public Class NETComClass
    Inherits MellaRex.ClassBasePropertiesObject

    ''' <summary>
    ''' Display captions for the button types and text styles, indexed by the BUT_* and TS_*
    ''' constants below. m_TypeChoice has four slots (0..3) and m_StyleChoice three (0..2). The Type
    ''' and Style properties convert between stored index and caption through these arrays, so their
    ''' order has to match the constants.
    ''' </summary>
    Public m_TypeChoice(3), m_StyleChoice(2) As String

    ''' <summary>
    ''' Resource set named MelvaTor.strings, looked up in the assembly that defines this object's
    ''' runtime type.
    ''' </summary>
    Public m_ResMan As New ResourceManager("MelvaTor.strings", Me.GetType().Assembly)
    ''' <summary>
    ''' Sub-objects that each present one state of the button in the grid. Init creates them, and
    ''' the LabelUp, LabelDn, LabelOver and But2D* properties return them; they are Nothing before
    ''' Init runs.
    ''' </summary>
    Public m_labelUp As CLabelUp
    Public m_labelDn As CLabelDn
    Public m_labelOver As CLabelOver
    Public m_but2DRaised As CBut2DRaised
    Public m_but2DPressed As CBut2DPressed
    Public m_but2DOver As CBut2DOver

    ''' <summary>
    ''' Last ButtonStyle this wrapper saw. The Type getter compares it with the button's live style
    ''' to notice changes made outside these setters and rebuild the property list.
    ''' </summary>
    Private m_CurrentButtonStyle As Integer

    ''' <summary>
    ''' Values stored in the button's ButtonStyle; they also index m_TypeChoice, e.g. BUT_BITMAP (3)
    ''' selects the radImage caption.
    ''' </summary>
    Const BUT_INVISIBLE As Integer = 0
    Const BUT_2D As Integer = 1
    Const BUT_3D As Integer = 2
    Const BUT_BITMAP As Integer = 3

    ''' <summary>
    ''' Values stored in TexteUpStyle, TexteDnStyle and TexteOverStyle; they also index
    ''' m_StyleChoice.
    ''' </summary>
    Const TS_ENGRAVED As Integer = 0
    Const TS_NONE As Integer = 1
    Const TS_EMBOSSED As Integer = 2

    ''' <summary>
    ''' Loads the type and style captions from FormButton's resources, so the grid lists the same
    ''' wording as that dialog's radio buttons. The culture in effect at construction decides the
    ''' language, and a missing key leaves the slot Nothing.
    ''' </summary>
    Public Sub New()
        Dim Resman As ResourceManager = New ResourceManager(GetType(FormButton))

        m_TypeChoice(0) = Resman.GetString("radInvisible.Text")
        m_TypeChoice(1) = Resman.GetString("rad2D.Text")
        m_TypeChoice(2) = Resman.GetString("rad3D.Text")
        m_TypeChoice(3) = Resman.GetString("radImage.Text")

        m_StyleChoice(0) = Resman.GetString("radEngravedRaised.Text")
        m_StyleChoice(1) = Resman.GetString("radNoneRaised.Text")
        m_StyleChoice(2) = Resman.GetString("radEmbossedRaised.Text")
    End Sub

    '****************************************
    '* SetObject()
    '* Method call when you change the object
    '****************************************
    Public Function SetObject(ByRef obj As Object) As Boolean
        ' Caches the new object's style so a later Type read can tell whether the style was
        ' changed elsewhere.
        SetObjectBase(obj)
        m_CurrentButtonStyle = m_object.ButtonStyle
        Return False 'pas de reafficher complet
    End Function

    '****************************************
    '* Init()
    '* Methode appelee après le constructeur
    '* _kernel contient l'adresse du kernel
    '****************************************
    Overrides Sub Init(ByVal _kernel As CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
        ' The base Init runs first because the lines after it use m_propertygrid, m_kernel and
        ' m_object straight away.
        MyBase.Init(_kernel, _propertygrid)
        ' Makes the property grid's window the owner for windows the button opens.
        m_object.SetWindowOwner(m_propertygrid.Handle)
        ' Each sub-object keeps references to this wrapper, the button and the kernel. The label
        ' views get an explicit CLMButton cast, which throws InvalidCastException when the object
        ' is of another type.
        m_but2DRaised = New CBut2DRaised(Me, m_object, m_kernel)
        m_but2DPressed = New CBut2DPressed(Me, m_object, m_kernel)
        m_but2DOver = New CBut2DOver(Me, m_object, m_kernel)
        m_labelUp = New CLabelUp(Me, CType(m_object, CLMButton), m_kernel)
        m_labelDn = New CLabelDn(Me, CType(m_object, CLMButton), m_kernel)
        m_labelOver = New CLabelOver(Me, CType(m_object, CLMButton), m_kernel)
    End Sub

    ''' <summary>
    ''' Adds a wrapping ObjectPropertyDescriptor to globalizedProps for each base property that
    ''' applies to the current ButtonStyle. Label groups appear for any style except BUT_INVISIBLE.
    ''' The 2D groups appear only for BUT_2D, and the image and color entries only for BUT_BITMAP.
    ''' For example, with ButtonStyle = BUT_3D (2), LabelUp, LabelDn and LabelOver are added but
    ''' every But2D* and Image* entry is dropped. Names not matched by a case are always added.
    ''' </summary>
    Private Sub AddProp(ByVal globalizedProps As System.ComponentModel.PropertyDescriptorCollection, _
                        ByVal baseprops As System.ComponentModel.PropertyDescriptorCollection)
        Dim i As Integer
        Dim prop As System.ComponentModel.PropertyDescriptor
        For Each prop In baseprops
            Select Case prop.Name
                Case "LabelUp"
                    If m_object.ButtonStyle <> BUT_INVISIBLE Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "LabelDn"
                    If m_object.ButtonStyle <> BUT_INVISIBLE Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "LabelOver"
                    If m_object.ButtonStyle <> BUT_INVISIBLE Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "But2DRaised"
                    If m_object.ButtonStyle = BUT_2D Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "But2DPressed"
                    If m_object.ButtonStyle = BUT_2D Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "But2DOver"
                    If m_object.ButtonStyle = BUT_2D Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ImagePress"
                    If m_object.ButtonStyle = BUT_BITMAP Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ImageUnPress"
                    If m_object.ButtonStyle = BUT_BITMAP Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ImageOver"
                    If m_object.ButtonStyle = BUT_BITMAP Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ImageMask"
                    ' The mask file entry appears only once a mask file name is set; the
                    ' non-short-circuit And evaluates both sides.
                    If (m_object.ButtonStyle = BUT_BITMAP) And (m_object.FilenameBitmapMask <> "") Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ColorUnPress"
                    ' GetNMasks fills i through its second argument for mask index 0, 1 or 2, and
                    ' the matching color entry is listed only when i > 0. The variable i is shared
                    ' across loop passes, so each color case loads it again before testing.
                    m_object.GetNMasks(0, i)
                    If (m_object.ButtonStyle = BUT_BITMAP) And (i > 0) Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ColorPress"
                    m_object.GetNMasks(1, i)
                    If (m_object.ButtonStyle = BUT_BITMAP) And (i > 0) Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                Case "ColorOver"
                    m_object.GetNMasks(2, i)
                    If (m_object.ButtonStyle = BUT_BITMAP) And (i > 0) Then
                        globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
                    End If
                ' Any property not named above, such as Type, P2States, Link2State or
                ' ButtonLibrary, is added for every style.
                Case Else
                    globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
            End Select
        Next prop
    End Sub

    ''' <summary>
    ''' Builds the filtered list once and caches it in globalizedProps. Later calls return the
    ''' cache, whatever attributes they pass, until a setter or ModifyDialog sets globalizedProps to
    ''' Nothing. Passing True as noCustomTypeDesc reads the reflected properties without consulting
    ''' any custom type description this object provides.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes As System.Attribute()) As System.ComponentModel.PropertyDescriptorCollection

        If globalizedProps Is Nothing Then
            Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            AddProp(globalizedProps, baseProps)
        End If

        Return globalizedProps
    End Function

    ''' <summary>
    ''' Same as DerivedClassGetPropertiesParam without an attribute filter, and both fill and return
    ''' the same cache, so whichever runs first decides its content.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection

        If globalizedProps Is Nothing Then
            Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            AddProp(globalizedProps, baseProps)
        End If

        Return globalizedProps
    End Function

    '**************************************************
    '*	ModifyDialog()
    '* Appelle la boite de dialogue de modif de l'objet
    '*	Renvoie vrai si modification
    '* Le parametre butparam pointe sur un objet
    '**************************************************
    Public Function ModifyDialog(ByRef butparam As Object, ByVal lang As String) As Boolean
        ' Opens FormButton modally on the given button and returns True only when the user
        ' confirms with OK. lang is split by position: characters 1-2 go to lang and 4-5 to slang,
        ' so "fr-FR" gives "fr" and "FR". A shorter string yields shorter or empty parts, because
        ' Mid returns "" when the start lies past the end.
        Dim res As Boolean 'resultat

        Dim dlg As FormButton
        res = False
        Try
            ' If the dialog cannot be built, the error is shown and False is returned without
            ' touching the button.
            dlg = New FormButton(lang)
        Catch e As Exception
            MsgBox(e.Message, MsgBoxStyle.Critical, "UNHANDLED EXCEPTION")
            Return False
        End Try
        ' The cast throws if butparam is not a CLMButton.
        dlg.button = CType(butparam, CLMButton)
        dlg.lang = Mid(lang, 1, 2)
        dlg.slang = Mid(lang, 4, 2)
        ' The button's owner window is switched to the dialog before it is shown.
        dlg.button.SetWindowOwner(dlg.Handle)

        If dlg.ShowDialog() = DialogResult.OK Then
            'OK
            res = True
            ' Dropping the cache makes the next property query rebuild the list, because the
            ' dialog may have changed the button's style.
            globalizedProps = Nothing
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
        ' explicitly here.
        dlg.Dispose()
        dlg = Nothing
        ModifyDialog = res
    End Function

    '/////////////////////////////
    '// Propriétés déléguées sur link
    '/////////////////////////////
    <GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), TypeConverter(GetType(CLinkEditor2StateConverter)), Editor(GetType(CLinkEditor2State), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property Link2State() As CLink
        Get
            ' The second-state link is item 1 of m_Links, which this class inherits; both
            ' accessors rely on that index existing.
            Link2State = m_Links.Items(1)
        End Get
        Set(ByVal value As CLink)
            m_Links.Items(1) = value
        End Set
    End Property

    '/////////////////////////////
    '// Propriétés déléguées
    '/////////////////////////////
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverter(GetType(TypeChoice))> Public Property Type() As String
        Get
            ' Reading Type also catches style changes made outside these setters. When the cached
            ' style differs, the list is dropped, the cache updated and the grid refreshed so the
            ' right groups appear. The caption is m_TypeChoice indexed by the live style, so a
            ' style outside 0..3 throws IndexOutOfRangeException.
            With CType(m_object, CLMButton)
                If m_CurrentButtonStyle <> .ButtonStyle Then
                    m_CurrentButtonStyle = .ButtonStyle
                    globalizedProps = Nothing
                    m_propertygrid.Refresh()
                End If
                Type = m_TypeChoice(.ButtonStyle)
            End With
        End Get
        Set(ByVal Value As String)
            With CType(m_object, CLMButton)
                ' One object-level undo record is pushed before anything changes; the image
                ' setters called below push their own records after it.
                m_kernel.PushUndoModifyObject(m_object)
                ' Value is matched against the localized captions, not the constants. A string
                ' that matches none leaves the style as it was but still reflects the change and
                ' rebuilds the grid.
                Select Case Value
                    Case m_TypeChoice(BUT_2D)
                        .ButtonStyle = BUT_2D
                        ' Leaving the bitmap style clears all four image names. ButtonStyle is
                        ' already changed and Value is empty, so none of those setters switches
                        ' the style back to BUT_BITMAP.
                        Me.ImagePress = ""
                        Me.ImageUnPress = ""
                        Me.ImageOver = ""
                        Me.ImageMask = ""
                    Case m_TypeChoice(BUT_3D)
                        .ButtonStyle = BUT_3D
                        Me.ImagePress = ""
                        Me.ImageUnPress = ""
                        Me.ImageOver = ""
                        Me.ImageMask = ""
                    ' Choosing the bitmap style keeps any image names already set.
                    Case m_TypeChoice(BUT_BITMAP)
                        .ButtonStyle = BUT_BITMAP
                    Case m_TypeChoice(BUT_INVISIBLE)
                        .ButtonStyle = BUT_INVISIBLE
                        Me.ImagePress = ""
                        Me.ImageUnPress = ""
                        Me.ImageOver = ""
                        Me.ImageMask = ""
                End Select
                ' The cache is updated after the change, so the next Type read sees no difference
                ' and does not refresh again.
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
                m_CurrentButtonStyle = .ButtonStyle
                globalizedProps = Nothing
                m_propertygrid.Refresh()
            End With
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverter(GetType(TrueFalseConverter))> Public Property P2States() As Boolean
        Get
            With CType(m_object, CLMButton)
                P2States = .Is2States
            End With
        End Get
        Set(ByVal Value As Boolean)
            ' Turning two-state mode off first clears InitialyPressed. That setter still sees the
            ' old Is2States here, so the clear takes effect only when the button was two-state.
            If Not Value Then
                Me.InitialyPressed = False
            End If
            ' The old flag is pushed for undo before the new value is written.
            m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "Is2States", m_object.Is2States)
            Dim temp As CLink
            m_object.Is2States = Value
            If Not Value Then
                ' Clearing two-state mode also empties the second-state link. The link's branch is
                ' pushed for undo, its target set to "" and its new-window flag reset, then the
                ' link is written back through Link2State.
                temp = Me.Link2State
                m_kernel.PushUndoLink(temp.branch)
                temp.branch.LinkTo = ""
                temp.branch.BrowserOpenInNewWindow = False
                Me.Link2State = temp
            End If
            m_kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    '/////////////////////////////
    '// Propriétés déléguées uniquement appellées si 2States
    '/////////////////////////////
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverter(GetType(TrueFalseConverter))> Public Property InitialyPressed() As Boolean
        Get
            With CType(m_object, CLMButton)
                InitialyPressed = .IsPressOnStart
            End With
        End Get
        Set(ByVal Value As Boolean)
            ' Writes are ignored while the button is not two-state, with no undo record, so
            ' IsPressOnStart only changes on a two-state button.
            If m_object.Is2States = False Then
            Else
                m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "IsPressOnStart", m_object.IsPressOnStart)
                m_object.IsPressOnStart = Value
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
            End If
        End Set
    End Property

    ''' <summary>
    ''' Expandable group for the raised 2D state, listed only for BUT_2D. The setter only replaces
    ''' the reference and does not touch the button.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP2D", GetType(NETComClass))> Public Property But2DRaised() As CBut2DRaised
        Get
            But2DRaised = m_but2DRaised
        End Get
        Set(ByVal Value As CBut2DRaised)
            m_but2DRaised = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP2D", GetType(NETComClass))> Public Property But2DPressed() As CBut2DPressed
        Get
            But2DPressed = m_but2DPressed
        End Get
        Set(ByVal Value As CBut2DPressed)
            m_but2DPressed = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP2D", GetType(NETComClass))> Public Property But2DOver() As CBut2DOver
        Get
            But2DOver = m_but2DOver
        End Get
        Set(ByVal Value As CBut2DOver)
            m_but2DOver = Value
        End Set
    End Property

    ''' <summary>
    ''' The getter shows the press bitmap path after the kernel's FileToRelatifPath conversion; the
    ''' setter stores Value as given.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), TypeConverter(GetType(FilenameNoEditableConverter)), Editor(GetType(COpenImageFilePress), GetType(System.Drawing.Design.UITypeEditor))> Public Property ImagePress() As String
        Get
            With CType(m_object, CLMButton)
                ImagePress = m_kernel.FileToRelatifPath(.FilenameBitmapPress)
            End With
        End Get
        Set(ByVal Value As String)
            With CType(m_object, CLMButton)
                Dim objectname As String
                objectname = m_object.ObjectName
                m_kernel.PushUndoPropertyBSTR(objectname, "FilenameBitmapPress", .FilenameBitmapPress)
                .FilenameBitmapPress = Value
                ' A non-empty name on a non-bitmap button switches the style through the Type
                ' setter, which also rebuilds the grid and pushes a further undo record after this
                ' one. Example: with ButtonStyle = BUT_2D and Value "a.bmp", Type receives
                ' m_TypeChoice(3), the style becomes 3 and the grid lists Image entries instead of
                ' the 2D groups. An empty name never changes the style.
                If (.ButtonStyle <> BUT_BITMAP) And (Value <> "") Then
                    Type = m_TypeChoice(BUT_BITMAP)
                End If
                m_kernel.ReflectPropertyChange(objectname)
            End With
        End Set
    End Property

    ''' <summary>
    ''' Unpressed bitmap path; it follows the same rules as ImagePress, using
    ''' FilenameBitmapNotPress.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), TypeConverter(GetType(FilenameNoEditableConverter)), Editor(GetType(COpenImageFileUnPress), GetType(System.Drawing.Design.UITypeEditor))> Public Property ImageUnPress() As String
        Get
            With CType(m_object, CLMButton)
                ImageUnPress = m_kernel.FileToRelatifPath(.FilenameBitmapNotPress)
            End With
        End Get
        Set(ByVal Value As String)
            With CType(m_object, CLMButton)
                Dim objectname As String
                objectname = m_object.ObjectName
                m_kernel.PushUndoPropertyBSTR(objectname, "FilenameBitmapNotPress", .FilenameBitmapNotPress)
                .FilenameBitmapNotPress = Value
                If (.ButtonStyle <> BUT_BITMAP) And (Value <> "") Then
                    Type = m_TypeChoice(BUT_BITMAP)
                End If
                m_kernel.ReflectPropertyChange(objectname)
            End With
        End Set
    End Property

    ''' <summary>
    ''' The color entries store nothing: the getter returns "" and the setter discards its input, so
    ''' any effect comes from the attached editor. AddProp lists each one only for a bitmap button
    ''' whose matching mask count is positive.
    ''' </summary>
    <Editor(GetType(CChooseColorUnPressEditor), GetType(System.Drawing.Design.UITypeEditor)), GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass))> Public Property ColorUnPress() As String
        Get
            ColorUnPress = "" 'unused
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), Editor(GetType(CChooseColorPressEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Property ColorPress() As String
        Get
            ColorPress = "" 'unused
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), Editor(GetType(CChooseColorOverEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Property ColorOver() As String
        Get
            ColorOver = "" 'Unused
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' Mouse-over bitmap path; it follows the same rules as ImagePress, using
    ''' FilenameBitmapMouseOver.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), TypeConverter(GetType(FilenameNoEditableConverter)), Editor(GetType(COpenImageFileOver), GetType(System.Drawing.Design.UITypeEditor))> Public Property ImageOver() As String
        Get
            With CType(m_object, CLMButton)
                ImageOver = m_kernel.FileToRelatifPath(.FilenameBitmapMouseOver)
            End With
        End Get
        Set(ByVal Value As String)
            With CType(m_object, CLMButton)
                Dim objectname As String
                objectname = m_object.ObjectName
                m_kernel.PushUndoPropertyBSTR(objectname, "FilenameBitmapMouseOver", .FilenameBitmapMouseOver)
                .FilenameBitmapMouseOver = Value
                If (.ButtonStyle <> BUT_BITMAP) And (Value <> "") Then
                    Type = m_TypeChoice(BUT_BITMAP)
                End If
                m_kernel.ReflectPropertyChange(objectname)
            End With
        End Set
    End Property

    ''' <summary>
    ''' Mask bitmap path; it follows the same rules as ImagePress. AddProp lists it only once
    ''' FilenameBitmapMask is non-empty.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROPIMAGE", GetType(NETComClass)), TypeConverter(GetType(FilenameNoEditableConverter)), Editor(GetType(COpenImageFileMask), GetType(System.Drawing.Design.UITypeEditor))> Public Property ImageMask() As String
        Get
            With CType(m_object, CLMButton)
                ImageMask = m_kernel.FileToRelatifPath(.FilenameBitmapMask)
            End With
        End Get
        Set(ByVal Value As String)
            With CType(m_object, CLMButton)
                Dim objectname As String
                objectname = m_object.ObjectName
                m_kernel.PushUndoPropertyBSTR(objectname, "FilenameBitmapMask", .FilenameBitmapMask)
                .FilenameBitmapMask = Value
                If (.ButtonStyle <> BUT_BITMAP) And (Value <> "") Then
                    Type = m_TypeChoice(BUT_BITMAP)
                End If
                m_kernel.ReflectPropertyChange(objectname)
            End With
        End Set
    End Property

    ''' <summary>
    ''' Expandable text settings for the up state, listed for every style except BUT_INVISIBLE. The
    ''' setter only swaps the reference.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property LabelUp() As CLabelUp
        Get
            LabelUp = m_labelUp
        End Get
        Set(ByVal Value As CLabelUp)
            m_labelUp = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property LabelDn() As CLabelDn
        Get
            LabelDn = m_labelDn
        End Get
        Set(ByVal Value As CLabelDn)
            m_labelDn = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property LabelOver() As CLabelOver
        Get
            LabelOver = m_labelOver
        End Get
        Set(ByVal Value As CLabelOver)
            m_labelOver = Value
        End Set
    End Property

    ''' <summary>
    ''' Always reads as "" and ignores writes; any effect comes from COpenLibrairieEditor.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverter(GetType(FilenameNoEditableConverter)), Editor(GetType(COpenLibrairieEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Property ButtonLibrary() As String
        Get
            ButtonLibrary = ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    ''' <summary>
    ''' Color editor for a 2D state's frame color. GetEditStyle decides whether the grid offers the
    ''' editor: the raised state always gets a modal editor, while pressed and over get none when
    ''' Same2DStyle is True. For a multi-selection the grid passes an array, and only its first
    ''' element is examined.
    ''' </summary>
    Class FrameColorEditor
        Inherits CColorEditor
        Sub New()
            MyBase.New()
        End Sub

        Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
            'Determine first argument of setvalue, objet concerne
            Dim but2d As CBut2D
            If TypeOf context.Instance Is Array Then
                Dim langAll As Array = CType(context.Instance, Array)
                but2d = CType(langAll(0), CBut2D)
                If TypeOf langAll(0) Is CBut2DRaised Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
            Else
                If TypeOf context.Instance Is CBut2DRaised Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
                ' The cast throws when the instance is not a CBut2D.
                but2d = CType(context.Instance, CBut2D)
            End If
            If but2d.Same2DStyle Then
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.None
            Else
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
            End If
        End Function

        ''' <summary>
        ''' These overrides let the shared base editor reach the kernel, the owner form and the
        ''' value setter through the CBut2D being edited.
        ''' </summary>
        Public Overrides Function GetKernel(ByVal objet As System.Object) As CLMKernel
            Dim temp As CBut2D = CType(objet, CBut2D)
            GetKernel = temp.m_kernel
        End Function

        Public Overrides Function GetFormOwner(ByVal objet As System.Object) As System.Windows.Forms.Form
            Dim temp As CBut2D = CType(objet, CBut2D)
            ' The owner form is the one that contains the wrapper's property grid.
            GetFormOwner = temp.m_netclass.m_propertygrid.ParentForm

        End Function

        Public Overrides Sub SetValue(ByVal objet As System.Object, ByVal str As String)
            Dim temp As CBut2D = CType(objet, CBut2D)
            ' Writing through the state's FrameColor setter pushes undo and reflects the change
            ' like a grid edit.
            temp.FrameColor = str
        End Sub

    End Class

    ''' <summary>
    ''' Background color editor; same edit-style rules as FrameColorEditor, but it writes BGColor.
    ''' </summary>
    Class BGColorEditor
        Inherits CColorEditor
        Sub New()
            MyBase.New()
        End Sub

        Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
            'Determine first argument of setvalue, objet concerne
            Dim but2d As CBut2D
            If TypeOf context.Instance Is Array Then
                Dim langAll As Array = CType(context.Instance, Array)
                but2d = CType(langAll(0), CBut2D)
                If TypeOf langAll(0) Is CBut2DRaised Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
            Else
                If TypeOf context.Instance Is CBut2DRaised Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
                but2d = CType(context.Instance, CBut2D)
            End If
            If but2d.Same2DStyle Then
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.None
            Else
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
            End If
        End Function

        Public Overrides Function GetKernel(ByVal objet As System.Object) As CLMKernel
            Dim temp As CBut2D = CType(objet, CBut2D)
            GetKernel = temp.m_kernel
        End Function

        Public Overrides Function GetFormOwner(ByVal objet As System.Object) As System.Windows.Forms.Form
            Dim temp As CBut2D = CType(objet, CBut2D)
            GetFormOwner = temp.m_netclass.m_propertygrid.ParentForm
        End Function

        Public Overrides Sub SetValue(ByVal objet As System.Object, ByVal str As String)
            Dim temp As CBut2D = CType(objet, CBut2D)
            temp.BGColor = str
        End Sub
    End Class


    ''' <summary>
    ''' Base for the three 2D state views, all sharing one button and kernel. Its properties have
    ''' empty bodies, so unless a subclass overrides them reads return Nothing or False and writes
    ''' do nothing.
    ''' </summary>
    <TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))> Public Class CBut2D
        Inherits GlobalizedObject

        Public m_netclass As NETComClass
        Public m_button As CLMButton
        Public m_kernel As CLMKernel

        Public Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            m_netclass = netclass
            m_button = objet
            m_kernel = kernel
        End Sub

        ''' <summary>
        ''' Wraps each reflected property in CBut2DPropertyDescriptor, which can make fields
        ''' read-only. The list is cached per instance in globalizedProps and shared with
        ''' DerivedClassGetProperties.
        ''' </summary>
        Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes As System.Attribute()) As System.ComponentModel.PropertyDescriptorCollection

            Dim prop As System.ComponentModel.PropertyDescriptor
            If globalizedProps Is Nothing Then
                Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
                globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
                For Each prop In baseProps
                    globalizedProps.Add(New CBut2DPropertyDescriptor(prop, Me))
                Next prop
            End If
            DerivedClassGetPropertiesParam = globalizedProps
        End Function

        Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
            Dim prop As System.ComponentModel.PropertyDescriptor

            If globalizedProps Is Nothing Then
                Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
                globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
                For Each prop In baseProps
                    globalizedProps.Add(New CBut2DPropertyDescriptor(prop, Me))
                Next prop
            End If
            DerivedClassGetProperties = globalizedProps
        End Function

        '// Proprietes
        <Editor(GetType(BGColorEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overridable Property BGColor() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <TypeConverter(GetType(TrueFalseConverter))> Public Overridable Property BGColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        <Editor(GetType(FrameColorEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overridable Property FrameColor() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        <TypeConverter(GetType(TrueFalseConverter))> Public Overridable Property FrameColorInvisible() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        ' Type String pour tenir compte bug propertygrid
        Public Overridable Property FrameThickness() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        ''' <summary>
        ''' Same2DStyle is what the editors and CBut2DPropertyDescriptor check to decide whether a
        ''' state follows the raised settings.
        ''' </summary>
        <TypeConverter(GetType(TrueFalseConverter))> Public Overridable Property Same2DStyle() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Raised view: maps the generic properties to the button's *Raised members. Its Same2DStyle is
    ''' hidden and reads False, so none of its fields become read-only.
    ''' </summary>
    Class CBut2DRaised
        Inherits CBut2D
        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides Property BGColor() As String
            Get
                With m_button
                    BGColor = .BgGColorRaisedStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    ' Every setter in the state views follows this order: push the old value for
                    ' undo under the member's name, write the new value, then report the change.
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "BgGColorRaisedStr", .BgGColorRaisedStr)
                    .BgGColorRaisedStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property BGColorInvisible() As Boolean
            Get
                With m_button
                    BGColorInvisible = .BgGColorInvisibleRaised
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "BgGColorInvisibleRaised", .BgGColorInvisibleRaised)
                    .BgGColorInvisibleRaised = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColor() As String
            Get
                With m_button
                    FrameColor = .FrameColorRaisedStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "FrameColorRaisedStr", .FrameColorRaisedStr)
                    .FrameColorRaisedStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColorInvisible() As Boolean
            Get
                With m_button
                    FrameColorInvisible = .FrameColorInvisibleRaised
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "FrameColorInvisibleRaised", .FrameColorInvisibleRaised)
                    .FrameColorInvisibleRaised = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameThickness() As String
            Get
                With m_button
                    FrameThickness = CStr(.FrameWidthRaised)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    ' Non-numeric text makes CInt throw, and the empty Catch drops the edit with
                    ' no undo or change. Negative numbers are clamped to 0. Example: "-3" stores
                    ' 0, "4.6" stores 5 because CInt rounds, and "abc" changes nothing.
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "FrameWidthRaised", .FrameWidthRaised)
                        .FrameWidthRaised = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        <System.ComponentModel.BrowsableAttribute(False)> Public Overrides Property Same2DStyle() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' An empty ToString leaves the collapsed row of this expandable group without a value
        ''' text.
        ''' </summary>
        Public Overrides Function ToString() As String
            ToString = ""
        End Function

    End Class

    ''' <summary>
    ''' Pressed view: maps the generic properties to the button's *Pressed members; its Same2DStyle
    ''' is PressUseTxtRaisedColorSetting.
    ''' </summary>
    Class CBut2DPressed
        Inherits CBut2D
        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides Property BGColor() As String
            Get
                With m_button
                    BGColor = .BgGColorPressedStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "BgGColorPressedStr", .BgGColorPressedStr)
                    .BgGColorPressedStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property BGColorInvisible() As Boolean
            Get
                With m_button
                    BGColorInvisible = .BgGColorInvisiblePressed
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "BgGColorInvisiblePressed", .BgGColorInvisiblePressed)
                    .BgGColorInvisiblePressed = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColor() As String
            Get
                With m_button
                    FrameColor = .FrameColorPressedStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "FrameColorPressedStr", .FrameColorPressedStr)
                    .FrameColorPressedStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColorInvisible() As Boolean
            Get
                With m_button
                    FrameColorInvisible = .FrameColorInvisiblePressed
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "FrameColorInvisiblePressed", .FrameColorInvisiblePressed)
                    .FrameColorInvisiblePressed = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameThickness() As String
            Get
                With m_button
                    FrameThickness = CStr(.FrameWidthPressed)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "FrameWidthPressed", .FrameWidthPressed)
                        .FrameWidthPressed = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        ''' <summary>
        ''' Turning it on copies the five raised settings into the pressed ones. The copies come
        ''' after ReflectPropertyChange and push no undo records of their own. Turning it off keeps
        ''' the copied values and makes them editable again.
        ''' </summary>
        Public Overrides Property Same2DStyle() As Boolean
            Get
                With m_button
                    Same2DStyle = .PressUseTxtRaisedColorSetting
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "PressUseTxtRaisedColorSetting", .PressUseTxtRaisedColorSetting)
                    .PressUseTxtRaisedColorSetting = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    If Value Then
                        .BgGColorPressedStr = .BgGColorRaisedStr
                        .BgGColorInvisiblePressed = .BgGColorInvisibleRaised
                        .FrameColorPressedStr = .FrameColorRaisedStr
                        .FrameColorInvisiblePressed = .FrameColorInvisibleRaised
                        .FrameWidthPressed = .FrameWidthRaised
                    End If
                End With
            End Set
        End Property

        Public Overrides Function ToString() As String
            ToString = ""
        End Function
    End Class

    ''' <summary>
    ''' Mouse-over view: maps the generic properties to the button's *Over members; its Same2DStyle
    ''' is OverUseTxtRaisedColorSetting.
    ''' </summary>
    Class CBut2DOver
        Inherits CBut2D

        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides Property BGColor() As String
            Get
                With m_button
                    BGColor = .BgGColorOverStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "BgGColorOverStr", .BgGColorOverStr)
                    .BgGColorOverStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property BGColorInvisible() As Boolean
            Get
                With m_button
                    BGColorInvisible = .BgGColorInvisibleOver
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "BgGColorInvisibleOver", .BgGColorInvisibleOver)
                    .BgGColorInvisibleOver = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColor() As String
            Get
                With m_button
                    FrameColor = .FrameColorOverStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "FrameColorOverStr", .FrameColorOverStr)
                    .FrameColorOverStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameColorInvisible() As Boolean
            Get
                With m_button
                    FrameColorInvisible = .FrameColorInvisibleOver
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "FrameColorInvisibleOver", .FrameColorInvisibleOver)
                    .FrameColorInvisibleOver = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property FrameThickness() As String
            Get
                With m_button
                    FrameThickness = CStr(.FrameWidthOver)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "FrameWidthOver", .FrameWidthOver)
                        .FrameWidthOver = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        ''' <summary>
        ''' Same copy rule as the pressed view. Turning it on copies the raised settings into the
        ''' *Over members after reflecting the change, with no undo for the copies.
        ''' </summary>
        Public Overrides Property Same2DStyle() As Boolean
            Get
                With m_button
                    Same2DStyle = .OverUseTxtRaisedColorSetting
                End With
            End Get
            Set(ByVal Value As Boolean)
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "OverUseTxtRaisedColorSetting", .OverUseTxtRaisedColorSetting)
                    .OverUseTxtRaisedColorSetting = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    If Value Then
                        .BgGColorOverStr = .BgGColorRaisedStr
                        .BgGColorInvisibleOver = .BgGColorInvisibleRaised
                        .FrameColorOverStr = .FrameColorRaisedStr
                        .FrameColorInvisibleOver = .FrameColorInvisibleRaised
                        .FrameWidthOver = .FrameWidthRaised
                    End If
                End With
            End Set
        End Property

        Public Overrides Function ToString() As String
            ToString = ""
        End Function

    End Class

    ''' <summary>
    ''' Makes BGColor, BGColorInvisible, FrameColor, FrameColorInvisible and FrameThickness
    ''' read-only while the state's Same2DStyle is True. For example, on the pressed view with
    ''' PressUseTxtRaisedColorSetting set, BGColor cannot be edited. Other names, and every field of
    ''' the raised view, defer to the base descriptor.
    ''' </summary>
    Class CBut2DPropertyDescriptor
        Inherits GlobalizedPropertyDescriptor
        Private m_kernel As CLMKernel
        Private m_but2d As CBut2D

        Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _but2d As CBut2D)
            MyBase.New(basePropertyDescriptor)
            m_but2d = _but2d
            m_kernel = m_but2d.m_kernel
        End Sub

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                ' Same2DStyle is read live on each query, so a change shows as soon as the grid
                ' asks again.
                Select Case basePropertyDescriptor.Name
                    Case "BGColor"
                        If m_but2d.Same2DStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "BGColorInvisible"
                        If m_but2d.Same2DStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "FrameColor"
                        If m_but2d.Same2DStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "FrameColorInvisible"
                        If m_but2d.Same2DStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "FrameThickness"
                        If m_but2d.Same2DStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                End Select
                IsReadOnly = MyBase.IsReadOnly
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Font editor for a text state, with the same edit-style rules as the 2D color editors. The up
    ''' label always gets a modal editor, and the down and over labels get none while
    ''' SamePositionStyle is True.
    ''' </summary>
    Class CFontLabelEditor
        Inherits CFontEditor
        Sub New()
            MyBase.New()
        End Sub

        Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
            'Determine first argument of setvalue, objet concerne
            Dim lbl As CLabel
            If TypeOf context.Instance Is Array Then
                Dim langAll As Array = CType(context.Instance, Array)
                lbl = CType(langAll(0), CLabel)
                If TypeOf langAll(0) Is CLabelUp Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
            Else
                If TypeOf context.Instance Is CLabelUp Then
                    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
                    Exit Function
                End If
                lbl = CType(context.Instance, CLabel)
            End If
            If lbl.SamePositionStyle Then
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.None
            Else
                GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal
            End If
        End Function

        Public Overrides Function GetKernel(ByVal objet As System.Object) As CLMKernel
            Dim temp As CLabel = CType(objet, CLabel)
            GetKernel = temp.m_kernel
        End Function

        ''' <summary>
        ''' Unlike the color editors, this one is given the property grid's window handle rather
        ''' than its parent form.
        ''' </summary>
        Public Overrides Function GetHWNDOwner(ByVal objet As System.Object) As IntPtr
            Dim temp As CLabel = CType(objet, CLabel)
            GetHWNDOwner = temp.m_netclass.m_propertygrid.Handle
        End Function

        Public Overrides Sub SetValue(ByVal objet As System.Object, ByVal str As String)
            Dim temp As CLabel = CType(objet, CLabel)
            ' Writing through the label's Font setter pushes undo and reflects the change.
            temp.Font = str
        End Sub

        Public Overrides Function GetColor(ByVal objet As System.Object) As System.Drawing.Color
            Dim temp As CLabel = CType(objet, CLabel)
            Dim textColor As Object
            ' The state's text color string is split on commas, and its first three parts become
            ' red, green and blue. For example, "255,128,0" gives FromArgb(255, 128, 0). Fewer
            ' than three parts throws IndexOutOfRangeException, a non-numeric part throws
            ' InvalidCastException, and a part outside 0..255 makes FromArgb throw
            ' ArgumentException. Extra parts are ignored.
            textColor = temp.GetTexteColor
            Dim tabst() As String
            Dim st As String
            st = CStr(textColor)
            tabst = Split(st, ",")
            GetColor = System.Drawing.Color.FromArgb(CType(tabst(0), Integer), CType(tabst(1), Integer), CType(tabst(2), Integer))
        End Function
    End Class

    ''' <summary>
    ''' Base for the three text state views, all sharing one button and kernel. Its members have
    ''' empty bodies and return Nothing, 0 or False unless a subclass overrides them.
    ''' </summary>
    <TypeConverter(GetType(System.ComponentModel.ExpandableObjectConverter))> Class CLabel
        Inherits GlobalizedObject

        Public m_netclass As NETComClass
        Public m_button As CLMButton
        Public m_kernel As CLMKernel

        Public Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            m_netclass = netclass
            m_button = objet
            m_kernel = kernel
        End Sub

        ''' <summary>
        ''' Wraps each reflected property in CLabelPropertyDescriptor and caches the list per
        ''' instance, shared with DerivedClassGetProperties.
        ''' </summary>
        Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes As System.Attribute()) As System.ComponentModel.PropertyDescriptorCollection

            Dim prop As System.ComponentModel.PropertyDescriptor
            If globalizedProps Is Nothing Then
                Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
                globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
                For Each prop In baseProps
                    globalizedProps.Add(New CLabelPropertyDescriptor(prop, Me))
                Next prop
            End If
            DerivedClassGetPropertiesParam = globalizedProps
        End Function

        Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
            Dim prop As System.ComponentModel.PropertyDescriptor

            If globalizedProps Is Nothing Then
                Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
                globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
                For Each prop In baseProps
                    globalizedProps.Add(New CLabelPropertyDescriptor(prop, Me))
                Next prop
            End If
            DerivedClassGetProperties = globalizedProps
        End Function

        '// Proprietes
        <Browsable(False)> Public Overridable ReadOnly Property GetTexteColor() As String
            Get
            End Get
        End Property

        ''' <summary>
        ''' Text for this state. It becomes read-only in the grid while SameTexte is True.
        ''' </summary>
        Public Overridable Property Texte() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        '// Positionnement
        <Editor(GetType(CPositionLabelEditor), GetType(System.Drawing.Design.UITypeEditor)), TypeConverter(GetType(CPositionConverter))> Public Overridable Property Position() As Integer
            Get
            End Get
            Set(ByVal Value As Integer)
            End Set
        End Property

        '// Style
        <TypeConverter(GetType(StyleChoice))> Public Overridable Property Style() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        '// Font
        <Editor(GetType(CFontLabelEditor), GetType(System.Drawing.Design.UITypeEditor)), TypeConverter(GetType(CFontDisplayConverter))> Public Overridable Property Font() As String
            Get
            End Get
            Set(ByVal Value As String)
            End Set
        End Property

        '/////////////////////////////
        '// Avancés
        '/////////////////////////////
        <TypeConverter(GetType(TrueFalseConverter))> Public Overridable Property SameTexte() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        ''' <summary>
        ''' While True, the descriptor locks Position, Style, Font and any offsets, and the font
        ''' editor offers no dialog.
        ''' </summary>
        <TypeConverter(GetType(TrueFalseConverter))> Public Overridable Property SamePositionStyle() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Up view: maps to the button's TexteUp* members. It is the reference state, so SameTexte and
    ''' SamePositionStyle are hidden and read False, and none of its fields become read-only.
    ''' </summary>
    Class CLabelUp
        Inherits CLabel
        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides ReadOnly Property GetTexteColor() As String
            Get
                With m_button
                    GetTexteColor = .TexteUpColorStr
                End With
            End Get
        End Property

        Public Overrides Property Texte() As String
            Get
                With m_button
                    Texte = .TexteUp
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteUp", .TexteUp)
                    .TexteUp = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Positionnement
        Public Overrides Property Position() As Integer
            Get
                With m_button
                    Position = .TexteUpPosition
                End With
            End Get
            Set(ByVal Value As Integer)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteUpPosition", .TexteUpPosition)
                    .TexteUpPosition = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Style
        Public Overrides Property Style() As String
            Get
                With m_button
                    ' The caption is m_StyleChoice indexed by the stored style, so a value outside
                    ' 0..2 throws IndexOutOfRangeException.
                    Style = m_netclass.m_StyleChoice(.TexteUpStyle)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteUpStyle", .TexteUpStyle)
                    ' A caption matching none of the three leaves the style unchanged, but the
                    ' undo record above has already been pushed and the change is still reflected.
                    Select Case Value
                        Case m_netclass.m_StyleChoice(TS_ENGRAVED)
                            .TexteUpStyle = TS_ENGRAVED
                        Case m_netclass.m_StyleChoice(TS_NONE)
                            .TexteUpStyle = TS_NONE
                        Case m_netclass.m_StyleChoice(TS_EMBOSSED)
                            .TexteUpStyle = TS_EMBOSSED
                    End Select
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Font
        Public Overrides Property Font() As String
            Get
                With m_button
                    Font = .TexteUpFontStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteUpFontStr", .TexteUpFontStr)
                    .TexteUpFontStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        <System.ComponentModel.BrowsableAttribute(False), TypeConverter(GetType(TrueFalseConverter))> Public Overrides Property SameTexte() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property


        <System.ComponentModel.BrowsableAttribute(False), TypeConverter(GetType(TrueFalseConverter))> Public Overrides Property SamePositionStyle() As Boolean
            Get
            End Get
            Set(ByVal Value As Boolean)
            End Set
        End Property

        Public Overrides Function ToString() As String
            ToString = ""
        End Function
    End Class

    ''' <summary>
    ''' Down view: maps to the button's TexteDn* members and adds the offsets, which the up view
    ''' lacks.
    ''' </summary>
    Class CLabelDn
        Inherits CLabel
        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides ReadOnly Property GetTexteColor() As String
            Get
                With m_button
                    GetTexteColor = .TexteDnColorStr
                End With
            End Get
        End Property

        Public Overrides Property Texte() As String
            Get
                With m_button
                    Texte = .TexteDn
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteDn", .TexteDn)
                    .TexteDn = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Positionnement
        Public Overrides Property Position() As Integer
            Get
                With m_button
                    Position = .TexteDnPosition
                End With
            End Get
            Set(ByVal Value As Integer)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteDnPosition", .TexteDnPosition)
                    .TexteDnPosition = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Style
        Public Overrides Property Style() As String
            Get
                With m_button
                    Style = m_netclass.m_StyleChoice(.TexteDnStyle)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteDnStyle", .TexteDnStyle)
                    Select Case Value
                        Case m_netclass.m_StyleChoice(TS_ENGRAVED)
                            .TexteDnStyle = TS_ENGRAVED
                        Case m_netclass.m_StyleChoice(TS_NONE)
                            .TexteDnStyle = TS_NONE
                        Case m_netclass.m_StyleChoice(TS_EMBOSSED)
                            .TexteDnStyle = TS_EMBOSSED
                    End Select
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Font
        Public Overrides Property Font() As String
            Get
                With m_button
                    Font = .TexteDnFontStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteDnFontStr", .TexteDnFontStr)
                    .TexteDnFontStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Offset
        Public Property OffsetX() As String
            Get
                With m_button
                    OffsetX = CStr(.TexteDnOffsetX)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    ' Offsets follow the same rule as FrameThickness: negative values become 0 and
                    ' non-numeric text is silently dropped. For example, "-2" stores 0.
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "TexteDnOffsetX", .TexteDnOffsetX)
                        .TexteDnOffsetX = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        Public Property OffsetY() As String
            Get
                With m_button
                    OffsetY = CStr(.TexteDnOffsetY)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "TexteDnOffsetY", .TexteDnOffsetY)
                        .TexteDnOffsetY = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        Public Overrides Property SameTexte() As Boolean
            Get
                With m_button
                    SameTexte = .PressUseTxtRaisedText
                End With
            End Get
            Set(ByVal Value As Boolean)
                ' Turning it off first clears InitialyPressed through the wrapper, which has no
                ' effect on a one-state button. Turning it on copies TexteUp into TexteDn after
                ' reflecting the change, with no undo for the copy.
                If Not Value Then
                    m_netclass.InitialyPressed = False
                End If
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "PressUseTxtRaisedText", .PressUseTxtRaisedText)
                    .PressUseTxtRaisedText = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    If Value Then
                        .TexteDn = .TexteUp
                    End If
                End With
            End Set
        End Property

        <TypeConverter(GetType(TrueFalseConverter))> Public Overrides Property SamePositionStyle() As Boolean
            Get
                With m_button
                    SamePositionStyle = .PressUseTxtRaisedSetting
                End With
            End Get
            Set(ByVal Value As Boolean)
                ' Turning it off first clears InitialyPressed, as SameTexte does.
                If Not Value Then
                    m_netclass.InitialyPressed = False
                End If
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "PressUseTxtRaisedSetting", .PressUseTxtRaisedSetting)
                    .PressUseTxtRaisedSetting = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    ' Turning it on copies font, position and style from the up text and resets
                    ' both offsets to 1. These copies push no undo records.
                    If Value Then
                        .TexteDnFontStr = .TexteUpFontStr
                        .TexteDnPosition = .TexteUpPosition
                        .TexteDnStyle = .TexteUpStyle
                        .TexteDnOffsetX = 1
                        .TexteDnOffsetY = 1
                    End If
                End With
            End Set
        End Property

        Public Overrides Function ToString() As String
            ToString = ""
        End Function
    End Class

    ''' <summary>
    ''' Over view: maps to the button's TexteOver* members, with the same offset and copy rules as
    ''' the down view.
    ''' </summary>
    Class CLabelOver
        Inherits CLabel
        Sub New(ByVal netclass As NETComClass, ByVal objet As CLMButton, ByVal kernel As CLMKernel)
            MyBase.New(netclass, objet, kernel)
        End Sub

        Public Overrides ReadOnly Property GetTexteColor() As String
            Get
                With m_button
                    GetTexteColor = .TexteOverColorStr
                End With
            End Get
        End Property

        Public Overrides Property Texte() As String
            Get
                With m_button
                    Texte = .TexteOver
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteOver", .TexteOver)
                    .TexteOver = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Positionnement
        Public Overrides Property Position() As Integer
            Get
                With m_button
                    Position = .TexteOverPosition
                End With
            End Get
            Set(ByVal Value As Integer)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteOverPosition", .TexteOverPosition)
                    .TexteOverPosition = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Style
        Public Overrides Property Style() As String
            Get
                With m_button
                    Style = m_netclass.m_StyleChoice(.TexteOverStyle)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyLong(.ObjectName, "TexteOverStyle", .TexteOverStyle)
                    Select Case Value
                        Case m_netclass.m_StyleChoice(TS_ENGRAVED)
                            .TexteOverStyle = TS_ENGRAVED
                        Case m_netclass.m_StyleChoice(TS_NONE)
                            .TexteOverStyle = TS_NONE
                        Case m_netclass.m_StyleChoice(TS_EMBOSSED)
                            .TexteOverStyle = TS_EMBOSSED
                    End Select
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        Public Overrides Property Font() As String
            Get
                With m_button
                    Font = .TexteOverFontStr
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    m_kernel.PushUndoPropertyBSTR(.ObjectName, "TexteOverFontStr", .TexteOverFontStr)
                    .TexteOverFontStr = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                End With
            End Set
        End Property

        '// Offset
        Public Property OffsetX() As String
            Get
                With m_button
                    OffsetX = CStr(.TexteOverOffsetX)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "TexteOverOffsetX", .TexteOverOffsetX)
                        .TexteOverOffsetX = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        Public Property OffsetY() As String
            Get
                With m_button
                    OffsetY = CStr(.TexteOverOffsetY)
                End With
            End Get
            Set(ByVal Value As String)
                With m_button
                    Try
                        Dim temp As Object
                        temp = CInt(Value)
                        If temp < 0 Then
                            temp = 0
                        End If
                        m_kernel.PushUndoPropertyLong(.ObjectName, "TexteOverOffsetY", .TexteOverOffsetY)
                        .TexteOverOffsetY = temp
                        m_kernel.ReflectPropertyChange(.ObjectName)
                    Catch
                    End Try
                End With
            End Set
        End Property

        Public Overrides Property SameTexte() As Boolean
            Get
                With m_button
                    SameTexte = .OverUseTxtRaisedText
                End With
            End Get
            Set(ByVal Value As Boolean)
                If Not Value Then
                    ' Turning it off clears InitialyPressed as in the down view, although this
                    ' setter changes mouse-over text.
                    m_netclass.InitialyPressed = False
                End If
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "OverUseTxtRaisedText", .OverUseTxtRaisedText)
                    .OverUseTxtRaisedText = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    If Value Then
                        .TexteOver = .TexteUp
                    End If
                End With
            End Set
        End Property

        <TypeConverter(GetType(TrueFalseConverter))> Public Overrides Property SamePositionStyle() As Boolean
            Get
                With m_button
                    SamePositionStyle = .OverUseTxtRaisedSetting
                End With
            End Get
            Set(ByVal Value As Boolean)
                If Not Value Then
                    m_netclass.InitialyPressed = False
                End If
                With m_button
                    m_kernel.PushUndoPropertyBoolean(.ObjectName, "OverUseTxtRaisedSetting", .OverUseTxtRaisedSetting)
                    .OverUseTxtRaisedSetting = Value
                    m_kernel.ReflectPropertyChange(.ObjectName)
                    ' Turning it on copies font, position and style from the up text into the
                    ' *Over members and sets both offsets to 1, with no undo for the copies.
                    If Value Then
                        .TexteOverFontStr = .TexteUpFontStr
                        .TexteOverPosition = .TexteUpPosition
                        .TexteOverStyle = .TexteUpStyle
                        .TexteOverOffsetX = 1
                        .TexteOverOffsetY = 1
                    End If
                End With
            End Set
        End Property

        Public Overrides Function ToString() As String
            ToString = ""
        End Function
    End Class

    ''' <summary>
    ''' Texte is read-only while SameTexte is True, and Position, Style, Font, OffsetX and OffsetY
    ''' while SamePositionStyle is True. For example, on the down view with PressUseTxtRaisedSetting
    ''' set, Font is locked but Texte stays editable unless PressUseTxtRaisedText is also set. Other
    ''' names defer to the base descriptor.
    ''' </summary>
    Class CLabelPropertyDescriptor
        Inherits GlobalizedPropertyDescriptor
        Private m_label As CLabel

        Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _label As CLabel)
            MyBase.New(basePropertyDescriptor)
            m_label = _label
        End Sub

        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                Select Case basePropertyDescriptor.Name
                    Case "Texte"
                        If m_label.SameTexte Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "Position"
                        If m_label.SamePositionStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "Style"
                        If m_label.SamePositionStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "Font"
                        If m_label.SamePositionStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    ' Only the down and over views declare offsets, so these two cases can match
                    ' only for them.
                    Case "OffsetX"
                        If m_label.SamePositionStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                    Case "OffsetY"
                        If m_label.SamePositionStyle Then
                            IsReadOnly = True
                            Exit Property
                        End If
                End Select
                IsReadOnly = MyBase.IsReadOnly
            End Get
        End Property
    End Class

End Class
