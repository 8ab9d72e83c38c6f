' Modal editor that lets the user pick an image from a library through Util.GetImageFromLibrairie
' and applies it to the page. SetFiles first pushes an undo entry for the page. It then rebuilds
' the page's mask list from the chosen image, or, when the image has no masks, stores the file
' name as TuileFile.
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports LMHypPageWRP6
Imports MellaRex

Public Class COpenLibrairieEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    Private Sub SetFiles(ByVal Imageselect As FormSelectImage.LibImage, ByVal objet As NETComClass)
        ' The wrapped object is treated as a CLMPage here.
        Dim CurPage As CLMPage = CType(objet.m_object, CLMPage)
        objet.m_kernel.PushUndoModifyObject(CurPage)
        ' The count is held in an Object and tested as a Boolean, so zero takes the plain
        ' TuileFile branch.
        Dim l As Object = Imageselect.Masks.Count
        If (l) Then
            ' With masks, the background flag is cleared and TuileFile emptied before the old
            ' masks are replaced.
            CurPage.BackgroundFileFlag = False
            objet.TuileFile = ""
            CurPage.ClearMasks()
            CurPage.SetMaskSource(Imageselect.Filename)
            Dim idx As Object
            ' The loop reads Masks(1) through Masks(l), for example items 1, 2 and 3 for a count
            ' of 3.
            For idx = 1 To l Step 1
                Dim m As FormSelectImage.Mask = CType(Imageselect.Masks(idx), FormSelectImage.Mask)
                CurPage.AddMask(m.Filename, m.Color)
            Next
        Else
            objet.TuileFile = Imageselect.Filename
        End If

    End Sub


    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim objet As NETComClass = CType(context.Instance, NETComClass)
        Dim Ret As String = ""
        Dim imageflibrairie As FormSelectImage.LibImage
        Dim objUtil As New Util
        ' Changes are applied only when the library selection returns True.
        If objUtil.GetImageFromLibrairie(objet.m_kernel, imageflibrairie) Then
            SetFiles(imageflibrairie, objet)
        End If
        objUtil = Nothing
        Return value
    End Function

End Class
