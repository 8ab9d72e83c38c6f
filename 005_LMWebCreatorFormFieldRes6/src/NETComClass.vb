' Presents a form field from the page model as a property-grid object and a COM class, reading and
' writing every value through the m_ff wrapper. SetObject must run first: it binds m_ff and
' records the field's type, and every other member depends on that. The grid asks
' DerivedClassGetProperties or DerivedClassGetPropertiesParam for descriptors. AddProp filters
' those descriptors by the field type and text mode, and the result is cached in the base class's
' globalizedProps. Setters record the old value with the kernel's undo calls before writing. The
' FFType and TextType setters clear the cache and refresh the grid, so the set of visible rows is
' rebuilt for the new kind of field.
Option Strict Off
Option Explicit On

''' <summary>
''' The three GUID constants give the class its COM class, interface and events identity, so
''' changing any of them changes what COM clients register against.
''' </summary>
<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits MellaRex.ClassBasePropertiesObject

    ''' <summary>
    ''' Wrapper for the edited field, assigned from m_object in SetObject; from then on m_ff and
    ''' m_object refer to the same field.
    ''' </summary>
    Public m_ff As LMHypFormFieldWRP6.CLMFormField
    ''' <summary>
    ''' Reads this assembly's "strings" resources and supplies the localized error texts shown by
    ''' the setters below.
    ''' </summary>
    Public m_ResMan As New System.Resources.ResourceManager("LMWebCreatorFormFieldRes6.strings", Me.GetType.Assembly)

    ''' <summary>
    ''' Localized labels of the seven field types, filled in the constructor. Their order (text,
    ''' radio, check, list, combo, hidden, button) differs from the order of the TYPE_ codes, so
    ''' FFType converts between them case by case rather than by index arithmetic.
    ''' </summary>
    Public m_TypeChoice(6) As String
    ''' <summary>
    ''' Labels for the button actions: index 0 stands for ButtonAction 1 and index 1 for
    ''' ButtonAction 2.
    ''' </summary>
    Public m_ActionChoice(1) As String
    ''' <summary>
    ''' Labels for the text modes: single line, multiple lines and password, in that index order.
    ''' </summary>
    Public m_TextTypeChoice(2) As String
    ''' <summary>
    ''' The type last seen by this class. The FFType getter compares it with m_ff.Type to spot a
    ''' type change made without going through the FFType setter.
    ''' </summary>
    Private m_CurrentFFType As Integer

#Region "Implementing Interface _NETCOMClass"

    ' form field type constants
    Private Const TYPE_NULL As Integer = 0
    Private Const TYPE_INPUTTEXT As Integer = 1
    Private Const TYPE_INPUTLISTBOX As Integer = 2
    Private Const TYPE_INPUTCOMBOBOX As Integer = 3
    Private Const TYPE_INPUTCHECKBOX As Integer = 4
    Private Const TYPE_INPUTRADIOBOX As Integer = 5
    Private Const TYPE_INPUTHIDDEN As Integer = 6
    Private Const TYPE_INPUTBUTTON As Integer = 7

    Public Const ClassId As String = "B1814A0D-99D7-4C07-82E6-F4C61DDAAC90"
    Public Const InterfaceId As String = "DB1E8418-821B-41FD-931A-27A26F7B1B1F"
    Public Const EventsId As String = "08356D2D-4C46-41B7-9F81-225AD403E938"

    'add at FF creation
    Public Sub New()
        MyBase.New()

        'Get the language dependant labels
        Dim tempResMan As New System.Resources.ResourceManager(GetType(FormField))
        ' The labels come from the FormField dialog's own resources, so the grid shows the same
        ' wording as that dialog's radio buttons, and the setters compare incoming strings against
        ' these exact texts.
        m_TypeChoice(0) = tempResMan.GetString("RadioText.Text")
        m_TypeChoice(1) = tempResMan.GetString("RadioRadio.Text")
        m_TypeChoice(2) = tempResMan.GetString("RadioCheck.Text")
        m_TypeChoice(3) = tempResMan.GetString("RadioList.Text")
        m_TypeChoice(4) = tempResMan.GetString("RadioCombo.Text")
        m_TypeChoice(5) = tempResMan.GetString("RadioHidden.Text")
        m_TypeChoice(6) = tempResMan.GetString("RadioButton.Text")

        m_ActionChoice(0) = tempResMan.GetString("RadioBoxSubmit.Text")
        m_ActionChoice(1) = tempResMan.GetString("RadioBoxReset.Text")

        m_TextTypeChoice(0) = tempResMan.GetString("RadioText1Line.Text")
        m_TextTypeChoice(1) = tempResMan.GetString("RadioTextMultiLines.Text")
        m_TextTypeChoice(2) = tempResMan.GetString("RadioTextPassword.Text")
    End Sub

    ''' <summary>
    ''' Must be called before any property is read, because it sets both m_ff and m_CurrentFFType.
    ''' It always returns True.
    ''' </summary>
    Public Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        m_ff = m_object
        m_CurrentFFType = m_object.Type
        SetObject = True
    End Function

    Public Overloads Overrides Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
        MyBase.Init(_kernel, _propertygrid)
    End Sub

    ''' <summary>
    ''' Copies every base descriptor into globalizedProps except the type-dependent ones, which are
    ''' copied only when the current m_ff.Type, and for text fields the Multilines flag, make them
    ''' meaningful. Any name not tested here falls through to the final Else and is always added.
    ''' For example, a multiline text field gets Value, Cols, Rows, TextType, Empty and the three
    ''' Must properties, but not Size, MaxChars, NBLines, Items, InitialyCheck, AllowMultiSelect or
    ''' Action. A hidden field gets Value plus only the unconditional properties.
    ''' </summary>
    Private Sub AddProp(ByVal globalizedProps As System.ComponentModel.PropertyDescriptorCollection, ByVal baseprops As System.ComponentModel.PropertyDescriptorCollection)
        Dim basepropdesc As System.ComponentModel.PropertyDescriptor
        Dim sname As String

        For Each basepropdesc In baseprops
            sname = basepropdesc.Name
            If sname = "Value" Then
                ' List boxes and combo boxes hold their entries in Items, so the single Value row
                ' is withheld for those two types.
                If (m_ff.Type <> TYPE_INPUTLISTBOX) And (m_ff.Type <> TYPE_INPUTCOMBOBOX) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "InitialyCheck" Then
                If (m_ff.Type = TYPE_INPUTRADIOBOX) Or (m_ff.Type = TYPE_INPUTCHECKBOX) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "AllowMultiSelect" Then
                If m_ff.Type = TYPE_INPUTLISTBOX Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Items" Then
                If (m_ff.Type = TYPE_INPUTLISTBOX) Or (m_ff.Type = TYPE_INPUTCOMBOBOX) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "NBLines" Then
                If m_ff.Type = TYPE_INPUTLISTBOX Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Size" Then
                ' Size and MaxChars go only with single-line text, and Cols and Rows only with
                ' multiline text. Which pair appears therefore flips when TextType changes, and
                ' that is why the TextType setter rebuilds the cache.
                If (m_ff.Type = TYPE_INPUTTEXT) And (m_ff.Multilines = False) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "MaxChars" Then
                If (m_ff.Type = TYPE_INPUTTEXT) And (m_ff.Multilines = False) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Cols" Then
                If (m_ff.Type = TYPE_INPUTTEXT) And (m_ff.Multilines = True) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Rows" Then
                If (m_ff.Type = TYPE_INPUTTEXT) And (m_ff.Multilines = True) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Action" Then
                If (m_ff.Type = TYPE_INPUTBUTTON) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "TextType" Then
                If (m_ff.Type = TYPE_INPUTTEXT) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "Empty" Then
                If (m_ff.Type = TYPE_INPUTTEXT) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "MustAlpha" Then
                If (m_ff.Type = TYPE_INPUTTEXT) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "MustDigit" Then
                If (m_ff.Type = TYPE_INPUTTEXT) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            ElseIf sname = "MustMail" Then
                If (m_ff.Type = TYPE_INPUTTEXT) Then
                    globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
                End If
            Else
                globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(basepropdesc, m_object))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Uses the same globalizedProps cache as DerivedClassGetProperties. Whichever of the two
    ''' builds it first decides its contents, and the attributes passed on a later call have no
    ''' effect until a setter or the FFType getter clears the cache again.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        Dim baseprops As System.ComponentModel.PropertyDescriptorCollection

        If globalizedProps Is Nothing Then
            ' The True argument asks TypeDescriptor for this instance's own properties without its
            ' custom type descriptor, so the call does not loop back into these overrides.
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            AddProp(globalizedProps, baseprops)
        End If

        Return globalizedProps

    End Function

    Public Overloads Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        Dim baseprops As System.ComponentModel.PropertyDescriptorCollection

        ' Only create globalized properties if we haven't already.
        ' If user set the selected object, globalizedProps will be set
        ' to nothing and we will regenerate the properties.
        If globalizedProps Is Nothing Then

            ' Get our base props
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)

            ' Inialize the globalized property collection.
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)

            ' Manipulate the baseprops as necessary
            ' and put them in globalized props.
            AddProp(globalizedProps, baseprops)

        End If

        ' Return the properties.
        DerivedClassGetProperties = globalizedProps

    End Function

