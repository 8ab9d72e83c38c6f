' Opens a modal image-file dialog from the property grid and writes the chosen path into
' ImageFilename on the edited object, or on every object in a multi-selection. The first selected
' object supplies the kernel and grid window for the dialog. Afterwards the kernel closes the undo
' mark and raises a modification event, whether or not a file was picked.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Drawing.Design
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Imports MellaRex
Imports LMUtilRes6
Imports LMHypImageWRP6
Imports LMHypKernelWrp6
Imports System.Resources
Imports LMWebCreatorButtonLibRes6


Public Class COpenFileEditor
  Inherits UITypeEditor
  Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
    GetEditStyle = UITypeEditorEditStyle.Modal
  End Function 'GetEditStyle

  Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

    Dim Obj As NETComClass
    Dim I As Object
    Dim FileName As String
    Dim openf As MellaRex.ClassOpenFile
    Dim ArrObj As NETComClass

    ' With a multi-selection the grid passes an array, and its first element is used to set up the
    ' dialog.
    If TypeOf (context.Instance) Is Array Then
      Dim arr As Array
      arr = CType(context.Instance, Array)
      Obj = CType(arr.GetValue(0), NETComClass)
    Else
      Obj = CType(context.Instance, NETComClass)
    End If

    openf = New MellaRex.ClassOpenFile
    openf.m_kernel = Obj.m_kernel

    FileName = ""

    FileName = openf.GetImageFile(Obj.m_propertygrid, "", True)
    If FileName <> "" Then
      If TypeOf (context.Instance) Is Array Then
        Dim arr As Array
        arr = CType(context.Instance, Array)
        For I = 0 To arr.Length - 1
          ArrObj = CType(arr.GetValue(I), NETComClass)
          ArrObj.ImageFilename = FileName
        Next
      Else
        Obj.ImageFilename = FileName
      End If
    End If

    Obj.m_kernel.UndoPropertyMarkEnd()
    Obj.m_kernel.ForceEventObjectModified()

    ' The incoming value is returned unchanged, because the ImageFilename setter already records
    ' undo and reflects the change.
    EditValue = value
  End Function 'EditValue

End Class
