' Handles the events of the button editor form: choosing, removing and configuring the images for
' the button's raised, pressed and mouse-over states and its mask, and setting which panels and
' options the button's style allows. Each handler writes the choice into the shared button object,
' then refreshes the general tab's size and position, the mask colors and the preview panel of the
' state it changed. The delete and file-select handlers do nothing until m_blnInitDone is set. The
' library handler reuses the delete handlers to clear every image before copying in the chosen
' entry, and keeps CanRegenerate False until it finishes.
#Region "Imports"

Imports LMWebCreatorButtonLibRes6


#End Region

Partial Public Class FormButton
    Inherits System.Windows.Forms.Form

#Region "Form Event handlers"

    Private Sub ButOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' Only forwards to LmTabAction.OK; this handler reads nothing from the form itself.
        LmTabAction.OK()
    End Sub
    ''' <summary>
    ''' Builds one ImageInfo per state that has a bitmap, packed with no gaps, so the dialog index
    ''' nb can differ from the state index j. For example, with only the pressed and rollover images
    ''' set, j=1 gives nb=0 and j=2 gives nb=1. After OK, the second loop walks the states in the
    ''' same order to map the results back.
    ''' </summary>
    Private Sub butConfigure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConfigure.Click
        Using fr As New LMImageSetup.FormImageSetup(m_kernel)
        Dim j As Integer
Dim nb As Integer = 0

For j = 0 To 2
    If button.GetBmpFilename(j) <> "" Then
        Dim info As New LMImageSetup.ImageInfo
        info.Filename = button.GetBmpFilename(j)
        ' Proportional is always sent as False and is not read back after the dialog closes.
        info.Proportional = False
        info.Rotation = button.GetRotation(j)
        button.GetTransColor(j, info.R, info.G, info.B, info.Invisible)
        button.GetCropRgn(j, info.cropLeft, info.cropTop, info.cropRight, info.cropBottom)
        info.FlipHorz = button.GetFlipHorz(j)
        info.FlipVert = button.GetFlipVert(j)
        ' Both arrays grow by one per image, so each tab name stays at the same index as its
        ' ImageInfo.
        ReDim Preserve fr.imgInfo(nb)
        ReDim Preserve fr.tabNames(nb)
        fr.imgInfo(nb) = info
        Select Case j
            Case 0 : fr.tabNames(nb) = ResMan.GetString("RES_TABNORMAL")
            Case 1 : fr.tabNames(nb) = ResMan.GetString("RES_TABPRESSED")
            Case 2 : fr.tabNames(nb) = ResMan.GetString("RES_TABROLLOVER")
        End Select
        nb += 1

    End If

Next j
' Leaving here on Cancel changes nothing, and the Using block still disposes the dialog.
If fr.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
nb = 0
For j = 0 To 2
    ' Uses the same non-empty test as the first loop so that nb counts the same states. The
    ' filename is not written back, only the transform and color settings.
    If button.GetBmpFilename(j) <> "" Then
        Dim info As LMImageSetup.ImageInfo
        info = fr.imgInfo(nb)
        button.SetRotation(j, info.Rotation)
        button.SetTransColor(j, info.R, info.G, info.B, info.Invisible)
        button.SetCropRgn(j, info.cropLeft, info.cropTop, info.cropRight, info.cropBottom)
        button.SetFlipHorz(j, info.FlipHorz)
        button.SetFlipVert(j, info.FlipVert)

        nb += 1
    End If
    ' This call and the preview refresh sit inside the loop, so they run on each of the three
    ' passes, including passes for states without an image.
    button.SetButtonAfterConfigure()
    'update raised only if tab shown --- solves problem of lib image
    If TabControl.SelectedTab Is TabRaised Then UpdatePreviewRaised()
    If TabControl.SelectedTab Is TabPressed Then UpdatePreviewPressed()
    If TabControl.SelectedTab Is TabOver Then UpdatePreviewOver()