#End Region

    ''' <summary>
    ''' Add specific treatments when user quites the properties dialog, 
    ''' such as, abort if the new form field is of no use for now
    ''' (as long as there is no form)
    ''' </summary>
    ''' <param name="formparam">The form list</param>
    ''' <param name="lang">The language</param>
    Public Function ModifyDialog(ByRef formparam As Object, ByVal lang As String) As Boolean
        Dim dlgform As FormField
        Dim bResult As Boolean
        Dim l() As String
        ' Only the first two characters of lang become dlgform.lang, and characters four and five
        ' become dlgform.slang. For example, "fr-FR" gives "fr" and "FR".
        dlgform = New FormField(lang)
        dlgform.m_formfield = formparam

        dlgform.lang = Mid$(lang, 1, 2)
        dlgform.slang = Mid$(lang, 4, 2)

        bResult = False
        ' Fills l with the document's form elements. A field needs an owning form, so with an
        ' empty list the dialog is never shown and the method returns False.
        Call dlgform.m_formfield.GetFormElemList(l)

        If l.Length <= 0 Then
            Dim tempResman As New System.Resources.ResourceManager("LMWebCreatorFormFieldRes6.strings", Me.GetType.Assembly)
            MsgBox(tempResman.GetString("RES_MUST_HAVE_FORM"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, tempResman.GetString("RES_ERROR"))
            ' Detaches the dialog's SetTitle handler from the general tab's name-change event
            ' before the unused dialog is disposed.
            RemoveHandler dlgform.LmTabGeneral1.ObjectNameChanged, AddressOf dlgform.SetTitle
            dlgform.Dispose()
            dlgform = Nothing
        Else
            ' The result is True only when the user closes the dialog with OK. Cancelling, or
            ' having no form, leaves it False.
            If dlgform.ShowDialog() = Windows.Forms.DialogResult.OK Then
                bResult = True
            End If
            dlgform.Dispose()
            dlgform = Nothing
        End If

        ModifyDialog = bResult

    End Function

    ''' <summary>
    ''' Do we have a maximize button ?
    ''' </summary>
    ''' <returns>No max. button</returns>
    <System.ComponentModel.Browsable(False)> Public Overloads ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get
    End Property

    ''' <summary>
    ''' width property
    ''' </summary>
    <MellaRex.GlobalizedCategoryAttribute("CAT_OPTIONS")> Public ReadOnly Property Width() As Integer
        Get
            ' Exposes the base width read-only as an Integer under the options category. CInt
            ' rounds a fractional value to the nearest whole number.
            Return CInt(MyBase.Width)
        End Get
    End Property

    ''' <summary>
    ''' height property
    ''' </summary>
    <MellaRex.GlobalizedCategoryAttribute("CAT_OPTIONS")> Public ReadOnly Property Height() As Integer
        Get
            Return CInt(MyBase.Height)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads ReadOnly Property Link() As MellaRex.CLink
        Get
            Return MyBase.Link
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> Public Overloads ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(OwnerFormChoice))> _
     Public Property OwnerForm() As String
        Get
            Return m_ff.OwnerForm
        End Get
        Set(ByVal Value As String)
            Dim sName As String
            sName = m_ff.ObjectName()
            m_kernel.PushUndoPropertyBSTR(sName, "OwnerForm", m_ff.OwnerForm)
            m_ff.OwnerForm = Value

        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(LMWebCreatorFormFieldRes6.VariableChoice)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Variable() As String
        Get
            Return m_ff.Variable
        End Get
        Set(ByVal Value As String)
            ' An empty string is ignored without a message. A non-empty name must pass the
            ' kernel's name check, and a rejected name leaves both the variable and the undo stack
            ' untouched.
            If Value = "" Then Exit Property
            Dim sName As String
            Dim vbh As New MellaRex.VBHelpers
            If Not vbh.IsObjectNameValid(m_kernel, Value) Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End If
            sName = m_ff.ObjectName()
            m_kernel.PushUndoPropertyBSTR(sName, "Variable", m_ff.Variable)
            m_ff.Variable = Value

        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(LMWebCreatorFormFieldRes6.TypeChoice)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property FFType() As String
        Get
            ' Detects a type change that did not go through the setter below. The getter then
            ' records the new type, drops the cached descriptors and refreshes the grid, so the
            ' visible rows follow the new type.
            If m_CurrentFFType <> m_ff.Type Then
                m_CurrentFFType = m_ff.Type
                MyBase.globalizedProps = Nothing
                m_propertygrid.Refresh()
            End If

            ' Converts the stored integer code into its label. An unlisted code, such as
            ' TYPE_NULL, matches no Case, so the property returns Nothing.
            Select Case m_ff.Type
                Case TYPE_INPUTTEXT
                    FFType = m_TypeChoice(0)
                Case TYPE_INPUTRADIOBOX
                    FFType = m_TypeChoice(1)
                Case TYPE_INPUTCHECKBOX
                    FFType = m_TypeChoice(2)
                Case TYPE_INPUTLISTBOX
                    FFType = m_TypeChoice(3)
                Case TYPE_INPUTCOMBOBOX
                    FFType = m_TypeChoice(4)
                Case TYPE_INPUTHIDDEN
                    FFType = m_TypeChoice(5)
                Case TYPE_INPUTBUTTON
                    FFType = m_TypeChoice(6)
            End Select

        End Get
        Set(ByVal Value As String)
            Dim sName As String
            Dim sType As String

            sName = m_ff.ObjectName
            ' The old integer type is recorded before any change, so undo gets an entry even when
            ' Value matches no label and the type stays the same.
            m_kernel.PushUndoPropertyLong(sName, "Type", m_ff.Type)

            sType = Value

            If sType = m_TypeChoice(0) Then
                m_ff.Type = TYPE_INPUTTEXT
            ElseIf sType = m_TypeChoice(1) Then
                m_ff.Type = TYPE_INPUTRADIOBOX
            ElseIf sType = m_TypeChoice(2) Then
                m_ff.Type = TYPE_INPUTCHECKBOX
            ElseIf sType = m_TypeChoice(3) Then
                m_ff.Type = TYPE_INPUTLISTBOX
            ElseIf sType = m_TypeChoice(4) Then
                m_ff.Type = TYPE_INPUTCOMBOBOX
            ElseIf sType = m_TypeChoice(5) Then
                m_ff.Type = TYPE_INPUTHIDDEN
            ElseIf sType = m_TypeChoice(6) Then
                m_ff.Type = TYPE_INPUTBUTTON
            End If

            ' This runs after m_ff.Type is written, so the rebuild triggered by Refresh sees the
            ' new type when AddProp filters rows.
            MyBase.globalizedProps = Nothing
            m_propertygrid.Refresh()

            ' Updating the recorded type here stops the getter from seeing a difference and
            ' refreshing the grid a second time.
            m_CurrentFFType = m_ff.Type

            ' Tell the kernel that the object has been modified
            m_kernel.ForceEventObjectModified()
            ' Tell the kernel to reflect the modification in the property object list
            m_kernel.ReflectPropertyChange(sName)
        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
     Public Property Enable() As Boolean
        Get
            Enable = m_ff.Enabled
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_object.ObjectName
            m_kernel.PushUndoPropertyBoolean(sName, "Enabled", m_object.Enabled)
            m_object.Enabled = Value
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Value() As String
        Get
            Value = m_ff.Value
        End Get
        Set(ByVal Value As String)
            Dim sName As String
            sName = m_ff.ObjectName

            ' The old value is captured first, and the undo entry is pushed only after the write
            ' succeeds. A value the wrapper rejects by throwing is shown in a message box and
            ' leaves no undo entry.
            Dim sOldValue As String = m_ff.Value
            ' setting the property object
            Try
                m_ff.Value = CStr(Value)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End Try
            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBSTR(sName, "Value", sOldValue)


        End Set
    End Property


    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
      Public Property InitialyCheck() As Boolean
        Get
            InitialyCheck = m_ff.Checked

        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_ff.ObjectName

            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBoolean(sName, "Checked", m_ff.Checked)
            ' calling the propery object
            m_ff.Checked = Value

        End Set
    End Property


    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
      Public Property AllowMultiSelect() As Boolean
        Get
            AllowMultiSelect = m_ff.AllowMultiSelect
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            ' Turn off all the entries in the list when allow multiple selection is off
            ' This is just for aesthetic. If AllowMultipleSelection is off and more than
            ' One value is selected, the view is "out of synch"(the AllowMultipleSlection)
            '  with the model (the Selected attribute)
            If Value = False Then
                ' Turning multi-select off rewrites the selection arrays, so the whole object is
                ' pushed for undo instead of a single property. Turning it on changes only the
                ' flag, so a single Boolean entry is enough.
                m_kernel.PushUndoModifyObject(m_ff)
                Dim ValueArray() As String
                Dim LabelArray() As String
                Dim SelArray() As Integer
                Dim I As Integer
                ' Reads the labels, values and selection flags as parallel arrays. They are
                ' written back with only the selection flags changed, because SetListValue takes
                ' the whole set of arrays together.
                m_ff.GetListValue(LabelArray, ValueArray, SelArray)
                ' We do not want to change the selection, but we must reset the complete array
                'per the description of this method in the CLMFormField class doc
                For I = 0 To UBound(SelArray)
                    SelArray(I) = 0
                Next
                m_ff.SetListValue(LabelArray, ValueArray, SelArray)
            Else
                ' For Redo-Undo capabilities
                sName = m_ff.ObjectName
                m_kernel.PushUndoPropertyBoolean(sName, "AllowMultiSelect", m_ff.AllowMultiSelect)
            End If
            ' Change the object
            m_ff.AllowMultiSelect = Value
        End Set
    End Property

    ''' <summary>
    ''' A management dialog will help user to create items
    ''' </summary>
    <System.ComponentModel.EditorAttribute(GetType(LMWebCreatorFormFieldRes6.CItemsEditor), _
                                         GetType(System.Drawing.Design.UITypeEditor)), _
     System.ComponentModel.TypeConverter(GetType(LMWebCreatorFormFieldRes6.ItemsNoEditableConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
     Public Property Items() As String
        Get
            ' As no management dialog will be present to convert the value
            ' (see itemseditor) the value will not be shown
            Items = ""
        End Get
        Set(ByVal Value As String)
            ' as no management dialog will be present to convert the value
            ' (see ItemsNoEditableConverter that has been overiden), the
            ' property will not be editable
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Size() As String
        Get
            ' A stored -1 means no size set and is shown as an empty cell. Any other value is
            ' shown as its decimal text.
            If m_ff.Size = -1 Then
                Size = ""
            Else
                Size = CStr(m_ff.Size)
            End If
        End Get
        Set(ByVal Value As String)
            ' An empty string stores -1. Text that CInt cannot convert, such as "abc", throws and
            ' reaches the Catch, which shows the size error. A negative number such as "-3" shows
            ' the same message without changing the field, while "12" stores 12. The undo entry is
            ' pushed before these checks.
            Try
                Dim sName As String
                Dim iResu As Object
                sName = m_ff.ObjectName

                ' For Redo-Undo capabilities
                m_kernel.PushUndoPropertyLong(sName, "Size", m_ff.Size)
                ' Change the property object
                If Value = "" Then
                    m_ff.size = -1
                Else
                    iResu = CInt(Value)
                    If iResu < 0 Then
                        MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    Else
                        m_ff.size = CInt(Value)
                    End If
                End If
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property NBLines() As String
        Get
            ' Reads and writes the same wrapper Size value as the Size property and records its
            ' undo entry under "Size". AddProp shows NBLines only for list boxes and Size only for
            ' single-line text, so the two never appear together.
            If m_ff.Size = -1 Then
                NBLines = ""
            Else
                NBLines = CStr(m_ff.Size)
            End If
        End Get
        Set(ByVal Value As String)
            Try
                Dim sName As String
                Dim iResu As Object
                sName = m_ff.ObjectName

                ' For Redo-Undo capabilities
                m_kernel.PushUndoPropertyLong(sName, "Size", m_ff.size)
                ' Change the property object
                If Value = "" Then
                    m_ff.Size = -1
                Else
                    iResu = CInt(Value)
                    If iResu < 0 Then
                        MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    Else
                        m_ff.size = CInt(Value)
                    End If
                End If
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property MaxChars() As String
        Get
            ' Same rules as Size, applied to the wrapper's MaxLength: empty means -1, negative
            ' numbers are refused, and text that cannot be converted is caught.
            If m_ff.MaxLength = -1 Then
                MaxChars = ""
            Else
                MaxChars = CStr(m_ff.MaxLength)
            End If
        End Get
        Set(ByVal Value As String)
            Try
                Dim sName As String
                Dim iResu As Object
                sName = m_ff.ObjectName

                ' For Redo-Undo capabilities
                m_kernel.PushUndoPropertyLong(sName, "MaxLength", m_ff.MaxLength)
                ' Change the property object
                If Value = "" Then
                    m_ff.MaxLength = -1
                Else
                    iResu = CInt(Value)
                    If iResu < 0 Then
                        MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    Else
                        m_ff.MaxLength = CInt(Value)
                    End If
                End If
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Cols() As String
        Get
            If m_ff.Cols = -1 Then
                Cols = ""
            Else
                Cols = CStr(m_ff.Cols)
            End If
        End Get
        Set(ByVal Value As String)
            ' Empty stores -1. Otherwise the minimum is 3: "2" shows the columns/rows error and
            ' keeps the old value, while "3" is stored. Text that cannot be converted ends in the
            ' same message through the Catch.
            Try
                Dim sName As String
                Dim iResu As Object
                sName = m_ff.ObjectName

                ' For Redo-Undo capabilities
                m_kernel.PushUndoPropertyLong(sName, "Cols", m_ff.Cols)
                ' Change the property object
                If Value = "" Then
                    m_ff.Cols = -1
                Else
                    iResu = CInt(Value)
                    If iResu < 3 Then
                        MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    Else
                        m_ff.cols = CInt(Value)
                    End If
                End If
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Rows() As String
        Get
            If m_ff.Rows = -1 Then
                Rows = ""
            Else
                Rows = CStr(m_ff.Rows)
            End If
        End Get
        Set(ByVal Value As String)
            ' Follows the same rules as Cols, including the minimum of 3, applied to the wrapper's
            ' Rows value.
            Try
                Dim sName As String
                Dim iResu As Object
                sName = m_ff.ObjectName

                ' For Redo-Undo capabilities
                m_kernel.PushUndoPropertyLong(sName, "Rows", m_ff.Rows)
                ' Change the property object
                If Value = "" Then
                    m_ff.Rows = -1
                Else
                    iResu = CInt(Value)
                    If iResu < 3 Then
                        MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    Else
                        m_ff.rows = CInt(Value)
                    End If
                End If
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property


    <System.ComponentModel.TypeConverter(GetType(LMWebCreatorFormFieldRes6.ActionChoice)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Action() As String
        Get
            ' ButtonAction is 1-based and the label array is 0-based: 1 gives m_ActionChoice(0)
            ' and 2 gives m_ActionChoice(1).
            Action = m_ActionChoice(m_ff.ButtonAction - 1)
        End Get
        Set(ByVal Value As String)
            Dim sName As String
            Dim sAction As String
            sName = m_ff.ObjectName
            ' The old action is recorded before matching, so an unmatched label still leaves an
            ' undo entry while the action stays the same.
            m_kernel.PushUndoPropertyLong(sName, "ButtonAction", m_ff.ButtonAction)
            sAction = Value
            If sAction = m_ActionChoice(0) Then
                m_ff.ButtonAction = 1
            ElseIf sAction = m_ActionChoice(1) Then
                m_ff.ButtonAction = 2
            End If
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(LMWebCreatorFormFieldRes6.TextTypeChoice))> _
    Public Property TextType() As String
        Get
            ' Multilines is tested before Password, so a field with both flags set reads as
            ' multiline.
            If m_ff.Multilines = True Then
                TextType = m_TextTypeChoice(1)
            ElseIf m_ff.Password = True Then
                TextType = m_TextTypeChoice(2)
            Else
                TextType = m_TextTypeChoice(0)
            End If
        End Get
        Set(ByVal Value As String)
            Dim sName As String
            Dim sTextType As String
            sName = m_ff.ObjectName
            ' The two flags are pushed as two separate undo entries, Password first and then
            ' Multilines, because every choice below rewrites both of them.
            m_kernel.PushUndoPropertyBoolean(sName, "Password", m_ff.Password)
            m_kernel.PushUndoPropertyBoolean(sName, "Multilines", m_ff.Multilines)
            sTextType = Value

            ' Each matching label sets both flags and never sets both to True, keeping multiline
            ' and password mutually exclusive. An unmatched label changes neither flag.
            If sTextType = m_TextTypeChoice(0) Then
                m_ff.Multilines = False
                m_ff.Password = False
            ElseIf sTextType = m_TextTypeChoice(1) Then
                m_ff.Multilines = True
                m_ff.Password = False
            ElseIf sTextType = m_TextTypeChoice(2) Then
                m_ff.Multilines = False
                m_ff.Password = True
            End If

            ' Multilines decides whether Size and MaxChars or Cols and Rows are listed, so the
            ' cached descriptors are dropped and the grid is refreshed after the flags change.
            MyBase.globalizedProps = Nothing
            m_propertygrid.Refresh()

            ' Tell the kernel that the object has been modified
            m_kernel.ForceEventObjectModified()
            ' Tell the kernel to reflect the modification in the property object list
            m_kernel.ReflectPropertyChange(sName)

        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
     Public Property Empty() As Boolean
        Get
            ' Both reads and writes go to the wrapper's Required flag, and the undo entry is
            ' recorded under "Required" rather than under this property's name.
            Empty = m_ff.Required
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_ff.ObjectName

            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBoolean(sName, "Required", m_ff.Required)
            ' calling the propery object
            m_ff.Required = Value
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
    Public Property MustAlpha() As Boolean
        Get
            ' Like MustDigit and MustMail below, this passes straight through to the wrapper
            ' property of the same name, with its undo entry under that name. AddProp lists all
            ' three only for text fields.
            MustAlpha = m_ff.MustAlpha
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_ff.ObjectName

            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBoolean(sName, "MustAlpha", m_ff.MustAlpha)
            ' calling the propery object
            m_ff.MustAlpha = Value
        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter)), _
     MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property MustDigit() As Boolean
        Get
            MustDigit = m_ff.MustDigit
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_ff.ObjectName

            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBoolean(sName, "MustDigit", m_ff.MustDigit)
            ' calling the propery object
            m_ff.MustDigit = Value
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
     Public Property MustMail() As Boolean
        Get
            MustMail = m_ff.MustMail
        End Get
        Set(ByVal Value As Boolean)
            Dim sName As String
            sName = m_ff.ObjectName

            ' For Redo-Undo capabilities
            m_kernel.PushUndoPropertyBoolean(sName, "MustMail", m_ff.MustMail)
            ' calling the propery object
            m_ff.MustMail = Value
        End Set
    End Property

End Class
