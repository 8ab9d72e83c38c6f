' These are the event handlers for a form that edits one button object held in `button`. The style
' radio buttons set `button.ButtonStyle` and decide which settings panels, tabs and controls are
' visible. The text handlers for the pressed and mouse-over states edit the labels `m_labelDown`
' and `m_labelOver`, optionally copying text settings from `m_labelUp`, and then redraw the
' matching preview. The mask handlers move each state's masks into a `FormMaskAdmin` dialog and
' back, or rewrite one mask colour in place, and then regenerate the button. Index 0 is the raised
' state, 1 pressed and 2 mouse-over, as used throughout. Most handlers do nothing until
' `m_blnInitDone` is set, so filling the controls during setup does not write back into the
' button.
Option Strict Off
Option Explicit On 

Imports VB = Microsoft.VisualBasic
Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports MellaRex
Imports LMUtilRes6

Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel

Partial Public Class FormButton
    Inherits System.Windows.Forms.Form

#Region "Init"
    'Coche bouton type 2D
    Private Sub rad2D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad2D.CheckedChanged
        ' CheckedChanged fires both when a radio becomes checked and when it becomes unchecked, so
        ' the code down to the `If` runs in both cases. Only the mouse-over tab is guarded by
        ' `rad2D.Checked`.
        If Not m_blnInitDone Then Exit Sub
        button.ButtonStyle = BUTTON_STYLE.BUTTON_STYLE_2D

        ' The 2D style uses the 2D panels for all three states and hides the bitmap panels.
        Panel2DRaised.Show()
        Panel2DPressed.Show()
        Panel2DOver.Show()
        PanelBitmapRaised.Hide()
        PanelBitmapPressed.Hide()
        PanelBitmapOver.Hide()

        ' The configure button is hidden here; only the bitmap style shows it.
        butConfigure.Visible = False
        TabControl.Enabled = True

        'l'action lance un rollover
        If rad2D.Checked Then AddTabOver()
        If PanelSettings.Visible = False Then PanelSettings.Show()

        ' The show-pressed checkbox reflects `IsShowStamp` of branch 0, read from the button each
        ' time the style changes.
        Dim lmbr As LMHypKernelWrp6.CLMBranch
        button.GetBranch(0, lmbr)
        chkShowPressed.Visible = True
        chkShowPressed.Checked = lmbr.IsShowStamp

    End Sub

    'coché typre 3D
    Private Sub rad3D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad3D.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        button.ButtonStyle = BUTTON_STYLE.BUTTON_STYLE_3D
        ' The 3D style shows neither the 2D panels nor the bitmap panels.
        Panel2DRaised.Hide()
        Panel2DPressed.Hide()
        Panel2DOver.Hide()
        PanelBitmapRaised.Hide()
        PanelBitmapPressed.Hide()
        PanelBitmapOver.Hide()

        butConfigure.Visible = False
        TabControl.Enabled = True

        'l'action lance un rollover
        If rad3D.Checked Then
            ' The mouse-over tab is removed for 3D. Selecting index 0 moves the tab control onto a
            ' page that still exists.
            TabControl.TabPages.Remove(TabOver)
            TabControl.SelectedIndex = 0
        End If

        If PanelSettings.Visible = False Then PanelSettings.Show()

        Dim lmbr As LMHypKernelWrp6.CLMBranch
        button.GetBranch(0, lmbr)
        chkShowPressed.Visible = True
        chkShowPressed.Checked = lmbr.IsShowStamp

    End Sub

    'coché bitmap
    Private Sub radImage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        button.ButtonStyle = BUTTON_STYLE.BUTTON_STYLE_BITMAP

        Panel2DRaised.Hide()
        Panel2DPressed.Hide()
        Panel2DOver.Hide()
        PanelBitmapRaised.Show()
        PanelBitmapPressed.Show()
        PanelBitmapOver.Show()

        ' Only the bitmap style exposes the configure button.
        butConfigure.Visible = True
        TabControl.Enabled = True

        'l'action lance un rollover
        If radImage.Checked Then AddTabOver()
        If PanelSettings.Visible = False Then PanelSettings.Show()

        Dim tmpbranch As LMHypKernelWrp6.CLMBranch
        button.GetBranch(0, tmpbranch)
        chkShowPressed.Visible = True
        chkShowPressed.Checked = tmpbranch.IsShowStamp


        ' The three bitmap editors are refilled from the button's file names for the raised,
        ' pressed and mouse-over images.
        UCBitmapRaised.txtFN.Text = button.FilenameBitmapNotPress
        UCBitmapPressed.txtFN.Text = button.FilenameBitmapPress
        UCBitmapOver.txtFN.Text = button.FilenameBitmapMouseOver
    End Sub

    'coché invisible
    Private Sub radInvisible_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radInvisible.CheckedChanged
        If Not m_blnInitDone Then Exit Sub

        ' The invisible style removes the mouse-over tab and disables the whole tab control, so no
        ' state settings can be edited.
        button.ButtonStyle = BUTTON_STYLE.BUTTON_INVISIBLE
        'non visible
        If radInvisible.Checked Then
            TabControl.TabPages.Remove(TabOver)
            TabControl.SelectedIndex = 0
        End If
        TabControl.Enabled = False

        ' The settings panel is hidden only if it is showing, the mirror of the `Show` calls in
        ' the other style handlers.
        If PanelSettings.Visible = True Then PanelSettings.Hide()

        Dim Branch As LMHypKernelWrp6.CLMBranch
        button.GetBranch(0, Branch)
        chkShowPressed.Visible = False
        ' With the checkbox hidden, branch 0 is forced to not show the stamp rather than keeping
        ' its last value.
        Branch.IsShowStamp = False
    End Sub

    'coch2state bouton non activé etc....
    Private Sub chk2state_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk2state.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' The down-position option is only usable for a two-state button.
        chkDownPos.Enabled = chk2state.Checked
        button.Is2States = chk2state.Checked
        'On supprime/réactive la/les conditions de fonctionnement
        TabControlLink.TabPages.Remove(TabLink1)
        ' `TabLink1` is always removed first and re-added only for two states, so the tab appears
        ' at most once however often this runs.
        If button.Is2States Then
            TabControlLink.TabPages.Add(TabLink1)
        End If

        ' Unchecking two-state also clears the down-position checkbox, so no stale option remains
        ' while it is disabled.
        If Not chk2state.Checked Then chkDownPos.Checked = False 'on desactive
    End Sub
