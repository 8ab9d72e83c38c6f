' Edits how one text branch's links look, with one set of settings for the active link and one for
' the visited link, and runs its dialog keys and help. OnActivated fills the action tab, the
' branch tab and the link settings once. After that, the check boxes and the colour panels'
' BackColor values hold the whole edited state. Any change to a style, colour or transparency box
' repaints a preview panel, whose Paint handler draws the sample through DrawSetupLinkWindow.
' ButOk_Click writes both link settings back to m_txtbranch and closes the form, and Enter takes
' the same path.
Option Strict Off
Option Explicit On

Imports LMUTILCOM6
Imports LMHypKernelWrp6
Imports MellaRex
Imports LMHypTxtWRP6

Partial Public Class FormTxtBranch
   Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Gives the active-link preview the document background, or Transparent when the document
   ''' reports a transparent background. Invalidate, then a BackColor change, then Update forces a
   ''' repaint at once, so PanelALinkPreview_Paint redraws the sample with the current settings
   ''' before this returns.
   ''' </summary>
   Private Sub UpdateALinkPreview()
       Dim lintBlue As Integer
       Dim lclrBack As System.Drawing.Color
       Dim lintGreen As Integer
       Dim blnTransparent As Boolean
       Dim lintRed As Integer
       m_txt.GetDocumentBackgroundColor(lintRed, lintGreen, lintBlue, blnTransparent)
       lclrBack = New System.Drawing.Color
       If Not blnTransparent Then
           lclrBack = System.Drawing.Color.FromArgb(lintRed, lintGreen, lintBlue)
       Else
           lclrBack = System.Drawing.Color.Transparent
       End If

       Me.PanelALinkPreview.Invalidate()
       Me.PanelALinkPreview.BackColor = lclrBack
       Me.PanelALinkPreview.Update()
   End Sub

   ''' <summary>
   ''' Same as UpdateALinkPreview, but for the visited-link preview panel and its Paint handler.
   ''' </summary>
   Private Sub UpdateVLinkPreview()
       Dim lintBlue As Integer
       Dim lclrBack As System.Drawing.Color
       Dim lintGreen As Integer
       Dim blnTransparent As Boolean
       Dim lintRed As Integer
       m_txt.GetDocumentBackgroundColor(lintRed, lintGreen, lintBlue, blnTransparent)
       lclrBack = New System.Drawing.Color
       If Not blnTransparent Then
           lclrBack = System.Drawing.Color.FromArgb(lintRed, lintGreen, lintBlue)
       Else
           lclrBack = System.Drawing.Color.Transparent
       End If

       Me.PanelVLinkPreview.Invalidate()
       Me.PanelVLinkPreview.BackColor = lclrBack
       Me.PanelVLinkPreview.Update()
   End Sub

   ''' <summary>
   ''' state arrives as Object and goes into the Boolean Visible property. Option Strict Off lets
   ''' that conversion happen at run time.
   ''' </summary>
   Private Sub UpdateSampleALinkVisbleState(ByVal state As Object)
       Me.PanelALinkPreview.Visible = state
   End Sub

   Private Sub UpdateSampleVLinkVisbleState(ByVal state As Object)
       Me.PanelVLinkPreview.Visible = state
   End Sub

   ''' <summary>
   ''' m_IsDoingSometing starts True and is replaced by the action tab's own answer only when the
   ''' branch has no LinkTo target. Example: LinkTo "" with IsDoingSometing() False leaves it False.
   ''' </summary>
   Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
       m_IsDoingSometing = True

       If m_branch.LinkTo = "" Then
           m_IsDoingSometing = Me.LmTabAction.IsDoingSometing()
       End If

       ' The action tab commits its data before the link settings are written and the form closes.
       Me.LmTabAction.OK()

       ' Write back the link hyper text properties
       m_txtbranch.SetDataActiveLink(Me.CheckALink.Checked, PanelALinkColor.BackColor.R, PanelALinkColor.BackColor.G, PanelALinkColor.BackColor.B, Me.CheckAStrike.Checked, Me.CheckAUnderline.Checked, Me.PanelALinkBKColor.BackColor.R, Me.PanelALinkBKColor.BackColor.G, Me.PanelALinkBKColor.BackColor.B, Me.CheckATransBKColor.Checked)
       m_txtbranch.SetDataVisitedLink(Me.CheckVLink.Checked, Me.PanelVLinkColor.BackColor.R, Me.PanelVLinkColor.BackColor.G, Me.PanelVLinkColor.BackColor.B, Me.CheckVStrike.Checked, Me.CheckVUnderline.Checked, Me.PanelVLinkBKColor.BackColor.R, Me.PanelVLinkBKColor.BackColor.G, Me.PanelVLinkBKColor.BackColor.B, Me.CheckVTransBKColor.Checked)

       Me.Close()
   End Sub

   ''' <summary>
   ''' The event names and descriptions come as two arrays from m_txtbranch and go to the action tab
   ''' together with the branch name.
   ''' </summary>
   Private Sub FillActionTab()
       Dim lstrDescription() As String
       Dim lstrAction() As String
       m_txtbranch.GetEventsName(lstrAction)
       m_txtbranch.GetEventsDescription(lstrDescription)
       Me.LmTabAction.SetTabActionData(m_lang, m_slang, m_kernel, m_txt, m_branch.BranchName, False, True, True, m_tooltip, lstrAction, lstrDescription)
       m_txt.ObjectName = m_currentname
       Me.LmTabAction.ActivateForm()
   End Sub

   Private Sub FillBranchTab()
       Me.LmTabBranch1.SetKernel(m_kernel)
       Me.LmTabBranch1.SetBranch(m_branch)
   End Sub


   ' hyper text properties of the active and visited link
   Private Sub FillHyperTextProperties()
       Dim lintB As Integer, lintBackgroundB As Integer, lintBackgroundG As Integer, lintBackgroundR As Integer
       Dim lintBackgroundTrans As Integer, lintG As Integer, lintR As Integer
       ' background color of the main text
       m_txt.GetDocumentBackgroundColor(lintBackgroundR, lintBackgroundG, lintBackgroundB, lintBackgroundTrans)
       ' Active link hyper text Properties
       m_txtbranch.GetDataActiveLink(Me.CheckALink.Checked, lintR, lintG, lintB, Me.CheckAStrike.Checked, Me.CheckAUnderline.Checked, lintBackgroundR, lintBackgroundG, lintBackgroundB, Me.CheckATransBKColor.Checked)
       Me.PanelALinkColor.BackColor = System.Drawing.Color.FromArgb(lintR, lintG, lintB)
       Me.PanelALinkBKColor.BackColor = System.Drawing.Color.FromArgb(lintBackgroundR, lintBackgroundG, lintBackgroundB)
       ' Visited link hyper text properties
       m_txtbranch.GetDataVisitedLink(Me.CheckVLink.Checked, lintR, lintG, lintB, Me.CheckVStrike.Checked, Me.CheckVUnderline.Checked, lintBackgroundR, lintBackgroundG, lintBackgroundB, Me.CheckVTransBKColor.Checked)
       Me.PanelVLinkColor.BackColor = System.Drawing.Color.FromArgb(lintR, lintG, lintB)
       Me.PanelVLinkBKColor.BackColor = System.Drawing.Color.FromArgb(lintBackgroundR, lintBackgroundG, lintBackgroundB)

       ' A link's settings panel is enabled only when its link box is checked. The sample follows
       ' that state.
       Me.PanelALink.Enabled = Me.CheckALink.Checked
       Me.PanelVLink.Enabled = Me.CheckVLink.Checked

       Me.UpdateSampleALinkVisbleState(Me.PanelALink.Enabled)
       Me.UpdateSampleVLinkVisbleState(Me.PanelVLink.Enabled)
   End Sub

   ''' <summary>
   ''' OnActivated runs on every activation, but the m_blnInitDone guard lets it load the form only
   ''' the first time. The kernel must be fetched before FillActionTab passes m_kernel on.
   ''' </summary>
   Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
       If m_blnInitDone Then Exit Sub
       m_branch.GetKernel(m_kernel)
       Me.FillActionTab()
       Me.FillBranchTab()
       Me.FillHyperTextProperties()
       ' This flag is set only after the fill. A CheckedChanged event raised while
       ' FillHyperTextProperties sets the boxes therefore finds it False, and the stored
       ' visited-link colours are not replaced by defaults.
       m_blnInitDone = True
   End Sub

   Private Sub CheckALink_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckALink.CheckedChanged
       Me.PanelALink.Enabled = Me.CheckALink.Checked
       Me.UpdateSampleALinkVisbleState(Me.PanelALink.Enabled)
   End Sub

   ''' <summary>
   ''' When the user turns the visited link on after the form is loaded, its colours and styles are
   ''' reset from the main hypertext's defaults through GetDataDefaultVisitedLink. Turning it off
   ''' only hides the sample. The active-link box has no such reset.
   ''' </summary>
   Private Sub CheckVLink_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckVLink.CheckedChanged
       Me.PanelVLink.Enabled = Me.CheckVLink.Checked

       Dim lintB As Integer
       Dim lintBackgroundB As Integer
       Dim lintBackgroundG As Integer
       Dim lintBackgroundR As Integer
       Dim lintG As Integer
       Dim lintR As Integer

       If Me.PanelVLink.Enabled And m_blnInitDone Then
           ' init the unselected part with the link properties on main hypertext
           m_txtbranch.GetDataDefaultVisitedLink(m_txt, lintR, lintG, lintB, Me.CheckVStrike.Checked, Me.CheckVUnderline.Checked, lintBackgroundR, lintBackgroundG, lintBackgroundB, Me.CheckVTransBKColor.Checked)
           Me.PanelVLinkColor.BackColor = System.Drawing.Color.FromArgb(lintR, lintG, lintB)
           Me.PanelVLinkBKColor.BackColor = System.Drawing.Color.FromArgb(lintBackgroundR, lintBackgroundG, lintBackgroundB)
       End If
       ' update preview
       Me.UpdateSampleVLinkVisbleState(Me.PanelVLink.Enabled)
   End Sub

   ' color boxes for the visited link
   Private Sub ButVLinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButVLinkColor.Click
       Dim selectedColor As System.Drawing.Color

       selectedColor = New System.Drawing.Color
       selectedColor = System.Drawing.Color.FromArgb(PanelVLinkColor.BackColor.R, PanelVLinkColor.BackColor.G, PanelVLinkColor.BackColor.B)
       If Not KernelUtil.ChooseColor(m_kernel, Me, selectedColor, selectedColor) Then Return
       Me.PanelVLinkColor.BackColor = selectedColor
       Me.UpdateVLinkPreview()
   End Sub

   Private Sub ButVLinkBKColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButVLinkBKColor.Click
       Dim selectedColor As System.Drawing.Color

       selectedColor = New System.Drawing.Color
       selectedColor = System.Drawing.Color.FromArgb(Me.PanelVLinkBKColor.BackColor.R, PanelVLinkBKColor.BackColor.G, PanelVLinkBKColor.BackColor.B)
       If Not KernelUtil.ChooseColor(m_kernel, Me, selectedColor, selectedColor) Then Return
       Me.PanelVLinkBKColor.BackColor = selectedColor
       Me.UpdateVLinkPreview()
   End Sub

   ' Color boxes for the active link
   Private Sub ButALinkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButALinkColor.Click
       Dim selectedColor As System.Drawing.Color

       selectedColor = New System.Drawing.Color
       selectedColor = System.Drawing.Color.FromArgb(Me.PanelALinkColor.BackColor.R, PanelALinkColor.BackColor.G, PanelALinkColor.BackColor.B)
       If Not KernelUtil.ChooseColor(m_kernel, Me, selectedColor, selectedColor) Then Return
       Me.PanelALinkColor.BackColor = selectedColor
       Me.UpdateALinkPreview()
   End Sub

   Private Sub ButALinkBKColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButALinkBKColor.Click
       Dim selectedColor As System.Drawing.Color

       selectedColor = New System.Drawing.Color
       selectedColor = System.Drawing.Color.FromArgb(Me.PanelALinkBKColor.BackColor.R, PanelALinkBKColor.BackColor.G, PanelALinkBKColor.BackColor.B)
       If Not KernelUtil.ChooseColor(m_kernel, Me, selectedColor, selectedColor) Then Return
       Me.PanelALinkBKColor.BackColor = selectedColor
       Me.UpdateALinkPreview()
   End Sub

   ''' <summary>
   ''' The style and transparency boxes store nothing themselves. They only trigger a repaint, and
   ''' the Paint handler reads their Checked values.
   ''' </summary>
   Private Sub CheckAStrike_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckAStrike.CheckedChanged
       Me.UpdateALinkPreview()
   End Sub

   Private Sub CheckAUnderline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckAUnderline.CheckedChanged
       Me.UpdateALinkPreview()
   End Sub

   Private Sub CheckATransBKColor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckATransBKColor.CheckedChanged
       Me.UpdateALinkPreview()
   End Sub

   ''' <summary>
   ''' Draws the active-link sample into the panel's window handle from the current colours and
   ''' boxes. It runs on each repaint, including the forced repaint in UpdateALinkPreview.
   ''' </summary>
   Private Sub PanelALinkPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelALinkPreview.Paint
       m_txtbranch.DrawSetupLinkWindow(m_txt, Me.PanelALinkPreview.Handle, Me.PanelALinkColor.BackColor.R, Me.PanelALinkColor.BackColor.G, Me.PanelALinkColor.BackColor.B, Me.CheckAStrike.Checked, Me.CheckAUnderline.Checked, Me.PanelALinkBKColor.BackColor.R, Me.PanelALinkBKColor.BackColor.G, Me.PanelALinkBKColor.BackColor.B, Me.CheckATransBKColor.Checked)
   End Sub

   Private Sub CheckVStrike_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckVStrike.CheckedChanged
       Me.UpdateVLinkPreview()
   End Sub

   Private Sub CheckVUnderline_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckVUnderline.CheckedChanged
       Me.UpdateVLinkPreview()
   End Sub

   Private Sub CheckVTransBKColor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckVTransBKColor.CheckedChanged
       Me.UpdateVLinkPreview()
   End Sub

   ''' <summary>
   ''' Visited-link twin of PanelALinkPreview_Paint, drawing into PanelVLinkPreview's handle.
   ''' </summary>
   Private Sub PanelVLinkPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelVLinkPreview.Paint
       m_txtbranch.DrawSetupLinkWindow(m_txt, Me.PanelVLinkPreview.Handle, Me.PanelVLinkColor.BackColor.R, Me.PanelVLinkColor.BackColor.G, Me.PanelVLinkColor.BackColor.B, Me.CheckVStrike.Checked, Me.CheckVUnderline.Checked, Me.PanelVLinkBKColor.BackColor.R, Me.PanelVLinkBKColor.BackColor.G, Me.PanelVLinkBKColor.BackColor.B, Me.CheckVTransBKColor.Checked)
   End Sub

#Region "context help section"

   ''' <summary>
   ''' Help depends on the selected tab. The action tab gives its own help, and every other tab
   ''' opens kernel help topic 19.
   ''' </summary>
   Private Sub HelpDlg()
       If Me.TabControl1.TabPages(Me.TabControl1.SelectedIndex) Is Me.TabAction Then
           Me.LmTabAction.Help()
       Else
           m_kernel.Help(19)
       End If
   End Sub

   Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
       HelpDlg()
   End Sub

   ''' <summary>
   ''' Setting Handled stops the F1 request from going on to parent controls after the dialog's help
   ''' is shown.
   ''' </summary>
   Private Sub FormTxtBranch_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
       HelpDlg()
       hlpevent.Handled = True
   End Sub

   ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
   Public Overrides Function ValidateChildren() As Boolean
       Return Validate()
   End Function

   ''' <summary>
   ''' Escape closes the form with Cancel, and no link settings are written. Enter sets OK and then
   ''' runs ButOk_Click, so it saves the same way as the button. Returning True marks the key as
   ''' used, so no default button or control also acts on it. Other keys go to the base form.
   ''' </summary>
   Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
       If keyData = Keys.Escape Then
           Me.DialogResult = Windows.Forms.DialogResult.Cancel
           Me.Close()
           Return True
       ElseIf keyData = Keys.Enter Then
           Me.DialogResult = Windows.Forms.DialogResult.OK
           Me.ButOk_Click(Nothing, Nothing)
           Me.Close()
           Return True
       End If

       Return MyBase.ProcessDialogKey(keyData)
   End Function
#End Region

End Class
