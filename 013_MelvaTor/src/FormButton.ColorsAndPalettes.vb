' Keeps the button object's per-state masks, text colour options and regeneration in step with the
' colour, file and palette editors of the raised, over and pressed panels. Colour-combo handlers
' read one mask set, swap in the new colour, write the set back, refresh the mask colour display
' and, when allowed, regenerate the button and redraw that state's preview. A palette edit is
' bracketed by begin and end events: the begin handler turns CanRegenerate off and refreshes the
' other colour combos, and the end handler turns it back on and regenerates once. File-name
' handlers only toggle the matching delete buttons.
Option Strict Off
Option Explicit On

Imports LMUtilRes6.Utilitaires
Imports LMHypKernelWrp6.Const6
Imports LMUtilCOM6

Partial Public Class FormButton
    Inherits System.Windows.Forms.Form


#Region " Gestion couleurs"
    ''' <summary>
    ''' Replaces the second colour of mask set 1, the set these handlers pair with the pressed
    ''' panel. The list is read out in full, one colour is changed, then the set is cleared and
    ''' re-added in the same order, so every other text and colour is kept.
    ''' </summary>
    Private Sub UcLibColorComboD2_SettingChanged() Handles UCBitmapPressed.Setting2Changed
        Dim Znb As Integer
        Dim Ztxt() As String
        Dim Zcol() As String
        Dim i As Integer

        ' Events raised while the form is still being filled in are ignored, so loading settings
        ' does not rewrite the masks.
        If Not m_blnInitDone Then
            Exit Sub
        End If

        '--- On remplace la couleur du masque (si masque il y a)
        button.GetNMasks(1, Znb)
        ' Index 1 must exist: with no mask or a single mask there is no second colour to replace,
        ' and the set is left untouched.
        If Znb < 2 Then Exit Sub

        ReDim Ztxt(Znb - 1)
        ReDim Zcol(Znb - 1)
        For i = 0 To Znb - 1
            button.GetMask(1, i, Ztxt(i), Zcol(i))
        Next i
        'update color
        Zcol(1) = UCBitmapPressed.UcLibColorCombo2.Couleur

        ' With Znb = 3, for example, masks 0 and 2 go back with their old text and colour, and
        ' mask 1 gets the combo colour, in the original order.
        button.ClearMasks(1)
        For i = 0 To Znb - 1
            button.AddMask(1, Ztxt(i), Zcol(i))
        Next i

        ' Runs even while CanRegenerate is False, so the mask colour display follows the combo
        ' during a palette edit.
        Call UpdateMaskColors()

        ' CanRegenerate is False between a BeginPalette and an EndPalette event. The end handler
        ' then regenerates once instead of once per colour change.
        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewPressed()
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild on mask set 2, paired with the over panel, replacing the first colour. Only an
    ''' empty set stops it, since index 0 exists whenever Znb is at least 1.
    ''' </summary>
    Private Sub UcLibColorComboO1_SettingChanged() Handles UCBitmapOver.Setting1Changed
        Dim Znb As Integer
        Dim Ztxt() As String
        Dim Zcol() As String
        Dim i As Integer

        If Not m_blnInitDone Then
            Exit Sub
        End If

        '--- On remplace la couleur du masque (si masque il y a)
        button.GetNMasks(2, Znb)
        If Znb = 0 Then Exit Sub

        ReDim Ztxt(Znb - 1)
        ReDim Zcol(Znb - 1)
        For i = 0 To Znb - 1
            button.GetMask(2, i, Ztxt(i), Zcol(i))
        Next i
        'update color
        Zcol(0) = UCBitmapOver.UcLibColorCombo1.Couleur

        button.ClearMasks(2)
        For i = 0 To Znb - 1
            button.AddMask(2, Ztxt(i), Zcol(i))
        Next i

        Call UpdateMaskColors()

        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewOver()
        End If
    End Sub

    ''' <summary>
    ''' Over-panel counterpart of the second-colour handler: it needs at least two masks in set 2
    ''' and replaces index 1.
    ''' </summary>
    Private Sub UcLibColorComboO2_SettingChanged() Handles UCBitmapOver.Setting2Changed
        Dim Znb As Integer
        Dim Ztxt() As String
        Dim Zcol() As String
        Dim i As Integer

        If Not m_blnInitDone Then
            Exit Sub
        End If

        '--- On remplace la couleur du masque (si masque il y a)
        button.GetNMasks(2, Znb)
        If Znb < 2 Then Exit Sub

        ReDim Ztxt(Znb - 1)
        ReDim Zcol(Znb - 1)
        For i = 0 To Znb - 1
            button.GetMask(2, i, Ztxt(i), Zcol(i))
        Next i
        'update color
        Zcol(1) = UCBitmapOver.UcLibColorCombo2.Couleur

        button.ClearMasks(2)
        For i = 0 To Znb - 1
            button.AddMask(2, Ztxt(i), Zcol(i))
        Next i

        Call UpdateMaskColors()

        If CanRegenerate Then
            button.ReGenerate()
            UpdatePreviewOver()
        End If
    End Sub

    ''' <summary>
    ''' While the box is checked, the pressed state takes the raised text colour settings and its
    ''' own 2D panel is disabled. Clearing the box enables the panel again, and the preview is
    ''' redrawn at once either way.
    ''' </summary>
    Private Sub PressCheckUseRaisedColorSettings_CheckedChanged(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles PressCheckUseRaisedColorSettings.CheckedChanged
        button.PressUseTxtRaisedColorSetting = PressCheckUseRaisedColorSettings.Checked
        UC2DPressed.Enabled = Not PressCheckUseRaisedColorSettings.Checked
        UpdatePreviewPressed()
    End Sub

    ''' <summary>
    ''' Same rule for the over state, driving UC2DOver and the over preview.
    ''' </summary>
    Private Sub OverCheckUseRaisedColorSettings_CheckedChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles OverCheckUseRaisedColorSettings.CheckedChanged
        button.OverUseTxtRaisedColorSetting = OverCheckUseRaisedColorSettings.Checked
        UC2DOver.Enabled = Not OverCheckUseRaisedColorSettings.Checked
        UpdatePreviewOver()
    End Sub

#End Region

#Region " text file"

    ''' <summary>
    ''' Each file field's delete button is enabled only while the field holds text; an empty string
    ''' disables it.
    ''' </summary>
    Private Sub txtFNup_TextChanged() Handles UCBitmapRaised.FNTextChanged
        If UCBitmapRaised.txtFN.Text = "" Then
            UCBitmapRaised.butDel.Enabled = False
        Else
            UCBitmapRaised.butDel.Enabled = True
        End If

    End Sub


    Private Sub txtFNdown_TextChanged() Handles UCBitmapPressed.FNTextChanged

        If UCBitmapPressed.txtFN.Text = "" Then
            UCBitmapPressed.butDel.Enabled = False
        Else
            UCBitmapPressed.butDel.Enabled = True
        End If

    End Sub

    Private Sub txtFNover_TextChanged() Handles UCBitmapOver.FNTextChanged
        If UCBitmapOver.txtFN.Text = "" Then
            UCBitmapOver.butDel.Enabled = False
        Else
            UCBitmapOver.butDel.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The mask file field follows the same rule with its own delete button.
    ''' </summary>
    Private Sub txtFNmask_TextChanged() Handles txtFNmask.TextChanged
        If txtFNmask.Text = "" Then
            butDelMask.Enabled = False
        Else
            butDelMask.Enabled = True
        End If

    End Sub
#End Region

#Region " Palettes"

    ' begin palette changed
    Private Sub UCBitmapOver_BeginPalette1Changed() Handles UCBitmapOver.BeginPalette1Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        ' Each begin handler refreshes the five colour combos other than the one whose palette is
        ' being edited. Here UCBitmapOver.UcLibColorCombo1 is the one skipped.
        Call UCBitmapRaised.UcLibColorCombo1.RefreshColors()
        Call UCBitmapRaised.UcLibColorCombo2.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo2.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo1.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo2.RefreshColors()
    End Sub

    ''' <summary>
    ''' Skips UCBitmapOver.UcLibColorCombo2, the combo tied to this palette.
    ''' </summary>
    Private Sub UCBitmapOver_BeginPalette2Changed() Handles UCBitmapOver.BeginPalette2Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        Call UCBitmapRaised.UcLibColorCombo1.RefreshColors()
        Call UCBitmapRaised.UcLibColorCombo2.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo1.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo1.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo2.RefreshColors()
    End Sub

    ''' <summary>
    ''' Pressed-panel variant that skips UCBitmapPressed.UcLibColorCombo1.
    ''' </summary>
    Private Sub UCBitmapPressed_BeginPalette1Changed() Handles UCBitmapPressed.BeginPalette1Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        Call UCBitmapRaised.UcLibColorCombo1.RefreshColors()
        Call UCBitmapRaised.UcLibColorCombo2.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo1.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo2.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo2.RefreshColors()
    End Sub

    ''' <summary>
    ''' Skips UCBitmapPressed.UcLibColorCombo2.
    ''' </summary>
    Private Sub UCBitmapPressed_BeginPalette2Changed() Handles UCBitmapPressed.BeginPalette2Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        Call UCBitmapRaised.UcLibColorCombo1.RefreshColors()
        Call UCBitmapRaised.UcLibColorCombo2.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo1.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo2.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo1.RefreshColors()
    End Sub

    ''' <summary>
    ''' Raised-panel variant that skips UCBitmapRaised.UcLibColorCombo1.
    ''' </summary>
    Private Sub UCBitmapRaised_BeginPalette1Changed() Handles UCBitmapRaised.BeginPalette1Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        Call UCBitmapRaised.UcLibColorCombo2.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo1.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo2.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo1.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo2.RefreshColors()
    End Sub

    ''' <summary>
    ''' Skips UCBitmapRaised.UcLibColorCombo2.
    ''' </summary>
    Private Sub UCBitmapRaised_BeginPalette2Changed() Handles UCBitmapRaised.BeginPalette2Changed
        'disable tmp regeneration of buttons
        CanRegenerate = False

        Call UCBitmapRaised.UcLibColorCombo1.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo1.RefreshColors()
        Call UCBitmapOver.UcLibColorCombo2.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo1.RefreshColors()
        Call UCBitmapPressed.UcLibColorCombo2.RefreshColors()
    End Sub

    'end palette changed
    Private Sub UCBitmapOver_EndPalette1Changed() Handles UCBitmapOver.EndPalette1Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        ' Re-enables regeneration and rebuilds the button once for the whole palette edit. None of
        ' the preview update methods is called here.
        button.ReGenerate()
    End Sub

    ''' <summary>
    ''' Same closing step for the over panel's second palette.
    ''' </summary>
    Private Sub UCBitmapOver_EndPalette2Changed() Handles UCBitmapOver.EndPalette2Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        button.ReGenerate()
    End Sub

    ''' <summary>
    ''' Closing step for the pressed panel's first palette.
    ''' </summary>
    Private Sub UCBitmapPressed_EndPalette1Changed() Handles UCBitmapPressed.EndPalette1Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        button.ReGenerate()
    End Sub

    ''' <summary>
    ''' Closing step for the pressed panel's second palette.
    ''' </summary>
    Private Sub UCBitmapPressed_EndPalette2Changed() Handles UCBitmapPressed.EndPalette2Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        button.ReGenerate()
    End Sub

    ''' <summary>
    ''' Closing step for the raised panel's first palette.
    ''' </summary>
    Private Sub UCBitmapRaised_EndPalette1Changed() Handles UCBitmapRaised.EndPalette1Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        button.ReGenerate()
    End Sub

    ''' <summary>
    ''' Closing step for the raised panel's second palette. Every end handler leaves CanRegenerate
    ''' True, so later colour changes regenerate at once.
    ''' </summary>
    Private Sub UCBitmapRaised_EndPalette2Changed() Handles UCBitmapRaised.EndPalette2Changed
        'validate tmp regeneration of buttons
        CanRegenerate = True
        button.ReGenerate()
    End Sub

#End Region


End Class