#End Region

#Region "Apparence"
    ''' <summary>
    ''' When the pressed state reuses the raised text, its own text panel is disabled and both the
    ''' text box and `m_labelDown.Text` are emptied.
    ''' </summary>
    Private Sub PressCheckUseRaiseText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PressCheckUseRaisedText.CheckedChanged
        button.PressUseTxtRaisedText = PressCheckUseRaisedText.Checked
        PressPanTxtRaisedText.Enabled = Not PressCheckUseRaisedText.Checked
        txtPressed.Text = ""
        m_labelDown.Text = ""
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' This copies font, position and style from `m_labelUp` to `m_labelDown` whichever way the box
    ''' was toggled. The font is passed as the integer that `GetFont` returns.
    ''' </summary>
    Private Sub PressCheckUseRaisedTextSettings_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PressCheckUseRaisedTextSettings.CheckedChanged
        button.PressUseTxtRaisedSetting = PressCheckUseRaisedTextSettings.Checked
        PressPanTxtRaisedSetting.Enabled = Not PressCheckUseRaisedTextSettings.Checked
        Dim lfont As Integer
        m_labelUp.GetFont(lfont)
        m_labelDown.SetFont(lfont)
        m_labelDown.Position = m_labelUp.Position
        m_labelDown.Style = m_labelUp.Style
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' This is the mouse-over counterpart of the pressed-text handler: it disables the over text
    ''' panel and empties both `txtOver` and `m_labelOver.Text`.
    ''' </summary>
    Private Sub OverCheckUseRaiseText_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OverCheckUseRaisedText.CheckedChanged
        button.OverUseTxtRaisedText = OverCheckUseRaisedText.Checked
        OverPanTxtRaisedText.Enabled = Not OverCheckUseRaisedText.Checked
        txtOver.Text = ""
        m_labelOver.Text = ""
        UpdatePreviewOver()
    End Sub

    ''' <summary>
    ''' This is the mouse-over counterpart of the pressed-settings handler: it copies font, position
    ''' and style from `m_labelUp` into `m_labelOver`.
    ''' </summary>
    Private Sub OverCheckUseRaiseSetting_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OverCheckUseRaisedTextSettings.CheckedChanged
        button.OverUseTxtRaisedSetting = OverCheckUseRaisedTextSettings.Checked
        OverPanTxtRaisedSetting.Enabled = Not OverCheckUseRaisedTextSettings.Checked
        Dim lfont As Integer
        m_labelUp.GetFont(lfont)
        m_labelOver.SetFont(lfont)

        m_labelOver.Position = m_labelUp.Position
        m_labelOver.Style = m_labelUp.Style

        UpdatePreviewOver()
    End Sub

    Private Sub ButLabelPressedFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButLabelPressedFont.Click
        ' `ChooseFont` is given the form handle and `m_labelDown`, and the pressed preview is
        ' redrawn afterwards.
        ChooseFont(m_kernel, Me.Handle, lang, slang, m_labelDown)
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' This does nothing during setup; afterwards the pressed label takes the position from the
    ''' position control.
    ''' </summary>
    Private Sub LmTextPosPressed_PositionChanged() Handles LmTextPosPressed.PositionChanged
        If Not m_blnInitDone Then Exit Sub
        m_labelDown.Position = LmTextPosPressed.Position
        UpdatePreviewPressed()
    End Sub

    Private Sub radEngravedPressed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEngravedPressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' All three radio handlers for the pressed style share this body. The style follows
        ' whichever radio is checked, so the outcome is the same whichever one raised the event.
        If radEngravedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewPressed()
    End Sub

    Private Sub radNonePressed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radNonePressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This is the same shared body as the engraved handler, kept so each radio's event updates
        ' `m_labelDown.Style`.
        If radEngravedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewPressed()
    End Sub

    Private Sub radEmbossedPressed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEmbossedPressed.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This is the same shared body again, for the embossed radio.
        If radEngravedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNonePressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedPressed.Checked Then m_labelDown.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewPressed()
    End Sub


    Private Sub ButLabelOverFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButLabelOverFont.Click
        ' This is the mouse-over counterpart of the pressed font button, applied to `m_labelOver`.
        ChooseFont(m_kernel, Me.Handle, lang, slang, m_labelOver)
        UpdatePreviewOver()
    End Sub

    Private Sub LmTextPosOver_PositionChanged() Handles LmTextPosOver.PositionChanged
        If Not m_blnInitDone Then Exit Sub
        ' During setup nothing is written; afterwards the over label takes the position from
        ' `LmTextPosOver`.
        m_labelOver.Position = LmTextPosOver.Position
        UpdatePreviewOver()
    End Sub

    Private Sub radEngravedOver_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEngravedOver.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' All three radio handlers for the mouse-over style share this body. `m_labelOver.Style`
        ' follows whichever radio is currently checked.
        If radEngravedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewOver()
    End Sub

    Private Sub radNoneOver_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radNoneOver.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This is the same shared body as the engraved-over handler.
        If radEngravedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewOver()
    End Sub

    Private Sub radEmbossedOver_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radEmbossedOver.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This is the same shared body again, for the embossed-over radio.
        If radEngravedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_ENGRAVED
        If radNoneOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_NONE
        If radEmbossedOver.Checked Then m_labelOver.Style = STYLE_TEXT.STYLE_TEXT_EMBOSSED
        UpdatePreviewOver()
    End Sub

