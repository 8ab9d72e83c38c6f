' Drives a dialog that previews up to three images on tab pages and lets the user set, per image,
' a crop rectangle, a transparent color, flips and 90-degree turns. These settings live in the
' shared imgInfo array, while bmp holds the transformed bitmap used for display. The Activated
' handler runs once to load the bitmaps, correct bad crop values and trim unused tabs; after that,
' each tab change calls ActiveControlPage, which copies the selected entry into the text boxes and
' checkboxes. Edits flow back the other way: each TextChanged or CheckedChanged handler parses its
' control and writes to imgInfo(currentPage), so the order in which fields are written matters. A
' mode number (1 color pick, 2 rubber-band crop) routes the mouse handlers of currentPaintPan, and
' nearly every handler first resets it through ActivateMode(0).
Option Strict Off
Option Explicit On 
Imports LMHypKernelWrp6
Imports LMUtilCOM6
Partial Public Class FormImageSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Guarded by m_blnInitDone so the setup below runs only on the first activation, not each time
    ''' the form regains focus.
    ''' </summary>
    Private Sub FormImageSetup_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Dim x As Integer

        If m_blnInitDone = True Then Exit Sub

        Dim blnNoImages As Boolean = False
        ' An empty array and a blank first filename both count as having no images; in that case
        ' every editing control is disabled and all three tab pages are removed.
        If imgInfo Is Nothing Then
            blnNoImages = True
        Else
            If imgInfo(0).Filename = "" Then
                blnNoImages = True
            End If
        End If

        If blnNoImages = True Then
            chkTransActive.Enabled = False
            panTrans.Enabled = False
            txtTop.Enabled = False
            txtLeft.Enabled = False
            txtWidth.Enabled = False
            txtHeight.Enabled = False
            butCropApplyAll.Enabled = False
            butCropReset.Enabled = False
            chkHorizontalFlip.Enabled = False
            chkVerticalFlip.Enabled = False
            butRotate.Enabled = False
            chkCropSelect.Enabled = False
            With TabControlImage
                .SuspendLayout()
                .TabPages.Remove(TabPage1)
                .TabPages.Remove(TabPage2)
                .TabPages.Remove(TabPage3)
                .ResumeLayout()
            End With
            m_blnInitDone = True
            Exit Sub
        End If

        With TabControlImage
            ' UBound is the highest index, so UBound < 2 means at most two images and the third
            ' page is removed; UBound < 1 means a single image and the second page goes as well.
            ' Pages that stay take their captions from tabNames.
            If (UBound(imgInfo) < 2) Then
                .SuspendLayout()
                .TabPages.Remove(TabPage3)
                .SelectedIndex = 0
                .ResumeLayout()
            Else
                TabPage3.Text = tabNames(2)
            End If
            If (UBound(imgInfo) < 1) Then
                .SuspendLayout()
                .TabPages.Remove(TabPage2)
                .SelectedIndex = 0
                .ResumeLayout()
            Else
                TabPage2.Text = tabNames(1)
            End If
            If (UBound(imgInfo) < 0) Then
                .SuspendLayout()
                .TabPages.Remove(TabPage1)
                .ResumeLayout()
            Else
                TabPage1.Text = tabNames(0)
            End If
        End With
        ' Lookup tables from page index to the panel that draws the image and to the tab page that
        ' scrolls it; they hold three entries, matching the three tab pages.
        tabPaintPan(0) = Me.panImage1
        tabPaintPan(1) = Me.panImage2
        tabPaintPan(2) = Me.panImage3
        tabScrollBox(0) = Me.TabPage1
        tabScrollBox(1) = Me.TabPage2
        tabScrollBox(2) = Me.TabPage3
        ' One bitmap per image. The stored rotation is applied first, then the vertical flip, then
        ' the horizontal one, so bmp shows what imgInfo describes.
        ReDim bmp(UBound(imgInfo))
        Dim imgHeight As Integer
        Dim imgWidth As Integer
        For x = 0 To UBound(imgInfo)
            bmp(x) = New CLMBMP()
            bmp(x).Import(imgInfo(x).Filename)
            bmp(x).Rotate(imgInfo(x).Rotation)
            If imgInfo(x).FlipVert = True Then
                bmp(x).FlipVertical()
            End If
            If imgInfo(x).FlipHorz = True Then
                bmp(x).FlipHorizontal()
            End If
            bmp(x).GetWH(imgWidth, imgHeight)
            ' The 4 extra pixels leave a margin around the image; the scrolling tab page shows
            ' scrollbars once the panel exceeds its size.
            tabPaintPan(x).Width = imgWidth + 4
            tabPaintPan(x).Height = imgHeight + 4
            'Make sure that the crop marks are not out of picture
            If imgInfo(x).cropRight - imgInfo(x).cropLeft + 1 > imgWidth Then
                ' Only the span is tested, not the position. On a 100-pixel-wide image, left 10
                ' and right 150 give a span of 141, which is more than 100, so the range becomes
                ' 0..99. The same rule applies vertically below.
                imgInfo(x).cropLeft = 0
                imgInfo(x).cropRight = imgWidth - 1
            End If
            If imgInfo(x).cropBottom - imgInfo(x).cropTop + 1 > imgHeight Then
                imgInfo(x).cropTop = 0
                imgInfo(x).cropBottom = imgHeight - 1
            End If
            ' A right or bottom edge of 0 is treated as unset and widened to the full image, for
            ' example 99 and 49 on a 100 x 50 image.
            If (imgInfo(x).cropRight = 0) Or (imgInfo(x).cropBottom = 0) Then
                imgInfo(x).cropRight = imgWidth - 1
                imgInfo(x).cropBottom = imgHeight - 1
            End If
        Next

        Dim blnGry As Boolean
        ' The apply-to-all buttons are shown only when there is more than one image.
        blnGry = (UBound(imgInfo) > 0)
        butCropApplyAll.Enabled = blnGry
        butCropApplyAll.Visible = blnGry
        butTransApplyAll.Enabled = blnGry
        butTransApplyAll.Visible = blnGry

        ' Set before ActiveControlPage, which returns immediately while this flag is still False.
        m_blnInitDone = True

        ' Preselect first page
        ActiveControlPage(0)

    End Sub

    Private Sub ActiveControlPage(ByVal inx As Long)

        ' Exits until Activated has finished, because SelectedIndex changes raised while tabs are
        ' removed also arrive here.
        If m_blnInitDone = False Then Exit Sub
        If imgInfo Is Nothing Then Exit Sub

        ' Ends any crop drag or color pick in progress before switching pages.
        ActivateMode(0)

        ' A TabControl reports -1 when no page is selected; the index is stored but nothing is
        ' loaded.
        currentPage = inx

        If currentPage < 0 Then Exit Sub

        'Damit rebar auch weis, wo es anzupinnen hat
        currentPaintPan = Me.tabPaintPan(inx)
        ' Because currentPaintPan is a WithEvents field, the assignment above moves its mouse and
        ' paint handlers to this page's panel.
        chkTransActive.Checked = imgInfo(currentPage).Invisible
        ' Writing the text boxes raises their TextChanged handlers, which store the values back
        ' into imgInfo. Left is written before width, and top before height, because the width and
        ' height handlers derive cropRight and cropBottom from the left and top already stored.
        txtLeft.Text = CStr(imgInfo(currentPage).cropLeft)
        txtTop.Text = CStr(imgInfo(currentPage).cropTop)
        ' Widths are inclusive, so left 10 and right 59 show as 50.
        txtWidth.Text = CStr(imgInfo(currentPage).cropRight - imgInfo(currentPage).cropLeft + 1)
        txtHeight.Text = CStr(imgInfo(currentPage).cropBottom - imgInfo(currentPage).cropTop + 1)
        txtRed.Text = CStr(imgInfo(currentPage).R)
        txtGreen.Text = CStr(imgInfo(currentPage).G)
        txtBlue.Text = CStr(imgInfo(currentPage).B)
        ' The flip boxes are disabled while Checked is set so their handlers exit early and do not
        ' flip the bitmap a second time.
        chkHorizontalFlip.Enabled = False
        chkVerticalFlip.Enabled = False
        chkHorizontalFlip.Checked = imgInfo(currentPage).FlipHorz
        chkVerticalFlip.Checked = imgInfo(currentPage).FlipVert
        chkHorizontalFlip.Enabled = True
        chkVerticalFlip.Enabled = True

        'Refresh BMP
        tabPaintPan(currentPage).Invalidate()

    End Sub

    Private Sub chkTransActive_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTransActive.CheckedChanged
        ActivateMode(0)
        ' The color panel is enabled only while transparency is on. This handler also runs when
        ' ActiveControlPage loads a page, and then writes the same value back.
        panTrans.Enabled = chkTransActive.Checked
        imgInfo(currentPage).Invisible = chkTransActive.Checked
    End Sub

    '------------------------------------------------------------------------------------------------------
    'Method Activate Mode
    'Aktiviert einen neuen Modus.
    'Introduced 24.02.99
    '------------------------------------------------------------------------------------------------------
    Private Sub ActivateMode(ByVal newMode As Integer)
        ' Mode 1 picks the transparent color with a hand cursor and mode 2 drags a crop rectangle;
        ' other values leave the mouse idle. The old mode is torn down before the new number is
        ' stored.
        If imgInfo Is Nothing Then Exit Sub
        DeactivateMode()
        mode = newMode
        Select Case mode
            Case 1
                currentPaintPan.Cursor = System.Windows.Forms.Cursors.Hand
            Case 2
        End Select
    End Sub

    '------------------------------------------------------------------------------------------------------
    'Method Deactivate Mode
    'Deaktiviert einen Modus.
    'Introduced 24.02.99
    '------------------------------------------------------------------------------------------------------
    Private Sub DeactivateMode()
        ' Drops the rubber band and unchecks the toggle of the mode being left. Unchecking fires
        ' that toggle's handler, which calls ActivateMode(0) and re-enters here while mode still
        ' holds the old value; the nested call finds the box already unchecked, so the recursion
        ' stops after one level.
        If imgInfo Is Nothing Then Exit Sub
        rubber = Nothing
        Select Case mode
            Case 1
                chkTransSelect.Checked = False
                currentPaintPan.Cursor = System.Windows.Forms.Cursors.Default
            Case 2
                chkCropSelect.Checked = False
        End Select
    End Sub

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOK.Click
        If imgInfo Is Nothing Then Exit Sub

        For x As Integer = 0 To UBound(imgInfo)
            ' A 180-degree turn combined with both flips gives back the original image, so that
            ' combination is stored as no transform at all.
            If imgInfo(x).Rotation = 180 And imgInfo(x).FlipHorz And imgInfo(x).FlipVert Then
                imgInfo(x).Rotation = 0
                imgInfo(x).FlipHorz = False
                imgInfo(x).FlipVert = False
            End If
        Next x
    End Sub

    Private Sub chkCropSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCropSelect.CheckedChanged
        ' The checkboxes act as toggles for the two mouse modes; unchecking returns to mode 0.
        If chkCropSelect.Checked Then
            ActivateMode(2)
        Else
            ActivateMode(0)
        End If
    End Sub

    Private Sub chkTransSelect_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTransSelect.CheckedChanged
        If chkTransSelect.Checked Then
            ActivateMode(1)
        Else
            ActivateMode(0)
        End If
    End Sub

    Private Sub TabControlImage_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControlImage.SelectedIndexChanged
        ActiveControlPage((TabControlImage.SelectedIndex))
    End Sub

    Private Sub txtLeft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtLeft.TextChanged
        'Normal checking

        Dim newLeft As Integer

        ActivateMode(0)

        ' If CInt fails, On Error Resume Next skips the assignment and the value stays 0; for
        ' example, "abc" sets the left edge to 0.
        newLeft = 0
        On Error Resume Next
        newLeft = CInt(txtLeft.Text)
        On Error GoTo 0

        ' Writing the corrected text raises this handler again with "0", which passes the check
        ' and stores 0. No upper bound against the image size is applied here.
        If newLeft < 0 Then
            newLeft = 0
            txtLeft.Text = CStr(newLeft)
        End If

        imgInfo(currentPage).cropLeft = newLeft
        tabPaintPan(currentPage).Invalidate()

    End Sub

    Private Sub txtTop_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTop.TextChanged

        Dim newTop As Integer

        ActivateMode(0)

        newTop = 0
        On Error Resume Next
        newTop = CInt(txtTop.Text)
        On Error GoTo 0

        If newTop < 0 Then
            newTop = 0
            txtTop.Text = CStr(newTop)
        End If

        imgInfo(currentPage).cropTop = newTop
        tabPaintPan(currentPage).Invalidate()

    End Sub

    Private Sub txtWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWidth.TextChanged
        Dim newWidth As Integer

        ActivateMode(0)

        newWidth = 0
        On Error Resume Next
        newWidth = CInt(txtWidth.Text)
        On Error GoTo 0

        If newWidth < 0 Then
            newWidth = 0
            txtWidth.Text = CStr(newWidth)
        End If

        ' The right edge is derived from the stored left edge: left 10 and width 50 give right 59.
        ' A width of 0 gives right = left - 1, an empty range.
        imgInfo(currentPage).cropRight = imgInfo(currentPage).cropLeft + newWidth - 1
        tabPaintPan(currentPage).Invalidate()

    End Sub

    Private Sub txtHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHeight.TextChanged
        Dim newHeight As Integer

        ActivateMode(0)

        newHeight = 0
        On Error Resume Next
        newHeight = CInt(txtHeight.Text)
        On Error GoTo 0

        If newHeight < 0 Then
            newHeight = 0
            txtHeight.Text = CStr(newHeight)
        End If

        ' The same derivation applies vertically: top 5 and height 20 give bottom 24.
        imgInfo(currentPage).cropBottom = imgInfo(currentPage).cropTop + newHeight - 1
        tabPaintPan(currentPage).Invalidate()

    End Sub


    Private Sub currentPaintPan_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles currentPaintPan.MouseDown
        If imgInfo Is Nothing Then Exit Sub
        Select Case mode
            Case 1
            Case 2
                ' Only crop mode starts a rubber band. It is anchored at the press point in panel
                ' coordinates, which equal bitmap coordinates because the image is drawn at 0, 0.
                rubber = New RectElastique(currentPaintPan, e.X, e.Y)
        End Select

    End Sub

    Private Sub currentPaintPan_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles currentPaintPan.MouseMove

        Dim offset As System.Drawing.Point
        Dim blue As Integer
        Dim green As Integer
        Dim red As Integer
        Dim selTop As Integer
        Dim selLeft As Integer
        Dim selBottom As Integer
        Dim selRight As Integer

        If imgInfo Is Nothing Then Exit Sub

        'Need to take care of scroll offset
        offset = Me.tabScrollBox(currentPage).AutoScrollPosition


        Select Case mode
            Case 1
            Case 2
                'CROP
                If Not rubber Is Nothing Then
                    ' While dragging, the band follows the pointer. When the pointer reaches an
                    ' edge of the visible part of the scrolled page, the page scrolls by one pixel
                    ' per mouse move.
                    rubber.Move(e.X, e.Y)
                    'If scrollbar has an offset, we need to check, whether we are dragging
                    'outside of the control
                    If offset.Y <> 0 And e.Y <= System.Math.Abs(offset.Y) Then
                        'We need to scroll up
                        rubber.Draw()
                        ' AutoScrollPosition reads back as negative offsets but must be set with
                        ' positive ones, hence the negations; -offset.Y - 1 moves one pixel toward
                        ' the top. Update forces the repaint to finish before the band is drawn
                        ' again.
                        Me.tabScrollBox(currentPage).AutoScrollPosition = New System.Drawing.Point(-offset.X, -offset.Y - 1)
                        Me.tabScrollBox(currentPage).Update()
                        rubber.Draw()

                    End If
                    ' With no offset and a page 300 pixels high, moving below y 300 scrolls down
                    ' one pixel.
                    If e.Y > (System.Math.Abs(offset.Y) + Me.tabScrollBox(currentPage).Height) Then
                        'We need to scroll down
                        rubber.Draw()
                        Me.tabScrollBox(currentPage).AutoScrollPosition = New System.Drawing.Point(-offset.X, -offset.Y + 1)
                        Me.tabScrollBox(currentPage).Update()
                        rubber.Draw()
                    End If
                    If offset.X <> 0 And e.X <= System.Math.Abs(offset.X) Then
                        'We need to scroll left
                        rubber.Draw()
                        ' Horizontal scrolling mirrors the vertical case, using offset.X and the
                        ' page width.
                        Me.tabScrollBox(currentPage).AutoScrollPosition = New System.Drawing.Point(-offset.X - 1, -offset.Y)
                        Me.tabScrollBox(currentPage).Update()
                        rubber.Draw()
                    End If
                    If e.X > (System.Math.Abs(offset.X) + Me.tabScrollBox(currentPage).Width) Then
                        'We need to scroll right
                        rubber.Draw()
                        Me.tabScrollBox(currentPage).AutoScrollPosition = New System.Drawing.Point(-offset.X + 1, -offset.Y)
                        Me.tabScrollBox(currentPage).Update()
                        rubber.Draw()
                    End If
                End If
        End Select
        'Display XY_coordinates in statusbar
        If rubber Is Nothing Then
            ' Without a drag, the status bar shows the pointer position, and in pick mode also the
            ' color under it; during a drag it shows the band's origin and its inclusive size.
            Me.StatusBarPanelWH.Text = ""
            StatusBarPanelXY.Text = CStr(e.X) & ", " & CStr(e.Y)
            If mode = 1 Then
                'Get pixel color on current XY position
                bmp(currentPage).GetPixelColor(e.X, e.Y, red, green, blue)
                StatusBarPanelWH.Text = "RGB= " & CStr(red) & ", " & CStr(green) & ", " & CStr(blue)
            End If
        Else
            rubber.GetX1Y1X2Y2(selLeft, selTop, selRight, selBottom)
            StatusBarPanelXY.Text = CStr(selLeft) & ", " & CStr(selTop)
            StatusBarPanelWH.Text = CStr(selRight - selLeft + 1) & " x " & CStr(selBottom - selTop + 1)
        End If

    End Sub

    Private Sub currentPaintPan_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles currentPaintPan.MouseUp
        Dim selTop As Integer
        Dim selLeft As Integer
        Dim selBottom As Integer
        Dim selRight As Integer
        Dim blue As Integer
        Dim green As Integer
        Dim red As Integer

        If imgInfo Is Nothing Then Exit Sub

        Select Case mode
            Case 1
                'Get pixel color on current XY position
                bmp(currentPage).GetPixelColor(e.X, e.Y, red, green, blue)
                ' Setting these controls raises their handlers, and each one calls
                ' ActivateMode(0), which leaves pick mode. The text handlers store the picked
                ' values into R, G and B, and the final line checks the toggle again so the user
                ' can keep picking.
                chkTransActive.Checked = True
                txtRed.Text = CStr(red)
                txtGreen.Text = CStr(green)
                txtBlue.Text = CStr(blue)
                panTransPreview.Invalidate()
                chkTransSelect.Checked = True
            Case 2
                'Get mouse-up coordinates
                If rubber Is Nothing Then Exit Sub
                ' The corners are copied to locals first because the first text write ends crop
                ' mode and sets rubber to Nothing. Left and top are written before width and
                ' height so the derived right and bottom use the new edges.
                rubber.GetX1Y1X2Y2(selLeft, selTop, selRight, selBottom)
                txtLeft.Text = CStr(selLeft)
                txtTop.Text = CStr(selTop)
                txtWidth.Text = CStr(selRight - selLeft + 1)
                txtHeight.Text = CStr(selBottom - selTop + 1)
                rubber = Nothing
        End Select

    End Sub

    Private Sub currentPaintPan_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles currentPaintPan.Paint
        Dim rec As System.Drawing.Rectangle

        If imgInfo Is Nothing Then Exit Sub

        ' The bitmap is drawn unscaled at the origin, so panel pixels match the image pixels that
        ' the crop values refer to.
        bmp(currentPage).Draw(e.Graphics, 0, 0)

        'Draw crop frame
        rec = New System.Drawing.Rectangle
        ' DrawRectangle covers width + 1 pixels, so right minus left outlines exactly the
        ' inclusive range from left to right.
        rec.X = imgInfo(currentPage).cropLeft
        rec.Y = imgInfo(currentPage).cropTop
        rec.Width = imgInfo(currentPage).cropRight - imgInfo(currentPage).cropLeft
        rec.Height = imgInfo(currentPage).cropBottom - imgInfo(currentPage).cropTop
        e.Graphics.DrawRectangle(Pens.Red, rec)

    End Sub

    Private Sub txtRed_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRed.TextChanged
        Dim newRed As Integer

        ActivateMode(0)

        newRed = 0
        On Error Resume Next
        newRed = CInt(txtRed.Text)
        On Error GoTo 0

        ' Components are clamped to 0..255, the range Color.FromArgb accepts in the preview
        ' painter.
        If newRed < 0 Then
            newRed = 0
            txtRed.Text = CStr(newRed)
        End If

        If newRed > 255 Then
            newRed = 255
            txtRed.Text = CStr(newRed)
        End If

        imgInfo(currentPage).R = newRed
        tabPaintPan(currentPage).Invalidate()
        panTransPreview.Invalidate()

    End Sub
    Private Sub txtGreen_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGreen.TextChanged
        Dim newGreen As Integer

        ActivateMode(0)

        newGreen = 0
        On Error Resume Next
        newGreen = CInt(txtGreen.Text)
        On Error GoTo 0

        If newGreen < 0 Then
            newGreen = 0
            txtGreen.Text = CStr(newGreen)
        End If

        If newGreen > 255 Then
            newGreen = 255
            txtGreen.Text = CStr(newGreen)
        End If

        imgInfo(currentPage).G = newGreen
        tabPaintPan(currentPage).Invalidate()
        panTransPreview.Invalidate()

    End Sub

    Private Sub txtBlue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBlue.TextChanged
        Dim newBlue As Integer

        ActivateMode(0)

        newBlue = 0
        On Error Resume Next
        newBlue = CInt(txtBlue.Text)
        On Error GoTo 0

        If newBlue < 0 Then
            newBlue = 0
            txtBlue.Text = CStr(newBlue)
        End If

        If newBlue > 255 Then
            newBlue = 255
            txtBlue.Text = CStr(newBlue)
        End If

        imgInfo(currentPage).B = newBlue
        tabPaintPan(currentPage).Invalidate()
        panTransPreview.Invalidate()

    End Sub

    Private Sub panTransPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panTransPreview.Paint
        If imgInfo Is Nothing Then Exit Sub
        ' Nothing is drawn while transparency is off, so the panel keeps its own background.
        If chkTransActive.Checked = False Then Exit Sub

        Dim c As System.Drawing.Color
        Dim myBrush As System.Drawing.SolidBrush

        c = System.Drawing.Color.FromArgb(imgInfo(currentPage).R, imgInfo(currentPage).G, imgInfo(currentPage).B)
        myBrush = New System.Drawing.SolidBrush(c)

        e.Graphics.FillRectangle(myBrush, panTransPreview.DisplayRectangle)
        myBrush.Dispose()

    End Sub

    Private Sub butCropReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCropReset.Click
        Dim imgWidth As Integer
        Dim imgHeight As Integer

        ActivateMode(0)

        'Reset crop-data for current image
        bmp(currentPage).GetWH(imgWidth, imgHeight)
        ' Going through the text boxes lets their handlers store the values: 0 and 0, and for a
        ' 100 x 50 image, right 99 and bottom 49.
        txtLeft.Text = "0"
        txtTop.Text = "0"
        txtWidth.Text = CStr(imgWidth)
        txtHeight.Text = CStr(imgHeight)

    End Sub

    Private Sub butRotate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRotate.Click
        Dim flipX As Boolean
        Dim flipY As Boolean
        Dim oldleft As Integer
        Dim oldRight As Integer
        Dim oldTop As Integer
        Dim oldBottom As Integer
        Dim imgHeight As Integer
        Dim imgWidth As Integer
        ActivateMode(0)

        'Turn 90 degree
        bmp(currentPage).GetWH(imgWidth, imgHeight)

        ' Rotation stays within 0, 90, 180 and 270, so 270 + 90 wraps to 0. Width and height were
        ' read before turning, so imgHeight is the old height used below.
        imgInfo(currentPage).Rotation = (imgInfo(currentPage).Rotation + 90) Mod 360

        bmp(currentPage).Rotate(90)

        ' A 90-degree turn exchanges the axes, so the horizontal and vertical flip flags swap.
        flipY = imgInfo(currentPage).FlipVert
        flipX = imgInfo(currentPage).FlipHorz
        imgInfo(currentPage).FlipVert = flipX
        imgInfo(currentPage).FlipHorz = flipY

        chkHorizontalFlip.Enabled = False
        chkVerticalFlip.Enabled = False
        chkHorizontalFlip.Checked = imgInfo(currentPage).FlipHorz
        chkVerticalFlip.Checked = imgInfo(currentPage).FlipVert
        chkHorizontalFlip.Enabled = True
        chkVerticalFlip.Enabled = True

        'This is a little confusing...
        oldTop = imgHeight - imgInfo(currentPage).cropBottom - 1
        ' The crop corners are mapped by (x, y) to (oldHeight - 1 - y, x). Despite their names,
        ' oldTop and oldBottom hold the new left and right, and oldleft and oldRight hold the new
        ' top and bottom. On a 100 x 50 image, the crop from 10,5 to 29,14 becomes 35,10 to 44,29.
        oldleft = imgInfo(currentPage).cropLeft
        oldBottom = imgHeight - imgInfo(currentPage).cropTop - 1
        oldRight = imgInfo(currentPage).cropRight

        '...by swapping necessary
        If oldTop > oldBottom Then
            ' The swaps keep each pair ordered from low to high even if the source values were
            ' inverted.
            Dim temp As Integer = oldBottom
            oldBottom = oldTop
            oldTop = temp
        End If
        If oldleft > oldRight Then
            Dim temp As Integer = oldRight
            oldRight = oldleft
            oldleft = temp
        End If

        imgInfo(currentPage).cropLeft = oldTop
        imgInfo(currentPage).cropTop = oldleft
        imgInfo(currentPage).cropRight = oldBottom
        imgInfo(currentPage).cropBottom = oldRight

        txtLeft.Text = CStr(imgInfo(currentPage).cropLeft)
        txtTop.Text = CStr(imgInfo(currentPage).cropTop)
        txtWidth.Text = CStr(imgInfo(currentPage).cropRight - imgInfo(currentPage).cropLeft + 1)
        txtHeight.Text = CStr(imgInfo(currentPage).cropBottom - imgInfo(currentPage).cropTop + 1)

        'Redimension the picture pan
        bmp(currentPage).GetWH(imgWidth, imgHeight)
        ' The panel takes the rotated size, with width and height exchanged.
        currentPaintPan.Width = imgWidth + 4
        currentPaintPan.Height = imgHeight + 4

        currentPaintPan.Invalidate()

    End Sub

    Private Sub chkHorizontalFlip_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkHorizontalFlip.CheckedChanged

        Dim newRight As Integer
        Dim newLeft As Integer
        Dim imgWidth As Integer
        Dim imgHeight As Integer

        ' Exits when ActiveControlPage or butRotate set Checked while the box is disabled, so only
        ' a user click flips the image.
        If chkHorizontalFlip.Enabled = False Then Exit Sub

        ActivateMode(0)

        'Flip
        imgInfo(currentPage).FlipHorz = Not (imgInfo(currentPage).FlipHorz)

        ' The flag is toggled rather than copied from the checkbox, and the bitmap is flipped in
        ' place.
        bmp(currentPage).FlipHorizontal()

        bmp(currentPage).GetWH(imgWidth, imgHeight)
        'This is a little confusing...
        newLeft = imgWidth - imgInfo(currentPage).cropRight - 1
        ' Mirrors the crop columns: on a 100-pixel-wide image, left 10 and right 29 become left 70
        ' and right 89. Only the left and width texts are updated; the width handler recomputes
        ' the right edge as 70 + 20 - 1 = 89.
        newRight = imgWidth - imgInfo(currentPage).cropLeft - 1
        '...by swapping necessary
        If newLeft > newRight Then
            Dim temp As Integer = newRight
            newRight = newLeft
            newLeft = temp
        End If
        imgInfo(currentPage).cropLeft = newLeft
        imgInfo(currentPage).cropRight = newRight
        txtLeft.Text = CStr(imgInfo(currentPage).cropLeft)
        txtWidth.Text = CStr(imgInfo(currentPage).cropRight - imgInfo(currentPage).cropLeft + 1)

        'Refresh
        currentPaintPan.Invalidate(False)

    End Sub

    Private Sub chkVerticalFlip_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkVerticalFlip.CheckedChanged

        Dim newTop As Integer
        Dim newBottom As Integer
        Dim imgWidth As Integer
        Dim imgHeight As Integer

        If chkVerticalFlip.Enabled = False Then Exit Sub

        ActivateMode(0)

        'Flip
        imgInfo(currentPage).FlipVert = Not (imgInfo(currentPage).FlipVert)

        bmp(currentPage).FlipVertical()

        'This is a little confusing...
        bmp(currentPage).GetWH(imgWidth, imgHeight)
        ' Mirrors the crop rows the same way: on a 50-pixel-high image, top 5 and bottom 14 become
        ' top 35 and bottom 44.
        newTop = imgHeight - imgInfo(currentPage).cropBottom - 1
        newBottom = imgHeight - imgInfo(currentPage).cropTop - 1
        '...by swapping necessary
        If newTop > newBottom Then
            Dim temp As Integer = newBottom
            newBottom = newTop
            newTop = temp
        End If
        imgInfo(currentPage).cropTop = newTop
        imgInfo(currentPage).cropBottom = newBottom
        txtTop.Text = CStr(imgInfo(currentPage).cropTop)
        txtHeight.Text = CStr(imgInfo(currentPage).cropBottom - imgInfo(currentPage).cropTop + 1)

        'Refresh
        currentPaintPan.Invalidate(False)

    End Sub

    Private Sub butCropApplyAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCropApplyAll.Click

        Dim x As Integer
        Dim imgHeight As Integer
        Dim imgWidth As Integer

        ActivateMode(0)
        ' Copies the current crop to every image, including the current one, then clamps each copy
        ' to its own bitmap: right 99 on a 60-pixel-wide image becomes 59. The left and top edges
        ' are only clamped at 0.
        For x = 0 To UBound(imgInfo)
            imgInfo(x).cropLeft = imgInfo(currentPage).cropLeft
            imgInfo(x).cropRight = imgInfo(currentPage).cropRight
            imgInfo(x).cropTop = imgInfo(currentPage).cropTop
            imgInfo(x).cropBottom = imgInfo(currentPage).cropBottom

            bmp(x).GetWH(imgWidth, imgHeight)

            If imgInfo(x).cropLeft < 0 Then imgInfo(x).cropLeft = 0
            If imgInfo(x).cropTop < 0 Then imgInfo(x).cropTop = 0
            If imgInfo(x).cropRight + 1 > imgWidth Then
                imgInfo(x).cropRight = imgWidth - 1
            End If
            If imgInfo(x).cropBottom + 1 > imgHeight Then
                imgInfo(x).cropBottom = imgHeight - 1
            End If
        Next x


    End Sub

    Private Sub butTransApplyAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butTransApplyAll.Click

        Dim x As Integer

        ActivateMode(0)
        ' Copies the transparency flag and color from the current page to every image; the
        ' controls already show these values, so nothing is refreshed.
        For x = 0 To UBound(imgInfo)
            imgInfo(x).Invisible = imgInfo(currentPage).Invisible
            imgInfo(x).R = imgInfo(currentPage).R
            imgInfo(x).G = imgInfo(currentPage).G
            imgInfo(x).B = imgInfo(currentPage).B
        Next x

    End Sub

    Private Sub currentPaintPan_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles currentPaintPan.MouseLeave
        If imgInfo Is Nothing Then Exit Sub
        'Display XY_coordinates in statusbar
        Me.StatusBarPanelXY.Text = ""
    End Sub

