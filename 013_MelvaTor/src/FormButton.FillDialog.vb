' Loads a button object's settings into this dialog's tabs and writes the user's edits back to the
' button, redrawing a preview for the raised, pressed or mouse-over state. On its first
' activation, OnActivated gets the kernel from the button. It then fills the appearance, general,
' action and branch tabs in that order and sets m_blnInitDone. Most handlers exit while
' m_blnInitDone is False, so values the fill methods put into controls are not echoed back to the
' button. The text, offset, width, font and show-pressed handlers have no such guard. The
' m_labelUp, m_labelDown and m_labelOver fields are copies of the button's labels that the
' handlers edit between fills.
Imports System.Runtime.InteropServices

Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports MellaRex
Imports LMWebCreatorButtonLibRes6

Partial Public Class FormButton
    Inherits System.Windows.Forms.Form

#Region "Fill dialog"
#Region "Actions"
    ' Fill Actions data to the TabActions
    Private Sub FillActionTab()
        ' The three out-values are filled by the button before the action tab receives all of
        ' them, with the kernel and the language settings, in a single call.
        Dim tooltip As CLMToolTip
        Dim eventsName() As String
        Dim eventsDescription() As String

        button.GetToolTip(tooltip)
        button.GetEventsName(eventsName)
        button.GetEventsDescription(eventsDescription)

        LmTabAction.SetTabActionData(lang, slang, m_kernel, button, "", True, True, True, tooltip, eventsName, eventsDescription)
    End Sub
#End Region

#Region "General"
    ' Fill general data to the TabGeneral
    Private Sub FillGeneralTab()
        ' Declared Long so they can be passed straight to GetDefaultWH and GetDefaultPosition.
        Dim w As Long, h As Long
        Dim x As Long, y As Long

        ' Get button default size and position
        button.GetDefaultWH(w, h)
        ' w and h come from the button and are passed to the kernel with x and y. The four values
        ' as they stand after this call become the general tab's default size and position.
        m_kernel.GetDefaultPosition(x, y, w, h)

        lmObjTabGeneral.SetDefaultSizeAndPos(x, y, w, h)

        'Fill motif data
        lmObjTabGeneral.SetKernel(m_kernel)
        ' The kernel is handed to the tab before the button object and the "But" tag, matching the
        ' order used for every other control in this dialog.
        lmObjTabGeneral.SetObjet(button, "But")
    End Sub
#End Region

#Region "Branches"
    ''' <summary>
    ''' Branch index 0 feeds the pressed tab and index 1 feeds the raised tab. Both tabs receive the
    ''' kernel before their branch.
    ''' </summary>
    Private Sub FillBranchTab()
        Dim branchDown As CLMBranch
        Dim branchUp As CLMBranch

        lmTabBranchPressed.SetKernel(m_kernel)
        lmTabBranchRaised.SetKernel(m_kernel)

        button.GetBranch(0, branchDown)
        lmTabBranchPressed.SetBranch(branchDown)
        ' For an invisible button the show-pressed box is hidden. Otherwise it is checked and
        ' shown only when branch 0 shows its stamp; when the stamp is off, the box keeps whatever
        ' state it already had.
        If (button.ButtonStyle = 0) Then   'Invisible
            chkShowPressed.Visible = False
        Else
            If (branchDown.IsShowStamp) Then
                chkShowPressed.Checked = True
                chkShowPressed.Visible = True
            End If
        End If

        button.GetBranch(1, branchUp)
        lmTabBranchRaised.SetBranch(branchUp)
    End Sub
#End Region

