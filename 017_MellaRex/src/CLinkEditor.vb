' Exposes a hyperlink-like branch of a CLMObject to a PropertyGrid and provides the editors that
' change it. CLink wraps one CLMBranch. Its setters push that branch to the kernel's undo stack
' before changing it, and it passes the kernel and branch on to its browser-window settings.
' CLinkCollection shows a list of links as pseudo-properties named "#0", "#1" and so on, through
' CLinkCollectionPropertyDescriptor. CLinkEditor edits a copy of a branch in a modal FormBranch
' and, on OK, copies it back into every selected branch. It then closes the undo mark and raises
' the kernel's modified event, as CToolTipEditor also does for tooltips.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports LMHypAppWrp6
''' <summary>
''' The grid shows a CLink as an expandable row whose value text comes from ToString, and its
''' ellipsis button opens CLinkEditor.
''' </summary>
<TypeConverter(GetType(ExpandableObjectConverter)), Editor(GetType(CLinkEditor), GetType(System.Drawing.Design.UITypeEditor))> _
Public Class CLink
    Inherits GlobalizedObject

    Private m_ResMan As New System.Resources.ResourceManager(GetType(CLink))

    ''' <summary>
    ''' Set Kernel and branch before reading any property, because almost every member dereferences
    ''' m_branch or m_kernel without checking for Nothing.
    ''' </summary>
    Protected m_branch As CLMBranch
    Protected m_object As CLMObject
    Protected m_kernel As CLMKernel
    '---------------------------------------------------------------05/06/07-----------''
    Protected m_browserwindow As New CBrowserWindow()
    Public m_propertygrid As System.Windows.Forms.PropertyGrid
    Public m_netobject As ClassBasePropertiesObject
    ''' <summary>
    ''' Wraps every base property descriptor with m_object as the target. BrowserOpenInNewWindow and
    ''' BrowserWindowProperties are kept only when the branch's LinkTo can open in a new window; for
    ''' a mailto link both rows are dropped.
    ''' </summary>
    Private Sub AddProp(ByVal globalizedProps As System.ComponentModel.PropertyDescriptorCollection, ByVal baseprops As System.ComponentModel.PropertyDescriptorCollection)
        Dim CurrentPropDesc As System.ComponentModel.PropertyDescriptor
        Dim sPropName As String

        For Each CurrentPropDesc In baseprops
            sPropName = CurrentPropDesc.Name
            Select Case sPropName
                Case "BrowserOpenInNewWindow"
                    If (IsCanOpenInNewWindow(m_branch.LinkTo) = True) Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(CurrentPropDesc, m_object))
                    End If
                Case "BrowserWindowProperties"
                    If (IsCanOpenInNewWindow(m_branch.LinkTo) = True) Then
                        globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(CurrentPropDesc, m_object))
                    End If

                Case Else
                    globalizedProps.Add(New GlobalizedBaseObjectPropertyDescriptor(CurrentPropDesc, m_object))
            End Select
        Next

    End Sub
    ''' <summary>
    ''' Builds the filtered list only while globalizedProps is Nothing and then returns the cached
    ''' list. Which browser rows appear is therefore fixed by LinkTo at the first call until
    ''' something clears globalizedProps.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            ' Passing True makes TypeDescriptor skip any custom type descriptor on this object and
            ' return the plainly reflected properties for AddProp to filter.
            Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            AddProp(globalizedProps, baseProps)
        End If

        Return globalizedProps
    End Function
    ''' <summary>
    ''' Shares the cache with the overload above, so whichever is called first decides the contents,
    ''' including that call's attribute filter.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            Dim baseProps As System.ComponentModel.PropertyDescriptorCollection = TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            AddProp(globalizedProps, baseProps)
        End If
        Return globalizedProps
    End Function
    '---------------------------------------------------------------05/06/07-----------''
    Public Overridable Sub GetEventsName(ByRef EventsName() As String)

        EventsName = Nothing

    End Sub
    ''' <summary>
    ''' Also returns Nothing in the base class; overriding classes supply the descriptions.
    ''' </summary>
    Public Overridable Sub GetEventsDescription(ByRef EventsName() As String)

        EventsName = Nothing

    End Sub

    Public Overridable Function GetBranchName() As String

        GetBranchName = m_branch.BranchName

    End Function

    ''' <summary>
    ''' Setting the kernel also hands it to the browser window, which is kept in step with this
    ''' link.
    ''' </summary>
    <Browsable(False)> _
    Public Property Kernel() As CLMKernel
        Get
            Kernel = m_kernel
        End Get
        Set(ByVal value As CLMKernel)
            m_kernel = value
            m_browserwindow.m_kernel = m_kernel '---------------------------------------------------------------05/06/07-----------''
        End Set
    End Property
    <Browsable(False)> _
Public Property Objet() As CLMObject
        Get
            Objet = m_object
        End Get
        Set(ByVal value As CLMObject)
            m_object = value
        End Set
    End Property
    <Browsable(False)> _
    Public Property branch() As CLMBranch
        Get
            branch = m_branch
        End Get
        Set(ByVal value As CLMBranch)
            m_branch = value
            m_browserwindow.m_branch = m_branch '---------------------------------------------------------------05/06/07-----------''
        End Set
    End Property
    ''' <summary>
    ''' Read-only text; changes go through CLinkEditor, and the text is rebuilt by SetTextLink on
    ''' every read.
    ''' </summary>
    <Editor(GetType(CLinkEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public ReadOnly Property LinkTo() As String
        Get
            LinkTo = SetTextLink()
        End Get
    End Property
    ''' <summary>
    ''' Shown as text, so the grid edits the branch's single-precision delay as a string.
    ''' </summary>
    Public Property Delay() As String
        Get
            Delay = CStr(m_branch.delay)
        End Get
        Set(ByVal value As String)
            ' The branch passes through an Object variable to PushUndoLink, and m_branch is then
            ' read back from that variable after the push.
            Dim tmp As Object
            tmp = m_branch 'UNDO
            m_kernel.PushUndoLink(tmp)
            m_branch = tmp
            ' CSng follows the current culture. Text it cannot parse is ignored and leaves the
            ' delay as it was, although the undo entry has already been pushed. A negative result
            ' is clamped, so "-2.5" stores 0.
            Try
                m_branch.delay = CSng(value)
                If m_branch.delay < 0 Then m_branch.delay = 0
            Catch
            End Try
        End Set
    End Property

    '---------------------------------------------------------------05/06/07-----------''
    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserOpenInNewWindow() As Boolean
        Get
            BrowserOpenInNewWindow = m_branch.BrowserOpenInNewWindow
        End Get
        Set(ByVal value As Boolean)
            ' A target that cannot open in a new window, such as a mailto or gadget link, always
            ' stores False whatever the user picked.
            If (IsCanOpenInNewWindow(m_branch.LinkTo) = False) Then
                value = False
            End If
            Dim tmp As Object
            tmp = m_branch
            m_kernel.PushUndoLink(tmp)
            m_branch = tmp
            m_branch.BrowserOpenInNewWindow = value
            ' Refreshes the grid so it shows the forced value instead of the user's choice.
            If Not (m_propertygrid Is Nothing) Then
                m_propertygrid.Refresh()
            End If
        End Set
    End Property
    '---------------------------------------------------------------05/06/07-----------''
    Public Property BrowserWindowProperties() As CBrowserWindow
        Get
            BrowserWindowProperties = m_browserwindow
        End Get
        Set(ByVal value As CBrowserWindow)
            ' Records the branch for undo before replacing the browser-window object. The new
            ' object keeps whatever kernel and branch it already holds, since neither is assigned
            ' here.
            Dim tmp As Object
            tmp = m_branch
            m_kernel.PushUndoLink(tmp)
            m_branch = tmp
            m_browserwindow = value
        End Set
    End Property


    ''' <summary>
    ''' The grid uses this text as the collapsed value of the link row.
    ''' </summary>
    Public Overrides Function ToString() As String

        ToString = LinkTo

    End Function

    ''' <summary>
    ''' Returns "" for an empty LinkTo. A LinkTo starting with "GADGET" (any case) together with a
    ''' positive GadgetID is shown by the gadget's name. Any other link is shown as the relative
    ''' link followed by its parameter.
    ''' </summary>
    Public Function SetTextLink() As String
        Dim LinkTo As String
        Dim GadgetID As Integer
        Dim i As Integer
        LinkTo = m_branch.LinkTo
        GadgetID = m_branch.GadgetID

        If Len(LinkTo) = 0 Then
            Return ("")
        Else
            ' VB And evaluates both sides, but both are plain reads here, so nothing depends on
            ' short-circuiting.
            If UCase(Mid(LinkTo, 1, 6)) = "GADGET" And GadgetID > 0 Then
                Dim StrGadgets() As String
                Dim WhichGadgets() As Integer
                Dim strg As String
                ' Gets parallel arrays of gadget ids and names. With ids {1, 3}, names {"A", "B"}
                ' and GadgetID 3, the loop picks "B" and the result is "GADGET : B". If the id is
                ' absent, strg stays Nothing and the result is "GADGET : ".
                m_kernel.GetListGadget(WhichGadgets, StrGadgets)
                For i = 0 To UBound(WhichGadgets)
                    ' The loop does not stop at the first match, so when ids repeat the last
                    ' matching name wins.
                    If WhichGadgets(i) = GadgetID Then strg = StrGadgets(i)
                Next
                Return ("GADGET : " & strg)
            Else
                Return (m_branch.RelatifLinkTo & m_branch.Parameter)
            End If
        End If
        ' <--05/06/07
    End Function

    ''' <summary>
    ''' Takes the link text from the argument but the gadget id from this link's own branch. Returns
    ''' False for a gadget with a positive id, an empty link or a "mailto" prefix (any case), and
    ''' True otherwise. A "GADGET" text with GadgetID 0 therefore returns True.
    ''' </summary>
    Public Function IsCanOpenInNewWindow(ByVal LinkTo As String) As Boolean

        If UCase(Mid(LinkTo, 1, 6)) = "GADGET" And m_branch.GadgetID > 0 Then
            Return (False)
        End If
        'Gadgets - No LinkTo - no Objectname - 07/09/07(Changes)
        If Len(LinkTo) = 0 Then
            Return (False)
        End If
        'End Change
        If UCase(Mid(LinkTo, 1, 6)) = "MAILTO" Then
            Return (False)
        Else
            Return (True)
        End If
    End Function


End Class

''' <summary>
''' A typed list of CLink that reports one grid property per element instead of its own reflected
''' members.
''' </summary>
Public Class CLinkCollection
    Inherits System.Collections.CollectionBase
    Implements System.ComponentModel.ICustomTypeDescriptor

    Public Sub Add(ByVal emp As CLink)
        Me.List.Add(emp)
    End Sub

    Public Sub Remove(ByVal emp As CLink)
        Me.List.Remove(emp)
    End Sub

    ''' <summary>
    ''' Returns the list item through an implicit conversion, so a non-CLink item fails only when it
    ''' is read.
    ''' </summary>
    Default Public Property Items(ByVal index As Integer) As CLink
        Get
            Return Me.List.Item(index)
        End Get
        Set(ByVal value As CLink)
            Me.List.Item(index) = value
        End Set
    End Property

#Region "ICustomTypeDescriptor stuff"

    ''' <summary>
    ''' These members forward to TypeDescriptor with True, so the collection keeps default
    ''' class-level metadata and replaces only its property list.
    ''' </summary>
    Function GetClassName() As String Implements System.ComponentModel.ICustomTypeDescriptor.GetClassName
        Return TypeDescriptor.GetClassName(Me, True)
    End Function

    Function GetAttributes() As System.ComponentModel.AttributeCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetAttributes
        Return TypeDescriptor.GetAttributes(Me, True)
    End Function

    Function GetComponentName() As String Implements System.ComponentModel.ICustomTypeDescriptor.GetComponentName
        Return TypeDescriptor.GetComponentName(Me, True)
    End Function

    Function GetConverter() As System.ComponentModel.TypeConverter Implements System.ComponentModel.ICustomTypeDescriptor.GetConverter
        Return TypeDescriptor.GetConverter(Me, True)
    End Function

    Function GetDefaultEvent() As System.ComponentModel.EventDescriptor Implements System.ComponentModel.ICustomTypeDescriptor.GetDefaultEvent
        Return TypeDescriptor.GetDefaultEvent(Me, True)
    End Function

    Function GetDefaultProperty() As System.ComponentModel.PropertyDescriptor Implements System.ComponentModel.ICustomTypeDescriptor.GetDefaultProperty
        Return TypeDescriptor.GetDefaultProperty(Me, True)
    End Function

    Function GetEditor(ByVal editorBaseType As System.Type) As Object Implements System.ComponentModel.ICustomTypeDescriptor.GetEditor
        Return TypeDescriptor.GetEditor(Me, editorBaseType, True)
    End Function

    Function GetEvents(ByVal attributes() As System.Attribute) As System.ComponentModel.EventDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetEvents
        Return TypeDescriptor.GetEvents(Me, attributes, True)
    End Function

    Function GetEvents() As System.ComponentModel.EventDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetEvents
        Return TypeDescriptor.GetEvents(Me, True)
    End Function

    ''' <summary>
    ''' The collection itself is the owner passed to each "#i" descriptor.
    ''' </summary>
    Function GetPropertyOwner(ByVal pd As System.ComponentModel.PropertyDescriptor) As Object Implements System.ComponentModel.ICustomTypeDescriptor.GetPropertyOwner
        Return Me
    End Function

    ''' <summary>
    ''' Ignores the attribute filter, so the grid always receives every element.
    ''' </summary>
    Function GetProperties(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetProperties
        Return GetProperties()
    End Function

    ''' <summary>
    ''' Creates one descriptor per element at call time; an empty list gives an empty collection,
    ''' and elements added later appear only on the next call.
    ''' </summary>
    Function GetProperties() As System.ComponentModel.PropertyDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetProperties
        Dim i As Object
        Dim result As Object = New PropertyDescriptorCollection(Nothing)
        Dim pd As Object
        For i = 0 To Me.List.Count - 1
            pd = New CLinkCollectionPropertyDescriptor(Me, i)
            result.Add(pd)
        Next
        Return result
    End Function

#End Region

End Class

''' <summary>
''' Wraps an existing descriptor and remembers the CLink it belongs to; read-only status is taken
''' unchanged from the wrapped descriptor.
''' </summary>
Public Class CLinkPropertyDescriptor
    Inherits GlobalizedPropertyDescriptor
    Public m_link As CLink

    Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _link As CLink)
        MyBase.New(basePropertyDescriptor)
        m_link = _link

    End Sub

    Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            IsReadOnly = MyBase.IsReadOnly
        End Get
    End Property

End Class

''' <summary>
''' Presents element number index of a CLinkCollection as a grid property, reading the element from
''' the collection on each access instead of caching it.
''' </summary>
Public Class CLinkCollectionPropertyDescriptor
    Inherits System.ComponentModel.PropertyDescriptor
    Private collection As CLinkCollection = Nothing
    Private index As Integer = -1

    Public Sub New(ByVal coll As CLinkCollection, ByVal idx As Integer)
        ' The name "#0", "#1" and so on matches the Name override below, and no attributes are
        ' attached.
        MyBase.New("#" & idx.ToString(), Nothing)
        Me.collection = coll
        Me.index = idx
    End Sub

    Overrides ReadOnly Property Attributes() As System.ComponentModel.AttributeCollection
        Get
            Return New AttributeCollection(Nothing)
        End Get
    End Property

    Overrides Function CanResetValue(ByVal component As Object) As Boolean
        Return True
    End Function


    Overrides ReadOnly Property ComponentType() As System.Type
        Get
            Return Me.collection.GetType()
        End Get
    End Property

    ''' <summary>
    ''' Labels the row as object name, underscore and branch name; an object named "Button1" with a
    ''' branch named "Click" shows "Button1_Click". Objet must be castable to ILMObject.
    ''' </summary>
    Overrides ReadOnly Property DisplayName() As String
        Get
            Dim CurrentLink As CLink
            CurrentLink = Me.collection.Items(Me.index)
            Return DirectCast(CurrentLink.Objet, ILMObject).ObjectName & "_" & CurrentLink.GetBranchName
        End Get
    End Property

    Overrides ReadOnly Property Description() As String
        Get
            Return ""
        End Get
    End Property

    ''' <summary>
    ''' The component argument is not used, because the collection given to the constructor is
    ''' always the source.
    ''' </summary>
    Overrides Function GetValue(ByVal component As Object) As Object
        Return Me.collection.Items(Me.index)
    End Function


    Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Return False
        End Get
    End Property

    Overrides ReadOnly Property Name() As String
        Get
            Return "#" & Me.index.ToString()
        End Get
    End Property

    Overrides ReadOnly Property PropertyType() As System.Type
        Get
            ' Uses the element's runtime type, so the grid applies the converter and editor
            ' declared on CLink for each row.
            Return Me.collection.Items(Me.index).GetType()
        End Get
    End Property

    ''' <summary>
    ''' Reset does nothing; changes reach a link only through its own properties or CLinkEditor.
    ''' </summary>
    Overrides Sub ResetValue(ByVal component As Object)
    End Sub


    Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Assigning a whole element is ignored; the edits happen inside the CLink instance the row
    ''' returns.
    ''' </summary>
    Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
    End Sub

