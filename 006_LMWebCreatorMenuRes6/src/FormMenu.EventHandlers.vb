' Backs a menu-properties dialog that edits one menu object held in m_menu, using services from
' m_kernel. SetMenu copies the menu's settings into the controls. Most control event handlers then
' write each change straight back into m_menu, and they return early while m_menu is Nothing.
' OnActivated runs the one-time setup on first activation. ButOk_Click only checks the current
' values and decides whether the dialog may close, because the edits are already stored.
' ProcessDialogKey sends Enter and Escape through the same OK and Cancel paths, but only when the
' items control allows closing.
Imports LMUtilRes6
Imports System.IO

Partial Public Class FormMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads every control from newMenu and then calls CheckControlStates so the enabled and
    ''' visible states match the loaded values. It also runs again after a template is loaded from
    ''' the menu manager, to refresh the dialog.
    ''' </summary>
    Private Sub SetMenu(ByRef newMenu As LMHypMenuWRP6.CLMMenu)
        Dim intCount As Integer
        Dim propsMouseOver As LMHypMenuWRP6.CLMMenuProps
        Dim propsNormal As LMHypMenuWRP6.CLMMenuProps

        ' This must come before any control assignment. Setting Checked or Text raises the change
        ' handlers, which do nothing while m_menu is Nothing and otherwise write the value back to
        ' the menu.
        m_menu = newMenu

        '-- Load the items
        Me.UcItems1.Init(newMenu)

        '-- Name...
        txtName.Text = m_menu.ObjectName

        '-- x,y...
        txtPosX.Text = m_menu.x
        txtPosY.Text = m_menu.y

        '-- Horz/vert...
        If m_menu.Orientation = LMHypMenuWRP6.LMMenuMode.MenuModeHorizontal Then
            radHorz.Checked = True
        Else
            radVert.Checked = True
        End If

        '-- 2D/image...
        If m_menu.Style = LMHypMenuWRP6.LMMenuStyle.LMMenuStyle2D Then
            rad2D.Checked = True
        Else
            radImage.Checked = True
        End If

        m_menu.GetMenuItemsCount(intCount)
        m_menu.GetPropsNormal(propsNormal)
        m_menu.GetPropsMouseOver(propsMouseOver)
        ' The item property editor gets the menu together with both its normal and mouse-over
        ' property sets, plus the kernel and the language values.
        Me.UcItemProps1.Init(m_menu, propsNormal, propsMouseOver, m_kernel, Me.lang, Me.slang, False)

        '-- Initialize the appropriate frame style...
        Select Case m_menu.frameStyle
            ' Only the flat and 3D styles show a thickness and refresh the colour preview. For
            ' FrameNone the thickness text is set by the radNone handler instead.
            Case LMHypMenuWRP6.LMFrameStyle.FrameNone
                radNone.Checked = True

            Case LMHypMenuWRP6.LMFrameStyle.FrameFlat
                radSimple.Checked = True
                txtFrameThickness.Text = m_menu.frameWidth
                UpdatePreview()

            Case LMHypMenuWRP6.LMFrameStyle.Frame3D
                rad3D.Checked = True
                txtFrameThickness.Text = m_menu.frameWidth
                UpdatePreview()
        End Select

        '-- Initialize the sizing root...
        Select Case m_menu.sizingRoot
            ' Root sizing has three modes, but the submenu sizing below has no variable mode.
            Case LMHypMenuWRP6.LMSizingMode.LMSizingRegular
                radRootLargest.Checked = True

            Case LMHypMenuWRP6.LMSizingMode.LMSizingFixed
                radRootFixed.Checked = True

            Case LMHypMenuWRP6.LMSizingMode.LMSizingVariable
                radRootVariable.Checked = True
        End Select
        ' The width and height are filled whatever the sizing mode is, so switching to fixed later
        ' shows the stored values.
        txtRootWidth.Text = m_menu.widthRoot
        txtRootHeight.Text = m_menu.heightRoot

        '-- Initialize the sizing submenu...
        Select Case m_menu.sizingSub
            Case LMHypMenuWRP6.LMSizingMode.LMSizingRegular
                radSubLargest.Checked = True

            Case LMHypMenuWRP6.LMSizingMode.LMSizingFixed
                radSubFixed.Checked = True
        End Select
        txtSubWidth.Text = m_menu.widthSub
        txtSubHeight.Text = m_menu.heightSub

        '-- Initialize the submenu offset fields...
        txtOffsetX.Text = m_menu.subOffsetX
        txtOffsetY.Text = m_menu.subOffsetY

        ' autoOpenRollOver is tested as a truth value here, and chkAutoOpen_CheckedChanged writes
        ' it back as 1 or 0.
        If m_menu.autoOpenRollOver Then
            chkAutoOpen.Checked = True
        Else
            chkAutoOpen.Checked = False
        End If

        '-- Initialize the control states
        Call CheckControlStates()
    End Sub

    ''' <summary>
    ''' Checks run in this order: fixed root size, fixed submenu size, template filename, then image
    ''' files when the style is image. The first failure shows a message and stops. The dialog
    ''' closes only when every check passes.
    ''' </summary>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Dim intSize As Integer

        '-- Validate the size values...
        If radRootFixed.Checked Then
            '-- Validate the root width...
            Try
                ' Rewrites the box with its rounded integer, so "12.6" becomes "13", and the
                ' TextChanged handler pushes that value into widthRoot. Text that is not numeric
                ' makes CInt throw. The exception is swallowed and the text is left for TryParse
                ' to reject.
                txtRootWidth.Text = CInt(txtRootWidth.Text)
            Catch
            End Try

            ' Text that is not a whole number above zero is rejected here. Any failed check
            ' shows a message and returns without setting DialogResult, so the dialog stays open.
            If Not Integer.TryParse(txtRootWidth.Text, intSize) OrElse intSize <= 0 Then
                MsgBox(ResMan.GetString("RES_MUST_SUPPLY_ROOT_WIDTH"), MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If

            '-- Validate the root height...
            Try
                ' Uses the same round-trip as the width, this time feeding heightRoot through its
                ' TextChanged handler.
                txtRootHeight.Text = CInt(txtRootHeight.Text)
            Catch
            End Try

            If Not Integer.TryParse(txtRootHeight.Text, intSize) OrElse intSize <= 0 Then
                MsgBox(ResMan.GetString("RES_MUST_SUPPLY_ROOT_HEIGHT"), MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If
        End If

        ' The submenu size is checked only when fixed submenu sizing is selected, with the same
        ' rounding and the same positive-value rule as the root.
        If radSubFixed.Checked Then
            '-- Validate the sub width...
            Try
                txtSubWidth.Text = CInt(txtSubWidth.Text)
            Catch
            End Try

            If Not Integer.TryParse(txtSubWidth.Text, intSize) OrElse intSize <= 0 Then
                MsgBox(ResMan.GetString("RES_MUST_SUPPLY_SUB_WIDTH"), MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If

            '-- Validate the sub height...
            Try
                txtSubHeight.Text = CInt(txtSubHeight.Text)
            Catch
            End Try

            If Not Integer.TryParse(txtSubHeight.Text, intSize) OrElse intSize <= 0 Then
                MsgBox(ResMan.GetString("RES_MUST_SUPPLY_SUB_HEIGHT"), MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If
        End If

        ' A template filename is required. It is stored on the menu only after every size check
        ' has passed.
        If txtFilename.Text = "" Then
            MsgBox(ResMan.GetString("RES_MUST_SUPPLY_TEMPLATE_NAME"), MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If

        '-- Save off the filename for this template...
        m_menu.MenuFilename = txtFilename.Text

        ' An image-style menu needs a base image on its normal properties, and every item needs
        ' one as well. The first item missing its image stops the OK.
        If m_menu.Style = LMHypMenuWRP6.LMMenuStyle.LMMenuStyleImage Then
            Dim itemProps As LMHypMenuWRP6.CLMMenuProps
            Dim intX1 As Integer, intY1 As Integer, intX2 As Integer, intY2 As Integer
            Dim intW As Integer, intH As Integer
            Dim intCount As Integer, intIndex As Integer
            Dim item As LMHypMenuWRP6.CLMMenuItem
            Dim itemPropsItem As LMHypMenuWRP6.CLMMenuProps

            '-- Validate that all image files are available...
            m_menu.GetPropsNormal(itemProps)

            '-- Make sure that the menu has a base image...
            If itemProps.BmpFilename = "" Then
                MsgBox(ResMan.GetString("RES_MUST_SUPPLY_IMAGE"), MsgBoxStyle.Exclamation, "")
                Exit Sub
            End If

            '-- Validate that all custom menu items also have image files specified...
            m_menu.GetMenuItemsCount(intCount)
            ' When intCount is zero this loop does not run, so only the menu's own base image is
            ' required.
            For intIndex = 0 To intCount - 1
                m_menu.GetMenuItem(intIndex, item)
                item.GetPropsNormal(itemPropsItem)

                '-- Make sure that the item has a base image...
                If itemPropsItem.BmpFilename = "" Then
                    MsgBox(ResMan.GetString("RES_MUST_SUPPLY_IMAGE_FOR_CUSTOM_ITEMS"), MsgBoxStyle.Exclamation, "")
                    Exit Sub
                End If
            Next

            '-- Get the current crop region...
            itemProps.GetCropRgn(intX1, intY1, intX2, intY2)

            ' The crop corners are inclusive, so x1 = 10 and x2 = 59 give a width of 50.
            intW = intX2 - intX1 + 1
            intH = intY2 - intY1 + 1
        End If

        '-- Close up...
        Me.DialogResult = DialogResult.OK
    End Sub

    ''' <summary>
    ''' Only closes the dialog. Values that the change handlers have already written into m_menu are
    ''' not reverted here.
    ''' </summary>
    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        '-- Close up...
        Me.DialogResult = DialogResult.Cancel
    End Sub

    ''' <summary>
    ''' Acts only for the button that became checked. The item-props control is told the style even
    ''' while m_menu is still Nothing.
    ''' </summary>
    Private Sub rad2D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad2D.CheckedChanged
        If Me.rad2D.Checked Then
            Me.UcItemProps1.SetMenuStyle(LMHypMenuWRP6.LMMenuStyle.LMMenuStyle2D)
            If Not m_menu Is Nothing Then
                m_menu.Style = LMHypMenuWRP6.LMMenuStyle.LMMenuStyle2D
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors rad2D_CheckedChanged for the image style, which ButOk_Click later uses to require
    ''' image files.
    ''' </summary>
    Private Sub radImage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        If Me.radImage.Checked Then
            Me.UcItemProps1.SetMenuStyle(LMHypMenuWRP6.LMMenuStyle.LMMenuStyleImage)
            If Not m_menu Is Nothing Then
                m_menu.Style = LMHypMenuWRP6.LMMenuStyle.LMMenuStyleImage
            End If
        End If
    End Sub

    Private Sub FillMenuTab()
    End Sub

    Private Sub FillMenuItemTab()
    End Sub

    Private Sub InitializeControlStates()
    End Sub

    ''' <summary>
    ''' Walks every object name the kernel reports and looks only at objects of the same type as
    ''' m_menu. It returns True at the first one whose MenuFilename equals filename. If the loop
    ''' finds no match, the function falls off its end and returns the default value, False.
    ''' </summary>
    Public Function TemplateUsedOnPage(ByVal filename As String) As Boolean
        Dim strNames() As String
        Dim piterObj As LMHypKernelWrp6.CLMObject
        Dim piterMenu As LMHypMenuWRP6.CLMMenu
        Dim i As Integer

        '-- Enumerate all menu objects on page...
        m_kernel.GetListObjectName(strNames)
        For i = 0 To UBound(strNames)
            m_kernel.GetObjectFromName(strNames(i), piterObj)
            If piterObj.GetTypeOf = m_menu.GetTypeOf Then
                '-- Is this iterated menu one of the menus used for the creation of the current template?...
                piterMenu = piterObj
                If piterMenu.MenuFilename = filename Then
                    Return (True)
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' MyBase.OnActivated raises the Activated event, so FormMenu_Activated refreshes the preview
    ''' before the setup below. The setup itself runs only on the first activation.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)

        '-- Are we already initted?...
        If m_blnInitDone Then Exit Sub

        '-- Load the menu...
        Me.SetMenu(m_menu)

        '-- Set the title of the dialog...
        Call SetTitle()

        '-- Fill in all tabs...
        Call FillMenuTab()
        Call FillMenuItemTab()

        '-- Initialize the control states...
        Call InitializeControlStates()

        '-- Initialize the state of controls...
        Call CheckControlStates()

        '-- Init the filename control...
        txtFilename.Text = m_menu.MenuFilename

        ' The flag is set last, so every later activation skips the setup above.
        m_blnInitDone = True
    End Sub

    ''' <summary>
    ''' Builds the title from m_title and the object name. With m_title "Menu" and name "nav", the
    ''' result is "Menu (nav)".
    ''' </summary>
    Private Sub SetTitle()
        '-- Set the title of the dialog...
        Me.Text = m_title & " (" & m_menu.ObjectName & ")"
    End Sub

    ''' <summary>
    ''' Derives control availability from the current choices. Thickness can be edited only for the
    ''' simple frame, because the 3D handler fixes it at 2. The colour controls and preview apply to
    ''' any frame style.
    ''' </summary>
    Private Sub CheckControlStates()
        '-- Simple frame...
        lblThickness.Enabled = radSimple.Checked
        txtFrameThickness.Enabled = radSimple.Checked

        panFramePreview.Visible = (rad3D.Checked) Or (radSimple.Checked)
        lblFrameColor.Enabled = (rad3D.Checked) Or (radSimple.Checked)
        butFrameColor.Enabled = (rad3D.Checked) Or (radSimple.Checked)

        '-- Sizing/root...
        If Not m_menu Is Nothing Then radRootVariable.Enabled = m_menu.Orientation = LMHypMenuWRP6.LMMenuMode.MenuModeHorizontal
        panRootFixed.Enabled = radRootFixed.Checked

        '-- Sizing/sub...
        panSubFixed.Enabled = radSubFixed.Checked

        ' When vertical orientation disables a checked variable option, this falls back to
        ' largest. That checks radRootLargest, whose handler sets sizingRoot to regular and calls
        ' this method once more, and on that pass the condition no longer holds.
        If (radRootVariable.Checked) And (Not radRootVariable.Enabled) Then
            radRootLargest.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Orientation changes what root sizing modes are allowed, so the control states are
    ''' re-evaluated after storing it.
    ''' </summary>
    Private Sub radHorz_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radHorz.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.Orientation = LMHypMenuWRP6.LMMenuMode.MenuModeHorizontal
        Call CheckControlStates()
    End Sub

    Private Sub radVert_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radVert.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.Orientation = LMHypMenuWRP6.LMMenuMode.MenuModeVertical
        Call CheckControlStates()
    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the name box until the name is valid. The menu name and the
    ''' title change only after all three checks pass. When m_kernel is Nothing, no check runs and
    ''' the name is not stored.
    ''' </summary>
    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        Dim helper As MellaRex.VBHelpers

        If m_kernel Is Nothing Then Exit Sub

        helper = New MellaRex.VBHelpers

        '-- Is the name empty?...
        If txtName.Text = "" Then
            MsgBox(ResMan.GetString("RES_EMPTY_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        '-- Validate the name...
        If Not helper.IsObjectNameValid(m_kernel, txtName.Text) Then
            '-- Invalid name...
            MsgBox(ResMan.GetString("RES_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        '-- Is the name the same?...
        If m_kernel.IsObjectNameExist(txtName.Text) = -1 Or txtName.Text = "Page" Then
            '-- Name already exists...
            MsgBox(ResMan.GetString("RES_BAD_NAME_EXISTS"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        '-- Update the dialog title...
        m_menu.ObjectName = txtName.Text
        Call SetTitle()
    End Sub

    ''' <summary>
    ''' Writing 0 to the thickness box goes through its TextChanged handler, so the menu's
    ''' frameWidth becomes 0 too.
    ''' </summary>
    Private Sub radNone_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radNone.CheckedChanged
        If m_menu Is Nothing Then Return

        txtFrameThickness.Text = 0
        m_menu.frameStyle = LMHypMenuWRP6.LMFrameStyle.FrameNone
        CheckControlStates()
    End Sub

    ''' <summary>
    ''' A simple frame keeps whatever thickness is already typed. The thickness box becomes editable
    ''' through CheckControlStates.
    ''' </summary>
    Private Sub radSimple_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSimple.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.frameStyle = LMHypMenuWRP6.LMFrameStyle.FrameFlat
        Call CheckControlStates()
        Call UpdatePreview()
    End Sub

    Private Sub rad3D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rad3D.CheckedChanged
        If m_menu Is Nothing Then Return

        ' The 3D frame always uses thickness 2, and the box is disabled by CheckControlStates.
        txtFrameThickness.Text = 2
        m_menu.frameStyle = LMHypMenuWRP6.LMFrameStyle.Frame3D
        Call CheckControlStates()
        Call UpdatePreview()
    End Sub

    ''' <summary>
    ''' Each sizing handler stores its mode and re-evaluates the states, so the fixed-size panel is
    ''' enabled only while fixed is chosen.
    ''' </summary>
    Private Sub radRootLargest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radRootLargest.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.sizingRoot = LMHypMenuWRP6.LMSizingMode.LMSizingRegular
        Call CheckControlStates()
    End Sub

    Private Sub radRootFixed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radRootFixed.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.sizingRoot = LMHypMenuWRP6.LMSizingMode.LMSizingFixed
        Call CheckControlStates()
    End Sub

    Private Sub radRootVariable_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radRootVariable.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.sizingRoot = LMHypMenuWRP6.LMSizingMode.LMSizingVariable
        Call CheckControlStates()
    End Sub

    Private Sub radSubLargest_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSubLargest.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.sizingSub = LMHypMenuWRP6.LMSizingMode.LMSizingRegular
        Call CheckControlStates()
    End Sub

    Private Sub radSubFixed_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radSubFixed.CheckedChanged
        If m_menu Is Nothing Then Return

        m_menu.sizingSub = LMHypMenuWRP6.LMSizingMode.LMSizingFixed
        Call CheckControlStates()
    End Sub

    ''' <summary>
    ''' Assigning the text relies on implicit conversion. Empty or non-numeric text throws, and that
    ''' is swallowed, so the menu keeps its last accepted value. Typing "1" and then "12" stores 1
    ''' and then 12, and clearing the box still leaves 12.
    ''' </summary>
    Private Sub txtFrameThickness_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFrameThickness.TextChanged
        Try
            m_menu.frameWidth = txtFrameThickness.Text
        Catch
        End Try
    End Sub

    Private Sub txtRootWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRootWidth.TextChanged
        Try
            m_menu.widthRoot = txtRootWidth.Text
        Catch
        End Try
    End Sub

    Private Sub txtRootHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtRootHeight.TextChanged
        Try
            m_menu.heightRoot = txtRootHeight.Text
        Catch
        End Try
    End Sub

    Private Sub txtSubWidth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubWidth.TextChanged
        Try
            m_menu.widthSub = txtSubWidth.Text
        Catch
        End Try
    End Sub

    Private Sub txtSubHeight_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubHeight.TextChanged
        Try
            m_menu.heightSub = txtSubHeight.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Seeds the colour chooser with the menu's current frame colour. If the chooser returns False,
    ''' nothing changes. Otherwise the new RGB is stored while the existing blnUseThree flag is
    ''' passed back unchanged.
    ''' </summary>
    Private Sub butFrameColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFrameColor.Click
        Dim frameColor As Color
        Dim red As Byte, green As Byte, blue As Byte
        Dim blnUseThree As Boolean

        If m_kernel Is Nothing Or m_menu Is Nothing Then Exit Sub

        m_menu.GetFrameColor(red, green, blue, blnUseThree)

        frameColor = Color.FromArgb(red, green, blue)

        If Not KernelUtil.ChooseColor(m_kernel, Me.ParentForm, frameColor, frameColor) Then Exit Sub

        m_menu.SetFrameColor(frameColor.R, frameColor.G, frameColor.B, blnUseThree)

        Call UpdatePreview()
    End Sub

    ''' <summary>
    ''' Shows the frame colour as the preview panel's background. It is called after any change to
    ''' the frame style or colour, and on every activation.
    ''' </summary>
    Private Sub UpdatePreview()
        Dim red As Byte, green As Byte, blue As Byte
        Dim blnUseThree As Boolean

        If m_menu Is Nothing Then Exit Sub

        m_menu.GetFrameColor(red, green, blue, blnUseThree)
        panFramePreview.BackColor = Color.FromArgb(red, green, blue)
        panFramePreview.BorderStyle = System.Windows.Forms.BorderStyle.None
    End Sub

    Private Sub FormMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Call UpdatePreview()
    End Sub

    ''' <summary>
    ''' Items are edited on a duplicate of the menu, and only an OK copies them back into m_menu.
    ''' The duplicate is disposed on both paths.
    ''' </summary>
    Private Sub ButItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim menuCopy As LMHypMenuWRP6.CLMMenu
        Dim frmItems As FormItems
        Dim index As Integer
        Dim names() As String
        Dim parser As LMScriptParserPrj.CLMScriptParser
        Dim strFunctionName As Object
        Dim item As LMHypMenuWRP6.CLMMenuItem
        Dim intCount As Integer

        menuCopy = m_menu.Duplicate
        frmItems = New FormItems
        frmItems.Init(menuCopy)
        If frmItems.ShowDialog = DialogResult.OK Then
            '-- Update the real menu...
            menuCopy.CopyTo(m_menu)
            parser = New LMScriptParserPrj.CLMScriptParserClass
            m_menu.GetMenuItemsCount(intCount)
            For index = 0 To intCount - 1
                m_menu.GetMenuItem(index, item)
                ' The script function name is built from the menu and item names, so menu "nav"
                ' and item "home" give "nav_home_OnMouseEnter". The roll-over objects the parser
                ' finds in that function are then hidden through the kernel.
                strFunctionName = m_menu.ObjectName & "_" & item.LogicalName & "" & "_OnMouseEnter"
                parser.GetRollOverObjectsInFunction(m_kernel.LMScript, strFunctionName, names)
                m_kernel.HideVisibleStateToObjects(names)
            Next index

            ' After all items have been processed, the kernel ends the undo mark, is told the
            ' objects were modified, and reflects the property change for this menu.
            m_kernel.UndoPropertyMarkEnd()
            m_kernel.ForceEventObjectModified()
            m_kernel.ReflectPropertyChange(m_menu.ObjectName)
        End If
        menuCopy.Dispose()
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the size boxes. A submenu offset that cannot be converted is
    ''' ignored and leaves the previous offset.
    ''' </summary>
    Private Sub txtOffsetX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOffsetX.TextChanged
        Try
            m_menu.subOffsetX = txtOffsetX.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtOffsetY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtOffsetY.TextChanged
        Try
            m_menu.subOffsetY = txtOffsetY.Text
        Catch ex As Exception
        End Try
    End Sub

    Private Sub chkAutoOpen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoOpen.CheckedChanged
        If chkAutoOpen.Checked Then
            m_menu.autoOpenRollOver = 1
        Else
            m_menu.autoOpenRollOver = 0
        End If
    End Sub

    ''' <summary>
    ''' When UcItems1 refuses to close, the Select falls through and the function returns False, so
    ''' Enter and Escape are not consumed here.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        '-- Handle the enter/return and escape key here also...
        Select Case keyData
            Case Keys.Escape
                If Me.UcItems1.CanClose Then
                    Call ButCancel_Click(Nothing, Nothing)
                    Return True
                End If

            Case Keys.Enter
                If Me.UcItems1.CanClose Then
                    ' Moving focus to OK first lets the focused field's Validating event, such as
                    ' the name check, run before the checks in ButOk_Click.
                    Me.ButOk.Focus()
                    Call ButOk_Click(Nothing, Nothing)
                    Return True
                End If

            Case Else
                Return MyBase.ProcessDialogKey(keyData)
        End Select
    End Function

    ''' <summary>
    ''' The position boxes follow the same rule: text that fails to convert leaves the previous
    ''' coordinate in place.
    ''' </summary>
    Private Sub txtPosX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPosX.TextChanged
        Try
            m_menu.x = txtPosX.Text
        Catch
        End Try
    End Sub

    Private Sub txtPosY_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPosY.TextChanged
        Try
            m_menu.y = txtPosY.Text
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The selector starts in the current page's folder and is given the path of the current
    ''' template. On OK, only the file name part is kept, so a chosen "folder\nav.mnu" is stored as
    ''' "nav.mnu".
    ''' </summary>
    Private Sub butMenuManager_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMenuManager.Click
        Dim pinfo As FileInfo
        pinfo = New FileInfo(Me.m_kernel.GetCurrentPageFilename)
        Dim frmSelect As MellaRex.FormSelectMenu
        frmSelect = New MellaRex.FormSelectMenu(Me.m_kernel, pinfo.DirectoryName & "\", pinfo.DirectoryName & "\" & txtFilename.Text)
        frmSelect.ShowDialog(Me)
        If frmSelect.DialogResult = DialogResult.OK Then
            '-- Set the menu filename...
            Dim finfo As FileInfo
            finfo = New FileInfo(frmSelect.Filename)
            txtFilename.Text = finfo.Name
            m_menu.MenuFilename = finfo.Name

            '-- Load the referenced menu...
            If finfo.Exists Then
                m_menu.LoadEx()
                SetMenu(m_menu)
            End If
        End If
    End Sub

    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        Call Me.HelpDlg()
    End Sub

    ''' <summary>
    ''' The Help button and the F1 request share this single topic request to the kernel.
    ''' </summary>
    Private Sub HelpDlg()
        m_kernel.Help(111)
    End Sub

    Private Sub FormMenu_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        Call Me.HelpDlg()

        ' Marking the event as handled keeps it from going on to a parent control after the topic
        ' has been shown.
        hlpevent.Handled = True
    End Sub
End Class
