' A modal property-grid editor that picks a Flash file through MellaRex.ClassOpenFile and writes
' the returned name into FlashFilename of the edited object, or of every object when several are
' selected. The first selected object supplies the kernel and property grid the dialog uses. After
' a non-empty choice, the kernel ends the undo mark and raises its object-modified event.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports MellaRex

Public Class COpenFileEditor
    Inherits System.Drawing.Design.UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' Modal style makes the property grid show an ellipsis button that calls EditValue.
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim tab As System.Array
        Dim o As NETComClass
        Dim fo As MellaRex.ClassOpenFile
        Dim fout As String
        Dim i As Object
        Dim j As Object
        Dim CurrentObject As NETComClass
        ' With a multi-selection the grid passes an array of instances, and its first element
        ' provides the kernel and grid.
        If (TypeOf context.Instance Is System.Array) Then
            tab = CType(context.Instance, System.Array)
            CurrentObject = tab(0)
        Else
            CurrentObject = CType(context.Instance, NETComClass)
        End If

        fo = New ClassOpenFile()
        fo.m_kernel = CurrentObject.m_kernel
        fout = ""

        fout = fo.GetFlashFile(CurrentObject.m_propertygrid, "", True)
        ' An empty string from GetFlashFile leaves all objects untouched and skips the undo and
        ' event calls.
        If (fout <> "") Then
            If (TypeOf context.Instance Is System.Array) Then
                tab = CType(context.Instance, System.Array)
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
        ' The new name was already set directly on the objects, so the incoming value is handed
        ' back as is.
        Return value
    End Function
End Class