#End Region

#Region "Interface"

    Private Sub SetTitle()
        ' The title is the base title followed by the object name in brackets; for example a title
        ' "Button" and an object name "B1" give "Button (B1)".
        Me.Text = m_title + " (" + button.ObjectName + ")"
    End Sub

    Private Sub HelpDlg()

        ' The help shown depends on the selected page of `TabControlGlobal`. Any page other than
        ' General, Action or Link falls back to the kernel help for `HELP_BUTTON`.
        Dim Page As TabPage = TabControlGlobal.TabPages(TabControlGlobal.SelectedIndex)
        If Page Is TabGeneral Then
            lmObjTabGeneral.Help()
        ElseIf Page Is TabAction Then
            LmTabAction.Help()
        ElseIf Page Is TabLink Then
            lmTabBranchPressed.Help()
        Else : m_kernel.Help(HELP_INDEX.HELP_BUTTON)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormButton_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the default help handling for this request.
        hlpevent.Handled = True
    End Sub
    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        ' Returns the result of `Validate` so callers still receive False when validation fails.
        Return Validate()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Returning True consumes Escape and Return so no further dialog-key handling runs.
        ' Setting `DialogResult` on a modal form closes it.
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Return True
        ElseIf keyData = Keys.Return Then
            ' `LmTabAction.OK` runs before `DialogResult` is set, so the action tab is processed
            ' before the dialog closes.
            LmTabAction.OK()
            Me.DialogResult = DialogResult.OK
            Return True
        Else
            ' All other keys get the normal dialog-key processing.
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

    Private Sub FormButton_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Detaching `SetTitle` stops later name changes on the general tab from updating this
        ' form's title.
        RemoveHandler lmObjTabGeneral.ObjectNameChanged, AddressOf SetTitle
    End Sub

    Private Sub butMaskUp_Click() Handles UCBitmapRaised.MaskClick
        ' The dialog is seeded with the raised state's mask source and with each of its masks in
        ' order.
        Dim newMask As New FormMaskAdmin
        newMask.Init(m_kernel)
        'On charge dans le .Net control les masks appliqués sur le bouton d'origine
        Dim l_nb As Integer
        button.GetMaskSource(0, newMask.Source)
        button.GetNMasks(0, l_nb)
        ' When `l_nb` is 0 the loop runs no times and the dialog opens with no masks.
        For i As Integer = 0 To l_nb - 1
            Dim l_type As String
            Dim l_FN As String
            button.GetMask(0, i, l_type, l_FN)
            newMask.PushMask(l_FN, l_type)
        Next

        '''''''MAskAdmin Appliqué sur le masks du objet Hyp d'origine
        newMask.ShowDialog(Me)
        ' The button is changed only on OK. The mask list is replaced wholesale: source first,
        ' then clear, then each dialog mask re-added in the dialog's order.
        If newMask.DialogResult = DialogResult.OK Then
            Dim l_typeMask As String
            Dim l_FilenameMask As String
            button.SetMaskSource(0, newMask.Source)
            button.ClearMasks(0)
            For i As Integer = 0 To newMask.GetMaskCount - 1
                newMask.GetMask(i, l_typeMask, l_FilenameMask)
                button.AddMask(0, l_FilenameMask, l_typeMask)
            Next
            ' After regenerating, the raised file name is read back from the button and the mask
            ' colours and preview are refreshed.
            button.ReGenerate()
            UCBitmapRaised.txtFN.Text = button.FilenameBitmapNotPress
            UpdateMaskColors()
            UpdatePreviewRaised()
        End If
        ' The dialog is disposed whether it ended with OK or not.
        newMask.Dispose()
    End Sub

    Private Sub butMaskDown_Click() Handles UCBitmapPressed.MaskClick
        ' This follows the same load, edit and write-back flow as the raised mask handler, for
        ' state index 1, and refreshes the pressed file name and preview.
        Dim newMask As New FormMaskAdmin
        newMask.Init(m_kernel)
        'On charge dans le .Net control les masks appliqués sur le bouton d'origine
        Dim l_nb As Integer
        button.GetMaskSource(1, newMask.Source)
        button.GetNMasks(1, l_nb)
        For i As Integer = 0 To l_nb - 1
            Dim l_type As String
            Dim l_FN As String
            button.GetMask(1, i, l_type, l_FN)
            newMask.PushMask(l_FN, l_type)
        Next

        '''''''MAskAdmin Appliqué sur le masks du objet Hyp d'origine
        newMask.ShowDialog(Me)
        If newMask.DialogResult = DialogResult.OK Then
            Dim l_typeMask As String
            Dim l_FilenameMask As String
            button.SetMaskSource(1, newMask.Source)
            button.ClearMasks(1)
            For i As Integer = 0 To newMask.GetMaskCount - 1
                newMask.GetMask(i, l_typeMask, l_FilenameMask)
                button.AddMask(1, l_FilenameMask, l_typeMask)
            Next
            button.ReGenerate()
            UCBitmapPressed.txtFN.Text = button.FilenameBitmapPress
            UpdateMaskColors()
            UpdatePreviewPressed()
        End If
        newMask.Dispose()
    End Sub

    Private Sub butMaskOver_Click() Handles UCBitmapOver.MaskClick
        ' This follows the same dialog flow, for state index 2, and refreshes the mouse-over file
        ' name and preview.
        Dim newMask As New FormMaskAdmin
        newMask.Init(m_kernel)
        'On charge dans le .Net control les masks appliqués sur le bouton d'origine
        Dim l_nb As Integer
        button.GetMaskSource(2, newMask.Source)
        button.GetNMasks(2, l_nb)
        For i As Integer = 0 To l_nb - 1
            Dim l_type As String
            Dim l_FN As String
            button.GetMask(2, i, l_FN, l_type)
            newMask.PushMask(l_type, l_FN)
        Next

        '''''''MAskAdmin Appliqué sur le masks du objet Hyp d'origine

        newMask.ShowDialog(Me)
        If newMask.DialogResult = DialogResult.OK Then
            Dim l_typeMask As String
            Dim l_FilenameMask As String
            button.SetMaskSource(2, newMask.Source)
            button.ClearMasks(2)
            For i As Integer = 0 To newMask.GetMaskCount - 1
                newMask.GetMask(i, l_typeMask, l_FilenameMask)
                button.AddMask(2, l_FilenameMask, l_typeMask)
            Next
            button.ReGenerate()
            UCBitmapOver.txtFN.Text = button.FilenameBitmapMouseOver
            UpdateMaskColors()
            UpdatePreviewOver()
        End If
        newMask.Dispose()
    End Sub

    Private Sub txtButTextOver_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOver.TextChanged
        ' The over label text follows the text box on every keystroke, and the over preview is
        ' redrawn each time.
        m_labelOver.Text = txtOver.Text
        UpdatePreviewOver()
    End Sub

    Private Sub txtLeftOver_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLeftOver.TextChanged
        ' `CInt` turns "12" into 12 and "12.5" into 12. Empty or non-numeric text throws, is
        ' ignored, and leaves the previous `OffsetX` in place; the preview is still redrawn.
        Try
            m_labelOver.OffsetX = CInt(txtLeftOver.Text)
        Catch
        End Try
        UpdatePreviewOver()
    End Sub

    Private Sub txtTopOver_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTopOver.TextChanged
        ' `OffsetY` follows the same rule: unparsable text keeps the last valid value.
        Try
            m_labelOver.OffsetY = CInt(txtTopOver.Text)
        Catch
        End Try
        UpdatePreviewOver()
    End Sub

    ''' <summary>
    ''' This positions `PanelPreview` inside `PanelBackPreview`, leaving 4 pixels of margin in total
    ''' across each dimension.
    ''' </summary>
    Private Sub SizePanelPreview(ByVal PanelBackPreview As Panel, ByRef PanelPreview As Panel)
        Dim l_w1 As Object, l_h1 As Object
        Dim l_hfinal As Integer, l_wfinal As Integer, l_leftfinal As Integer, l_topfinal As Integer
        l_w1 = PanelBackPreview.Width - 4
        l_h1 = PanelBackPreview.Height - 4
        ' If `button.w` or `button.h` exceeds the available size, the rectangle comes from
        ' `GetBestFitRect`. Otherwise it keeps `button.w` and `button.h` and is centred: a back
        ' panel of 104 by 64 gives 100 by 60, so w 40 and h 20 give left 30 and top 20.
        If button.w > l_w1 Or button.h > l_h1 Then
            button.GetBestFitRect(button.w, button.h, l_w1, l_h1, l_leftfinal, l_topfinal, l_wfinal, l_hfinal)
        Else
            l_wfinal = button.w
            l_hfinal = button.h
            ' The division yields a fractional value that is converted to Integer on assignment.
            ' For example, (100 - 41) / 2 = 29.5 becomes 30.
            l_leftfinal = (l_w1 - l_wfinal) / 2
            l_topfinal = (l_h1 - l_hfinal) / 2
        End If
        PanelPreview.Left = l_leftfinal
        PanelPreview.Top = l_topfinal
        PanelPreview.Width = l_wfinal
        PanelPreview.Height = l_hfinal
    End Sub

    Private Sub PanelPreviewRaised_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewRaised.Paint
        ' Painting can happen before a button is assigned, so nothing is drawn then.
        If button Is Nothing Then Exit Sub

        SizePanelPreview(PanelBackPreviewRaised, PanelPreviewRaised)
        ' The panel is resized on each paint, then the button draws state 0 into the panel's
        ' window handle.
        button.DrawInWindow(0, PanelPreviewRaised.Handle)
    End Sub

    Private Sub PanelPreviewPressed_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewPressed.Paint
        If button Is Nothing Then Exit Sub
        SizePanelPreview(PanelBackPreviewPressed, PanelPreviewPressed)
        ' This draws state 1 after the same resize.
        button.DrawInWindow(1, PanelPreviewPressed.Handle)
    End Sub

    Private Sub PanelPreviewOver_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelPreviewOver.Paint
        If button Is Nothing Then Exit Sub
        SizePanelPreview(PanelBackPreviewOver, PanelPreviewOver)
        ' This draws state 2 after the same resize.
        button.DrawInWindow(2, PanelPreviewOver.Handle)
    End Sub

    'Changement des couleurs de masque
    Private Sub UcLibColorComboR1_SettingChanged() Handles UCBitmapRaised.Setting1Changed
        ' This handler requires at least one raised mask because it rewrites entry 0.
        If Not m_blnInitDone Then Exit Sub
        Dim nb As Integer
        button.GetNMasks(0, nb)
        If nb = 0 Then Exit Sub
        ' `Dim x(nb - 1)` gives `nb` elements; for example, `nb` = 3 gives indices 0 to 2.
        Dim lTMasks(nb - 1) As String
        Dim lFMasks(nb - 1) As String
        '3-Récupération de l'état du bouton raised
        For i As Integer = 0 To nb - 1
            ' Every mask is read so the list can be rebuilt in the same order with only one entry
            ' changed.
            button.GetMask(0, i, lTMasks(i), lFMasks(i))
        Next
        'Modification
        lFMasks(0) = UCBitmapRaised.UcLibColorCombo1.Couleur
        'd'où reconstruction du masque
        button.ClearMasks(0)
        ' The masks are cleared and re-added in their original order, so positions are kept. With
        ' three masks, only index 0 carries the new colour.
        For i As Integer = 0 To nb - 1
            button.AddMask(0, lTMasks(i), lFMasks(i))
        Next

        UpdateMaskColors()
        ' The colour list always updates, but regeneration and redraw happen only when
        ' `CanRegenerate` is true.
        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewRaised()
        End If
    End Sub
    Private Sub UcLibColorComboR2_SettingChanged() Handles UCBitmapRaised.Setting2Changed
        If Not m_blnInitDone Then Exit Sub
        Dim nb As Integer
        button.GetNMasks(0, nb)
        ' This handler rewrites entry 1, so it needs at least two raised masks and otherwise does
        ' nothing.
        If nb < 2 Then Exit Sub
        Dim lTMasks(nb - 1) As String
        Dim lFMasks(nb - 1) As String
        '3-Récupération de l'état du bouton raised
        For i As Integer = 0 To nb - 1
            button.GetMask(0, i, lTMasks(i), lFMasks(i))
        Next
        'Modification
        lFMasks(1) = UCBitmapRaised.UcLibColorCombo2.Couleur
        'd'où reconstruction du masque
        button.ClearMasks(0)
        For i As Integer = 0 To nb - 1
            button.AddMask(0, lTMasks(i), lFMasks(i))
        Next

        UpdateMaskColors()
        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewRaised()
        End If
    End Sub
    ''' <summary>
    ''' This is the pressed-state counterpart of the first raised colour handler, working on state
    ''' index 1 and redrawing the pressed preview.
    ''' </summary>
    Private Sub UcLibColorComboD1_SettingChanged() Handles UCBitmapPressed.Setting1Changed
        If Not m_blnInitDone Then Exit Sub
        Dim nb As Integer
        button.GetNMasks(1, nb)
        If nb = 0 Then Exit Sub
        Dim lTMasks(nb - 1) As String
        Dim lFMasks(nb - 1) As String
        '3-Récupération de l'état du bouton pressed
        For i As Integer = 0 To nb - 1
            button.GetMask(1, i, lTMasks(i), lFMasks(i))
        Next
        'Modification
        lFMasks(0) = UCBitmapPressed.UcLibColorCombo1.Couleur
        'd'où reconstruction du masque
        button.ClearMasks(1)
        For i As Integer = 0 To nb - 1
            button.AddMask(1, lTMasks(i), lFMasks(i))
        Next

        UpdateMaskColors()
        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewPressed()
        End If
    End Sub
#End Region


End Class
