' Runs the image-object properties dialog: it loads the image's settings into the image, general,
' action and branch tabs on first activation, then lets the user change the file, masks,
' compression, aspect and transformations. Each handler writes its change straight into m_img and
' then refreshes the dependent labels and the Panel3 preview. The flag m_blnInitDone stops change
' handlers from writing back while the tabs are first filled. The flag CanRegenerate holds back
' ReGenerate calls while mask colours are being set in bulk. OK commits the action tab and closes
' the form, and Escape and Enter are mapped to cancel and OK.
Imports System
Imports System.ComponentModel
Imports System.Resources
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal
Imports MellaRex
Partial Public Class FormImage
    Inherits System.Windows.Forms.Form


    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' The action tab's edits are committed before closing, so its pending changes reach the
        ' object.
        LmTabAction.OK()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the tooltip and the event names and descriptions from the image and passes them to the
    ''' action tab along with the language settings and the kernel.
    ''' </summary>
    Private Sub FillActionTab()
        Dim ToolTip As LMHypKernelWrp6.CLMToolTip
        Dim EventsNames(), EventsDescr() As String
        m_img.GetToolTip(ToolTip)
        m_img.GetEventsName(EventsNames)
        m_img.GetEventsDescription(EventsDescr)
        LmTabAction.SetTabActionData(lang, slang, m_kernel, m_img, "", True, True, True, ToolTip, EventsNames, EventsDescr)
    End Sub
    ''' <summary>
    ''' The kernel computes a default position from the image's default width and height. The
    ''' general tab receives the size and the position before it is bound to the image object.
    ''' </summary>
    Private Sub FillGeneralTab()
        Dim defW, defH As Integer
        Dim x, y As Long
        m_img.GetDefaultWH(defW, defH)
        m_kernel.GetDefaultPosition(x, y, defW, defH)
        LmTabGeneral1.SetDefaultSizeAndPos(x, y, defW, defH)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_img, "Img")
    End Sub
    Private Sub FillBranchTab()
        Dim aBranch As LMHypKernelWrp6.CLMBranch
        LmTabBranch1.SetKernel(m_kernel)
        ' Only branch index 0 is loaded into the branch tab.
        m_img.GetBranch(0, aBranch)
        LmTabBranch1.SetBranch(aBranch)
    End Sub
    ''' <summary>
    ''' Refreshes every image-tab control from m_img. It runs at first activation and again after
    ''' each file or library change, which is why the colour combos are initialised only before init
    ''' is done.
    ''' </summary>
    Private Sub FillImageTab()
        Dim w, h, nColor, szWithCompression, sectos, pc, ow, oh As Integer

        If Not m_blnInitDone Then
            UcLibColorCombo1.Init(m_kernel)
            UcLibColorCombo2.Init(m_kernel)
            UcLibColorCombo1.Visible = False
            UcLibColorCombo2.Visible = False
        End If
        ' Panel3 is stretched to fill Panel2 with scrolling off, so the preview is drawn inside a
        ' fixed area.
        Panel3.Left = 0
        Panel3.Top = 0
        Panel3.Width = Panel2.Width
        Panel3.Height = Panel2.Height
        Panel2.AutoScroll = False

        txtFilename.Text = m_img.Filename
        chkKeepAspect.Checked = m_img.IsAspectRatio

        ' A compression of 0 means the global preference applies. The global value is shown
        ' read-only and the preference radio is checked. For example, Compression 0 with a global
        ' value of 75 shows "75" disabled.
        If m_img.Compression = 0 Then
            m_img.GetGlobalCompression(pc)
            txtCompression.Text = pc
            txtCompression.Enabled = False
            radPreference.Checked = True
        Else
            txtCompression.Text = m_img.Compression
            txtCompression.Enabled = True
            radDefineComp.Checked = True
        End If

        m_img.GetNColors(nColor)
        lblNcolors.Text = nColor

        m_img.GetWHBitmap(ow, h)
        lblHeight.Text = h
        lblWidth.Text = ow

        m_img.GetTimeAndSizeInfo(sectos, szWithCompression, pc)
        lblDownloadTime.Text = pc & " " & ResMan.GetString("SEC_string")
        ' Bytes to KB, a part kilobyte rounded up. For example, 2200 bytes: 2.15 gives 3.
        lblSize.Text = CInt(Math.Ceiling(sectos / 1024)) & " " & ResMan.GetString("KB_string")
        lblSizeWithCompression.Text = CInt(Math.Ceiling(szWithCompression / 1024)) & " " & ResMan.GetString("KB_string")
        ' CanRegenerate is cleared while the combos take their colours, so any SettingChanged they
        ' raise does not regenerate the image mid-fill.
        CanRegenerate = False
        UpdateMaskColors()
        CanRegenerate = True
    End Sub
    ''' <summary>
    ''' Invalidate followed by Update forces Panel3 to repaint at once, which runs Panel3_Paint
    ''' synchronously.
    ''' </summary>
    Private Sub UpdatePreview()
        Panel3.Invalidate()
        Panel3.Update()
    End Sub

    ''' <summary>
    ''' Activated fires every time the form regains focus, so the init guard makes the tab filling
    ''' happen once only.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)

        If m_blnInitDone Then
            Exit Sub
        End If

        ' The base title is captured once, so later SetTitle calls append the object name to it
        ' rather than to an already-suffixed title.
        m_title = Me.Text

        SetTitle()

        ' The kernel must be fetched before the tabs are filled, because each fill method and the
        ' file picker use m_kernel.
        m_img.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel

        FillImageTab()
        FillGeneralTab()
        FillActionTab()
        FillBranchTab()
        UpdatePreview()

        ' Set last, so that change handlers fired during filling are ignored.
        m_blnInitDone = True

    End Sub
    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim X, nbMasks As Object
        Dim DefSize As Boolean
        Dim Mask As MellaRex.FormSelectImage.Mask
        Dim BMP As LMUtilCOM6.CLMBMP
        Dim W, H As Integer
        Dim i As Object

        ' DefSize records whether the image had no file yet. Only in that case are the default
        ' position and size kept after selection.
        If m_img.Filename = "" Then DefSize = True
        Using aFrmSelectImg As New MellaRex.FormSelectImage(m_kernel)

            If aFrmSelectImg.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If aFrmSelectImg.ImageSelect Is Nothing Then Exit Sub
                nbMasks = aFrmSelectImg.ImageSelect.Masks.Count
                ' A library image with masks is rebuilt from its mask source and masks instead of
                ' being loaded from a file name.
                If CBool(nbMasks) Then
                    m_img.Filename = ""
                    m_img.ClearMasks()
                    BMP = New LMUtilCOM6.CLMBMP
                    W = 0
                    H = 0
                    m_img.SetMaskSource(aFrmSelectImg.ImageSelect.Filename)
                    ' The size is taken from the mask source bitmap unless its name contains
                    ' "Value:". Otherwise it comes from the first mask file that can be imported,
                    ' and it falls back to 100 by 100 when neither gives a size.
                    If InStr(aFrmSelectImg.ImageSelect.Filename, "Value:") = 0 Then
                        BMP.Import(aFrmSelectImg.ImageSelect.Filename)
                        BMP.GetWH(W, H)
                    End If
                    For i = 1 To nbMasks
                        Mask = aFrmSelectImg.ImageSelect.Masks(i)
                        m_img.AddMask(Mask.Filename, Mask.Color)
                        If W = 0 And H = 0 Then
                            If InStr(Mask.Filename, "Value:") = 0 Then
                                BMP.Import(Mask.Filename)
                                BMP.GetWH(W, H)
                            End If
                        End If
                    Next
                    If W = 0 And H = 0 Then
                        W = 100
                        H = 100
                    End If
                    m_img.w = W
                    m_img.h = H
                    m_img.ReGenerate()
                Else
                    m_img.Filename = aFrmSelectImg.ImageSelect.Filename
                End If
                txtFilename.Text = m_img.Filename
                FillImageTab()
                ' UpdateSizeTabGeneral overwrites x and y with the default position. For an image
                ' that already had a file, the original position is restored, so only the size
                ' changes.
                Dim OriginalX As Object = m_img.x
                Dim OriginalY As Object = m_img.y
                UpdateSizeTabGeneral()
                If Not DefSize Then
                    m_img.x = OriginalX
                    m_img.y = OriginalY
                End If
                UpdateMaskColors()
                UpdatePreview()
            End If
        End Using

    End Sub


    ''' <summary>
    ''' Asks the kernel for a default position suited to the image's default size, then writes the
    ''' position and size both to the general tab and to m_img.
    ''' </summary>
    Private Sub UpdateSizeTabGeneral()
        Dim x, y, w, h As Long
        'Set the new width and height.
        Dim DefaultWidth, DefaultHeight As Integer
        m_img.GetDefaultWH(DefaultWidth, DefaultHeight)
        m_kernel.GetDefaultPosition(x, y, DefaultWidth, DefaultHeight)
        LmTabGeneral1.ModifyObjectSizeAndPos(x, y, DefaultWidth, DefaultHeight)
        m_img.x = x
        m_img.y = y
        m_img.w = DefaultWidth
        m_img.h = DefaultHeight
    End Sub
    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        Dim strFileName As String
        Dim DefSize As Boolean

        If m_img.Filename = "" Then DefSize = True

        ' An empty result is treated as cancellation. The same name as before is treated as no
        ' change.
        strFileName = OpenFile.GetImageFile(Me, txtFilename.Text, True)

        If strFileName = "" Then
            ' The user cancelled the operation
            Exit Sub
        End If

        If strFileName = txtFilename.Text Then
            ' The picture was not changed so nothing to do
            Exit Sub
        End If

        txtFilename.Text = strFileName

        m_img.Filename = txtFilename.Text

        'Set the fields to the new width and height.
        FillImageTab()
        ' The size and position are reset only for an image that had no file before, so an
        ' existing placement is kept when the picture is swapped.
        If DefSize Then UpdateSizeTabGeneral()

        UpdateMaskColors()
        UpdatePreview()

    End Sub

    Private Sub butConfigAspect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butConfigure.Click

        ' The image's aspect, rotation, transparency, crop and flip settings are copied into an
        ' ImageInfo, which is passed to the setup dialog as its only image.
        Dim imagedef As LMImageSetup.ImageInfo
        imagedef = New LMImageSetup.ImageInfo
        imagedef.Filename = m_img.Filename
        imagedef.Proportional = m_img.IsAspectRatio
        imagedef.Rotation = m_img.Rotation
        m_img.GetTransColor(imagedef.R, imagedef.G, imagedef.B, imagedef.Invisible)
        m_img.GetCropRgn(imagedef.cropLeft, imagedef.cropTop, imagedef.cropRight, imagedef.cropBottom)
        imagedef.FlipHorz = m_img.FlipHorz
        imagedef.FlipVert = m_img.FlipVert

        Dim frm As LMImageSetup.FormImageSetup
        frm = New LMImageSetup.FormImageSetup(m_kernel)
        ' Both arrays are resized to hold exactly one element, for the single image and its tab
        ' name.
        ReDim Preserve frm.imgInfo(0)
        ReDim Preserve frm.tabNames(0)
        frm.imgInfo(0) = imagedef
        frm.tabNames(0) = ResMan.GetString("RES_TABIMAGE")
        ' On OK, each setting is written back from imagedef, and SetImageAfterConfigure applies
        ' them before the preview is redrawn.
        If frm.ShowDialog(Me) = DialogResult.OK Then
            m_img.IsAspectRatio = imagedef.Proportional
            m_img.Rotation = imagedef.Rotation
            m_img.SetTransColor(imagedef.R, imagedef.G, imagedef.B, imagedef.Invisible)
            m_img.SetCropRgn(imagedef.cropLeft, imagedef.cropTop, imagedef.cropRight, imagedef.cropBottom)
            m_img.FlipHorz = imagedef.FlipHorz
            m_img.FlipVert = imagedef.FlipVert
            m_img.SetImageAfterConfigure()
            UpdatePreview()
        End If

    End Sub


    Private Sub chkKeepAspect_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeepAspect.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        m_img.IsAspectRatio = chkKeepAspect.Checked
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' Switching to the preference shows the global value read-only and stores 0, which the rest of
    ''' the form reads as "use the global compression".
    ''' </summary>
    Private Sub radPreference_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPreference.CheckedChanged
        Dim pc As Integer

        If Not m_blnInitDone Then Exit Sub
        If Not radPreference.Checked Then Exit Sub
        m_img.GetGlobalCompression(pc)
        txtCompression.Text = pc
        txtCompression.Enabled = False
        m_img.Compression = 0
    End Sub

    ''' <summary>
    ''' Switching to a custom value starts from the current global value and makes it editable.
    ''' </summary>
    Private Sub radDefineComp_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDefineComp.CheckedChanged
        Dim pc As Integer

        If Not m_blnInitDone Then Exit Sub

        If Not radDefineComp.Checked Then Exit Sub

        m_img.GetGlobalCompression(pc)

        txtCompression.Text = pc
        txtCompression.Enabled = True
        m_img.Compression = pc

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Not m_blnInitDone Then Exit Sub

        ' The action tab is activated each time it becomes the selected page.
        If TabControl1.TabPages.Item(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub

    Private Sub chkPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPreview.CheckedChanged
        If Not m_blnInitDone Then Exit Sub
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' Draws the image through the panel's native window handle, and only while the preview box is
    ''' checked.
    ''' </summary>
    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel3.Paint
        If m_img Is Nothing Then Exit Sub

        If chkPreview.Checked Then
            m_img.DrawInWindow(Panel3.Handle)
        End If
    End Sub
    ''' <summary>
    ''' Stores the typed compression and refreshes the compressed size and download time. With the
    ''' preference radio on, 0 is stored whatever the text says.
    ''' </summary>
    Private Sub txtCompression_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCompression.TextChanged

        Dim s As Integer
        Dim szWithCompression As Integer
        Dim pc As Integer

        If m_img Is Nothing Then Exit Sub
        If radPreference.Checked Then
            m_img.Compression = 0
        Else
            ' Text that cannot be converted falls back to 2. The value is then clamped to the
            ' range 2 to 255, so "1" becomes 2 and "300" becomes 255.
            Try
                m_img.Compression = txtCompression.Text
            Catch
                m_img.Compression = 2
            End Try

            If m_img.Compression < 2 Then m_img.Compression = 2
            If m_img.Compression > 255 Then m_img.Compression = 255

        End If

        m_img.GetTimeAndSizeInfo(s, szWithCompression, pc)
        lblSizeWithCompression.Text = CInt(Math.Ceiling(szWithCompression / 1024)) & " " & ResMan.GetString("KB_string")
        lblDownloadTime.Text = pc & " " & ResMan.GetString("SEC_string")

    End Sub


    ''' <summary>
    ''' Disables the compression panel for GIF files. The extension is the text after the last dot.
    ''' For "photo.gif", the last dot is at position 6, Mid gives "gif", and the panel is disabled.
    ''' A name with no dot makes the whole name the compared text.
    ''' </summary>
    Private Sub txtFilename_TextChanged() Handles txtFilename.TextChanged
        Dim PosPt As Integer
        Dim strLCase As String
        Dim strFile As String

        strFile = txtFilename.Text

        PosPt = InStrRev(strFile, ".")
        strLCase = Mid(strFile, PosPt + 1, Len(strFile) - PosPt)
        PanelCompression.Enabled = True
        Select Case UCase(strLCase)
            Case "GIF"
                PanelCompression.Enabled = False
        End Select
    End Sub

    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_img.ObjectName & ")"
    End Sub

    ''' <summary>
    ''' Opens the help for the selected tab. The general, action and link tabs each use their own
    ''' help, and any other page uses the kernel's help with a fixed identifier.
    ''' </summary>
    Private Sub HelpDlg()
        Dim aPage As TabPage = TabControl1.TabPages.Item(TabControl1.SelectedIndex)
        If aPage Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf aPage Is TabAction Then
            LmTabAction.Help()
        ElseIf aPage Is TabLink Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(26)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormImage_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the help request from being passed on further.
        hlpevent.Handled = True
    End Sub

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ''' <summary>
    ''' Escape closes the form with Cancel. Enter sets OK, commits the action tab through the OK
    ''' handler and closes. Any other key keeps the standard dialog handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

    Private Sub FormImage_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Detaches SetTitle from the general tab's name-change event when the form closes.
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

    Private Sub butMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMask.Click
        Dim i, Npage As Integer
        Dim sMaskSource As String
        Dim aMaskForm As New MellaRex.FormMaskAdmin
        Dim MaskFileName, MaskColor As String

        ' The admin form is loaded with the image's current mask source and every mask before it
        ' is shown.
        aMaskForm.Init(m_kernel)
        m_img.GetMaskSource(aMaskForm.Source)
        m_img.GetNMasks(Npage)
        For i = 0 To Npage - 1
            m_img.GetMask(i, MaskColor, MaskFileName)
            aMaskForm.PushMask(MaskFileName, MaskColor)
        Next
        aMaskForm.ShowDialog(Me)

        ' On OK, the image's masks are replaced wholesale by the admin form's list in its order,
        ' then the image is regenerated and the filename, preview and colour combos are refreshed.
        If aMaskForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            m_img.SetMaskSource(aMaskForm.Source)
            m_img.ClearMasks()
            For i = 0 To aMaskForm.GetMaskCount - 1

                aMaskForm.GetMask(i, MaskColor, MaskFileName)
                m_img.AddMask(MaskFileName, MaskColor)
            Next

            m_img.ReGenerate()
            txtFilename.Text = m_img.Filename
            UpdatePreview()
            UpdateMaskColors()
        End If
        ' The form is not in a Using block, so it is disposed explicitly after its results have
        ' been read.
        aMaskForm.Dispose()

    End Sub

    ''' <summary>
    ''' The configure button is disabled whenever masks are available. Combo 1 and combo 2 each show
    ''' the colour of mask 0 and mask 1 and are hidden when that mask does not exist. Any masks
    ''' beyond the second have no combo.
    ''' </summary>
    Private Sub UpdateMaskColors()
        Dim sColor As String
        Dim x As Integer
        Dim i As Integer
        If m_img.IsMaskAvailable Then
            butConfigure.Enabled = False
        Else
            butConfigure.Enabled = True
        End If
        m_img.GetNMasks(x)
        If x = 0 Then UcLibColorCombo1.Visible = False
        If x < 2 Then UcLibColorCombo2.Visible = False
        For i = 0 To x - 1
            Dim IconFile As String
            m_img.GetMask(i, IconFile, sColor)
            Select Case i
                Case 0
                    UcLibColorCombo1.Couleur = sColor
                    UcLibColorCombo1.Visible = True
                Case 1
                    UcLibColorCombo2.Couleur = sColor
                    UcLibColorCombo2.Visible = True
            End Select
        Next

    End Sub
    ''' <summary>
    ''' Replaces the colour of mask 0 with combo 1's colour. All masks are read, then cleared and
    ''' re-added in the same order, so the other files and colours are kept.
    ''' </summary>
    Private Sub UcLibColorComboR1_SettingChanged() Handles UcLibColorCombo1.SettingChanged
        If Not m_blnInitDone Then Exit Sub
        Dim MaskColor() As String
        Dim MaskFile() As String
        Dim x, i As Integer
        m_img.GetNMasks(x)
        If x = 0 Then Exit Sub
        ReDim MaskColor(x - 1)
        ReDim MaskFile(x - 1)


        For i = 0 To x - 1
            m_img.GetMask(i, MaskFile(i), MaskColor(i))
        Next
        MaskColor(0) = UcLibColorCombo1.Couleur

        m_img.ClearMasks()
        For i = 0 To x - 1
            m_img.AddMask(MaskFile(i), MaskColor(i))
        Next
        UpdateMaskColors()
        ' During a palette change CanRegenerate is false, so regeneration waits for
        ' EndPaletteChanged.
        If CanRegenerate Then
            m_img.ReGenerate()
        End If
        UpdatePreview()

    End Sub
    ''' <summary>
    ''' Same as the combo 1 handler, but it changes mask 1 and needs at least two masks.
    ''' </summary>
    Private Sub UcLibColorComboR2_SettingChanged() Handles UcLibColorCombo2.SettingChanged
        If Not m_blnInitDone Then Exit Sub
        Dim MaskColor() As String
        Dim MaskFile() As String
        Dim x, i As Integer

        m_img.GetNMasks(x)
        If x < 2 Then Exit Sub

        ReDim MaskColor(x - 1)
        ReDim MaskFile(x - 1)


        For i = 0 To x - 1
            m_img.GetMask(i, MaskFile(i), MaskColor(i))
        Next
        MaskColor(1) = UcLibColorCombo2.Couleur
        m_img.ClearMasks()
        For i = 0 To x - 1
            m_img.AddMask(MaskFile(i), MaskColor(i))
        Next
        UpdateMaskColors()
        If CanRegenerate Then
            m_img.ReGenerate()
        End If
        UpdatePreview()
    End Sub

    ''' <summary>
    ''' A palette change in one combo refreshes the other combo's colours and suspends regeneration
    ''' until the matching end event.
    ''' </summary>
    Private Sub UcLibColorCombo1_BeginPaletteChanged() Handles UcLibColorCombo1.BeginPaletteChanged
        CanRegenerate = False
        UcLibColorCombo2.RefreshColors()
    End Sub
    Private Sub UcLibColorCombo2_BeginPaletteChanged() Handles UcLibColorCombo2.BeginPaletteChanged
        CanRegenerate = False
        UcLibColorCombo1.RefreshColors()
    End Sub
    ''' <summary>
    ''' Re-enables regeneration and regenerates once for the whole palette change.
    ''' </summary>
    Private Sub UcLibColorCombo1_EndPaletteChanged() Handles UcLibColorCombo1.EndPaletteChanged
        CanRegenerate = True
        m_img.ReGenerate()
    End Sub
    Private Sub UcLibColorCombo2_EndPaletteChanged() Handles UcLibColorCombo2.EndPaletteChanged
        CanRegenerate = True
        m_img.ReGenerate()
    End Sub

    ''' <summary>
    ''' Shows the stored, clamped value when the box loses focus. For example, typed "1" is
    ''' redisplayed as "2", and typed text while the preference is on is redisplayed as "0".
    ''' </summary>
    Private Sub txtCompression_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCompression.LostFocus
        txtCompression.Text = m_img.Compression
    End Sub

End Class
