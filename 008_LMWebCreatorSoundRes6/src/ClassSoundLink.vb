' Connects sound objects to a property grid. CLinkSound wraps each of its reflected property
' descriptors in CLinkSoundPropertyDescriptor, caches that collection, and exposes a loop count
' whose setter records an undo entry before writing. Two modal type editors let the user pick a
' sound, one from a file dialog and one from a sound selection form. Each editor writes the chosen
' filename to every NETComClass being edited, then marks the end of the undo entries and tells the
' kernel that objects changed. The selection form runs only while a sound preview exists, and the
' preview is destroyed even if the form fails.
Imports System
Imports Microsoft.VisualBasic
Imports System.Reflection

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

Public Class CLinkSound
  Inherits MellaRex.CLink

  ''' <summary>
  ''' Loads the "LMWebCreatorSoundRes6.strings" resources from the assembly of the runtime type. It
  ''' supplies the message box texts shown by the NLoop setter.
  ''' </summary>
  Public m_ResMan As System.Resources.ResourceManager



  Public Sub New()
    MyBase.New()
    m_ResMan = New System.Resources.ResourceManager("LMWebCreatorSoundRes6.strings", Me.GetType().Assembly)

  End Sub


  ''' <summary>
  ''' Both overloads share globalizedProps, so whichever runs first fills the cache. Later calls
  ''' return that same collection whatever attributes they pass.
  ''' </summary>
  Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes As Attribute()) As PropertyDescriptorCollection
    Dim basePropertyDescriptor As PropertyDescriptor

    If (Me.globalizedProps Is Nothing) Then
      Dim basePropertyDescriptors As PropertyDescriptorCollection

      ' The True argument skips any custom type descriptor on the instance, so the class's
      ' reflected properties come back directly.
      basePropertyDescriptors = TypeDescriptor.GetProperties(Me, attributes, True)


      Me.globalizedProps = New PropertyDescriptorCollection(Nothing)

      For Each basePropertyDescriptor In basePropertyDescriptors

        Me.globalizedProps.Add(New CLinkSoundPropertyDescriptor(basePropertyDescriptor, Me))
      Next
    End If
    Return Me.globalizedProps
  End Function

  Public Overrides Function DerivedClassGetProperties() As PropertyDescriptorCollection
    Dim basePropertyDescriptor As PropertyDescriptor

    If (Me.globalizedProps Is Nothing) Then
      Dim basePropertyDescriptors As PropertyDescriptorCollection

      basePropertyDescriptors = TypeDescriptor.GetProperties(Me, True)


      Me.globalizedProps = New PropertyDescriptorCollection(Nothing)

      For Each basePropertyDescriptor In basePropertyDescriptors

        Me.globalizedProps.Add(New CLinkSoundPropertyDescriptor(basePropertyDescriptor, Me))
      Next
    End If
    Return Me.globalizedProps
  End Function

  ''' <summary>
  ''' NLoop is exposed as text so the grid accepts free input. The getter converts the stored count
  ''' to a string.
  ''' </summary>
  Public Property NLoop() As String
    Get
      Return CStr(m_object.NLoop)
    End Get
    Set(ByVal Value As String)

      With CType(m_object, LMHypSoundWRP6.CLMSound)
        ' This is only a warning: the undo push and the assignment below still run when Loop is
        ' off.
        If Not .Loop Then
          MsgBox(m_ResMan.GetString("RES_SOUND_LOOP_MUST_BE_TRUE"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, m_ResMan.GetString("RES_ERROR"))
        End If
      End With

      ' The previous count is recorded before the change. If the conversion below fails, this undo
      ' entry stays and the value is left unchanged.
      m_kernel.PushUndoPropertyDouble(CType(m_object, LMHypKernelWrp6.CLMObject).ObjectName, "NLoop", CDbl(m_object.NLoop))

      Try
        ' CInt rounds half to even, so "2.5" stores 2 and "3.5" stores 4. Non-numeric or
        ' out-of-range text throws, and the Catch reports it.
        m_object.NLoop = CInt(Value)
      Catch
        MsgBox(m_ResMan.GetString("RES_SOUND_BAD_NB_LOOPS"), MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, m_ResMan.GetString("RES_ERROR"))
      End Try

    End Set

  End Property


End Class

'******************************************************************
' COpenFileEditor
'
'******************************************************************
Public Class COpenFileEditor
  Inherits System.Drawing.Design.UITypeEditor

  ''' <summary>
  ''' Modal makes the grid show a button that calls EditValue.
  ''' </summary>
  Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
    Return UITypeEditorEditStyle.Modal
  End Function

  Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, _
                                      ByVal provider As IServiceProvider, _
                                      ByVal value As Object) As Object
    Dim l_array As System.Array
    Dim l_array2 As System.Array
    Dim ix As Object
    Dim n As NETComClass
    Dim soundCast As NETComClass

    ' With several objects selected, context.Instance is an array, and its first element supplies
    ' the kernel and the property grid.
    If TypeOf context.Instance Is System.Array Then
      l_array = CType(context.Instance, System.Array)

      soundCast = CType(l_array(0), NETComClass)

    Else
      soundCast = CType(context.Instance, NETComClass)
    End If

    Dim xFile As New MellaRex.ClassOpenFile
    xFile.m_kernel = soundCast.m_kernel

    Dim filename As String = ""

    ' An empty result means nothing was chosen, and then nothing is changed or marked.
    filename = xFile.GetSoundFile(soundCast.m_propertygrid, "", True)

    If filename <> "" Then
      If TypeOf context.Instance Is System.Array Then

        l_array2 = CType(context.Instance, System.Array)

        ' Each object's SoundFilename setter pushes its own undo entry. A single
        ' UndoPropertyMarkEnd follows for the whole selection.
        For ix = 0 To l_array2.Length - 1
          n = CType(l_array2(ix), NETComClass)

          n.SoundFilename = filename

        Next

      Else
        soundCast.SoundFilename = filename
      End If

      soundCast.m_kernel.UndoPropertyMarkEnd()
      soundCast.m_kernel.ForceEventObjectModified()
    End If
    ' The original value is returned because the new filename has already been written through the
    ' setters.
    Return value
  End Function
End Class


'******************************************************************
' COpenLibrairieEditor
'
'******************************************************************
Public Class COpenLibrairieEditor
  Inherits System.Drawing.Design.UITypeEditor

  Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
    Return UITypeEditorEditStyle.Modal
  End Function

  Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, _
                                      ByVal provider As IServiceProvider, _
                                      ByVal value As Object) As Object

    Dim form As MellaRex.FormSelectSound
    Dim mydialogresult
    Dim ix As Object
    Dim n As NETComClass
    Dim l_array As System.Array
    Dim l_array2 As System.Array
    Dim SoundCast As NETComClass

    If TypeOf context.Instance Is System.Array Then
      l_array = CType(context.Instance, System.Array)

      SoundCast = CType(l_array(0), NETComClass)

    Else
      SoundCast = CType(context.Instance, NETComClass)
    End If

    With SoundCast
      Dim p As LMHypSoundWRP6.CLMSound

      p = CType(.m_object, LMHypSoundWRP6.CLMSound)

      ' The preview must exist before the form opens. The Finally destroys it even if constructing
      ' or showing the form throws.
      p.CreatePreview()

      Try
        form = New MellaRex.FormSelectSound(SoundCast.m_kernel)

        mydialogresult = form.ShowDialog()
      Finally
        p.DestroyPreview()
      End Try


      Try
        If mydialogresult = DialogResult.OK Then

          ' No selection or an empty filename leaves every object unchanged.
          If Not form.SoundSelect Is Nothing Then

            Dim filename As String

            filename = form.SoundSelect.Filename

            If filename <> "" Then


              If TypeOf context.Instance Is System.Array Then

                l_array2 = CType(context.Instance, System.Array)

                For ix = 0 To l_array2.Length - 1
                  n = CType(l_array2(ix), NETComClass)
                  With n

                    .SoundFilename = filename
                  End With
                Next
              Else
                .SoundFilename = filename
              End If

              SoundCast.m_kernel.UndoPropertyMarkEnd()
              SoundCast.m_kernel.ForceEventObjectModified()
            End If
            ' Both return paths hand back the untouched value, and the Finally still disposes the
            ' form.
            Return value
          End If
        End If
      Finally
        form.Dispose()
      End Try

    End With
    Return value

  End Function
End Class


''' <summary>
''' Wraps a descriptor taken from CLinkSound. IsReadOnly gives the base answer for every property
''' name.
''' </summary>
Public Class CLinkSoundPropertyDescriptor
  Inherits CLinkPropertyDescriptor

  Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, _
                 ByVal _link As CLink)
    MyBase.New(basePropertyDescriptor, _link)

  End Sub

  Public Overrides ReadOnly Property IsReadOnly() As Boolean
    Get
      Select Case Me.basePropertyDescriptor.Name
      End Select
      Return MyBase.IsReadOnly
    End Get
  End Property

End Class