#Region "Appearances"
    ' Fill the buttons settings
    Private Sub FillButtonTab()

        ' Each bitmap editor gets the kernel before its controls are touched.
        UCBitmapRaised.SetKernel(m_kernel)
        UCBitmapPressed.SetKernel(m_kernel)
        UCBitmapOver.SetKernel(m_kernel)

        ' All six mask color combos start hidden; UpdateMaskColors then shows only the ones with a
        ' mask to display.
        UCBitmapRaised.UcLibColorCombo1.Visible = False
        UCBitmapRaised.UcLibColorCombo2.Visible = False
        UCBitmapPressed.UcLibColorCombo1.Visible = False
        UCBitmapPressed.UcLibColorCombo2.Visible = False
        UCBitmapOver.UcLibColorCombo1.Visible = False
        UCBitmapOver.UcLibColorCombo2.Visible = False

        'Appearance
        Select Case button.ButtonStyle
            ' Style values 0 to 3 each pick one radio. Settings are shown for every style except
            ' invisible (0). Any other value leaves the radios and the panel as they were.
            Case 1   '2D
                rad2D.Checked = True
                PanelSettings.Show()
            Case 2   '3D
                rad3D.Checked = True
                PanelSettings.Show()
            Case 3   'Image
                radImage.Checked = True
                PanelSettings.Show()
            Case 0   'Invisible
                radInvisible.Checked = True
                PanelSettings.Hide()
        End Select

        'Check-state
        chk2state.Checked = button.Is2States
        chkDownPos.Checked = button.IsPressOnStart

        'Managing pages
        TabControlLink.TabPages.Remove(TabLink1)
        ' TabLink1 is always removed first and then re-added only for two-state buttons, so it
        ' appears at most once and, when present, sits after the other pages.
        If button.Is2States Then
            TabControlLink.TabPages.Add(TabLink1)
        End If

        'Filling bitmap settings
        UCBitmapRaised.txtFN.Text = button.FilenameBitmapNotPress
        UCBitmapPressed.txtFN.Text = button.FilenameBitmapPress
        UCBitmapOver.txtFN.Text = button.FilenameBitmapMouseOver
        txtFNmask.Text = button.FilenameBitmapMask

        'Old mask is defined in button properties
        If txtFNmask.Text = "" Then
            ' An empty mask file name drops the old-mask page and selects the raised page.
            ' Disabling TabOldMask is the flag AddTabOver reads to keep the page out when it
            ' rebuilds the tabs.
            TabControl.TabPages.Remove(TabOldMask)
            TabControl.SelectedTab = TabRaised
            TabOldMask.Enabled = False
        End If

        ' Runs after the combos were hidden above, so combos for bitmaps without masks stay
        ' hidden.
        UpdateMaskColors()

        ' Retrieve bitmap sizes
        UC2DRaised.txtEpaisseur.Text = button.FrameWidthRaised
        UC2DPressed.txtEpaisseur.Text = button.FrameWidthPressed
        UC2DOver.txtEpaisseur.Text = button.FrameWidthOver

        'Read label Up properties and update corresponding variables
        button.GetLabelUp(m_labelUp)
        ' m_labelUp is kept as a field because the style radios, the position control and the font
        ' dialog edit it later. Unlike the pressed and over labels, no offsets are loaded for it.
        txtRaised.Text = m_labelUp.Text
        LmTextPosRaised.Position = m_labelUp.Position
        ' Style 0 checks the engraved radio, 1 the none radio and 2 the embossed radio. Each case
        ' sets all three radios, so exactly one is checked. Other values leave the radios
        ' unchanged.
        Select Case m_labelUp.Style
            Case 0   '  NORMAL  (0) --> SELECTED
                radEngravedRaised.Checked = True
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = False
            Case 1   '  NONE    (1)
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = False
                radNoneRaised.Checked = True
            Case 2   '  LIGHTED  (2)
                radEngravedRaised.Checked = False
                radEmbossedRaised.Checked = True
                radNoneRaised.Checked = False
        End Select

        'Read label down properties and update corresponding variables
        button.GetLabelDn(m_labelDown)
        txtPressed.Text = m_labelDown.Text
        LmTextPosPressed.Position = m_labelDown.Position
        ' Setting these texts fires the unguarded offset handlers, which parse the same numbers
        ' back into m_labelDown and redraw the pressed preview during filling.
        txtLeftPressed.Text = m_labelDown.OffsetX
        txtTopPressed.Text = m_labelDown.OffsetY
        Select Case m_labelDown.Style
            Case 0   '  NORMAL  (0) --> SELECTED
                radEngravedPressed.Checked = True
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = False
            Case 1   '  NONE    (1)
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = False
                radNonePressed.Checked = True
            Case 2   '  LIGHTED  (2)
                radEngravedPressed.Checked = False
                radEmbossedPressed.Checked = True
                radNonePressed.Checked = False
        End Select

        'Read label over properties and update corresponding variables
        button.GetLabelOver(m_labelOver)
        ' Same loading as the pressed label, including offsets, for the mouse-over label.
        txtOver.Text = m_labelOver.Text
        LmTextPosOver.Position = m_labelOver.Position
        txtLeftOver.Text = m_labelOver.OffsetX
        txtTopOver.Text = m_labelOver.OffsetY
        Select Case m_labelOver.Style
            Case 0   '  NORMAL  (0) --> SELECTED
                radEngravedOver.Checked = True
                radEmbossedOver.Checked = False
                radNoneOver.Checked = False
            Case 1   '  NONE    (1)
                radEngravedOver.Checked = False
                radEmbossedOver.Checked = False
                radNoneOver.Checked = True
            Case 2   '  LIGHTED  (2)
                radEngravedOver.Checked = False
                radEmbossedOver.Checked = True
                radNoneOver.Checked = False
        End Select
    End Sub

