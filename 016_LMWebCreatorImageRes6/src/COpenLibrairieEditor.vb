' Lets the user pick an image from a library dialog and applies it to each selected image object
' through SetFiles. A pick that has masks replaces the object's file with a mask source plus one
' mask per entry, then resizes the object from the first bitmap that can be measured. A plain pick
' only sets the filename. EditValue shows the dialog, applies SetFiles to each selected object,
' reflects each change, and then closes the undo mark.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Drawing.Design
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Imports MellaRex
Imports LMUtilRes6
Imports LMUtilCOM6
Imports LMHypImageWRP6
Imports LMHypKernelWrp6
Imports System.Resources
Imports LMWebCreatorButtonLibRes6


Public Class COpenLibrairieEditor
  Inherits UITypeEditor

  Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle

    GetEditStyle = System.Drawing.Design.UITypeEditorEditStyle.Modal

  End Function 'GetEditStyle      

  Private Sub SetFiles(ByVal f As FormSelectImage, ByVal objet As NETComClass)
    Dim i, max As Object
    Dim msk As FormSelectImage.Mask
    Dim ImageObject As CLMImage
    Dim bmp As CLMBMP
    Dim w, h As Integer

    ImageObject = objet.m_object
    ' The undo snapshot is pushed before any property changes, so that undo restores the state
    ' from before the edit.
    objet.m_kernel.PushUndoModifyObject(ImageObject)
    max = f.ImageSelect.Masks.Count
    'Si aucun masque, on prend le fichier tel quel
    If CBool(max) Then
      'On efface tous les masques et on met le nom du fichier
      ImageObject.Filename = ""
      ImageObject.ClearMasks()
      bmp = New CLMBMP
      w = 0 : h = 0
      ImageObject.SetMaskSource(f.ImageSelect.Filename)
      ' Names containing "Value:" are never imported as bitmaps, so they give no size.
      If InStr(f.ImageSelect.Filename, "Value:") = 0 Then
        bmp.Import(f.ImageSelect.Filename)
        bmp.GetWH(w, h)
      End If
      ' The loop runs from 1 to Count, so Masks.Item is addressed from 1.
      For i = 1 To max
        msk = f.ImageSelect.Masks.Item(i)
        ImageObject.AddMask(msk.Filename, msk.Color)
        'Dimension sur première image
        If w = 0 And h = 0 And InStr(msk.Filename, "Value:") = 0 Then
          bmp.Import(msk.Filename)
          bmp.GetWH(w, h)
        End If
      Next i
      ' When nothing could be measured, for example when every name contains "Value:", the object
      ' gets 100x100 before ReGenerate rebuilds it.
      If w = 0 And h = 0 Then
        w = 100
        h = 100
      End If
      ImageObject.w = w
      ImageObject.h = h
      ImageObject.ReGenerate()
    Else
      ImageObject.Filename = f.ImageSelect.Filename
    End If

  End Sub 'SetFiles

  Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

    Dim Obj As NETComClass
    Dim f As FormSelectImage
    Dim i As Object
    Dim ArrObj As NETComClass

    If TypeOf (context.Instance) Is Array Then
      Dim arr As Array
      arr = context.Instance
      Obj = CType(arr.GetValue(0), NETComClass)
    Else
      Obj = CType(context.Instance, NETComClass)
    End If

    f = New FormSelectImage(Obj.m_kernel)

    ' Closing the undo mark and forcing the modification event happen only after OK with a
    ' returned image, even when that image's filename is empty.
    If f.ShowDialog = DialogResult.OK Then
      If Not f.ImageSelect Is Nothing Then
        If f.ImageSelect.Filename <> "" Then
          If TypeOf (context.Instance) Is Array Then
            Dim arr As Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
              ArrObj = CType(arr.GetValue(i), NETComClass)
              SetFiles(f, ArrObj)
              ArrObj.m_kernel.ReflectPropertyChange(ArrObj.Name)
            Next i
          Else
            SetFiles(f, Obj)
            Obj.m_kernel.ReflectPropertyChange(Obj.Name)
          End If
        End If
        Obj.m_kernel.UndoPropertyMarkEnd()
        Obj.m_kernel.ForceEventObjectModified()
        EditValue = value
      End If
    End If
    f.Dispose()
    ' Every path returns the value unchanged, because the objects were altered directly.
    EditValue = value

  End Function 'EditValue

End Class