#Region "Form Standard Methods"

    '************************************************************************************************
    'ProcessDialogKey Event of Form
    'Introduced 06.05.99
    'Reviewed 07.11.02
    '************************************************************************************************
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape closes with Cancel. Enter closes with OK and runs butOK_Click first, because
        ' pressing Enter does not click the button and its flag normalization would otherwise be
        ' skipped. Returning True marks the key as handled.
        If keyData = System.Windows.Forms.Keys.Escape Then
            MyBase.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            MyBase.DialogResult = System.Windows.Forms.DialogResult.OK
            butOK_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If

        ' call base class if we havent handled it
        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

#Region "Form Help"

    '************************************************************************************************
    'HelpDlg Procedure of Form
    'Introduced 18.03.02
    'Reviewed 26.02.02
    '************************************************************************************************
    Private Sub HelpDlg()
        ' Opens help through the kernel object with a fixed topic number.
        m_kernel.Help(63)
    End Sub

    '************************************************************************************************
    'ButHelp_Click Event of Button
    'Introduced 26.02.02
    'Reviewed 26.02.02
    '************************************************************************************************
    Private Sub ButHelp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    '************************************************************************************************
    'But_HelpRequested Event of Button
    'Introduced 26.02.02
    'Reviewed 26.02.02
    '************************************************************************************************
    Private Sub But_HelpRequested(ByVal eventSender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        ' The Help button and the form's help request (F1) open the same topic; setting Handled
        ' stops the request from being passed on.
        HelpDlg()
        hlpevent.Handled = True
    End Sub

#End Region

End Class
