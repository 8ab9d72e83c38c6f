Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Drawing.Design
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Runtime.InteropServices

Imports MellaRex
Imports LMUtilRes6
Imports LMHypImageWRP6
Imports LMHypKernelWrp6
Imports System.Resources
Imports LMWebCreatorButtonLibRes6

''' <summary>
''' COM-visible image personality shown in the property grid. COM clients use the interface that
''' ComClass generates from InterfaceId.
''' </summary>
<ComClassAttribute(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> Public Class NETComClass
  Inherits ClassBasePropertiesObject

#Region "Com GUID"
  ' These  GUIDs provide the COM identity for this class 
  ' and its COM interfaces. If you change them, existing 
  ' clients will no longer be able to access the class. 
  Public Const ClassId As String = "C932F592-AA14-4D20-A718-F3C99372BAA6"
  Public Const InterfaceId As String = "C0157A82-FF87-4820-9058-6A1F0A7C3F49"
  Public Const EventsId As String = "3F8A5416-3F22-4660-BD8A-E1EF4C3F525F"
#End Region

  ''' <summary>
  ''' Display strings for Compression. Index 0 stands for compression 0 and index 1 for an explicit
  ''' level. They are read from the FormImage resources, so they follow the UI language.
  ''' </summary>
  Public m_CompressionChoice() As String


#Region "Interface qui doit être implémentée pour la personnalité"


  Public Sub New()
    ' ReDim with upper bound 1 gives exactly two elements, 0 and 1.
    ReDim m_CompressionChoice(1)
    Dim rs As ResourceManager = New ResourceManager(GetType(FormImage))
    m_CompressionChoice(0) = rs.GetString("radPreference.Text")
    m_CompressionChoice(1) = rs.GetString("radDefineComp.Text")
  End Sub

  'Appelé quand la personnalité est créée 
  'Utilisez obj pour faire un AddRef sur l'objet 
  Public Overloads Function SetObject(ByRef obj As Object) As Boolean

    SetObjectBase(obj)
    SetObject = True

  End Function 'SetObject

  'Appelé quand la personnalité est initialisée  
  'On utilise generelament cette fonction pour 

  'mettre à jour des données depuis le kernel ou recopie la propertygrid pour la personnalité
  Public Overloads Overrides Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)

    MyBase.Init(_kernel, _propertygrid)
    ' Windows raised by the image object are owned by the property grid.
    Me.m_object.SetWindowOwner(_propertygrid.Handle)

  End Sub

  ''' <summary>
  ''' Wraps every base descriptor in ObjectPropertyDescriptor. Color is listed only when the image
  ''' has at least one mask at build time.
  ''' </summary>
  Private Sub AddProp(ByVal globalizedProps As PropertyDescriptorCollection, ByVal baseprops As PropertyDescriptorCollection)

    Dim oPropDesc As PropertyDescriptor
    Dim NbrMask As Integer
    For Each oPropDesc In baseprops
      If oPropDesc.Name = "Color" Then
        m_object.GetNMasks(NbrMask)
        If NbrMask > 0 Then
          globalizedProps.Add(New ObjectPropertyDescriptor(oPropDesc, Me.m_object))
        End If
      Else
        globalizedProps.Add(New ObjectPropertyDescriptor(oPropDesc, Me.m_object))
      End If
    Next

  End Sub

  ''' <summary>
  ''' The collection is built once and cached, and later calls return it whatever attributes they
  ''' pass. A change in mask count only shows up after the cache is cleared, as ModifyDialog does
  ''' after OK.
  ''' </summary>
  Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As Attribute) As PropertyDescriptorCollection

    'Create some collections as places to store descriptors.

    If globalizedProps Is Nothing Then
      'Get the default properties, with no attributes. The default
      'object property descriptor for this object contains no attributes.            
      Dim baseProps As PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)

      'Create a PropertyDescriptorCollection to hold the property descriptors
      'based on the custom attributes.
      globalizedProps = New PropertyDescriptorCollection(Nothing)
      AddProp(globalizedProps, baseProps)
    End If

    Return globalizedProps

  End Function

  Public Overrides Function DerivedClassGetProperties() As PropertyDescriptorCollection

    'Create some collections as places to store descriptors.

    If globalizedProps Is Nothing Then
      'Get the default properties, with no attributes. The default
      'object property descriptor for this object contains no attributes.            
      Dim baseProps As PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)

      'Create a PropertyDescriptorCollection to hold the property descriptors
      'based on the custom attributes.
      globalizedProps = New PropertyDescriptorCollection(Nothing)
      AddProp(globalizedProps, baseProps)
    End If

    Return globalizedProps

  End Function


  'Appelée pour modifier les propriétés de l'objet
  Public Function ModifyDialog(ByRef imgparam As Object, ByVal lang As String) As Boolean

    Dim MyDialog As FormImage
    MyDialog = New FormImage(lang)
    MyDialog.m_img = CType(imgparam, CLMImage)
    ' For a tag such as "en-US", lang gets "en" (characters 1-2) and slang gets "US" (characters
    ' 4-5).
    MyDialog.lang = Mid(lang, 1, 2)
    MyDialog.slang = Mid(lang, 4, 2)


    ' While the dialog is open, windows raised by the image object are owned by it.
    MyDialog.m_img.SetWindowOwner(MyDialog.Handle)

    ModifyDialog = False
    If MyDialog.ShowDialog = System.Windows.Forms.DialogResult.OK Then
      ModifyDialog = True
      ' Clears the cached descriptors so the next grid query rebuilds them, with Color shown or
      ' hidden by the current mask count.
      globalizedProps = Nothing
    End If

    ' Once the dialog is closed, the property grid owns those windows again.
    If Not m_propertygrid Is Nothing Then
      MyDialog.m_img.SetWindowOwner(m_propertygrid.Handle)
    End If

    MyDialog.Dispose()
    MyDialog = Nothing

  End Function 'ModifyDialog 

#End Region

  ' Dans cette zone vous devez rajouter vos propriétés specifique pour la personnalité COM Séparé par des #region pour chaque
  ' Groupe 

  ''' <summary>
  ''' Gets/Sets ImageFilename
  ''' </summary>    
  <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverterAttribute(GetType(FilenameNoEditableConverter)), EditorAttribute(GetType(COpenFileEditor), GetType(UITypeEditor))> Public Property ImageFilename() As String
    Get
      Dim fileName As String
      Dim Img As CLMImage = CType(m_object, CLMImage)
      ' The grid shows the path relative to the kernel's project, while the setter stores the
      ' value as given.
      fileName = m_kernel.FileToRelatifPath(Img.Filename)
      ImageFilename = fileName
    End Get
    Set(ByVal Value As String)
      Dim sObjName As String
      Dim Img As CLMImage = CType(m_object, CLMImage)
      sObjName = m_object.ObjectName
      ' The old file name is pushed before the assignment so undo can restore it.
      m_kernel.PushUndoPropertyBSTR(sObjName, "Filename", Img.Filename)
      Img.Filename = Value
      m_kernel.ReflectPropertyChange(sObjName)
    End Set
  End Property

  ''' <summary>
  ''' Gets/Sets Color
  ''' </summary>    
  <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), EditorAttribute(GetType(CChooseColorEditor), GetType(UITypeEditor))> Public Property Color() As String
    Get
      ' Color and ImageLibrary hold no value of their own. They exist for the editor attached to
      ' them.
      Color = ""

    End Get
    Set(ByVal Value As String)


    End Set
  End Property

  ''' <summary>
  ''' Gets/Sets IsAspectRatio
  ''' </summary>    
  <TypeConverterAttribute(GetType(TrueFalseConverter)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property AspectRatio() As Boolean
    Get
      Dim Img As CLMImage = CType(m_object, CLMImage)
      AspectRatio = Img.IsAspectRatio
    End Get
    Set(ByVal Value As Boolean)
      Dim sObjName As String
      Dim Img As CLMImage = CType(m_object, CLMImage)
      sObjName = m_object.ObjectName
      ' The old value is pushed before the assignment so undo can restore it.
      m_kernel.PushUndoPropertyBoolean(sObjName, "IsAspectRatio", CBool(m_object.IsAspectRatio))
      m_object.IsAspectRatio = Value
      m_kernel.ReflectPropertyChange(sObjName)

    End Set
  End Property

  ''' <summary>
  ''' Gets/Sets Compression
  ''' </summary>    
  <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), TypeConverterAttribute(GetType(CompressionChoice))> Public Property Compression() As String
    Get
      Dim CompLevel As Integer
      Dim Img As CLMImage = CType(m_object, CLMImage)
      ' Level 0 shows choice 0, and any other level shows choice 1.
      If Img.Compression = 0 Then
        Compression = m_CompressionChoice(0)
      Else
        Compression = m_CompressionChoice(1)
      End If

    End Get
    Set(ByVal Value As String)
      Dim Img As CLMImage = CType(m_object, CLMImage)
      m_kernel.PushUndoPropertyLong(Img.ObjectName, "Compression", Img.Compression)
      ' Any text other than choice 0 applies the global compression level. If that level is 0, the
      ' getter shows choice 0 again.
      If Value = m_CompressionChoice(0) Then
        Img.Compression = 0
      Else
        Dim CompLevel As Integer
        Img.GetGlobalCompression(CompLevel)
        Img.Compression = CompLevel
      End If
    End Set
  End Property

  ''' <summary>
  ''' Gets/Sets CompressionLevel
  ''' </summary> 
  <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property CompressionLevel() As Integer
    Get
      Dim Img As CLMImage = CType(m_object, CLMImage)
      CompressionLevel = Img.Compression
    End Get
    Set(ByVal Value As Integer)
      m_kernel.PushUndoPropertyLong(m_object.ObjectName, "Compression", CInt(m_object.Compression))
      m_object.Compression = Value
    End Set
  End Property

  ''' <summary>
  ''' Gets/Sets ImageLibrary
  ''' </summary>    
  <TypeConverterAttribute(GetType(FilenameNoEditableConverter)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), EditorAttribute(GetType(COpenLibrairieEditor), GetType(UITypeEditor))> Public Property ImageLibrary() As String
    Get
      ImageLibrary = ""

    End Get
    Set(ByVal Value As String)

    End Set
  End Property

End Class 'NETComClass 