Next j
        End Using

    End Sub
    ''' <summary>
    ''' Replaces all three state images with an entry from FormSelectButton. blnSizeDefault records
    ''' whether the button had no images before, which decides at the end whether the default
    ''' position is kept or the old x and y are restored.
    ''' </summary>
    Private Sub btnSelFromLib_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim newW As Integer = 0
Dim newH As Integer = 0
Dim blnSizeDefault As Boolean
If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And button.FilenameBitmapMouseOver = "" Then
    blnSizeDefault = True
End If
Dim blnRegen As Boolean = False

Dim f As New FormSelectButton(m_kernel)
If f.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then Exit Sub
If Not f.ButtonSelect Is Nothing Then

' Held False while the images and masks are replaced and set back to True near the end, including
' when no entry was returned.
CanRegenerate = False

Me.radImage.Checked = True

' Clears the three state images and the mask before the new entry is applied. Each of these calls
' exits early if m_blnInitDone is not set.
Me.butDelUp_Click()
Me.butDelDown_Click()
Me.butDelOver_Click()
Me.butDelMask_Click(Nothing, Nothing)

''Get width / height from existing layer
Dim oLayer As New LMUtilCOM6.CLMBMP
' Takes the size from the first state present, in the order raised, pressed, over. Names
' containing "Value:" are not imported.
If Not f.ButtonSelect.Raise Is Nothing Then
    If InStr(f.ButtonSelect.Raise.Filename, "Value:") = 0 Then
        oLayer.Import(f.ButtonSelect.Raise.Filename)
    End If
ElseIf Not f.ButtonSelect.Press Is Nothing Then
    If InStr(f.ButtonSelect.Press.Filename, "Value:") = 0 Then
        oLayer.Import(f.ButtonSelect.Press.Filename)
    End If
ElseIf Not f.ButtonSelect.Over Is Nothing Then
    If InStr(f.ButtonSelect.Over.Filename, "Value:") = 0 Then
        oLayer.Import(f.ButtonSelect.Over.Filename)
    End If
End If
If Not oLayer Is Nothing Then
    oLayer.GetWH(newW, newH)
    ' Uses the size read from the imported layer. If the size is 0x0, the mask loops below and
    ' then the 75x23 default can replace it.
    button.w = newW
    button.h = newH
End If

' nbMask is an Object, so "If nbMask" is true for any non-zero count, and the loop indexes the
' Masks collection from 1.
Dim nbMask, i As Object
Dim m As Mask
If Not f.ButtonSelect.Raise Is Nothing Then
    nbMask = f.ButtonSelect.Raise.Masks.Count
    If nbMask Then
        ' Index 0 is the raised state, matching j=0 in butConfigure_Click. With masks, the state's
        ' filename becomes the mask source and blnRegen asks for the image to be generated.
        ' Without masks, the filename is used directly.
        button.SetMaskSource(0, f.ButtonSelect.Raise.Filename)
        button.ClearMasks(0)
        For i = 1 To nbMask
            m = CType(f.ButtonSelect.Raise.Masks(i), Mask)
            button.AddMask(0, m.Filename, m.Color)
            ' While the size is still 0x0, the first importable mask supplies it; after that the
            ' test fails and later masks are skipped.
            If newW = 0 And newH = 0 Then

                If InStr(m.Filename, "Value:") = 0 Then
                    oLayer.Import(m.Filename)
                    oLayer.GetWH(newW, newH)
                    button.w = newW
                    button.h = newH
                End If
            End If
            ' Only the first two masks get a color combo shown; any further masks are still added
            ' to the button.
            Select Case i
                Case 1
                    UCBitmapRaised.UcLibColorCombo1.Visible = True
                    UCBitmapRaised.UcLibColorCombo1.Couleur = m.Color
                Case 2
                    UCBitmapRaised.UcLibColorCombo2.Visible = True
                    UCBitmapRaised.UcLibColorCombo2.Couleur = m.Color
            End Select
        Next i
        blnRegen = True
    Else
        UCBitmapRaised.txtFN.Text = f.ButtonSelect.Raise.Filename
        button.FilenameBitmapNotPress = UCBitmapRaised.txtFN.Text
    End If

End If
' Same steps for the pressed state, index 1.
If Not f.ButtonSelect.Press Is Nothing Then
    nbMask = f.ButtonSelect.Press.Masks.Count
    If nbMask Then
        button.SetMaskSource(1, f.ButtonSelect.Press.Filename)
        button.ClearMasks(1)
        For i = 1 To nbMask
            m = CType(f.ButtonSelect.Press.Masks(i), Mask)
            button.AddMask(1, m.Filename, m.Color)
            If newW = 0 And newH = 0 Then
                If InStr(m.Filename, "Value:") = 0 Then
                    oLayer.Import(m.Filename)
                    oLayer.GetWH(newW, newH)
                    button.w = newW
                    button.h = newH
                End If
            End If
            Select Case i
                Case 1
                    UCBitmapPressed.UcLibColorCombo1.Visible = True
                    UCBitmapPressed.UcLibColorCombo1.Couleur = m.Color
                Case 2
                    UCBitmapPressed.UcLibColorCombo2.Visible = True
                    UCBitmapPressed.UcLibColorCombo2.Couleur = m.Color
            End Select
        Next i
        blnRegen = True
    Else
        UCBitmapPressed.txtFN.Text = f.ButtonSelect.Press.Filename
        button.FilenameBitmapPress = UCBitmapPressed.txtFN.Text
    End If

End If
' Same steps for the mouse-over state, index 2.
If Not f.ButtonSelect.Over Is Nothing Then
    nbMask = f.ButtonSelect.Over.Masks.Count
    If nbMask Then
        button.SetMaskSource(2, f.ButtonSelect.Over.Filename)
        button.ClearMasks(2)
        For i = 1 To nbMask
            m = CType(f.ButtonSelect.Over.Masks(i), Mask)
            button.AddMask(2, m.Filename, m.Color)
            If newW = 0 And newH = 0 Then
                If InStr(m.Filename, "Value:") = 0 Then
                    oLayer.Import(m.Filename)
                    oLayer.GetWH(newW, newH)
                    button.w = newW
                    button.h = newH
                End If
            End If
            Select Case i
                Case 1
                    UCBitmapOver.UcLibColorCombo1.Visible = True
                    UCBitmapOver.UcLibColorCombo1.Couleur = m.Color
                Case 2
                    UCBitmapOver.UcLibColorCombo2.Visible = True
                    UCBitmapOver.UcLibColorCombo2.Couleur = m.Color
            End Select
        Next i
        blnRegen = True
    Else
        UCBitmapOver.txtFN.Text = f.ButtonSelect.Over.Filename
        button.FilenameBitmapMouseOver = UCBitmapOver.txtFN.Text
    End If
End If

End If

' Fallback when neither a layer nor a mask produced a size: the button becomes 75 by 23.
If newW = 0 And newH = 0 Then
    button.w = 75
    button.h = 23
End If

If blnRegen Then

    ' For states built from masks, the filenames were not written above, so the text boxes are
    ' reloaded from the button after regeneration.
    button.ReGenerate()
    UCBitmapRaised.txtFN.Text = button.FilenameBitmapNotPress
    UCBitmapPressed.txtFN.Text = button.FilenameBitmapPress
    UCBitmapOver.txtFN.Text = button.FilenameBitmapMouseOver

End If

' Saves the position before UpdateSizeTabGeneral overwrites it. If the button already had images,
' the old x and y are restored, so only its size changes.
Dim x, y As Object
x = button.x
y = button.y
UpdateSizeTabGeneral()

If Not blnSizeDefault Then
    button.x = x
    button.y = y
End If

UpdateMaskColors()
CanRegenerate = True
'update raised only if tab shown --- solves problem of lib image
If TabControl.SelectedTab Is TabRaised Then UpdatePreviewRaised()
If TabControl.SelectedTab Is TabPressed Then UpdatePreviewPressed()
If TabControl.SelectedTab Is TabOver Then UpdatePreviewOver()

    End Sub

    Private Sub ButCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButCancel.Click

    End Sub
#End Region

#Region "Form Procedures"

    ''' <summary>
    ''' Copies the button's "use raised" flags into the pressed and over checkboxes and disables
    ''' each matching panel while its box is checked, so those states take their text and colors
    ''' from the raised state.
    ''' </summary>
    Private Sub InitializeControlStates()
        Me.PressCheckUseRaisedText.Checked = button.PressUseTxtRaisedText
        Me.PressPanTxtRaisedText.Enabled = Not Me.PressCheckUseRaisedText.Checked
        Me.PressCheckUseRaisedTextSettings.Checked = button.PressUseTxtRaisedSetting
        Me.PressPanTxtRaisedSetting.Enabled = Not Me.PressCheckUseRaisedTextSettings.Checked
        Me.PressCheckUseRaisedColorSettings.Checked = button.PressUseTxtRaisedColorSetting
        Me.UC2DPressed.Enabled = Not Me.PressCheckUseRaisedColorSettings.Checked
        Me.OverCheckUseRaisedText.Checked = button.OverUseTxtRaisedText
        Me.OverPanTxtRaisedText.Enabled = Not Me.OverCheckUseRaisedText.Checked
        Me.OverCheckUseRaisedTextSettings.Checked = button.OverUseTxtRaisedSetting
        Me.OverPanTxtRaisedSetting.Enabled = Not Me.OverCheckUseRaisedTextSettings.Checked
        Me.OverCheckUseRaisedColorSettings.Checked = button.OverUseTxtRaisedColorSetting
        Me.UC2DOver.Enabled = Not Me.OverCheckUseRaisedColorSettings.Checked

        ' BEVEL hides the whole settings panel. RECT shows the 2D color panels. THREE_STATES hides
        ' both kinds of panel and removes the Over tab. BITMAP shows the bitmap panels and the
        ' Configure button. Any other value leaves the panels unchanged.
        Select Case button.ButtonStyle
            Case LMHypButtonWrp6.E_BUTTONTYPE.BEVEL : Me.PanelSettings.Hide() ''no need
            Case LMHypButtonWrp6.E_BUTTONTYPE.RECT
                Me.Panel2DRaised.Show() : Me.Panel2DPressed.Show() : Me.Panel2DOver.Show()
                Me.PanelBitmapRaised.Hide() : Me.PanelBitmapPressed.Hide() : Me.PanelBitmapOver.Hide()
                Me.butConfigure.Visible = False
            Case LMHypButtonWrp6.E_BUTTONTYPE.THREE_STATES

                Me.Panel2DRaised.Hide() : Me.Panel2DPressed.Hide() : Me.Panel2DOver.Hide()
                Me.PanelBitmapRaised.Hide() : Me.PanelBitmapPressed.Hide() : Me.PanelBitmapOver.Hide()
                Me.butConfigure.Visible = False

                ''change layout for thress state
                Me.TabControl.Enabled = True
                Me.TabControl.TabPages.Remove(TabOver)
                ' After TabOver is removed, this selects the first remaining tab.
                Me.TabControl.SelectedIndex = 0
            Case LMHypButtonWrp6.E_BUTTONTYPE.BITMAP
                Me.Panel2DRaised.Hide() : Me.Panel2DPressed.Hide() : Me.Panel2DOver.Hide()
                Me.PanelBitmapRaised.Show() : Me.PanelBitmapPressed.Show() : Me.PanelBitmapOver.Show()
                Me.butConfigure.Visible = True
        End Select


        ' For each state's background and frame, only the last output flag is used; the red, green
        ' and blue values are overwritten and ignored. When the flag is set, the color button is
        ' disabled and its transparent box is checked.
        Dim bGreyBgColor As Boolean
        'Test if bg color grey can be used
        Dim red, green, blue As Byte
        button.GetBackgroundColorRaised(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            UC2DRaised.butColFond.Enabled = False
            UC2DRaised.chkTransFond.Checked = True
        End If
        button.GetFrameColorRaised(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            UC2DRaised.butColBordure.Enabled = False
            UC2DRaised.chkTransBordure.Checked = True
        End If
        button.GetBackgroundColorPressed(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            Me.UC2DPressed.butColFond.Enabled = False
            Me.UC2DPressed.chkTransFond.Checked = True
        End If
        button.GetFrameColorPressed(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            Me.UC2DPressed.butColBordure.Enabled = False
            Me.UC2DPressed.chkTransBordure.Checked = True
        End If
        button.GetBackgroundColorOver(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            Me.UC2DOver.butColFond.Enabled = False
            Me.UC2DOver.chkTransFond.Checked = True
        End If
        button.GetFrameColorOver(red, green, blue, bGreyBgColor)
        If bGreyBgColor Then
            Me.UC2DOver.butColBordure.Enabled = False
            Me.UC2DOver.chkTransBordure.Checked = True
        End If

        Me.chkDownPos.Enabled = CType(button.Is2States, Boolean)

        ' TabLink1 is removed and then added back only for two-state buttons; being added again
        ' puts it last in the tab list.
        Me.TabControlLink.TabPages.Remove(TabLink1)
        If CType(button.Is2States, Boolean) Then Me.TabControlLink.TabPages.Add(TabLink1)

    End Sub

    ''' <summary>
    ''' Each delete handler clears the text box and the button's filename, then refreshes the mask
    ''' colors and repaints its own state's preview.
    ''' </summary>
    Private Sub butDelUp_Click() Handles UCBitmapRaised.DelClick
        If Not m_blnInitDone Then Exit Sub
        Me.UCBitmapRaised.txtFN.Text = ""
        button.FilenameBitmapNotPress = ""
        UpdateMaskColors()
        UpdatePreviewRaised()
    End Sub
    Private Sub butDelDown_Click() Handles UCBitmapPressed.DelClick
        If Not m_blnInitDone Then Exit Sub
        Me.UCBitmapPressed.txtFN.Text = ""
        button.FilenameBitmapPress = ""
        UpdateMaskColors()
        UpdatePreviewPressed()
    End Sub
    Private Sub butDelOver_Click() Handles UCBitmapOver.DelClick
        If Not m_blnInitDone Then Exit Sub
        Me.UCBitmapOver.txtFN.Text = ""
        button.FilenameBitmapMouseOver = ""
        UpdateMaskColors()
        UpdatePreviewOver()
    End Sub
    ''' <summary>
    ''' Unlike the state delete handlers, clearing the mask refreshes neither the mask colors nor
    ''' any preview.
    ''' </summary>
    Private Sub butDelMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelMask.Click
        If Not m_blnInitDone Then Exit Sub
        Me.txtFNmask.Text = ""
        button.FilenameBitmapMask = ""
    End Sub

    ''' <summary>
    ''' Starts w and h from the button's default size and passes them, with x and y, to
    ''' m_kernel.GetDefaultPosition and then to the general tab. It then stores the resulting values
    ''' on the button.
    ''' </summary>
    Private Sub UpdateSizeTabGeneral()
        Dim x, y, w, h As Integer


        button.GetDefaultWH(w, h) 'default size

        m_kernel.GetDefaultPosition(x, y, w, h)

        lmObjTabGeneral.ModifyObjectSizeAndPos(x, y, w, h)

        button.x = x
        button.y = y
        button.w = w
        button.h = h


    End Sub

    ''' <summary>
    ''' An empty result or the same name as before leaves everything unchanged. If the button had no
    ''' images before, the general tab is reset to the default size and position.
    ''' </summary>
    Private Sub butFNSelUp_Click() Handles UCBitmapRaised.FNClick

        Dim newFN As String
        Dim blnSizeDefault As Boolean
        If Not m_blnInitDone Then Exit Sub
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And button.FilenameBitmapMouseOver = "" Then
            blnSizeDefault = True
        End If

        newFN = Me.OpenFile.GetImageFile(Me, Me.UCBitmapRaised.txtFN.Text, True)
        If newFN = "" Then Exit Sub

        If newFN = UCBitmapRaised.txtFN.Text Then Exit Sub

        UCBitmapRaised.txtFN.Text = newFN
        button.FilenameBitmapNotPress = UCBitmapRaised.txtFN.Text

        If blnSizeDefault Then UpdateSizeTabGeneral()

        UpdateMaskColors()

        UpdatePreviewRaised()
    End Sub
    ''' <summary>
    ''' Same pattern as butFNSelUp_Click, for the pressed image.
    ''' </summary>
    Private Sub butFNSelDown_Click() Handles UCBitmapPressed.FNClick


        Dim newFN As String
        Dim blnSizeDefault As Boolean
        If Not m_blnInitDone Then Exit Sub
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And button.FilenameBitmapMouseOver = "" Then
            blnSizeDefault = True
        End If

        newFN = Me.OpenFile.GetImageFile(Me, Me.UCBitmapPressed.txtFN.Text, True)
        If newFN = "" Then Exit Sub

        If newFN = UCBitmapPressed.txtFN.Text Then Exit Sub

        UCBitmapPressed.txtFN.Text = newFN
        button.FilenameBitmapPress = UCBitmapPressed.txtFN.Text

        If blnSizeDefault Then UpdateSizeTabGeneral()

        UpdateMaskColors()

        UpdatePreviewPressed()
    End Sub
    ''' <summary>
    ''' Same pattern as butFNSelUp_Click, for the mouse-over image.
    ''' </summary>
    Private Sub butFNSelOver_Click() Handles UCBitmapOver.FNClick


        Dim newFN As String
        Dim blnSizeDefault As Boolean
        If Not m_blnInitDone Then Exit Sub
        If button.FilenameBitmapNotPress = "" And button.FilenameBitmapPress = "" And button.FilenameBitmapMouseOver = "" Then
            blnSizeDefault = True
        End If

        newFN = Me.OpenFile.GetImageFile(Me, Me.UCBitmapOver.txtFN.Text, True)
        If newFN = "" Then Exit Sub

        If newFN = UCBitmapOver.txtFN.Text Then Exit Sub

        UCBitmapOver.txtFN.Text = newFN
        button.FilenameBitmapMouseOver = UCBitmapOver.txtFN.Text

        If blnSizeDefault Then UpdateSizeTabGeneral()


        UpdateMaskColors()

        UpdatePreviewOver()

    End Sub
    ''' <summary>
    ''' Only updates the mask filename; the size, mask colors and previews are not touched.
    ''' </summary>
    Private Sub butFNSelMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelMask.Click
        If Not m_blnInitDone Then Exit Sub
        Dim newFN As String


        newFN = Me.OpenFile.GetImageFile(Me, Me.txtFNmask.Text, True)
        If newFN = "" Then Exit Sub


        If newFN = txtFNmask.Text Then Exit Sub

        Me.txtFNmask.Text = newFN
        button.FilenameBitmapMask = txtFNmask.Text

    End Sub
    ''' <summary>
    ''' Invalidate marks the panel for repainting and Update paints it at once, so the preview
    ''' changes before the handler returns.
    ''' </summary>
    Private Sub UpdatePreviewRaised()
        Me.PanelPreviewRaised.Invalidate()
        Me.PanelPreviewRaised.Update()
    End Sub
    Private Sub UpdatePreviewPressed()
        Me.PanelPreviewPressed.Invalidate()
        Me.PanelPreviewPressed.Update()
    End Sub
    Private Sub UpdatePreviewOver()
        Me.PanelPreviewOver.Invalidate()
        Me.PanelPreviewOver.Update()
    End Sub

#End Region

End Class
