' Edits the link branch of one or more selected objects through a modal branch dialog. The link
' comes from the first selected object (a CLink, or a NETComClass's m_LinkLoop), or from the
' single instance, or else from value. Its branch is copied into a fresh CLMBranch, so the dialog
' works on a copy. Only on OK is that copy written back into every selected branch, each after an
' undo push; the undo entries are then closed and the kernel raises a modification.
Imports MellaRex
Public Class CLinkEditor2State
    Inherits MellaRex.CLinkEditor

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim l_dialog As MellaRex.FormBranch
        Dim l_BranchEdited As LMHypKernelWrp6.CLMBranch
        Dim l_result As System.Windows.Forms.DialogResult
        Dim l_kernel As LMHypKernelWrp6.CLMKernel
        Dim l_link As MellaRex.CLink
        Dim l_array As System.Array
        Dim l_NETComClass As NETComClass
        Dim l_array2 As System.Array
        Dim l_element As Object
        Dim l_branch As LMHypKernelWrp6.CLMBranch
        Dim l_ClassBaseObjectsProperties As MellaRex.ClassBasePropertiesObject
        Dim l_tmplink As MellaRex.CLink


        ' With a multi-selection, only the first element supplies the link, kernel and starting
        ' branch shown in the dialog.
        If (TypeOf context.Instance Is System.Array) Then
            l_array = CType(context.Instance, Array)
            If (TypeOf (l_array.GetValue(0)) Is MellaRex.CLink) Then
                l_link = CType(l_array.GetValue(0), MellaRex.CLink)
            Else
                l_NETComClass = CType(l_array.GetValue(0), NETComClass)
                l_link = l_NETComClass.m_LinkLoop
            End If
        Else
            If (TypeOf (context.Instance) Is MellaRex.CLink) Then
                l_link = CType(context.Instance, MellaRex.CLink)
            Else
                l_link = CType(value, MellaRex.CLink)
            End If
        End If

        l_dialog = New MellaRex.FormBranch

        ' Because the dialog edits a copy, Cancel leaves the real branch untouched and pushes
        ' nothing to undo.
        l_BranchEdited = New LMHypKernelWrp6.CLMBranchClass
        l_link.Branch.CopyTo(l_BranchEdited)

        l_kernel = l_link.Kernel
        l_dialog.m_kernel = l_kernel
        l_dialog.SetKernelBranch(l_kernel, l_BranchEdited)
        l_result = l_dialog.ShowDialog
        If (l_result = System.Windows.Forms.DialogResult.OK) Then

            ' If the chosen target cannot open in a new window, the new-window flag is cleared
            ' before the copy is spread to the targets.
            If (l_link.IsCanOpenInNewWindow(l_BranchEdited.LinkTo) = False) Then
                l_BranchEdited.BrowserOpenInNewWindow = False

            End If
            ' Save the undo value 
            ' save current value of status in undo
            If (TypeOf context.Instance Is System.Array) Then
                l_array2 = CType(context.Instance, Array)
                ' Each element yields its branch either directly from a CLink or through
                ' GetBranch(1, ...) on its m_object. The old state is pushed to undo before the
                ' edited copy overwrites it, so undo restores the branch as it was before the
                ' edit.
                For l_element = 0 To l_array2.Length - 1
                    ' get branch
                    If (TypeOf (l_array2.GetValue(l_element)) Is MellaRex.CLink) Then
                        l_tmplink = CType(l_array2.GetValue(l_element), MellaRex.CLink)
                        l_branch = l_tmplink.Branch
                    Else
                        l_ClassBaseObjectsProperties = CType(l_array2.GetValue(l_element), MellaRex.ClassBasePropertiesObject)
                        l_ClassBaseObjectsProperties.m_object.GetBranch(1, l_branch)
                    End If

                    l_kernel.PushUndoLink(l_branch)
                    l_BranchEdited.CopyTo(l_branch)
                Next l_element
            Else
                If (TypeOf (context.Instance()) Is MellaRex.CLink) Then
                    l_link = CType(context.Instance, MellaRex.CLink)
                Else
                    l_link = CType(value, MellaRex.CLink)

                End If
                l_kernel.PushUndoLink(l_link.Branch)
                l_BranchEdited.CopyTo(l_link.Branch)

            End If

            ' Marks the end of the undo entries pushed above so they are grouped, then signals
            ' that objects changed.
            l_kernel.UndoPropertyMarkEnd()
            l_kernel.ForceEventObjectModified()
        End If
        l_dialog.Dispose()
        l_dialog = Nothing

        ' The same object is returned; the edit lives in the branches changed above.
        Return value
    End Function
End Class
