' Exposes one editor object's name, layout, visibility, timing, appearance effect, tooltip and
' links as PropertyGrid properties that read and write the object through ILMObject. Most setters
' push the current value onto the kernel's undo stack, keyed by the object's name, before writing.
' Layout and visibility setters then call ReflectPropertyChange. SetObjectBase and then Init must
' run before any property is read, because every accessor dereferences m_object and Init supplies
' the kernel and the effect lists. Property descriptors are built once, cached in globalizedProps
' and bound to the object. GlobalizedPropertyDescriptor wraps another descriptor, forwards value
' access to it and resolves a localized display name from resource tables.
Imports VB = Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Resources
Imports System.ComponentModel
Imports System.Drawing.Design
Imports LMScriptParserPrj

Public Class ClassBasePropertiesObject
    Inherits GlobalizedObject


    ''' <summary>
    ''' Supplies the texts and titles of the error boxes shown by the setters below.
    ''' </summary>
    Private m_ResMan As New ResourceManager(GetType(ClassBasePropertiesObject))
    ''' <summary>
    ''' Used only by the Name setter to check that a name is valid for the kernel.
    ''' </summary>
    Private vbhelper As New VBHelpers

    'Properties 

    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Nothing until SetObjectBase runs. Every property below casts it to ILMObject.
    ''' </summary>
    Public m_object As LMHypKernelWrp6.CLMObject
    Public m_propertygrid As PropertyGrid

    ''' <summary>
    ''' Parallel arrays: the effect name at index i goes with the effect id at the same index. Init
    ''' loads them only while m_ListEffects is Nothing, so a later Init keeps the first list it
    ''' loaded.
    ''' </summary>
    Public m_ListEffects() As String = Nothing
    Public m_ListIDApp() As Integer

    ''' <summary>
    ''' Holds one CLink per branch of m_object. The Link property exposes the first item.
    ''' </summary>
    Public m_Links As New CLinkCollection

    Public m_scriptparser As New CLMScriptParser

    ''' <summary>
    ''' Stores the object and appends one link per branch, without the kernel set. It does not clear
    ''' m_Links, so calling it twice adds each branch twice.
    ''' </summary>
    Public Sub SetObjectBase(ByRef obj As Object)

        Dim br As LMHypKernelWrp6.CLMBranch
        Dim i As Integer
        Dim link As CLink

        m_object = obj

        ' When NBranch is 0 no link is added, and the Link property then has no item 0 to return.
        For i = 0 To m_object.NBranch - 1
            m_object.GetBranch(i, br)
            link = New CLink
            link.m_netobject = Me
            link.branch = br
            link.Objet = obj
            m_Links.Add(link)
        Next i

    End Sub


    ''' <summary>
    ''' Requires m_object to be set already, since it reads m_object.NBranch. It records the kernel
    ''' and grid, loads the effect lists once, and rebuilds the links so that each one also carries
    ''' the kernel.
    ''' </summary>
    Public Overridable Sub Init(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal propertygrid As PropertyGrid)

        m_kernel = kernel : m_propertygrid = propertygrid
        Dim br As LMHypKernelWrp6.CLMBranch
        Dim link As CLink
        Dim i As Integer

        If m_ListEffects Is Nothing Then
            m_kernel.GetListEffectApp(m_ListIDApp, m_ListEffects)
        End If


        ' Links returns m_Links itself. Clearing it drops the kernel-less links added by
        ' SetObjectBase, so each branch appears once.
        Links.Clear()

        For i = 0 To m_object.NBranch - 1
            m_object.GetBranch(i, br)
            link = New CLink
            link.m_netobject = Me
            link.branch = br
            link.Objet = Me.m_object
            link.Kernel = m_kernel
            m_Links.Add(link)
        Next i


    End Sub

#Region "Overriddes methodes to debug properties names"

    ''' <summary>
    ''' This method and DerivedClassGetProperties share the cache in globalizedProps. Whichever runs
    ''' first fixes the set, so later attribute filters are ignored. The wrappers also keep the
    ''' m_object that was current when they were built.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection

        Dim Collection As PropertyDescriptorCollection
        Dim Prop As PropertyDescriptor

        If globalizedProps Is Nothing Then
            ' Passing True skips any custom type description the component provides, so reflected
            ' properties are read directly.
            Collection = TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each Prop In Collection
                globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(Prop, Me.m_object))
            Next
        End If
        Return globalizedProps
    End Function

    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        Dim Collection As PropertyDescriptorCollection
        Dim Prop As PropertyDescriptor

        If globalizedProps Is Nothing Then
            Collection = TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each Prop In Collection
                globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(Prop, Me.m_object))
            Next
        End If
        Return globalizedProps

    End Function

