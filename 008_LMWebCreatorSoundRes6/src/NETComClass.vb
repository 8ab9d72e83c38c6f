' Exposes a sound object to COM and to a property grid. Init swaps the first link for a CLinkSound
' that keeps the old link's branch, object and kernel, so the grid uses the sound descriptors.
' Shadowed properties hide base members with Browsable(False) or republish them under other names
' and categories, for instance PlayAtStart over Visible. Setters that change the sound push the
' previous value to the kernel's undo stack before writing. ModifyDialog shows a modal FormSound
' for a given sound and language string.
Imports System
Imports Microsoft.VisualBasic
Imports System.IO

Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Imports LMHypKernelWrp6
Imports LMHypSoundWRP6

Imports LMHypUtil6

Imports MellaRex
Imports LMUtilRes6


''' <summary>
''' COM clients find the class through these three identifiers, so they must stay constant.
''' </summary>
<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
 Public Class NETComClass
  Inherits ClassBasePropertiesObject


  Public Const ClassId As String = "C8EEF502-6CB4-492C-A3EE-6F3A6F6F8E6E"
  Public Const InterfaceId As String = "DE14C0E4-3CB1-4824-A39F-FF55235B2EAC"
  Public Const EventsId As String = "55EDC505-79F3-4EC1-BCE3-C5B73AABE65C"


  '******************************************************************
  ' SetObject
  '
  ' créateur de l'objet du NETComClass
  '******************************************************************

  Public Function SetObject(ByRef obj As Object) As Boolean
    ' SetObjectBase stores the object, and the result is always True.
    SetObjectBase(obj)
    Return True
  End Function


  '******************************************************************
  '
  ' Surcharge de la methode Init du NETComClass
  '
  '******************************************************************

  Public Overrides Overloads Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, _
                                      ByVal _propertygrid As PropertyGrid)

    ' The base Init has to run first because the lines below read m_Links.Items(0). They require
    ' at least one link.
    MyBase.Init(_kernel, _propertygrid)


    Dim link_sound As New CLinkSound


    link_sound.m_netobject = Me

    ' The replacement link copies the existing link's target so that it edits the same object
    ' through the same kernel.
    link_sound.branch = m_Links.Items(0).branch
    link_sound.Objet = m_Links.Items(0).Objet
    link_sound.Kernel = m_Links.Items(0).Kernel


    m_Links.Items(0) = link_sound


  End Sub

  '******************************************************************
  ' ModifyDialog
  '
  ' surcharge d'une methode standard de NETComClass
  '******************************************************************

  Function ModifyDialog(ByRef soundparam As Object, ByVal lang As String) As Boolean

    Dim Form As New FormSound(lang)

    Form.m_sound = CType(soundparam, CLMSound)

    ' Expects a code such as "fr-FR": characters 1–2 give "fr" and characters 4–5 give "FR". Mid
    ' returns shorter or empty strings for shorter input.
    Form.lang = Mid(lang, 1, 2)
    Form.slang = Mid(lang, 4, 2)

    With Form.m_sound
      ' Reading Form.Handle forces the window to be created before ShowDialog, so the sound gets a
      ' valid owner handle.
      .SetWindowOwner(Form.Handle)
    End With

    ModifyDialog = False

    ' The result is True only for OK. Any other close returns False, and the form is disposed in
    ' both cases.
    If Form.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
      ModifyDialog = True

    End If

    Form.Dispose()
    Form = Nothing

  End Function


  ' proprietés obligatoire du type NETComClass
  ' et donc de game, scene, text, sound, movie, question, block,application et groupofquestion



  '***********************************************
  ' interface

  <Browsable(False)> Public Shadows ReadOnly Property Maximize() As Boolean
    Get
      Return MyBase.Maximize
    End Get
  End Property

  ''' <summary>
  ''' Shown read-only under CAT_OPTIONS. CInt converts the base value, so a fractional size is
  ''' rounded.
  ''' </summary>
  <GlobalizedCategoryAttribute("CAT_OPTIONS")> Public Shadows ReadOnly Property Width() As Integer
    Get
      Return CInt(MyBase.Width)
    End Get
  End Property

  <GlobalizedCategoryAttribute("CAT_OPTIONS")> Public Shadows ReadOnly Property Height() As Integer
    Get
      Return CInt(MyBase.Height)
    End Get
  End Property


  <Browsable(False)> Public Shadows ReadOnly Property Visible() As Boolean
    Get
      Return MyBase.Visible
    End Get
  End Property

  <Browsable(False)> Public Shadows ReadOnly Property Delai_App() As String
    Get
      Return MyBase.Delai_App
    End Get
  End Property

  <Browsable(False)> Public Shadows ReadOnly Property Delai_DisApp() As String
    Get
      Return MyBase.Delai_DisApp
    End Get
  End Property

  <Browsable(False)> Public Shadows ReadOnly Property [Effect]() As String
    Get
      Return MyBase.Effect
    End Get
  End Property

  '***********************************************
  'Proprietes communes pour tous les liens

  'Actions et desactions
  <TypeConverter(GetType(TrueFalseConverter)), _
  GlobalizedCategoryAttribute("CAT_ACTDESAC", GetType(NETComClass))> Public Shadows Property PlayAtStart() As Boolean
    Get
      ' Play-at-start is stored in the base Visible flag, the same value the hidden Visible
      ' property reads.
      Return MyBase.Visible
    End Get
    Set(ByVal Value As Boolean)
      MyBase.Visible = Value
    End Set
  End Property


  ''' <summary>
  ''' Delai_Act and Delai_Deact republish the appearance and disappearance delays as editable
  ''' values. They share storage with the hidden Delai_App and Delai_DisApp.
  ''' </summary>
  <GlobalizedCategoryAttribute("CAT_ACTDESAC", GetType(NETComClass))> Public Shadows Property Delai_Act() As String
    Get
      Return MyBase.Delai_App
    End Get
    Set(ByVal Value As String)
      MyBase.Delai_App = Value
    End Set
  End Property

  <GlobalizedCategoryAttribute("CAT_ACTDESAC", GetType(NETComClass))> Public Shadows Property Delai_Deact() As String
    Get
      Return MyBase.Delai_DisApp
    End Get
    Set(ByVal Value As String)
      MyBase.Delai_DisApp = Value
    End Set
  End Property

  '***********************************************
  ' Hints

  <Browsable(False)> Public Shadows ReadOnly Property ToolTip() As String
    Get
      Return MyBase.ToolTip
    End Get
  End Property

  <Browsable(False)> Public Shadows ReadOnly Property RollOver() As String
    Get
      Return MyBase.RollOver
    End Get
  End Property


  '***********************************************
  ' Proprietes de l'objet
  ' file
  <TypeConverter(GetType(FilenameNoEditableConverter)), _
    Editor(GetType(COpenFileEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property SoundFilename() As String
    Get
      ' The grid shows the path as converted by the kernel's FileToRelatifPath. The setter stores
      ' the value exactly as given.
      With CType(m_object, LMHypSoundWRP6.CLMSound)
        Return m_kernel.FileToRelatifPath(.Filename)
      End With
    End Get

    Set(ByVal Value As String)

      ' The old filename is pushed for undo before assignment. The calling editors then call
      ' UndoPropertyMarkEnd.
      Dim soundcast As LMHypSoundWRP6.CLMSound

      soundcast = CType(m_object, LMHypSoundWRP6.CLMSound)

      With soundcast
        m_kernel.PushUndoPropertyBSTR(CType(m_object, CLMObject).ObjectName, "Filename", CStr(m_object.Filename))
        .Filename = Value
      End With
    End Set
  End Property

  ''' <summary>
  ''' This is the sound's Loop flag. CLinkSound's NLoop setter warns when it is False.
  ''' </summary>
  <TypeConverter(GetType(TrueFalseConverter)), _
   GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property PLoop() As Boolean
    Get
      With CType(m_object, LMHypSoundWRP6.CLMSound)
        Return .Loop
      End With
    End Get
    Set(ByVal Value As Boolean)
      With m_object
        m_kernel.PushUndoPropertyBoolean(CType(m_object, CLMObject).ObjectName, "Loop", CBool(m_object.Loop))
        .Loop = Value
      End With
    End Set
  End Property


  ''' <summary>
  ''' The getter always returns an empty string and the setter ignores its value. The property
  ''' exists to host COpenLibrairieEditor, which writes SoundFilename on the edited objects instead.
  ''' </summary>
  <Editor(GetType(COpenLibrairieEditor), GetType(System.Drawing.Design.UITypeEditor)), _
  TypeConverter(GetType(FilenameNoEditableConverter)), _
   GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property SoundLibrary() As String

    Get
      SoundLibrary = ""
    End Get

    Set(ByVal Value As String)

    End Set

  End Property

End Class
