' Exposes an animation object from the kernel to a property grid and to COM, turning each grid
' property into reads and writes on the underlying CLMAnim, with an undo entry pushed to the
' kernel before most changes. An animation is either a single file or a comma-joined list of image
' files, chosen by IsIAnim, and switching that flag through its setter empties the other mode's
' file data. ObjectPropertyDescriptor wraps every exposed property so that its read-only state
' follows the current mode and Quicktime availability. The two UITypeEditor classes let the user
' pick a file or an image list, write it through the NETComClass setters on each selected object,
' then call UndoPropertyMarkEnd and ForceEventObjectModified once.
Imports System.ComponentModel
Imports System.Resources

<ComClass("974B40C5-8662-49F8-9947-2FA1492C1733", "C8A2358C-6AB7-4FA6-9C25-9F84C568B781", "D06E0D14-7034-434F-9017-6C9362D10CF7")> Public Class NETComClass
	Inherits MellaRex.ClassBasePropertiesObject
       ''' <summary>
       ''' Holds the two localized labels shown for Technology: index 0 means IsUsingQuicktime is
       ''' False and index 1 means it is True, so the getter and setter of Technology depend on this
       ''' order.
       ''' </summary>
       Public m_TechnoChoice(1) As String
       ''' <summary>
       ''' Replaces entry 1 of m_Links in Init, so the link editor on LinkLoop edits the same object
       ''' the base class keeps in its link list.
       ''' </summary>
       Public m_LinkLoop As New CLinkLoop
       ''' <summary>
       ''' Supplies the localized error message and caption shown when SecondsByImage cannot be
       ''' parsed.
       ''' </summary>
       Public m_ResMan As ResourceManager = New ResourceManager("LMWebCreatorAnimRes6.strings", Me.GetType.Assembly)

#Region "COM GUIDs"
       Public Const ClassId As String = "974B40C5-8662-49F8-9947-2FA1492C1733"
       Public Const InterfaceId As String = "C8A2358C-6AB7-4FA6-9C25-9F84C568B781"
       Public Const EventsId As String = "D06E0D14-7034-434F-9017-6C9362D10CF7"
#End Region

       Public Sub New()
           MyBase.New()
           ' The technology labels are read from FormAnim's resources, so the grid shows the same
           ' text as that form's radio buttons.
           Dim res As New ResourceManager(GetType(FormAnim))
           m_TechnoChoice(0) = res.GetString("RadioMicrosoft.Text")
           m_TechnoChoice(1) = res.GetString("RadioQuickTime.Text")
       End Sub

	Public Function SetObject(ByRef obj As Object) As Boolean
		SetObjectBase(obj)
		SetObject = True
	End Function

       ''' <summary>
       ''' MyBase.Init must run first, because the next lines read m_Links.Items(1), which must
       ''' already exist, and copy its branch, object and kernel into m_LinkLoop before it takes
       ''' that slot.
       ''' </summary>
       Public Overrides Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
           MyBase.Init(_kernel, _propertygrid)
           ''Overrides of linkLoopAnim
           m_LinkLoop.m_netobject = Me
           m_LinkLoop.branch = m_Links.Items(1).branch
           m_LinkLoop.Objet = m_Links.Items(1).Objet
           m_LinkLoop.Kernel = m_Links.Items(1).Kernel
           m_Links.Items(1) = m_LinkLoop
       End Sub

       ''' <summary>
       ''' Builds the wrapped descriptor list only once and caches it in globalizedProps; whichever
       ''' overload runs first fills the cache, and later calls return the same collection whatever
       ''' attributes they pass.
       ''' </summary>
       Public Overloads Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As PropertyDescriptorCollection
           If globalizedProps Is Nothing Then
               Dim baseProps As PropertyDescriptorCollection = _
                   TypeDescriptor.GetProperties(Me, attributes, True)
               globalizedProps = New PropertyDescriptorCollection(Nothing)
               For Each oProp As PropertyDescriptor In baseProps
                   ' Each descriptor is wrapped so that IsReadOnly can consult the current
                   ' animation state, as ObjectPropertyDescriptor does below.
                   globalizedProps.Add(New ObjectPropertyDescriptor(oProp, m_object))
               Next
           End If
           Return globalizedProps
       End Function
       Public Overloads Overrides Function DerivedClassGetProperties() As PropertyDescriptorCollection
           If globalizedProps Is Nothing Then
               Dim baseProps As PropertyDescriptorCollection = _
                   TypeDescriptor.GetProperties(Me, True)
               globalizedProps = New PropertyDescriptorCollection(Nothing)
               For Each oProp As PropertyDescriptor In baseProps
                   globalizedProps.Add(New ObjectPropertyDescriptor(oProp, m_object))
               Next
           End If
           Return globalizedProps
       End Function
       ''' <summary>
       ''' Shows FormAnim modally over the given animation and returns True only when the user
       ''' confirms with OK; the form is disposed in either case.
       ''' </summary>
       Public Function ModifyDialog(ByRef animparam As Object, ByVal lang As String) As Boolean
           Dim frm As New FormAnim(lang)
           frm.m_anim = animparam
           ' Splits a culture code such as "fr-FR" with 1-based Mid: characters 1 to 2 give "fr"
           ' and characters 4 to 5 give "FR".
           frm.lang = Mid(lang, 1, 2)
           frm.slang = Mid(lang, 4, 2)
           frm.m_anim.SetWindowOwner(frm.Handle)
           ModifyDialog = False
           If frm.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
               ModifyDialog = True
           End If
           frm.Dispose()
           frm = Nothing
       End Function

       <MellaRex.GlobalizedCategoryAttribute("CAT_LINKSACTIONS"), System.ComponentModel.Editor(GetType(CLinkEditor2State), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property LinkLoop() As MellaRex.CLink
           Get
               LinkLoop = m_LinkLoop
           End Get
           Set(ByVal Value As MellaRex.CLink)
               m_LinkLoop = Value
           End Set
       End Property

#Region "CATEGORY Avancé"

       <System.ComponentModel.Browsable(False)> Public Property IsIAnim() As Boolean
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               IsIAnim = anim.IsIAnim
           End Get
           Set(ByVal value As Boolean)
               Dim objectname As String
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               objectname = anim.ObjectName
               ' The old flag goes on the undo stack before any change, so the clearing done below
               ' through the other setters adds its own undo entries after this one.
               m_kernel.PushUndoPropertyBoolean(objectname, "IsIAnim", anim.IsIAnim)
               ' Leaving image-list mode empties the list through AnimationFilenames, while
               ' entering it empties the single file through AnimationFilename, so only the data
               ' of the active mode remains.
               If value = False Then
                   anim.IsIAnim = False
                   AnimationFilenames = ""
               Else
                   anim.IsIAnim = True
                   AnimationFilename = ""
               End If
               m_kernel.ReflectPropertyChange(objectname)
           End Set
       End Property

#End Region
#Region "CATEGORY Propriétés appartenant à l'animation"
       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(LMWebCreatorAnimRes6.TechnoChoice))> Public Overloads Property Technology() As String
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' In image-list mode there is no technology to show, so an empty string is returned
               ' and ObjectPropertyDescriptor also makes the row read-only.
               If anim.IsIAnim Then
                   Technology = ""
               Else
                   If anim.IsUsingQuicktime Then
                       Technology = m_TechnoChoice(1)
                   Else
                       Technology = m_TechnoChoice(0)
                   End If
               End If
           End Get
           Set(ByVal Value As String)
               Dim objectname As String
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               objectname = anim.ObjectName
               m_kernel.PushUndoPropertyBoolean(objectname, "IsUsingQuicktime", anim.IsUsingQuicktime)
               ' Only an exact match with label 0 selects the non-Quicktime player; any other
               ' text, label 1 included, sets IsUsingQuicktime to True.
               If Value = m_TechnoChoice(0) Then
                   anim.IsUsingQuicktime = False
               Else
                   anim.IsUsingQuicktime = True
               End If
               m_kernel.ReflectPropertyChange(objectname)
           End Set
       End Property

       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> Public Overloads Property AutoStart() As Boolean
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               AutoStart = anim.AutoStart
           End Get
           Set(ByVal Value As Boolean)
               Dim objectname As String
               objectname = m_object.ObjectName
               m_kernel.PushUndoPropertyBoolean(objectname, "AutoStart", m_object.AutoStart)
               m_object.AutoStart = Value
           End Set
       End Property

       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> Public Overloads Property PLoop() As Boolean
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               PLoop = anim.Loop
           End Get
           Set(ByVal Value As Boolean)
               Dim objectname As String
               objectname = m_object.ObjectName
               m_kernel.PushUndoPropertyBoolean(objectname, "Loop", m_object.Loop)
               m_object.Loop = Value
           End Set
       End Property

       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.TrueFalseConverter))> Public Overloads Property ControlBar() As Boolean
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ControlBar = anim.ControlBar
           End Get
           Set(ByVal Value As Boolean)
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               Dim objectname As String
               objectname = m_object.ObjectName
               m_kernel.PushUndoPropertyBoolean(objectname, "ControlBar", m_object.ControlBar)
               m_object.ControlBar = Value
               m_kernel.ReflectPropertyChange(objectname)
           End Set
       End Property
       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Overloads Property SecondsByImage() As String
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' A frame rate of zero shows as one second per image, which matches the setter
               ' turning an input of 0 into one frame per second.
               If anim.FramesBySec = 0 Then
                   SecondsByImage = "1"
               Else
                   ' Displays the reciprocal of the frame rate, converted to text in the current
                   ' culture, so FramesBySec 4 shows as 0.25 seconds.
                   SecondsByImage = 1 / anim.FramesBySec
               End If
           End Get
           Set(ByVal Value As String)
               Try
                   Dim l As Double
                   ' The implicit conversion of the text to Double throws on input such as "abc",
                   ' which sends control to the Catch block before anything is pushed or changed.
                   l = Value
                   Dim objectname As String
                   objectname = m_object.ObjectName
                   m_kernel.PushUndoPropertyDouble(objectname, "FramesBySec", m_object.FramesBySec)
                   ' Stores the reciprocal, so an input of 0.5 sets FramesBySec to 2, while 0
                   ' would divide by zero and is mapped to 1 instead.
                   If l = 0 Then
                       m_object.FramesBySec = 1
                   Else
                       m_object.FramesBySec = 1 / l
                   End If
               Catch
                   MsgBox(m_ResMan.GetString("RES_ANIM_BAD_IMG_PER_SEC"), MsgBoxStyle.OkCancel, m_ResMan.GetString("RES_ERROR"))
               End Try
           End Set
       End Property

       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.FilenameNoEditableConverter)), System.ComponentModel.Editor(GetType(COpenFileEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property AnimationFilename() As String
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' Shows the stored file path as the kernel's relative form rather than as stored.
               AnimationFilename = m_kernel.FileToRelatifPath(anim.Filename)
           End Get
           Set(ByVal Value As String)
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               Dim objectname As String
               objectname = m_object.ObjectName
               m_kernel.PushUndoPropertyBSTR(objectname, "Filename", anim.Filename)
               anim.Filename = Value
               m_kernel.ReflectPropertyChange(objectname)
           End Set
       End Property
       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.FilenameNoEditableConverter)), System.ComponentModel.Editor(GetType(CAnimationFilesEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property AnimationFilenames() As String
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' Outside image-list mode the list is not shown, whatever the animation still
               ' holds.
               If anim.IsIAnim = False Then Return ""
               Dim list As String()
               list = anim.ListAnimFilenames
               Dim l As Object
               Dim strret As Object
               strret = ""
               If Not list Is Nothing Then
                   ' Joins the relative paths with commas and no spaces, so a list of a.gif and
                   ' b.gif becomes "a.gif,b.gif"; a Nothing list yields an empty string.
                   For l = 0 To UBound(list)
                       If l <> 0 Then strret = strret & ","
                       strret = strret & m_kernel.FileToRelatifPath(list(l))
                   Next
               End If
               Return strret
           End Get
           Set(ByVal Value As String)
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' Instead of a single property value, the whole object is pushed on the undo stack,
               ' since the list is an array.
               m_kernel.PushUndoModifyObject(anim)
               ' An empty value is turned into an empty array, because Split of an empty string
               ' returns one empty element; otherwise "a.gif,b.gif" becomes two entries.
               If Value = "" Then
                   anim.ListAnimFilenames = New String() {}
               Else
                   anim.ListAnimFilenames = Split(Value, ",")
               End If
               m_kernel.ReflectPropertyChange(anim.ObjectName)
           End Set
       End Property

       <MellaRex.GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), System.ComponentModel.TypeConverter(GetType(MellaRex.FilenameNoEditableConverter)), System.ComponentModel.Editor(GetType(COpenLibrairieEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property AnimLibrary() As String
           Get
               ' Always reads as empty, and the setter discards whatever is assigned.
               Return ""
           End Get
           Set(ByVal Value As String)
           End Set
       End Property

#End Region

   End Class

   Public Class ObjectPropertyDescriptor
       Inherits MellaRex.GlobalizedBaseObjectPropertyDescriptor
       Dim m_kernel As LMHypKernelWrp6.CLMKernel
       Dim m_object As LMHypKernelWrp6.CLMObject
       Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _object As LMHypKernelWrp6.CLMObject)
           MyBase.New(basePropertyDescriptor, _object)
           m_object = _object
           ' The kernel is taken from the wrapped object so that it is at hand alongside that
           ' object.
           m_object.GetKernel(m_kernel)
       End Sub
       Public Overloads Overrides ReadOnly Property IsReadOnly() As Boolean
           Get
               Dim anim As LMHypAnimWRP6.CLMAnim
               anim = m_object
               ' Each rule can only force a property read-only; when none applies, the base
               ' descriptor decides.
               Select Case MyBase.basePropertyDescriptor.Name
                   Case "Technology"
                       If anim.IsIAnim Then Return True
                       ' Technology is locked in image-list mode and also when Quicktime is not
                       ' available, leaving no choice to make.
                       If anim.IsQuicktimeAvailable() = False Then Return True
                   Case "ControlBar"
                       If anim.IsIAnim Then Return True
                   Case "SecondsByImage"
                       ' Seconds per image only applies to an image list, so it is locked in
                       ' single-file mode.
                       If anim.IsIAnim = False Then Return True
               End Select
               Return MyBase.IsReadOnly
           End Get
       End Property
   End Class

   Public Class COpenFileEditor
       Inherits System.Drawing.Design.UITypeEditor
	Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
		Return System.Drawing.Design.UITypeEditorEditStyle.Modal
	End Function

       Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
           Dim mynet As NETComClass
           ' With several objects selected in the grid, the instance is an array, and its first
           ' element supplies the kernel and grid used for the file dialog.
           If TypeOf context.Instance Is System.Array Then
               Dim arr As Array
               arr = context.Instance
               mynet = arr(0)
           Else
               mynet = context.Instance
           End If
           Dim x As Object
           Dim okquicktime As Boolean
           Dim animnew As LMHypAnimWRP6.CLMAnim

           Dim classopen As New MellaRex.ClassOpenFile
           classopen.m_kernel = mynet.m_kernel
           Dim filename As String
           filename = ""
           filename = classopen.GetAnimFile(mynet.m_propertygrid, "", True)

           ' An empty result means the dialog was cancelled, so nothing is changed and the
           ' original value is returned.
           If filename = "" Then
               GoTo fin
           End If
           animnew = mynet.m_object
           If animnew.IsQuicktimeAvailable() Then
               Dim s As Integer
               Dim type As String

               ' Takes the text after the last dot: for "clip.mov", s is 5, and Mid from 6 for 3
               ' characters gives "mov", then "MOV" after UCase, which sets okquicktime; for a
               ' name without a dot, s is 0 and the whole name is compared.
               s = InStrRev(filename, ".")
               type = Mid(filename, s + 1, Len(filename) - s)
               If type Is Nothing = False Then
                   type = UCase(type)
                   If (type = "MOV") Or (type = "FLC") Then
                       okquicktime = True
                   Else
                       okquicktime = False
                   End If
               End If
           End If

           ' Every selected object is switched to single-file mode first, so its image list is
           ' cleared, and only then gets the new file and technology flag.
           If TypeOf context.Instance Is System.Array Then
               Dim arr As Array
               arr = context.Instance
               For x = 0 To arr.Length - 1
                   Dim mynetitem As NETComClass
                   mynetitem = arr(x)
                   mynetitem.IsIAnim = False
                   mynetitem.AnimationFilename = filename
                   animnew = mynetitem.m_object
                   animnew.IsUsingQuicktime = okquicktime
               Next
           Else
               mynet.IsIAnim = False
               mynet.AnimationFilename = filename
               animnew = mynet.m_object
               ' IsUsingQuicktime is set on the object directly, so unlike the Technology setter
               ' no undo entry is pushed for it.
               animnew.IsUsingQuicktime = okquicktime
           End If

           ' Runs once after all setters have pushed their undo entries, then forces a modified
           ' event so that views refresh.
           mynet.m_kernel.UndoPropertyMarkEnd()
           mynet.m_kernel.ForceEventObjectModified()

fin:
           ' The property value is written through the setters above, so the editor returns the
           ' incoming value unchanged.
           Return value
       End Function
   End Class

   Public Class CAnimationFilesEditor
       Inherits System.Drawing.Design.UITypeEditor
	Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
		Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
	End Function

       ' The image list is edited in UCAnimationsEditor; OK makes every selected object an image series of that list.
       Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
           Dim items As Array
           ' A single selection is wrapped in a one-element array, so the loop below handles one
           ' object and many objects in the same way.
           If TypeOf context.Instance Is System.Array Then
               items = context.Instance
           Else
               items = New Object() {context.Instance}
           End If
           Dim mynet As NETComClass = items(0)
           Dim service As System.Windows.Forms.Design.IWindowsFormsEditorService = provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService))
           Dim editor As New UCAnimationsEditor
           ' The editor starts from the first selected object's list, even when several objects
           ' are selected.
           editor.Init(service, mynet.m_kernel, CType(mynet.m_object, LMHypAnimWRP6.CLMAnim).ListAnimFilenames)
           If service.ShowDialog(editor) = System.Windows.Forms.DialogResult.OK Then
               Dim list As String = ""
               ' Joins each node's LongName with commas, the same format the AnimationFilenames
               ' setter splits on.
               For Each n As Node In editor.lbImages.Items
                   If list <> "" Then list = list & ","
                   list = list & n.LongName
               Next
               For Each mynetitem As NETComClass In items
                   ' IsIAnim is set before the list, since its setter clears the single file and
                   ' leaves the list to be written next.
                   mynetitem.IsIAnim = True
                   mynetitem.AnimationFilenames = list
               Next
               mynet.m_kernel.UndoPropertyMarkEnd()
               mynet.m_kernel.ForceEventObjectModified()
           End If
           editor.Dispose()
           Return value
       End Function
   End Class