#End Region


#Region "PROPRIETES DE BASE"

    ''' <summary>
    ''' Checks run in order: empty name, name invalid for the kernel, then name taken or reserved.
    ''' Each failure shows a message and leaves the name unchanged, with no undo entry.
    ''' </summary>
    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Overridable Property Name() As String

        Get
            Return DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName
        End Get

        Set(ByVal Value As String)

            Dim oldname As String

            If Value = "" Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_EMPTY_NAME"), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End If

            If Not vbhelper.IsObjectNameValid(m_kernel, Value) Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End If

            ' A result of -1 counts as taken. "Page" is refused too, because Width gives that name
            ' special undo handling. Or does not short-circuit, so the kernel is queried even for
            ' "Page".
            If m_kernel.IsObjectNameExist(Value) = -1 Or Value = "Page" Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_NAME_EXISTS"), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End If


            oldname = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            ' Unlike the other setters, the first argument here is the new name, because after the
            ' rename the object goes by Value. The old name is the value to restore.
            m_kernel.PushUndoPropertyBSTR(Value, "ObjectName", oldname)

            DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName = Value


            ' Reads the name back and notifies ObjectNameChanged only if the object accepted it.
            ' The undo entry has already been pushed in either case.
            If DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName = Value Then
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectNameChanged(oldname, Value)
            End If

        End Set

    End Property

    ''' <summary>
    ''' Toggling this overwrites all four geometry values, so the flag and X, Y, W and H are all
    ''' pushed for undo first.
    ''' </summary>
    <TypeConverter(GetType(TrueFalseConverter)), GlobalizedCategory("CAT_OPTIONS")> _
    Public Property Maximize() As Boolean

        Get
            Return DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize
        End Get

        Set(ByVal Value As Boolean)

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyBoolean(oldname, "IsMaximize", DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize)

            m_kernel.PushUndoPropertyLong(oldname, "X", DirectCast(m_object, LMHypKernelWrp6.ILMObject).x)
            m_kernel.PushUndoPropertyLong(oldname, "Y", DirectCast(m_object, LMHypKernelWrp6.ILMObject).y)
            m_kernel.PushUndoPropertyLong(oldname, "W", DirectCast(m_object, LMHypKernelWrp6.ILMObject).w)
            m_kernel.PushUndoPropertyLong(oldname, "H", DirectCast(m_object, LMHypKernelWrp6.ILMObject).h)


            ' Any exception is swallowed, leaving the five undo entries in place even if some
            ' writes failed.
            Try

                Dim l As Integer
                Dim t As Integer
                Dim W As Integer
                Dim H As Integer

                ' When maximized the object fills the kernel area, for example a kernel size of
                ' 800 by 600 gives x=0, y=0, w=800, h=600. Otherwise the object's default size is
                ' fetched first so that GetDefaultPosition receives it.
                If Value Then
                    l = 0
                    t = 0
                    m_kernel.GetWH(W, H)
                Else
                    DirectCast(m_object, LMHypKernelWrp6.ILMObject).GetDefaultWH(W, H)
                    m_kernel.GetDefaultPosition(l, t, W, H)
                End If

                DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize = Value
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).x = l
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).y = t
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).w = W
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).h = H

                m_kernel.ReflectPropertyChange(oldname)

            Catch
            End Try

        End Set

    End Property

    ''' <summary>
    ''' Typed as String so the grid edits plain text; the value is parsed in the setter.
    ''' </summary>
    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Property X() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).x)
        End Get

        Set(ByVal Value As String)

            ' While maximized, the geometry is controlled by Maximize, so edits to X are ignored
            ' without a message.
            If DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize Then Exit Property

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyLong(oldname, "X", DirectCast(m_object, LMHypKernelWrp6.ILMObject).x)

            Try
                ' CInt rounds to the nearest integer with ties going to even: "12.6" gives 13 and
                ' "12.5" gives 12. Text such as "abc" throws, which shows the message, but the
                ' undo entry pushed above stays.
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).x = CInt(Value)
                m_kernel.ReflectPropertyChange(oldname)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_LEFT"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try

        End Set

    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Property Y() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).y)
        End Get

        Set(ByVal Value As String)

            If DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize Then Exit Property

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyLong(oldname, "Y", DirectCast(m_object, LMHypKernelWrp6.ILMObject).y)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).y = CInt(Value)
                m_kernel.ReflectPropertyChange(oldname)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TOP"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try

        End Set

    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Property Width() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).w)
        End Get

        Set(ByVal Value As String)

            If DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize Then Exit Property

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            ' The mark pair groups the page-change entry and the width entry into one undo step.
            ' UndoPropertyMarkEnd sits after the Try so that the group is closed even when parsing
            ' fails.
            m_kernel.UndoPropertyMarkBegin()
            ' Reads this class's Name property. The object named "Page" also records a page
            ' change.
            If Name = "Page" Then
                m_kernel.PushUndoPageChange()
            End If

            m_kernel.PushUndoPropertyLong(oldname, "W", DirectCast(m_object, LMHypKernelWrp6.ILMObject).w)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).w = CInt(Value)
                m_kernel.ReflectPropertyChange(oldname)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_WIDTH"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
            m_kernel.UndoPropertyMarkEnd()
        End Set

    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Property Height() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).h)
        End Get

        Set(ByVal Value As String)

            ' Same pattern as X, without the undo mark pair that Width uses.
            If DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsMaximize Then Exit Property

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyLong(oldname, "H", DirectCast(m_object, LMHypKernelWrp6.ILMObject).h)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).h = CInt(Value)
                m_kernel.ReflectPropertyChange(oldname)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_HEIGHT"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try

        End Set

    End Property

    ''' <summary>
    ''' Edits the object's initial visibility. Errors from the write or the refresh are ignored.
    ''' </summary>
    <GlobalizedCategory("CAT_APPEARDISAPPEAR"), TypeConverter(GetType(TrueFalseConverter))> _
    Public Property Visible() As Boolean

        Get
            Return DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsInitialyVisible
        End Get

        Set(ByVal Value As Boolean)

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyBoolean(oldname, "IsInitialyVisible", DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsInitialyVisible)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).IsInitialyVisible = Value
                m_kernel.ReflectPropertyChange(oldname)
            Catch
            End Try
        End Set

    End Property


    ''' <summary>
    ''' Unlike the layout setters, this one calls no ReflectPropertyChange and has no error
    ''' handling.
    ''' </summary>
    <TypeConverter(GetType(TrueFalseConverter)), GlobalizedCategory("CAT_APPEARDISAPPEAR")> _
    Public Property PublishOnInternet() As Boolean

        Get
            Return DirectCast(m_object, LMHypKernelWrp6.ILMObject).PublishOnInternet
        End Get

        Set(ByVal Value As Boolean)

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyBoolean(oldname, "PublishOnInternet", DirectCast(m_object, LMHypKernelWrp6.ILMObject).PublishOnInternet)

            DirectCast(m_object, LMHypKernelWrp6.ILMObject).PublishOnInternet = Value

        End Set

    End Property


    ''' <summary>
    ''' CDbl parses using the current culture's decimal separator. A failed parse shows the message
    ''' but keeps the undo entry. No ReflectPropertyChange follows.
    ''' </summary>
    <GlobalizedCategory("CAT_APPEARDISAPPEAR")> _
    Public Property Delai_App() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayApp)
        End Get

        Set(ByVal Value As String)

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName
            m_kernel.PushUndoPropertyDouble(oldname, "DelayApp", DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayApp)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayApp = CDbl(Value)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_APP_DELAY"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try

        End Set

    End Property

    <GlobalizedCategory("CAT_APPEARDISAPPEAR")> _
    Public Property Delai_DisApp() As String

        Get
            Return CStr(DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayDisp)
        End Get

        Set(ByVal Value As String)
            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyDouble(oldname, "DelayDisp", DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayDisp)

            Try
                DirectCast(m_object, LMHypKernelWrp6.ILMObject).DelayDisp = CDbl(Value)
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_DISP_DELAY"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set

    End Property

    ''' <summary>
    ''' The getter maps the object's EffectAppId to its name through the parallel arrays loaded by
    ''' Init. An id that is not in the list falls back to the first name.
    ''' </summary>
    <GlobalizedCategory("CAT_APPEARDISAPPEAR"), TypeConverter(GetType(EffectList))> _
    Public Property Effect() As String
        Get

            Dim i As Integer
            For i = 0 To UBound(m_ListIDApp)
                If DirectCast(m_object, LMHypKernelWrp6.ILMObject).EffectAppId = m_ListIDApp(i) Then
                    Return m_ListEffects(i)
                End If
            Next
            Return m_ListEffects(0)
        End Get

        Set(ByVal Value As String)

            ' Stops at the first matching name, so duplicate names resolve to the lowest index. A
            ' name not in the list changes nothing and pushes no undo entry.
            Dim i As Integer
            For i = 0 To UBound(m_ListEffects)
                If Value = m_ListEffects(i) Then
                    Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName
                    m_kernel.PushUndoPropertyLong(oldname, "EffectAppId", DirectCast(m_object, LMHypKernelWrp6.ILMObject).EffectAppId)
                    DirectCast(m_object, LMHypKernelWrp6.ILMObject).EffectAppId = m_ListIDApp(i)
                    Exit For
                End If
            Next

        End Set

    End Property

    ''' <summary>
    ''' Stands for the first branch's link only. The full set is held in Links.
    ''' </summary>
    <Editor(GetType(CLinkEditor), GetType(UITypeEditor)), GlobalizedCategory("CAT_LINKSACTIONS")> _
    Public Property Link() As CLink
        Get
            Return m_Links.Items(0)
        End Get
        Set(ByVal Value As CLink)
            m_Links.Items(0) = Value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from the grid by Browsable(False), but Init still uses it to clear the collection.
    ''' </summary>
    <GlobalizedCategory("CAT_LINKSACTIONS"), Editor(GetType(CLinksEditor), GetType(UITypeEditor)), TypeConverter(GetType(CLinkCollectionConverter)), Browsable(False)> _
    Public ReadOnly Property Links() As CLinkCollection
        Get
            Return m_Links
        End Get
    End Property


    ''' <summary>
    ''' Writes the text straight to the object after the undo push, without a refresh call.
    ''' </summary>
    <Editor(GetType(CToolTipEditor), GetType(UITypeEditor)), GlobalizedCategory("CAT_LINKSACTIONS")> _
    Public Property ToolTip() As String

        Get
            Return DirectCast(m_object, LMHypKernelWrp6.ILMObject).TextToolTip
        End Get

        Set(ByVal Value As String)

            Dim oldname As String = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName

            m_kernel.PushUndoPropertyBSTR(oldname, "TextToolTip", DirectCast(m_object, LMHypKernelWrp6.ILMObject).TextToolTip)
            DirectCast(m_object, LMHypKernelWrp6.ILMObject).TextToolTip = Value
        End Set

    End Property

    ''' <summary>
    ''' Asks the script parser which rollover objects appear in the script function named after the
    ''' object plus "_OnMouseEnter", and joins them with commas. For example, {"A","B"} gives "A,B",
    ''' and no output gives "".
    ''' </summary>
    <Editor(GetType(CRollOverEditor), GetType(UITypeEditor)), TypeConverter(GetType(StringComboNoEditableConverter)), GlobalizedCategory("CAT_LINKSACTIONS")> _
    Public Property RollOver() As String

        Get
            Dim scName As Object = DirectCast(m_object, LMHypKernelWrp6.ILMObject).ObjectName & "" & "_OnMouseEnter"
            Dim output() As String
            Dim i As Object, res As Object
            m_scriptparser.GetRollOverObjectsInFunction(m_kernel.LMScript, scName, output)
            res = ""
            If Not output Is Nothing Then
                For i = 0 To UBound(output)
                    If i <> 0 Then res = res & ","
                    res = res & output(i)

                Next i
            End If
            Return res
        End Get

        Set(ByVal Value As String)

        End Set

    End Property

    ''' <summary>
    ''' The getter always returns "" and the setter discards its value.
    ''' </summary>
    <GlobalizedCategory("CAT_LINKSACTIONS"), TypeConverter(GetType(StringComboNoEditableConverter)), Editor(GetType(CEventActionEditor), GetType(UITypeEditor))> _
    Public Property Event_Action() As String

        Get
            Return ""
        End Get

        Set(ByVal Value As String)

        End Set

    End Property

#End Region


End Class


#Region "GlobalizedPropertyDescriptor"

''' <summary>
''' Forwards every member to the wrapped descriptor except Attributes and DisplayName, which add
''' resource-table handling.
''' </summary>
Public Class GlobalizedPropertyDescriptor
    Inherits PropertyDescriptor

    Public basePropertyDescriptor As PropertyDescriptor
    ''' <summary>
    ''' Caches the resolved display name; "" means not yet resolved.
    ''' </summary>
    Dim localizedName As String = ""
    Dim localizedDescription As String = "a"

    Sub New(ByRef basePropertyDescriptor As PropertyDescriptor)
        MyBase.New(basePropertyDescriptor)
        Me.basePropertyDescriptor = basePropertyDescriptor
    End Sub

    Public Overrides ReadOnly Property Attributes() As AttributeCollection
        Get
            ' Sets TableName on the base descriptor's own attribute instances on every read, e.g.
            ' "MellaRex.ClassBasePropertiesObject".
            Dim attr As AttributeCollection = basePropertyDescriptor.Attributes
            Dim a As Attribute ' loops through attributes
            For Each a In attr
                ' set the resource table of the category name
                If (TypeOf a Is GlobalizedCategoryAttribute) Then
                    Dim ga As GlobalizedCategoryAttribute = CType(a, GlobalizedCategoryAttribute)
                    ga.TableName = Me.basePropertyDescriptor.ComponentType.Namespace + "." + Me.basePropertyDescriptor.ComponentType.Name
                End If
            Next
            Return attr
        End Get
    End Property

    Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
        Return basePropertyDescriptor.CanResetValue(component)
    End Function

    Public Overrides ReadOnly Property ComponentType() As System.Type
        Get
            Return basePropertyDescriptor.ComponentType
        End Get
    End Property

    ''' <summary>
    ''' Resolves the display name in this order. The resource key comes from the
    ''' GlobalizedPropertyAttribute, or else the base display name. The table comes from that
    ''' attribute, else the type's GlobalizedObjectAttribute, else "Namespace.TypeName". A missing
    ''' entry falls back to the base display name.
    ''' </summary>
    Public Overrides ReadOnly Property DisplayName() As String
        Get

            If localizedName <> "" Then Return localizedName

            Dim attr As Attribute
            Dim prop As GlobalizedPropertyAttribute
            Dim globName As String = ""
            Dim globTable As String = ""

            For Each attr In Me.basePropertyDescriptor.Attributes
                ' Exact type comparison, so subclasses of GlobalizedPropertyAttribute are not
                ' matched. If several match, the last one wins.
                If attr.GetType.Equals(GetType(GlobalizedPropertyAttribute)) Then
                    prop = CType(attr, GlobalizedPropertyAttribute)
                    globName = prop.Name
                    globTable = prop.Table
                End If
            Next

            If globTable.Length = 0 Then
                ' Passing False reads attributes declared on the component type itself, not
                ' inherited ones.
                Dim objNames() As GlobalizedObjectAttribute = CType(Me.basePropertyDescriptor.ComponentType.GetCustomAttributes(GetType(GlobalizedObjectAttribute), False), GlobalizedObjectAttribute())
                If objNames.Length > 0 Then
                    globTable = objNames(0).Table
                End If

            End If

            If globTable.Length = 0 Then
                globTable = Me.basePropertyDescriptor.ComponentType.Namespace + "." + Me.basePropertyDescriptor.ComponentType.Name
            End If

            If globName.Length = 0 Then
                globName = Me.basePropertyDescriptor.DisplayName
            End If

            ' Creates a new ResourceManager from the component's assembly on every uncached
            ' lookup.
            Dim oManager As New System.Resources.ResourceManager(globTable, Me.basePropertyDescriptor.ComponentType.Assembly)
            Dim backVal As String
            Try
                ' GetString throws when the resource table cannot be found. The exception is
                ' caught, so backVal stays Nothing and the fallback below applies.
                backVal = oManager.GetString(globName)
            Catch ex As Exception
            End Try

            ' If the resource holds an empty string, localizedName stays "" and the lookup repeats
            ' on every read.
            If (backVal Is Nothing) Then
                localizedName = Me.basePropertyDescriptor.DisplayName
            Else
                localizedName = backVal
            End If

            Return localizedName

        End Get
    End Property

    ''' <summary>
    ''' Value access goes straight to the wrapped descriptor, so the accessor logic of the
    ''' underlying property runs unchanged.
    ''' </summary>
    Public Overrides Function GetValue(ByVal component As Object) As Object
        Return basePropertyDescriptor.GetValue(component)
    End Function

    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Return Me.basePropertyDescriptor.IsReadOnly
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return Me.basePropertyDescriptor.Name
        End Get
    End Property

    Public Overrides ReadOnly Property PropertyType() As System.Type
        Get
            Return Me.basePropertyDescriptor.PropertyType
        End Get
    End Property

    Public Overrides Sub ResetValue(ByVal component As Object)
        Me.basePropertyDescriptor.ResetValue(component)
    End Sub

    Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
        Return Me.basePropertyDescriptor.ShouldSerializeValue(component)
    End Function

    Public Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
        Me.basePropertyDescriptor.SetValue(component, value)
    End Sub

End Class

#End Region
