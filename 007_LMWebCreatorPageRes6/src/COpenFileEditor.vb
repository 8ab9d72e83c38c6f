' Modal editor that picks an image file through ClassOpenFile and stores its path in TuileFile on
' each selected object. With a multi-selection, the first element supplies the kernel and the grid
' used by the file dialog. After the assignment, that object's kernel ends the undo mark and
' forces a modified event.
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports MellaRex

Public Class COpenFileEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim objet As NETComClass = Nothing
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = CType(context.Instance, Array)
            ' Only element 0 is used for the dialog; every element is updated further down.
            objet = arr(0)
        Else
            objet = CType(context.Instance, NETComClass)
        End If
        Dim OpenFile As New ClassOpenFile
        OpenFile.m_kernel = objet.m_kernel
        Dim Ret As String = ""
        Ret = OpenFile.GetImageFile(objet.m_propertygrid, "", True)
        ' An empty result means no file was chosen, so nothing changes and no undo mark or event
        ' is raised.
        If Not (Ret = "") Then
            Dim idx As Object
            If TypeOf context.Instance Is Array Then
                Dim arr As Array = CType(context.Instance, Array)
                For idx = 0 To arr.Length - 1 Step 1
                    Dim o As NETComClass = arr(idx)
                    o.TuileFile = Ret
                Next
            Else
                objet.TuileFile = Ret
            End If
            objet.m_kernel.UndoPropertyMarkEnd()
            objet.m_kernel.ForceEventObjectModified()
        End If
        ' The path is applied through TuileFile, so the returned value is the unchanged original.
        Return value
    End Function

End Class
