' Opens an image-setup dialog for a button's three bitmap slots and applies the edited settings to
' one or all selected buttons. EditValue fills one ImageInfo and one tab name per slot that has a
' bitmap, taking them from a duplicate of the first selected button so the form edits nothing
' live. After OK, SetObjet copies rotation, transparent colour, crop and flips back into each
' target button, pairing entries with slots in order. On cancel, only the duplicate and the form
' are disposed.
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design

Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports LMImageSetup
Imports MellaRex

Public Class CSettingEditor
    Inherits UITypeEditor
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        GetEditStyle = UITypeEditorEditStyle.Modal
    End Function
    '-----------------------------------------------------
    Public Sub SetObjet(ByVal formimgsetup As FormImageSetup, ByVal button As CLMButton)
        Dim I As Object, J As Object, trans As ImageInfo
        J = 0
        For I = 0 To 2
            If button.GetBmpFilename(I) <> "" AndAlso formimgsetup.imgInfo IsNot Nothing AndAlso J < formimgsetup.imgInfo.Length Then
                trans = formimgsetup.imgInfo(J)
                button.SetRotation(I, trans.Rotation)
                button.SetTransColor(I, trans.R, trans.G, trans.B, trans.Invisible)
                button.SetCropRgn(I, trans.cropLeft, trans.cropTop, trans.cropRight, trans.cropBottom)
                button.SetFlipHorz(I, trans.FlipHorz)
                button.SetFlipVert(I, trans.FlipVert)
                J = J + 1
            End If
            button.SetButtonAfterConfigure()
        Next
    End Sub
    '-----------------------------------------------------
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim nethyli As NETComClass, hyli As CLMButton, kernel As CLMKernel
        Dim nethylis As Array, nethyli2 As NETComClass
        If TypeOf context.Instance Is System.Array Then
            nethylis = CType(context.Instance, System.Array)
            nethyli = CType(nethylis(0), NETComClass)
        Else
            nethyli = CType(context.Instance, NETComClass)
        End If
        ' The duplicate gives the form real data without touching the selected buttons. Its owner
        ' window is set to the property grid's handle, and its kernel is passed to the form.
        hyli = CType(nethyli.m_object.Duplicate(), CLMButton)
        hyli.SetWindowOwner(nethyli.m_propertygrid.Handle)
        hyli.GetKernel(kernel)
        Dim formimgsetup As New FormImageSetup(kernel)
        Dim J As Object, formP As Object
        J = 0
        For formP = 0 To 2
            If hyli.GetBmpFilename(formP) <> "" Then
                Dim trans As New ImageInfo
                trans.Filename = hyli.GetBmpFilename(formP)
                trans.Proportional = False
                trans.Rotation = hyli.GetRotation(formP)
                hyli.GetTransColor(formP, trans.R, trans.G, trans.B, trans.Invisible)
                hyli.GetCropRgn(formP, trans.cropLeft, trans.cropTop, trans.cropRight, trans.cropBottom)
                trans.FlipHorz = hyli.GetFlipHorz(formP)
                trans.FlipVert = hyli.GetFlipVert(formP)
                ' Both arrays grow by one per used slot, so imgInfo(J) and tabNames(J) stay
                ' aligned; with no bitmaps they are never resized here.
                Dim NewTransSize As Integer = J + 1
                ReDim Preserve formimgsetup.imgInfo(NewTransSize - 1)
                ReDim Preserve formimgsetup.tabNames(NewTransSize - 1)
                formimgsetup.imgInfo(J) = trans
                Dim m_resourceManager As New System.Resources.ResourceManager("MelvaTor.strings", Me.GetType().Assembly)
                ' The tab name comes from the assembly's MelvaTor.strings resources and is keyed
                ' by slot 0, 1 or 2.
                Select Case formP
                    Case 0
                        formimgsetup.tabNames(J) = m_resourceManager.GetString("RES_TABNORMAL")
                    Case 1
                        formimgsetup.tabNames(J) = m_resourceManager.GetString("RES_TABPRESSED")
                    Case 2
                        formimgsetup.tabNames(J) = m_resourceManager.GetString("RES_TABROLLOVER")
                End Select
                J = J + 1
            End If
        Next

        Dim J2 As Integer
        If formimgsetup.ShowDialog() <> DialogResult.OK Then
            hyli.Dispose()
            formimgsetup.Dispose()
            Return value
        End If
        ' Every selected button receives the same edited list, mapped onto its own bitmap slots
        ' rather than onto the duplicate's.
        If TypeOf context.Instance Is System.Array Then
            nethylis = CType(context.Instance, System.Array)
            For J2 = 0 To nethylis.Length - 1
                nethyli2 = CType(nethylis(J2), NETComClass)
                SetObjet(formimgsetup, CType(nethyli2.m_object, CLMButton))
            Next
        Else
            SetObjet(formimgsetup, nethyli.m_object)
        End If
        hyli.Dispose()
        formimgsetup.Dispose()
        ' The undo mark and the modified event go through the kernel of the first, or only,
        ' selected object.
        nethyli.m_kernel.UndoPropertyMarkEnd()
        nethyli.m_kernel.ForceEventObjectModified()
        Return value
    End Function
End Class
