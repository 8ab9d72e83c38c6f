Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Imports LMHypKernelWrp6
Imports MellaRex

Partial Public Class FormLibButton
    Inherits System.Windows.Forms.Form

    #Region " Windows Form Designer generated code "

#End Region

    Private Sub cboPictoShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoShape.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub cboPictoHeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoHeight.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub cboPictoTexture_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoTexture.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub UpdateStdPreview()
        ' Combo and setting events can fire before the form has finished setting up, so no preview
        ' is built until m_blnInitDone is set.
        If Not m_blnInitDone Then Exit Sub

        ' A new LibButton is filled from the current settings on every change, so no state is
        ' carried over from an earlier preview.
        Dim bout As LibButton = New LibButton
        FillBouton(bout)

        ' All three state controls get the new data, even the ones on tabs that are not shown.
        UcButLibStdRaised.SetPreviewData(bout.Raise)
        UcButLibStdPressed.SetPreviewData(bout.Press)
        UcButLibStdRollOver.SetPreviewData(bout.Over)

        ' Only the preview on the selected tab is invalidated now; the others already hold the new
        ' data and are drawn when their tab is shown.
        If TabStdControl.SelectedTab Is TabStdRaise Then
            UcButLibStdRaised.pbPreview.Invalidate()
        End If
        If TabStdControl.SelectedTab Is TabStdPress Then
            UcButLibStdPressed.pbPreview.Invalidate()
        End If
        If TabStdControl.SelectedTab Is TabStdOver Then
            UcButLibStdRollOver.pbPreview.Invalidate()
        End If

    End Sub

    Private Sub cboStdShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdShape.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdSize.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdHeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdHeight.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdTexture_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdTexture.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibPictoRaised_SettingChanged() Handles UcButLibPictoRaised.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibPictoPressed_SettingChanged() Handles UcButLibPictoPressed.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibPictoRollOver_SettingChanged() Handles UcButLibPictoRollOver.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibStdRaised_SettingChanged() Handles UcButLibStdRaised.SettingChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibStdPressed_SettingChanged() Handles UcButLibStdPressed.SettingChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibStdRollOver_SettingChanged() Handles UcButLibStdRollOver.SettingChanged
        UpdateStdPreview()
    End Sub

    ''' <summary>
    ''' The index goes back through the ByRef argument, so the pressed control takes the normal
    ''' state's current icon.
    ''' </summary>
    Private Sub UcButLibPictoPressed_UseRaisedIcon(ByRef idx As Integer) Handles UcButLibPictoPressed.UseRaisedIcon
        idx = UcButLibPictoRaised.cboIcon.SelectedIndex
    End Sub

    Private Sub UcButLibPictoRollOver_UseRaisedIcon(ByRef idx As Integer) Handles UcButLibPictoRollOver.UseRaisedIcon
        idx = UcButLibPictoRaised.cboIcon.SelectedIndex
    End Sub

    ''' <summary>
    ''' A new normal icon is copied only to the states whose "use raised" box is checked; the other
    ''' states keep their own icon.
    ''' </summary>
    Private Sub UcButLibPictoRaised_IconChanged(ByVal idx As Integer) Handles UcButLibPictoRaised.IconChanged
        If UcButLibPictoPressed.chkUseRaised.Checked Then
            UcButLibPictoPressed.cboIcon.SelectedIndex = idx
        End If

        If UcButLibPictoRollOver.chkUseRaised.Checked Then
            UcButLibPictoRollOver.cboIcon.SelectedIndex = idx
        End If
    End Sub

    ''' <summary>
    ''' Enter and Escape are caught here before any child control sees them, so Enter in a combo box
    ''' closes the dialog through the OK handler.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            ' The handlers get Nothing for sender and e, so they must not use either.
            butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter Then
            butOK_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.F1 Then
            HelpDlg()
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

#Region "Help & 2 more"
    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub
    Private Sub HelpDlg()
        CType(m_kernel, ILMKernel).Help(32)
    End Sub

    Private Sub FormLibButton_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from going on to parent controls.
        hlpevent.Handled = True
    End Sub
#End Region
End Class
