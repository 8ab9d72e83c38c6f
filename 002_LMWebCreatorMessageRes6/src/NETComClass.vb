''' <summary>
''' Presents one message object in a property grid through a COM-visible class, hiding inherited
''' layout and effect properties and adding Active, Message, Speed, Target and AnimationType.
''' SetObject fills the localized target names and the animation list that the nested TargetChoice
''' and AnimationTypeChoice converters offer as drop-down values. The Message, Speed, Target and
''' AnimationType setters push an undo entry to m_kernel before they write to m_object. Changing
''' Target trims the animation type and rebuilds the list. globalizedProps caches the wrapped
''' descriptors, and the Target and AnimationType setters clear it. ObjectPropertyDescriptor decides
''' from the live target and animation type whether AnimationType and Speed are read-only.
''' </summary>
<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits MellaRex.ClassBasePropertiesObject

    ''' <summary>
    ''' These identify the class, its interface and its events interface to COM through the ComClass
    ''' attribute, so changing any of them changes the identity that COM clients bind to.
    ''' </summary>
    Public Const ClassId As String = "5A8DDE19-77F1-4E30-B142-78CF5B852E6F"
    Public Const InterfaceId As String = "E66C350C-66C6-4EAE-91AC-B72F3186CC54"
    Public Const EventsId As String = "13A5EECD-9541-4843-89CA-DF72FF6E61D9"

    ''' <summary>
    ''' Holds three localized target names, indexed by target code: 0 status bar, 1 title bar, 2
    ''' message box. SetObject fills it, and the Target getter and setter translate through it.
    ''' </summary>
    Public m_TargetChoice(2) As String
    ''' <summary>
    ''' The animation names the drop-down offers. ResetAnimTypeChoice rebuilds it for the current
    ''' target, and m_animTypeIdx is kept parallel to it.
    ''' </summary>
    Public m_animTypeChoice() As String
    Public m_animTypeIdx() As String
    ''' <summary>
    ''' Reads localized names from the "strings" resource embedded in this assembly.
    ''' </summary>
    Dim ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorMessageRes6.strings", Me.GetType().Assembly)

    ''' <summary>
    ''' Wraps every descriptor of baseprops in a GlobalizedBaseObjectPropertyDescriptor bound to
    ''' m_object and appends it to globalizedProps.
    ''' </summary>
    Private Sub AddProp(ByVal globalizedProps As System.ComponentModel.PropertyDescriptorCollection, ByVal baseprops As System.ComponentModel.PropertyDescriptorCollection)
        Dim descrip As System.ComponentModel.PropertyDescriptor

        Dim pname As String
        For Each descrip In baseprops
            pname = descrip.Name
            globalizedProps.Add(New MellaRex.GlobalizedBaseObjectPropertyDescriptor(descrip, m_object))
        Next
    End Sub

    ''' <summary>
    ''' Builds the cache once from the attribute-filtered properties, wrapping each one in
    ''' ObjectPropertyDescriptor. Later calls return that cache whatever attributes are passed,
    ''' until a setter resets globalizedProps to Nothing.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        Dim descrip As System.ComponentModel.PropertyDescriptor
        Dim baseprops As System.ComponentModel.PropertyDescriptorCollection

        If globalizedProps Is Nothing Then
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)

            For Each descrip In baseprops
                globalizedProps.Add(New ObjectPropertyDescriptor(descrip, m_object))
            Next
        End If

        Return globalizedProps
    End Function

    ''' <summary>
    ''' Shares the globalizedProps cache with DerivedClassGetPropertiesParam, so whichever of the
    ''' two runs first decides whether the cached set is filtered.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        Dim descrip As System.ComponentModel.PropertyDescriptor
        Dim baseprops As System.ComponentModel.PropertyDescriptorCollection

        If globalizedProps Is Nothing Then
            baseprops = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)

            For Each descrip In baseprops
                globalizedProps.Add(New ObjectPropertyDescriptor(descrip, m_object))
            Next
        End If

        Return globalizedProps
    End Function

    ''' <summary>
    ''' Each shadowing property here is non-browsable and read-only, so the grid neither shows nor
    ''' edits these inherited settings for a message.
    ''' </summary>
    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Width() As Integer
        Get
            Return CInt(MyBase.Width)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Height() As Integer
        Get
            Return CInt(MyBase.Height)
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Visible() As Boolean
        Get
            Return MyBase.Visible
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Delai_App() As String
        Get
            Return MyBase.Delai_App
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Delai_DisApp() As String
        Get
            Return MyBase.Delai_DisApp
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Effect() As String
        Get
            Return MyBase.Effect
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Link() As MellaRex.CLink
        Get
            ' Link always reports Nothing and Event_Action always reports an empty string,
            ' whatever the base holds.
            Return Nothing
        End Get
    End Property

    <System.ComponentModel.Browsable(False)> _
    Public Shadows ReadOnly Property Event_Action() As String
        Get
            Return ""
        End Get
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    <System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> _
    Public Property Active() As Boolean
        Get
            ' Active is the base Visible under another name. Its setter pushes no undo entry,
            ' unlike the other setters.
            Return MyBase.Visible
        End Get
        Set(ByVal Value As Boolean)
            MyBase.Visible = Value
            m_propertygrid.Refresh()
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    <System.ComponentModel.TypeConverter(GetType(System.ComponentModel.StringConverter))> _
    Public Property Message() As String
        Get
            Return m_object.Message
        End Get
        Set(ByVal Value As String)
            ' Any exception from the undo push or the write is swallowed. If the push fails, the
            ' message keeps its old text.
            Try
                Dim oldSpeed As String = m_object.message
                m_kernel.PushUndoPropertyBSTR(m_object.ObjectName, "Message", m_object.message)
                m_object.message = Value
            Catch
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The grid shows 0 to 100, where higher means a smaller stored value, which is kept as (100 -
    ''' Value) * 10. Setting 70 stores 300, and the getter gives 100 - 300 / 10 = 70. A stored 305
    ''' gives 69.5, which converts to 70.
    ''' </summary>
    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.Editor(GetType(CSpeedEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property Speed() As Integer
        Get
            Return 100 - (m_object.speed / 10)
        End Get
        Set(ByVal Value As Integer)
            Dim Name As String = m_object.ObjectName
            ' The undo entry records the stored form, taken before clamping and conversion.
            m_kernel.PushUndoPropertyBSTR(Name, "speed", m_object.speed)

            ' Clamping keeps the stored value between 0 and 1000. An entry of -5 stores 1000, and
            ' an entry of 150 stores 0.
            If ((Value) < 0) Then
                Value = 0
            End If
            If ((Value) > 100) Then
                Value = 100
            End If
            m_object.speed = (100 - Value) * 10
        End Set
    End Property

    <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    <System.ComponentModel.TypeConverter(GetType(TargetChoice))> _
    Public Property Target() As String
        Get
            ' The stored target code is used directly as an index into m_TargetChoice.
            Return m_TargetChoice(CType(m_object.Target, Integer))
        End Get
        Set(ByVal Value As String)
            m_kernel.PushUndoPropertyLong(m_object.ObjectName, "Target", CType(m_object.target, Integer))

            ' Text matching none of the three names leaves Target unchanged, but the consistency
            ' steps below still run.
            Select Case Value
                Case m_TargetChoice(0)
                    m_object.Target = 0
                Case m_TargetChoice(1)
                    m_object.Target = 1
                Case m_TargetChoice(2)
                    m_object.Target = 2
            End Select
            ' Keeps the animation valid for the target. A title bar drops bouncing (1) and
            ' flashing (2) to plain text (0) but keeps 3 to 5. A message box forces plain text.
            ' For example, marquee (3) survives a switch to the title bar but becomes 0 on a
            ' message box.
            If (m_object.Target = 1) Then
                If ((m_object.animationType = 1) Or (m_object.animationType = 2)) Then
                    m_object.animationType = 0
                End If
            ElseIf (m_object.Target = 2) Then
                m_object.animationType = 0
            End If
            ' Dropping the cache makes the next descriptor query rebuild it. The animation list is
            ' then rebuilt for the new target before the grid repaints.
            globalizedProps = Nothing
            ResetAnimTypeChoice()
            m_propertygrid.Refresh()
        End Set
    End Property

    <System.ComponentModel.TypeConverter(GetType(AnimationTypeChoice)), MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property AnimationType() As String
        Get
            ' A code outside 0 to 5 makes GetAnimListBase return Nothing.
            Return GetAnimListBase(m_object.animationType)
        End Get
        Set(ByVal Value As String)
            m_kernel.PushUndoPropertyLong(m_object.ObjectName, "AnimationType", m_object.animationType)
            ' Compares the text against all six names. A match is applied unless the target is the
            ' title bar and the match is 1 or 2. Unknown text changes nothing, and if two names
            ' were equal the higher code would win.
            Dim i As Integer = 0
            Do
                If (Value = GetAnimListBase(i)) And Not ((m_object.Target = 1) And ((i = 1) Or (i = 2))) Then
                    m_object.animationType = i
                End If
                i = i + 1
            Loop While (i <= 5)
            globalizedProps = Nothing
            m_propertygrid.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Passes obj to SetObjectBase and then reads resources and m_object.target, so the base call
    ''' comes first. The result is always True.
    ''' </summary>
    Public Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        m_TargetChoice(0) = ResMan.GetString("RES_STATUS_BAR")
        m_TargetChoice(1) = ResMan.GetString("RES_TITLE_BAR")
        m_TargetChoice(2) = ResMan.GetString("RES_MESSAGE_BOX")
        ResetAnimTypeChoice()
        SetObject = True
    End Function

    ''' <summary>
    ''' Maps codes 0 to 5 to localized names. Any other code falls through the Select, and the
    ''' function returns Nothing.
    ''' </summary>
    Public Function GetAnimListBase(ByVal idx As Long) As String
        Select Case (idx)
            Case 0
                Return ResMan.GetString("RES_PLAIN_TEXT")
            Case 1
                Return ResMan.GetString("RES_BOUNCING")
            Case 2
                Return ResMan.GetString("RES_FLASHING")
            Case 3
                Return ResMan.GetString("RES_MARQUEE")
            Case 4
                Return ResMan.GetString("RES_RTL_SLIDE")
            Case 5
                Return ResMan.GetString("RES_LTR_TYPEWRITER")
        End Select
    End Function

    ''' <summary>
    ''' Rebuilds the choice list in order 0, then, except for a title bar, 1, 2, and then, except
    ''' for a message box, 3, 4, 5. m_animTypeIdx holds each entry's animation type as text.
    ''' </summary>
    Public Function ResetAnimTypeChoice()
        ' Plain text is always entry 0. Target 0 yields codes 0 to 5, target 1 yields 0, 3, 4, 5,
        ' and target 2 yields 0, 1, 2.
        Dim ub As Integer = 0
        ReDim m_animTypeChoice(ub)
        ReDim m_animTypeIdx(ub)
        m_animTypeChoice(ub) = GetAnimListBase(0)
        m_animTypeIdx(ub) = CStr(0)

        ' A title bar offers no bouncing or flashing.
        If (m_object.target <> 1) Then
            ' Each append grows both arrays by one with ReDim Preserve, keeping each name at the
            ' same index as its code.
            ub = UBound(m_animTypeChoice) + 1
            ReDim Preserve m_animTypeChoice(ub)
            ReDim Preserve m_animTypeIdx(ub)
            m_animTypeChoice(ub) = GetAnimListBase(1)
            m_animTypeIdx(ub) = CStr(1)

            ub = UBound(m_animTypeChoice) + 1
            ReDim Preserve m_animTypeChoice(ub)
            ReDim Preserve m_animTypeIdx(ub)
            m_animTypeChoice(ub) = GetAnimListBase(2)
            m_animTypeIdx(ub) = CStr(2)
        End If

        If (m_object.target <> 2) Then
            ub = UBound(m_animTypeChoice) + 1
            ReDim Preserve m_animTypeChoice(ub)
            ReDim Preserve m_animTypeIdx(ub)
            m_animTypeChoice(ub) = GetAnimListBase(3)
            m_animTypeIdx(ub) = CStr(3)

            ub = UBound(m_animTypeChoice) + 1
            ReDim Preserve m_animTypeChoice(ub)
            ReDim Preserve m_animTypeIdx(ub)
            m_animTypeChoice(ub) = GetAnimListBase(4)
            m_animTypeIdx(ub) = CStr(4)

            ub = UBound(m_animTypeChoice) + 1
            ReDim Preserve m_animTypeChoice(ub)
            ReDim Preserve m_animTypeIdx(ub)
            m_animTypeChoice(ub) = GetAnimListBase(5)
            m_animTypeIdx(ub) = CStr(5)
        End If
    End Function

    ''' <summary>
    ''' Shows a modal FormMessage for messageparam and returns True only when it closes with OK. The
    ''' dialog is disposed in either case.
    ''' </summary>
    Public Function ModifyDialog(ByRef messageparam As Object, ByVal lang As String) As Boolean
        Dim dlg As FormMessage

        dlg = New FormMessage(lang)
        dlg.m_message = messageparam

        ' The first two characters become lang and characters four and five become slang. For
        ' example, "fr-CA" gives "fr" and "CA". Shorter text gives shorter or empty parts.
        dlg.lang = Mid(lang, 1, 2)
        dlg.slang = Mid(lang, 4, 2)

        ModifyDialog = False
        If (dlg.ShowDialog = DialogResult.OK) Then
            ModifyDialog = True
        End If

        dlg.Dispose()
        dlg = Nothing
    End Function

    ''' <summary>
    ''' The grid's modal editor for Speed, showing a trackbar dialog positioned next to the property
    ''' grid.
    ''' </summary>
    Class CSpeedEditor
        Inherits System.Drawing.Design.UITypeEditor

        Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
            Dim C As NETComClass
            Dim nSpeed As Integer

            ' With a multiple selection, the first object supplies the grid used for positioning,
            ' and a Nothing value starts the trackbar at 0.
            If (TypeOf context.Instance Is Array) Then
                Dim A As Array = CType(context.Instance, Array)

                C = CType(A(0), NETComClass)

                If (value Is Nothing) Then
                    nSpeed = 0
                Else
                    nSpeed = CType(value, Integer)
                End If
            Else
                C = CType(context.Instance, NETComClass)
                nSpeed = CType(value, Integer)
            End If

            Dim edSvc As System.Windows.Forms.Design.IWindowsFormsEditorService = CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)
            Dim DSpeed As New MellaRex.UCMsgSpeed
            Dim P As MellaRex.PositionDlgInPropertygrid
            DSpeed.TrackBarSpeed.Value = nSpeed
            DSpeed.m_service = edSvc

            P = New MellaRex.PositionDlgInPropertygrid
            P.Position(C.m_propertygrid, DSpeed)
            edSvc.ShowDialog(DSpeed)
            Dim Speed As NETComClass
            Dim I As Object
            ' On OK the trackbar value goes through each selected object's Speed setter, so every
            ' object clamps and pushes its own undo entry. The kernel then closes the undo group
            ' and signals a modification.
            If (DSpeed.DialogResult = DialogResult.OK) Then
                If (TypeOf context.Instance Is Array) Then
                    Dim Ar As Array = CType(context.Instance, Array)
                    For I = 0 To Ar.Length - 1
                        Speed = CType(Ar(I), NETComClass)
                        Speed.Speed = DSpeed.TrackBarSpeed.Value
                    Next
                Else
                    C.Speed = DSpeed.TrackBarSpeed.Value
                End If
                C.m_kernel.UndoPropertyMarkEnd()
                C.m_kernel.ForceEventObjectModified()
            End If
            nSpeed = DSpeed.TrackBarSpeed.Value
            ' On cancel the incoming value is handed back unchanged.
            If (DSpeed.DialogResult = DialogResult.OK) Then value = nSpeed
            DSpeed.Dispose()
            DSpeed = Nothing
            Return MyBase.EditValue(context, provider, value)
        End Function

        Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
            ' Modal style gives the grid entry an ellipsis button that calls EditValue.
            Return System.Drawing.Design.UITypeEditorEditStyle.Modal
        End Function
    End Class

    ''' <summary>
    ''' Offers the three localized targets of the first selected object as a closed list, so only
    ''' those names can be entered.
    ''' </summary>
    Class TargetChoice
        Inherits System.ComponentModel.StringConverter

        Public Overloads Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
            If (TypeOf context.Instance Is Array) Then
                Dim A As Array = CType(context.Instance, Array)
                Dim C As NETComClass

                C = CType(A(0), NETComClass)
                Return New System.ComponentModel.TypeConverter.StandardValuesCollection(C.m_TargetChoice)
            Else
                Dim C As NETComClass

                C = CType(context.Instance, NETComClass)
                Return New System.ComponentModel.TypeConverter.StandardValuesCollection(C.m_TargetChoice)
            End If
        End Function

        Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function

        Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function
    End Class

    Class AnimationTypeChoice
        Inherits System.ComponentModel.StringConverter

        ''' <summary>
        ''' The list depends on the first selected object's target. In a selection with mixed
        ''' targets, the other objects' setters still reject names that are invalid for their own
        ''' target.
        ''' </summary>
        Public Overloads Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
            If (TypeOf context.Instance Is Array) Then
                Dim A As Array = CType(context.Instance, Array)
                Dim C As NETComClass

                C = CType(A(0), NETComClass)
                Return New System.ComponentModel.TypeConverter.StandardValuesCollection(C.m_animTypeChoice)
            Else
                Dim C As NETComClass

                C = CType(context.Instance, NETComClass)
                Return New System.ComponentModel.TypeConverter.StandardValuesCollection(C.m_animTypeChoice)
            End If
        End Function

        Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function

        Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Wraps a grid descriptor so its read-only state follows the message's current settings. The
    ''' kernel is fetched from the object when the descriptor is created.
    ''' </summary>
    Public Class ObjectPropertyDescriptor
        Inherits MellaRex.GlobalizedPropertyDescriptor

        Private m_kernel As LMHypKernelWrp6.CLMKernel
        Private m_object As LMHypKernelWrp6.CLMObject

        Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _object As LMHypKernelWrp6.CLMObject)
            MyBase.New(basePropertyDescriptor)
            m_object = _object
            m_object.GetKernel(m_kernel)
        End Sub

        'Override IsReadOnly to add our wrappers functionality and use 
        'the base descriptor for default behavior.
        Public Overrides ReadOnly Property IsReadOnly() As Boolean
            Get
                ' Read-only state is computed on every query from the live object. AnimationType
                ' is locked on a message box. Speed is locked on a message box or with plain text,
                ' so target 0 with marquee leaves both editable. All other properties defer to the
                ' wrapped descriptor.
                Dim Msg As LMHypMessageWRP6.CLMMessage

                Msg = CType(m_object, LMHypMessageWRP6.CLMMessage)
                Select Case (Me.basePropertyDescriptor.Name)
                    Case ("AnimationType")
                        If (Msg.target = 2) Then
                            Return True
                        Else
                            Return False
                        End If
                    Case ("Speed")
                        If ((Msg.target = 2) Or (Msg.animationType = 0)) Then
                            Return True
                        Else
                            Return False
                        End If
                End Select
                Return Me.basePropertyDescriptor.IsReadOnly
            End Get
        End Property
    End Class
End Class