End Class

''' <summary>
''' Shows an empty value string for a collection row while keeping it expandable.
''' </summary>
Public Class CLinkCollectionConverter
    Inherits System.ComponentModel.ExpandableObjectConverter

    Public Overloads Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destType As System.Type) As Object
        If destType Is GetType(System.String) And TypeOf value Is CLinkCollection Then
            Return ("")
        End If
        Return MyBase.ConvertTo(context, culture, value, destType)
    End Function


End Class
Public Class CLinkEditor
    Inherits UITypeEditor

    ''' 
    ''' <summary>
    '''   Start a property value editor in a modal window...
    '''   
    ''' </summary>
    ''' 
    ''' 
    ''' <param name="context">
    '''   Change the property value to the new property value
    '''   objects can change the current value of the property 
    '''   to a new value by storing it in the context
    ''' </param>
    ''' 
    ''' 
    ''' <param name="provider">
    '''   Not used... usually it is used to
    '''   acquire the modal windows pop-up 
    '''   object to be used, but System.Design.UITypeEditor class already does that.
    ''' </param>
    '''     
    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim m_branch1 As CLMBranch
        Dim TheForm As FormBranch
        Dim TheKernel As CLMKernel
        Dim CurrentLink As CLink
        ' Finds the link whose branch seeds the dialog. With several objects selected, the grid
        ' passes an array and the first entry is used, either a CLink or the first link of a
        ' ClassBasePropertiesObject. Otherwise the instance or the value itself is used.
        If TypeOf (context.Instance) Is Array Then
            Dim obj As Array
            obj = DirectCast(context.Instance, Array)
            If TypeOf (obj.GetValue(0)) Is CLink Then
                CurrentLink = DirectCast(obj.GetValue(0), CLink)
            Else
                Dim m_object As ClassBasePropertiesObject = DirectCast(obj.GetValue(0), ClassBasePropertiesObject)
                CurrentLink = m_object.m_Links(0)
            End If
        ElseIf TypeOf (context.Instance) Is CLink Then
            CurrentLink = DirectCast(context.Instance, CLink)
        Else
            CurrentLink = DirectCast(value, CLink)
        End If
        ' The dialog works on a copy, so Cancel leaves every real branch untouched.
        TheForm = New FormBranch()
        m_branch1 = New CLMBranch
        CurrentLink.branch.CopyTo(m_branch1)
        TheKernel = CurrentLink.Kernel
        TheForm.m_kernel = TheKernel
        TheForm.LmTabBranch1.SetKernel(TheKernel)
        TheForm.LmTabBranch1.SetBranch(m_branch1)
        If TheForm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ' Uses the edited copy's LinkTo but the original branch's gadget id, then clears the
            ' new-window flag on the copy when that check fails.
            If (CurrentLink.IsCanOpenInNewWindow(m_branch1.LinkTo) = False) Then
                m_branch1.BrowserOpenInNewWindow = False
            End If
            ' Applies the copy to every selected entry, not only the one used to seed the dialog.
            ' For a ClassBasePropertiesObject the target is branch 0 of its object.
            If TypeOf (context.Instance) Is Array Then
                Dim vectormember As Array = DirectCast(context.Instance, Array)
                For u As Integer = 0 To vectormember.Length - 1
                    Dim m_branch As CLMBranch
                    If TypeOf (vectormember.GetValue(u)) Is CLink Then
                        Dim MemberCurrentLink As CLink = DirectCast(vectormember.GetValue(u), CLink)
                        m_branch = MemberCurrentLink.branch
                    Else
                        Dim m_object As ClassBasePropertiesObject = DirectCast(vectormember.GetValue(u), ClassBasePropertiesObject)
                        m_object.m_object.GetBranch(0, m_branch)
                    End If
                    ' Each branch is pushed for undo before it is overwritten, so its previous
                    ' state is recorded first.
                    TheKernel.PushUndoLink(m_branch) 'UNDO
                    m_branch1.CopyTo(m_branch)
                Next
            Else
                If TypeOf (context.Instance) Is CLink Then
                    CurrentLink = DirectCast(context.Instance, CLink)
                Else
                    CurrentLink = DirectCast(value, CLink)
                End If
                TheKernel.PushUndoLink(CurrentLink.branch) 'UNDO
                m_branch1.CopyTo(CurrentLink.branch)
            End If
            ' Called once, after every selected branch has been pushed and overwritten, and then
            ' the kernel is told the objects changed.
            TheKernel.UndoPropertyMarkEnd()
            TheKernel.ForceEventObjectModified()
        End If
        TheForm.Dispose()
        TheForm = Nothing
        ' Returns the same value reference, because the change was made in place inside the
        ' branches.
        Return value

    End Function

    ''' <summary>
    ''' Modal style gives the property an ellipsis button that calls EditValue.
    ''' </summary>
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