#Region "Mask management"
    ''' <summary>
    ''' The configure button is enabled only when the button reports no mask. For bitmaps 0
    ''' (raised), 1 (pressed) and 2 (over), the first two mask colors go to combos 1 and 2. With
    ''' nBMP = 1, combo 1 shows its color and combo 2 is hidden. With nBMP = 3, both combos show
    ''' colors, and the third mask is fetched but not displayed.
    ''' </summary>
    Private Sub UpdateMaskColors()
        Dim nBMP As Integer
        Dim strColor As String
        Dim index As Integer

        If button.IsMaskAvailable Then
            butConfigure.Enabled = False
        Else
            butConfigure.Enabled = True
        End If

        'Raised mask
        button.GetNMasks(0, nBMP)
        ' It can be that there is no mask on this bitmap
        If nBMP = 0 Then
            UCBitmapRaised.UcLibColorCombo1.Visible = False
        End If

        'In all cases, it must display at least 2 colors
        If nBMP < 2 Then
            UCBitmapRaised.UcLibColorCombo2.Visible = False
        End If

        Dim strMask As String
        ' When nBMP is 0 the loop body never runs and both combos stay hidden.
        For index = 0 To nBMP - 1
            button.GetMask(0, index, strMask, strColor)
            Select Case index
                Case 0
                    UCBitmapRaised.UcLibColorCombo1.Couleur = strColor
                    UCBitmapRaised.UcLibColorCombo1.Visible = True
                Case 1
                    UCBitmapRaised.UcLibColorCombo2.Couleur = strColor
                    UCBitmapRaised.UcLibColorCombo2.Visible = True
            End Select
        Next

        'Pressed mask
        button.GetNMasks(1, nBMP)
        ' It can be that there is no mask on this bitmap
        If nBMP = 0 Then
            UCBitmapPressed.UcLibColorCombo1.Visible = False
        End If

        'In all cases, it must display at least 2 colors
        If nBMP < 2 Then
            UCBitmapPressed.UcLibColorCombo2.Visible = False
        End If

        For index = 0 To nBMP - 1
            button.GetMask(1, index, strMask, strColor)
            Select Case index
                Case 0
                    UCBitmapPressed.UcLibColorCombo1.Couleur = strColor
                    UCBitmapPressed.UcLibColorCombo1.Visible = True
                Case 1
                    UCBitmapPressed.UcLibColorCombo2.Couleur = strColor
                    UCBitmapPressed.UcLibColorCombo2.Visible = True
            End Select
        Next

        'Mouse Over mask
        button.GetNMasks(2, nBMP)
        ' It can be that there is no mask on this bitmap
        If nBMP = 0 Then
            UCBitmapOver.UcLibColorCombo1.Visible = False
        End If

        'In all cases, it must display at least 2 colors
        If nBMP < 2 Then
            UCBitmapOver.UcLibColorCombo2.Visible = False
        End If

        For index = 0 To nBMP - 1
            button.GetMask(2, index, strMask, strColor)
            Select Case index
                Case 0
                    UCBitmapOver.UcLibColorCombo1.Couleur = strColor
                    UCBitmapOver.UcLibColorCombo1.Visible = True
                Case 1
                    UCBitmapOver.UcLibColorCombo2.Couleur = strColor
                    UCBitmapOver.UcLibColorCombo2.Visible = True
            End Select
        Next
    End Sub
#End Region
#End Region
#End Region

