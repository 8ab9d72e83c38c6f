' A modal property-grid editor that lets the user choose a Flash entry in a FormSelectFlash dialog
' built on the first selected object's kernel. The Filename of the chosen FlashSelect is copied
' into FlashFilename of the single edited object, or of each element when the grid holds several.
' Cancelling, or confirming with nothing selected, returns the value untouched. A non-empty name
' ends the kernel's undo mark and raises its object-modified event.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypFlashWRP6
Imports MellaRex

Public Class COpenLibrairieEditor
    Inherits System.Drawing.Design.UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim CurrentProp As CLMProperty
        Dim tab As System.Array
        Dim o As NETComClass
        Dim fo As FormSelectFlash
        Dim fout As String
        Dim obj As CLMFlash
        Dim i As Object
        Dim j As Object
        Dim CurrentObject As NETComClass
        ' A multi-selection arrives as an array, and its first element supplies the kernel for the
        ' dialog.
        If (TypeOf context.Instance Is System.Array) Then
            tab = CType(context.Instance, System.Array)
            CurrentObject = tab(0)
        Else
            CurrentObject = CType(context.Instance, NETComClass)
        End If
        obj = CType(CurrentObject.m_object, CLMFlash)

        fo = New FormSelectFlash(CurrentObject.m_kernel)
        ' Using disposes the form on every exit, including the early Returns below.
        Using fo
            ' Any dialog result other than OK abandons the edit with no change.
            If (fo.ShowDialog() <> System.Windows.Forms.DialogResult.OK) Then Return value

            If (fo.FlashSelect Is Nothing) Then Return value

            ' The filename is read while the form still exists, before it is disposed at End
            ' Using.
            fout = fo.FlashSelect.Filename
        End Using

        If (fout <> "") Then
            If (TypeOf context.Instance Is System.Array) Then
                tab = CType(context.Instance, System.Array)
                ' Each element of the selection receives the same filename; with two objects j
                ' takes 0 and 1.
                For j = 0 To tab.Length - 1
                    o = CType(tab(j), NETComClass)
                    o.FlashFilename = fout
                Next
            Else
                CurrentObject.FlashFilename = fout
            End If

            CurrentObject.m_kernel.UndoPropertyMarkEnd()
            CurrentObject.m_kernel.ForceEventObjectModified()
        End If
        ' The objects already hold the new name, so the grid gets back its original value.
        Return value
    End Function
End Class