End Class

Public Class CLinksEditor
    Inherits UITypeEditor

    ''' <summary>
    ''' No button or drop-down is offered for properties using this editor.
    ''' </summary>
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.None
    End Function
End Class
Public Class CToolTipEditor
    Inherits UITypeEditor

    ''' <summary>
    ''' Drop-down style makes the grid host the string editor below its row.
    ''' </summary>
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.DropDown
    End Function
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim locCtrlString As UCStringEditor
        Dim LocalValue As String
        Dim ClassObject As ClassBasePropertiesObject
        Dim ClassObject2 As ClassBasePropertiesObject
        Dim service As System.Windows.Forms.Design.IWindowsFormsEditorService
        ' With several objects selected, the first one supplies the grid position and kernel, and
        ' a Nothing value starts as empty text.
        If TypeOf (context.Instance) Is Array Then
            Dim obj As Array
            obj = DirectCast(context.Instance, Array)
            ClassObject = DirectCast(obj.GetValue(0), ClassBasePropertiesObject)
            If value Is Nothing Then LocalValue = "" Else LocalValue = CStr(value)
        Else
            ClassObject = DirectCast(context.Instance, ClassBasePropertiesObject)
            LocalValue = CStr(value)
        End If
        ' The editor service comes from the grid's provider and is also handed to the control.
        service = CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)
        locCtrlString = New UCStringEditor
        locCtrlString.EditText = LocalValue
        ' Gives the text box a pale yellow, tooltip-like background.
        locCtrlString.Txt.BackColor = Color.FromArgb(255, 255, 225)
        locCtrlString.m_service = service
        Dim pos As New PositionDlgInPropertygrid()
        ' Places the editor control relative to the property grid of the first selected object.
        pos.Position(ClassObject.m_propertygrid, locCtrlString)
        ' Blocks until the control is closed; the outcome is then read from the control's own
        ' DialogResult.
        service.ShowDialog(locCtrlString)
        If locCtrlString.DialogResult = System.Windows.Forms.DialogResult.OK Then
            If TypeOf (context.Instance) Is Array Then
                Dim obj As Array
                obj = DirectCast(context.Instance, Array)
                ' Assigns the edited text to every selected object.
                For u As Integer = 0 To obj.Length - 1
                    ClassObject2 = DirectCast(obj.GetValue(u), ClassBasePropertiesObject)
                    ClassObject2.ToolTip = locCtrlString.EditText
                Next

            Else
                ClassObject.ToolTip = locCtrlString.EditText
            End If
            ' Closes the undo mark and raises the modified event through the first object's kernel
            ' only.
            ClassObject.m_kernel.UndoPropertyMarkEnd()
            ClassObject.m_kernel.ForceEventObjectModified()
        End If
        locCtrlString.Dispose()
        locCtrlString = Nothing
        ' Returns the original value, since ToolTip was assigned directly on the objects.
        Return value
    End Function


End Class