#Region "Events"
#Region "Raised"
    ''' <summary>
    ''' FromArgb(r, g, b) builds an opaque color from the stored RGB. The same variable is the
    ''' dialog's input and output, so the current color is preselected. The transparency flag is
    ''' written back exactly as it was read.
    ''' </summary>
    Private Sub butColFondRaised_Click() Handles UC2DRaised.ColFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim col As System.Drawing.Color
        Dim trs As Boolean

        'Get current color
        button.GetBackgroundColorRaised(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        ' When ChooseColor returns False the button is left untouched and no preview is redrawn.
        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetBackgroundColorRaised(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' Same read, choose and write sequence as the background handler, applied to the raised frame
    ''' color.
    ''' </summary>
    Private Sub butColBordureRaised_Click() Handles UC2DRaised.ColBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        Dim col As System.Drawing.Color

        'Get current color
        button.GetFrameColorRaised(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetFrameColorRaised(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewRaised()
    End Sub

    Private Sub ButLabelRaisedFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButLabelRaisedFont.Click
        ' The font dialog edits m_labelUp directly. There is no init guard, and the preview is
        ' redrawn whether or not the font changed.
        VBHelpers.ChooseFont(m_kernel, Me.Handle, lang, slang, m_labelUp)

        'update preview
        UpdatePreviewRaised()
    End Sub

    'It is possible that no style is selected
    Private Sub radEngravedRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEngravedRaised.CheckedChanged
        ' All three raised-style handlers share this body. Each derives Style from whichever radio
        ' is now checked, so the unchecked and newly checked radios both produce the same Style.
        ' If no radio is checked, Style keeps its previous value.
        If Not m_blnInitDone Then Exit Sub

        If radEngravedRaised.Checked Then m_labelUp.Style = 0   '  NORMAL  (0)
        If radNoneRaised.Checked Then m_labelUp.Style = 1   '  NONE    (1)
        If radEmbossedRaised.Checked Then m_labelUp.Style = 2   '  LIGHTED  (2)

        'update preview
        UpdatePreviewRaised()
    End Sub
    Private Sub radNoneRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNoneRaised.CheckedChanged
        If Not m_blnInitDone Then Exit Sub

        If radEngravedRaised.Checked Then m_labelUp.Style = 0   '  NORMAL  (0)
        If radNoneRaised.Checked Then m_labelUp.Style = 1   '  NONE    (1)
        If radEmbossedRaised.Checked Then m_labelUp.Style = 2   '  LIGHTED  (2)

        'update preview
        UpdatePreviewRaised()
    End Sub
    Private Sub radEmbossedRaised_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEmbossedRaised.CheckedChanged
        If Not m_blnInitDone Then Exit Sub

        If radEngravedRaised.Checked Then m_labelUp.Style = 0   '  NORMAL  (0)
        If radNoneRaised.Checked Then m_labelUp.Style = 1   '  NONE    (1)
        If radEmbossedRaised.Checked Then m_labelUp.Style = 2   '  LIGHTED  (2)

        'update preview
        UpdatePreviewRaised()
    End Sub

    'Called when the windows gets the focus each time it is activated
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' The base handler runs on every activation. The one-time setup below runs only until
        ' m_blnInitDone is set.
        MyBase.OnActivated(e)
        ' Later activations, for example after a child dialog closes, return here so user edits
        ' are not overwritten by a refill.
        If m_blnInitDone Then Exit Sub
        m_title = Me.Text
        SetTitle()
        'The next line can only succeed once !!!
        button.GetKernel(m_kernel)
        ' The kernel must be fetched before any Fill method, because each one passes m_kernel to
        ' its controls. OpenFile receives the same kernel.
        OpenFile.m_kernel = m_kernel

        'First call button.2DAppearance
        FillButtonTab()

        'Then call GeneralTab
        FillGeneralTab()

        'Then call actions
        FillActionTab()

        'Then call Branches
        FillBranchTab()

        'Initialize various control states
        InitializeControlStates()

        'Update preview
        UpdatePreviewRaised()

        ' This is set only after every fill step and the first preview. Until then the guarded
        ' handlers ignore the changes made while filling, but the unguarded text, offset and width
        ' handlers still run.
        m_blnInitDone = True
    End Sub

    'Warning - the following function is also called from OnActivated
    Private Sub txtButTextRaised_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtRaised.TextChanged
        ' There is no init guard here: when FillButtonTab sets txtRaised.Text, this copies the
        ' same text back into m_labelUp and draws a preview before setup has finished.
        m_labelUp.Text = txtRaised.Text
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' The color button is disabled while the background is transparent. The RGB values are read
    ''' and written back unchanged, so only the transparency flag changes.
    ''' </summary>
    Private Sub chkTransFondRaised_CheckedChanged() Handles UC2DRaised.TransFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DRaised.butColFond.Enabled = Not UC2DRaised.chkTransFond.Checked
        'Get current color
        button.GetBackgroundColorRaised(r, g, b, trs)
        'Set new color
        button.SetBackgroundColorRaised(r, g, b, UC2DRaised.chkTransFond.Checked)
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' Same transparency toggle as the raised handler, applied to the pressed background.
    ''' </summary>
    Private Sub chkTransFondPressed_CheckedChanged() Handles UC2DPressed.TransFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DPressed.butColFond.Enabled = Not UC2DPressed.chkTransFond.Checked
        'Get current color
        button.GetBackgroundColorPressed(r, g, b, trs)
        'Set new color
        button.SetBackgroundColorPressed(r, g, b, UC2DPressed.chkTransFond.Checked)
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' Same transparency toggle, applied to the mouse-over background.
    ''' </summary>
    Private Sub chkTransFondOver_CheckedChanged() Handles UC2DOver.TransFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DOver.butColFond.Enabled = Not UC2DOver.chkTransFond.Checked
        'Get current color
        button.GetBackgroundColorOver(r, g, b, trs)
        'Set new color
        button.SetBackgroundColorOver(r, g, b, UC2DOver.chkTransFond.Checked)
        UpdatePreviewOver()
    End Sub

    ''' <summary>
    ''' Disables the frame color button while the raised frame is transparent and rewrites the frame
    ''' with only the flag changed.
    ''' </summary>
    Private Sub chkTransBordureRaised() Handles UC2DRaised.TransBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DRaised.butColBordure.Enabled = Not UC2DRaised.chkTransBordure.Checked
        'Get current color
        button.GetFrameColorRaised(r, g, b, trs)
        'Set new color
        button.SetFrameColorRaised(r, g, b, UC2DRaised.chkTransBordure.Checked)
        UpdatePreviewRaised()
    End Sub

    ''' <summary>
    ''' Frame transparency toggle for the pressed state.
    ''' </summary>
    Private Sub chkTransBordurePressed() Handles UC2DPressed.TransBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DPressed.butColBordure.Enabled = Not UC2DPressed.chkTransBordure.Checked
        'Get current color
        button.GetFrameColorPressed(r, g, b, trs)
        'Set new color
        button.SetFrameColorPressed(r, g, b, UC2DPressed.chkTransBordure.Checked)
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' Frame transparency toggle for the mouse-over state.
    ''' </summary>
    Private Sub chkTransBordureOver() Handles UC2DOver.TransBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        If Not m_blnInitDone Then Exit Sub
        UC2DOver.butColBordure.Enabled = Not UC2DOver.chkTransBordure.Checked
        'Get current color
        button.GetFrameColorOver(r, g, b, trs)
        'Set new color
        button.SetFrameColorOver(r, g, b, UC2DOver.chkTransBordure.Checked)
        UpdatePreviewOver()
    End Sub

    Private Sub chkDownPos_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDownPos.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        ' This goes straight to the button, unlike label edits, which are held in the label
        ' fields.
        button.IsPressOnStart = chkDownPos.Checked
    End Sub

    Private Sub txtEpaisseurRaised_TextChanged() Handles UC2DRaised.EpaisseurChanged
        ' When the text is not a valid integer, for example "" or "abc", CInt raises an error. The
        ' assignment is skipped, FrameWidthRaised keeps its old value, and the preview is still
        ' redrawn.
        On Error Resume Next
        button.FrameWidthRaised = CInt(UC2DRaised.txtEpaisseur.Text)
        UpdatePreviewRaised()
    End Sub
#End Region

#Region "Pressed"
    Private Sub butColFondPressed_Click() Handles UC2DPressed.ColFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        Dim col As System.Drawing.Color

        'Get current color
        button.GetBackgroundColorPressed(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetBackgroundColorPressed(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewPressed()
    End Sub

    Private Sub butColBordurePressed_Click() Handles UC2DPressed.ColBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        Dim col As System.Drawing.Color

        'Get current color
        button.GetFrameColorPressed(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetFrameColorPressed(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewPressed()
    End Sub

    'Warning - the following function is also called from OnActivated
    Private Sub txtButTextPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPressed.TextChanged
        m_labelDown.Text = txtPressed.Text
        UpdatePreviewPressed()
    End Sub

    Private Sub txtLeftPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLeftPressed.TextChanged
        Try
            ' The empty Catch keeps the previous offset for non-numeric input. An empty box while
            ' typing leaves OffsetX unchanged, and the preview is redrawn anyway.
            m_labelDown.OffsetX = CInt(txtLeftPressed.Text)
        Catch
        End Try
        UpdatePreviewPressed()
    End Sub

    Private Sub txtTopPressed_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTopPressed.TextChanged
        Try
            ' Same parsing rule as the horizontal offset, applied to OffsetY.
            m_labelDown.OffsetY = CInt(txtTopPressed.Text)
        Catch
        End Try
        UpdatePreviewPressed()
    End Sub

    Private Sub txtEpaisseurPressed_TextChanged() Handles UC2DPressed.EpaisseurChanged
        On Error Resume Next
        ' Same error-skipping parse as the raised width. Invalid text leaves FrameWidthPressed as
        ' it was.
        button.FrameWidthPressed = CInt(UC2DPressed.txtEpaisseur.Text)
        UpdatePreviewPressed()
    End Sub
#End Region

#Region "Over"
    Private Sub butColFondOver_Click() Handles UC2DOver.ColFondClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        Dim col As System.Drawing.Color

        'Get current color
        button.GetBackgroundColorOver(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetBackgroundColorOver(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewOver()
    End Sub

    Private Sub butColBordureOver_Click() Handles UC2DOver.ColBordureClick
        Dim r As Byte, g As Byte, b As Byte
        Dim trs As Boolean
        Dim col As System.Drawing.Color

        'Get current color
        button.GetFrameColorOver(r, g, b, trs)
        col = System.Drawing.Color.FromArgb(r, g, b)

        If Not KernelUtil.ChooseColor(m_kernel, Me, col, col) Then Exit Sub

        'Set new color
        button.SetFrameColorOver(col.R, col.G, col.B, trs)

        'Update preview
        UpdatePreviewOver()
    End Sub

    Private Sub txtEpaisseurOver_TextChanged() Handles UC2DOver.EpaisseurChanged
        On Error Resume Next
        ' Same error-skipping parse as the raised width, applied to the mouse-over frame width.
        button.FrameWidthOver = CInt(UC2DOver.txtEpaisseur.Text)
        UpdatePreviewOver()
    End Sub
#End Region

    ''' <summary>
    ''' Only the raised position control is wired here. Its change is ignored until setup has
    ''' finished.
    ''' </summary>
    Private Sub lmTextPosRaised_PositionChanged() Handles LmTextPosRaised.PositionChanged
        If Not m_blnInitDone Then Exit Sub
        m_labelUp.Position = LmTextPosRaised.Position
        UpdatePreviewRaised()
    End Sub

    Private Sub chkShowPressed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkShowPressed.CheckedChanged
        Dim branch As CLMBranch
        ' Branch 0 is fetched fresh on each change, and IsShowStamp is written only when it
        ' differs from the box. There is no init guard, but during FillBranchTab the values
        ' already match.
        button.GetBranch(0, branch)
        If chkShowPressed.Checked <> branch.IsShowStamp Then
            branch.IsShowStamp = chkShowPressed.Checked
        End If
    End Sub

    Private Sub TabControlGlobal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlGlobal.SelectedIndexChanged
        If Not m_blnInitDone Then Exit Sub

        ' The action tab is activated only when the user switches to it after setup, not while the
        ' tabs are being filled.
        If TabControlGlobal.TabPages(TabControlGlobal.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub
#End Region

#Region "Tab Control Management"
    ''' <summary>
    ''' Removing every page and re-adding them fixes the order as raised, pressed, over, then old
    ''' mask. The old-mask page returns only while TabOldMask is still enabled, since FillButtonTab
    ''' disables it when there is no mask file. The first page is then selected.
    ''' </summary>
    Private Sub AddTabOver()
        '1] Remove all tabs
        TabControl.TabPages.Remove(TabRaised)
        TabControl.TabPages.Remove(TabPressed)
        TabControl.TabPages.Remove(TabOver)
        TabControl.TabPages.Remove(TabOldMask)

        '2] Add tabs
        TabControl.TabPages.Add(TabRaised)
        TabControl.TabPages.Add(TabPressed)
        TabControl.TabPages.Add(TabOver)

        'Old mask manages belongs to button properties that must be kept.
        'I do not have the right to change bitmap setup
        If TabOldMask.Enabled Then
            TabControl.TabPages.Add(TabOldMask)
        End If

        '3] Select first tab
        TabControl.SelectedIndex = 0
    End Sub
#End Region

End Class
