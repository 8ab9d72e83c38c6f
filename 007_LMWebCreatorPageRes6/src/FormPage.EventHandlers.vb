' Event handlers for the page properties dialog. OnActivated runs once per form instance: it takes
' the kernel from the page and fills every control and tab from the page object. ButOk_Click
' copies the remaining edits back and checks the meta tag text before closing. The background
' image, block-right-click, mask and mask colour handlers write to the page as soon as they run,
' so those edits stay even when the dialog is cancelled. m_blnInitDone is false during the fill,
' and the handlers that check it do nothing until it is true.
Imports LMUtilRes6.Util
Imports LMUtilRes6.LMControl


Partial Public Class FormPage
    Inherits System.Windows.Forms.Form

    'class definition
    '=========================================================================================

    'private data
    '_______________________________________________________

    'public data
    '_______________________________________________________

    'System Data
    '_______________________________________________________

    'Initialisation
    '________________________________________________________

    'Controls
    '________________________________________________________

    'INITIALISATION methods
    '________________________________________________________
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' OnActivated fires every time the form regains focus, so this flag makes the fill happen
        ' only on the first activation.
        If m_blnInitDone Then
            Exit Sub
        End If

        'get kernel instance
        page.GetKernel(m_kernel)

        'set kernel handle for all classes using it
        OpenFile.m_kernel = m_kernel
        ' Both colour combos get the kernel before UpdateMaskColors assigns their colours and
        ' visibility from the page's masks.
        UcLibColorCombo1.Init(m_kernel)
        UcLibColorCombo2.Init(m_kernel)
        ' m_blnInitDone is still False here, so if setting Couleur raises SettingChanged, the
        ' combo handlers return at once and the masks are not rewritten.
        UpdateMaskColors()

        'local vars
        Dim green As Byte
        Dim blue As Byte
        Dim bool As Boolean
        Dim red2 As Byte
        Dim vColor As System.Drawing.Color

        'init controls
        txtFilename.Text = page.Filename

        'TextTitle init
        '----------------------------------------------------
        TextTitle.Text = page.CaptionTitle

        'Setting Color Panel
        '----------------------------------------------------
        page.GetColor(red2, green, blue, bool)

        vColor = New System.Drawing.Color
        ' FromArgb with three components gives a fully opaque colour. The page stores only red,
        ' green and blue.
        vColor = System.Drawing.Color.FromArgb(red2, green, blue)
        PanelColor.BackColor = vColor

        'BackgroundFile init
        '----------------------------------------------------
        If page.BackgroundFile = "" Then
            'Set color choice enabled
            RadioColor.Checked = True
            'And than image choice disabled
            PanelGrpBkFile.Enabled = False
            ' The flag is set explicitly after the radio change so it matches the mode picked from
            ' BackgroundFile. An empty name means colour mode.
            page.BackgroundFileFlag = False
        Else
            'Set Image choice enabled
            RadioBkFilename.Checked = True
            'And than color choice disabled
            PanelGrpColor.Enabled = False
            LmBackgroundFile.Text = page.BackgroundFile
            page.BackgroundFileFlag = True
        End If

        'Block Right click
        chkBlockRightClick.Checked = page.BlockRightClick

        'Password
        '----------------------------------------------------
        If m_kernel.IsApplicationOptionSet("SHOW_PAGEPASSWORD") = 1 Then
            'Set the CheckBox of the IsItPassword
            CheckPassword.Checked = page.IsPassword
            'For the Panel Enabled
            PanelPassword.Enabled = page.IsPassword
            'Set the password parameters
            TextLogin.Text = page.Login
            TextPassword.Text = page.Password

            ' TimeSession is kept in seconds and shown in minutes. For example, 1800 shows as 30
            ' and 90 shows as 1.5. ButOk_Click reverses this by multiplying by 60.
            TextSessionTime.Text = page.TimeSession / 60
            txtPageError.Text = page.PageError

            ' The password group is shown only when the application option returns 1. Otherwise
            ' its controls are filled neither here nor read back in ButOk_Click.
            MainPanelPassword.Visible = True
        End If


        'General Tab
        '----------------------------------------------
        FillGeneralTab()

        'Action tab
        '----------------------------------------------
        FillActionTab()

        'Branch Tab
        '----------------------------------------------
        FillBranchTab()

        'Meta Tab
        '----------------------------------------------------
        FillMetaTab()

        ' A param of "META" opens the dialog directly on the meta tags tab.
        If param = "META" Then

            TabControl1.SelectedTab = TabMeta

        End If

        If param = "TEMPLATECOLORS" Then
        End If

        ' M_blnInitDone is the same field as m_blnInitDone because VB identifiers are
        ' case-insensitive. Setting it last keeps the guarded handlers quiet during the whole
        ' fill.
        M_blnInitDone = True

    End Sub

    'All the tabs
    Private Sub FillMetaTab()


        ' With project meta in use, the box shows the kernel's global tags read-only on a greyed
        ' background and the generator is disabled. Otherwise the page's own tags are editable.
        ' chkUseProject_CheckedChanged repeats the same styling.
        chkUseProject.Checked = page.UseProjectMeta
        ButMetaGenerator.Enabled = Not page.UseProjectMeta
        txtMetaTags.ReadOnly = page.UseProjectMeta
        If txtMetaTags.ReadOnly Then
            txtMetaTags.BackColor = SystemColors.Control
        Else
            txtMetaTags.BackColor = SystemColors.Window
        End If
        If page.UseProjectMeta Then
            txtMetaTags.Text = m_kernel.GetGlobalMetaTags
        Else
            txtMetaTags.Text = page.Metatags
        End If
    End Sub
    ''' <summary>
    ''' Collects the page's tooltips, event names and event descriptions and hands them to the
    ''' action tab together with lang, slang, the kernel and the page.
    ''' </summary>
    Private Sub FillActionTab()
        Dim tips As LMHypKernelWrp6.CLMToolTip
        Dim events() As String
        Dim eventsDesc() As String

        page.GetToolTip(tips)
        page.GetEventsName(events)
        page.GetEventsDescription(eventsDesc)

        LmTabAction.SetTabActionData(lang, slang, m_kernel, page, "", False, True, True, tips, events, eventsDesc)
    End Sub
    Private Sub FillGeneralTab()

        Dim Ltemp As Integer
        Dim Htemp As Integer

        '_____________________________________________________________________
        '_____________________________________________________________________
        'Fill_Caracteristiques_Onglet_G
        '_____________________________________________________________________
        '_____________________________________________________________________

        page.GetDefaultWH(Ltemp, Htemp)
        ' The general tab gets the page's default width and height, placed at position 0,0.
        LmTabGeneral1.SetDefaultSizeAndPos(0, 0, Ltemp, Htemp)

        LmTabGeneral1.SetKernel(m_kernel)
        ' The page is passed to the general tab as a generic CLMObject labelled "Page". The calls
        ' that follow switch the tab to its page mode and lock the name and two options.
        LmTabGeneral1.SetObjet(CType(page, LMHypKernelWrp6.CLMObject), "Page")
        LmTabGeneral1.ChangeForPage()
        LmTabGeneral1.DisableNameEdit()
        LmTabGeneral1.DisableAndCheckInitiallyVisible()
        LmTabGeneral1.DisableAndCheckIncludeInSite()

    End Sub
    Private Sub FillBranchTab()
        Dim b As LMHypKernelWrp6.CLMBranch

        LmTabBranch1.SetKernel(m_kernel)
        ' Only branch index 0 of the page is shown and edited in the branch tab.
        page.GetBranch(0, b)
        LmTabBranch1.SetBranch(b)

    End Sub


    'BUTTON OK AND CANCEL methods
    '----------------------------------------------------
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        'Validate changes from acion tab
        LmTabAction.OK()

        'check if switching to "CheckPassword" is possible
        'to prevent the "login required" dialog from reappearing again and again...
        If CheckPassword.Checked AndAlso (TextLogin.Text = "" Or TextPassword.Text = "") Then
            ' An empty login or password with the password box ticked stops the save here and
            ' leaves the dialog open. LmTabAction.OK() has already run above, so the action tab's
            ' changes are kept even on this early return.
            MsgBox(ResMan.GetString("RES_LOGINPASSWORD_EMPTY"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        'Set caption Title
        page.CaptionTitle = TextTitle.Text

        'Set the background color
        page.SetColor(PanelColor.BackColor.R, PanelColor.BackColor.G, PanelColor.BackColor.B, False)
        ' The colour is written in both modes. The background file is cleared only in colour mode;
        ' in image mode it keeps whatever the image pickers already stored on the page.
        If RadioColor.Checked Then page.BackgroundFile = ""

        'Password
        '--------------------------------------------------
        If m_kernel.IsApplicationOptionSet("SHOW_PAGEPASSWORD") = 1 Then
            'Set if there is a password
            page.IsPassword = PanelPassword.Enabled
            'Set the password parameters
            page.Login = TextLogin.Text
            ' IsPassword is read from PanelPassword.Enabled, which CheckPassword_CheckedChanged
            ' keeps in step with the checkbox.
            page.Password = TextPassword.Text
            ' Minutes back to seconds. For example, "30" becomes 1800 and "1.5" becomes 90.
            page.TimeSession = CDbl(TextSessionTime.Text) * 60
            page.PageError = txtPageError.Text
        End If


        'META TAGS
        '--------------------------------------------------
        page.UseProjectMeta = chkUseProject.Checked

        If chkUseProject.Checked Then
            ' When project meta is used, the page keeps no tags of its own.
            page.Metatags = ""
        Else


            'check consistency
            Dim atLeastOneOpeningChevron As Boolean = False
            ' The scan walks the text once and tracks whether it is inside a tag and how many '='
            ' and '"' the current tag has. Every tag must hold pairs of quotes, one pair per '='.
            Dim quoteCount As Integer = 0
            Dim equalCount As Integer = 0
            Dim isSingleMetaTagValid As Boolean = True
            Dim i As Integer

            For i = 0 To txtMetaTags.Text.Length - 1
                ' Mid$ counts from 1, hence i + 1.
                Dim c As Char = Mid$(txtMetaTags.Text, i + 1, 1)
                Select Case c
                Case "<"
                    ' A '<' is rejected when the scan is already inside a tag. The counts are
                    ' reset at each '>', so outside a tag they are always zero.
                    If atLeastOneOpeningChevron Or equalCount > 0 Or quoteCount <> 0 Then
                        isSingleMetaTagValid = False
                        Exit For
                    End If
                    atLeastOneOpeningChevron = True

                Case ">"
                    ' A tag closes only if it was opened and has an even number of quotes, at
                    ' least two, and exactly half as many '=' as quotes. For example, <meta
                    ' name="a" content="b"> ends with equalCount 2 and quoteCount 4, so 2 = 4 / 2
                    ' and the tag passes. <meta name=a> fails with 1 against 0.
                    If (Not atLeastOneOpeningChevron) Or (equalCount <> quoteCount / 2) Or (quoteCount < 2) Or ((quoteCount Mod 2) <> 0) Then
                        isSingleMetaTagValid = False
                        Exit For
                    End If
                    atLeastOneOpeningChevron = False
                    equalCount = 0
                    quoteCount = 0
                Case "="
                    ' An '=' outside any tag makes the text invalid.
                    If Not atLeastOneOpeningChevron Then
                        isSingleMetaTagValid = False
                        Exit For
                    Else
                        equalCount += 1
                    End If
                Case Chr(34)
                    quoteCount += 1
                    ' A quote must come after at least one '=' in the same tag, so <meta "x"=...>
                    ' fails on its first quote.
                    If Not atLeastOneOpeningChevron Or equalCount = 0 Then
                        isSingleMetaTagValid = False
                        Exit For
                    End If
                Case Else
                    ' Outside a tag only carriage returns and line feeds are allowed, so tags may
                    ' sit on separate lines. A space or any other text between tags fails.
                    If (Not Asc(c) = 13) And (Not Asc(c) = 10) And Not atLeastOneOpeningChevron Then
                        isSingleMetaTagValid = False
                        Exit For
                    End If
                End Select
            Next i

            ' Invalid tags only produce a warning. The text is still saved below and the dialog
            ' still closes.
            If Not isSingleMetaTagValid Then
                MsgBox(ResMan.GetString("RES_INVALID_METATAGS"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_WARNING"))
            End If

            page.Metatags = txtMetaTags.Text

        End If

        'Allright, close the form
        Me.DialogResult = DialogResult.OK

        ' DialogResult is set before Close so the caller sees OK.
        Me.Close()
    End Sub
    Private Sub ButColor_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) Handles ButColor.Click
        Dim vColor As System.Drawing.Color
        vColor = New System.Drawing.Color
        ' The picker starts from the current panel colour. If it returns False, the panel is left
        ' unchanged; otherwise the chosen colour comes back through vColor.
        vColor = System.Drawing.Color.FromArgb(PanelColor.BackColor.R, PanelColor.BackColor.G, PanelColor.BackColor.B)

        Dim opcionnel As New MellaRex.Util
        If (Not opcionnel.ChooseColor(m_kernel, Me, vColor, vColor)) Then
            Exit Sub
        End If

        PanelColor.BackColor = vColor
    End Sub
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If m_blnInitDone = False Then
            Exit Sub
        End If

        ' The action tab is reactivated every time it is selected, but only after the initial
        ' fill.
        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If

    End Sub

    'TAB handles
    '----------------------------------------------------
    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim opcionnel As New MellaRex.Util

        Dim img As MellaRex.FormSelectImage.LibImage
        Dim mask As MellaRex.FormSelectImage.Mask

        ' A library image with masks turns the page into a masked background. The plain background
        ' file is cleared, the old masks are replaced by the image's masks, and the page is
        ' regenerated. An image without masks is simply used as the background file.
        If opcionnel.GetImageFromLibrairie(m_kernel, img) Then

            'MASQUES
            Dim N
            N = img.Masks.Count
            ' Any non-zero mask count counts as True.
            If N Then
                'las door... on par de "detruire" le masque
                page.BackgroundFile = ""

                'we have 1+ masks
                page.ClearMasks()
                page.SetMaskSource(img.Filename)
                Dim i
                ' The library's mask collection is read from index 1 to N, while the page's own
                ' masks are read from index 0 elsewhere in this class.
                For i = 1 To N
                    mask = img.Masks.Item(i)
                    page.AddMask(mask.Filename, mask.Color)
                Next
                page.ReGenerate()
            Else
                page.BackgroundFile = img.Filename
            End If

            ' The label shows the page's BackgroundFile as it stands after the change, including
            ' after ReGenerate in the mask case.
            LmBackgroundFile.Text = page.BackgroundFile
        End If

        opcionnel = Nothing
    End Sub
    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        ' The picker starts from the current file name. Its result is stored on the page
        ' immediately, so a later Cancel does not undo it.
        LmBackgroundFile.Text = OpenFile.GetImageFile(Me, LmBackgroundFile.Text, True)
        page.BackgroundFile = LmBackgroundFile.Text
    End Sub
    Private Sub RadioColor_CheckedChanged(ByVal sender As System.Object, _
                                          ByVal e As System.EventArgs) Handles RadioColor.CheckedChanged
        ' Each radio enables only its own group and sets the page flag for its mode.
        PanelGrpColor.Enabled = RadioColor.Checked
        page.BackgroundFileFlag = False

    End Sub
    Private Sub RadioBkFilename_CheckedChanged(ByVal sender As System.Object, _
                                               ByVal e As System.EventArgs) Handles RadioBkFilename.CheckedChanged
        PanelGrpBkFile.Enabled = RadioBkFilename.Checked
        page.BackgroundFileFlag = True
    End Sub

    'Password
    '----------------------------------------------------
    'techinque similar to FormLCDialog.PageNameCtrl_Validating
    Private Sub TextLogin_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextLogin.Validating

        Dim nrep As Integer
        ' Without a kernel the form has not been activated yet, so no validation is done.
        If m_kernel Is Nothing Then Exit Sub

        If TextLogin.Text = "" Then

            ' An empty login shows the name error. Cancel reverts the last edit with Undo; OK sets
            ' e.Cancel so focus stays in the box until it is corrected.
            nrep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), _
                MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, _
                ResMan.GetString("RES_ERROR"))
            If nrep = MsgBoxResult.Cancel Then
                TextLogin.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If

        ' check if name is valid
        Dim vbhelper As New MellaRex.VBHelpers
        ' A non-empty login must also pass the kernel's object-name rules, with the same OK or
        ' Cancel choice as for an empty one.
        If Not vbhelper.IsObjectNameValid(m_kernel, TextLogin.Text) Then

            nrep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), _
                MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, _
                ResMan.GetString("RES_ERROR"))
            If nrep = MsgBoxResult.Cancel Then
                TextLogin.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If
    End Sub

    Private Sub TextPassword_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextPassword.Validating
        Dim nrep As Integer
        ' The password gets the same two checks as the login: not empty, and valid as an object
        ' name.
        If m_kernel Is Nothing Then Exit Sub

        If TextPassword.Text = "" Then

            nrep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), _
                MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, _
                ResMan.GetString("RES_ERROR"))
            If nrep = MsgBoxResult.Cancel Then
                TextPassword.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If

        ' check if name is valid
        Dim vbhelper As New MellaRex.VBHelpers
        If Not vbhelper.IsObjectNameValid(m_kernel, TextPassword.Text) Then

            nrep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), _
                MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, _
                ResMan.GetString("RES_ERROR"))
            If nrep = MsgBoxResult.Cancel Then
                TextPassword.Undo()
            Else
                e.Cancel = True
            End If
            Exit Sub
        End If
    End Sub
    Private Sub TextSessionTime_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextSessionTime.Validating
        Dim nrep As Integer


        ' CInt throws on text that is not a number or does not fit an Integer. On Error sends that
        ' case to err_sess. Valid text leaves through Exit Sub.
        On Error GoTo err_sess

        Dim t As Object

        t = CInt(TextSessionTime.Text)
        Exit Sub

err_sess:
        ' Cancel reverts the last edit; OK keeps focus in the box until the time is corrected.
        nrep = MsgBox(ResMan.GetString("RES_GENERAL_BAD_SESSIONTIME"), MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, _
                      ResMan.GetString("RES_ERROR"))
        If nrep = MsgBoxResult.Cancel Then
            TextSessionTime.Undo()
        Else
            e.Cancel = True
        End If
    End Sub
    Private Sub CheckPassword_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckPassword.CheckedChanged
        ' ButOk_Click reads IsPassword from this panel's Enabled state, so this checkbox decides
        ' whether the page is protected.
        PanelPassword.Enabled = CheckPassword.Checked
    End Sub

    'HELP INTERFACE
    '----------------------------------
    Private Sub HelpDlg()

        ' Help is routed to the selected tab's own help. Any other tab, such as the meta tab,
        ' falls back to the kernel's help topic 23.
        Dim selectedTab As System.Windows.Forms.TabPage = TabControl1.TabPages(TabControl1.SelectedIndex)
        If selectedTab Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf selectedTab Is TabAction Then
            LmTabAction.Help()
        ElseIf selectedTab Is TabBranch Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(23)
        End If

    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormPage_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested

        HelpDlg()
        ' Marking the event handled stops any further processing of this help request.
        hlpevent.Handled = True

    End Sub
    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape closes the dialog with Cancel without running ButOk_Click. Edits that the
        ' handlers have already written to the page, such as the background file, masks and block
        ' right click, stay in place.
        If keyData = Keys.Escape Then
            '  CancelButton
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If
        If keyData = Keys.Enter Then
            '  OKButton
            ButOk_Click(Nothing, Nothing)
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    'MetaTags
    '----------------------------------------------------
    Private Sub chkBlockRightClick_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBlockRightClick.CheckedChanged

        ' Written to the page at once rather than on OK.
        page.BlockRightClick = chkBlockRightClick.Checked

    End Sub
    Private Sub chkUseProject_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkUseProject.CheckedChanged

        ' This is skipped during the fill, because FillMetaTab sets the checkbox and the text
        ' itself.
        If m_blnInitDone = False Then Exit Sub

        ' The box is loaded with the global tags in both directions, so unticking leaves the
        ' project tags as an editable starting point for page tags.
        txtMetaTags.Text = m_kernel.GetGlobalMetaTags
        ButMetaGenerator.Enabled = Not chkUseProject.Checked
        txtMetaTags.ReadOnly = chkUseProject.Checked
        If txtMetaTags.ReadOnly Then
            txtMetaTags.BackColor = SystemColors.Control
        Else
            txtMetaTags.BackColor = SystemColors.Window
        End If

    End Sub

    'PageError
    '----------------------------------------------------
    Private Sub butDelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelLink.Click
        txtPageError.Text = ""
    End Sub

    Private Sub butExistingPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butExistingPage.Click
        Dim fm As New MellaRex.FormPageChooser(m_kernel)
        fm.PageName = txtPageError.Text
        fm.ShowDialog()
        ' The error page name changes only when the chooser closes with OK.
        If fm.DialogResult = DialogResult.OK Then txtPageError.Text = fm.PageName
    End Sub
    Private Sub txtPageError_TextChanged() Handles txtPageError.TextChanged
        ' The clear button is enabled only while an error page is set.
        If txtPageError.Text = "" Then
            butDelLink.Enabled = False
        Else
            butDelLink.Enabled = True
        End If
    End Sub

    'METAS
    '----------------------------------------------------
    Private Sub ButMetaGenerator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButMetaGenerator.Click
        Dim fm As New MellaRex.FormMetaGenerator
        fm.m_kernel = m_kernel
        fm.ShowDialog(Me)
        ' The generated text is taken only when the generator reports OK was pressed; otherwise
        ' the box is unchanged.
        If fm.blnOkPressed Then
            txtMetaTags.Text = fm.generatedtexte
        End If
    End Sub

    'Mask
    '----------------------------------------------------
    Private Sub butMask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMask.Click
        ' The mask editor is loaded with the page's current mask source and masks. If it closes
        ' with OK, the page's mask set is replaced wholesale by the editor's list, in the editor's
        ' order.
        Dim form As New MellaRex.FormMaskAdmin
        form.Init(m_kernel)


        'get page information
        '-----------------------------------
        page.GetMaskSource(form.Source)

        Dim count As Integer
        Dim color As String
        Dim filename As String
        Dim i As Integer
        page.GetNMasks(count)

        For i = 0 To count - 1
            page.GetMask(i, color, filename)
            form.PushMask(filename, color)
        Next

        form.ShowDialog(Me)

        If form.DialogResult = DialogResult.OK Then
            Dim tempcolor As String
            Dim tempfilename As String

            page.SetMaskSource(form.Source)

            page.ClearMasks()

            For i = 0 To form.GetMaskCount - 1
                form.GetMask(i, tempcolor, tempfilename)
                page.AddMask(tempfilename, tempcolor)
            Next

            ' After regenerating, the background label and the two colour combos are refreshed
            ' from the page's new state.
            page.ReGenerate()
            LmBackgroundFile.Text = page.BackgroundFile

            UpdateMaskColors()
        End If
    End Sub
    ''' <summary>
    ''' The first combo is shown only when the page has at least one mask, and the second only when
    ''' it has at least two. For example, with one mask combo 1 is visible and combo 2 hidden. Masks
    ''' beyond the second have no combo.
    ''' </summary>
    Private Sub UpdateMaskColors()
        Dim N As Integer
        page.GetNMasks(N)
        'mask 1...
        If N = 0 Then
            UcLibColorCombo1.Visible = False
        End If
        If N < 2 Then
            UcLibColorCombo2.Visible = False
        End If

        'hmm on the fly
        Dim i As Integer
        Dim c As String
        Dim f As String
        For i = 0 To N - 1
            page.GetMask(i, f, c)
            Select Case i
                Case 0
                    UcLibColorCombo1.Couleur = c
                    UcLibColorCombo1.Visible = True
                Case 1
                    UcLibColorCombo2.Couleur = c
                    UcLibColorCombo2.Visible = True
            End Select
        Next
    End Sub
    Private Sub UcLibColorComboR1_SettingChanged() Handles UcLibColorCombo1.SettingChanged
        If m_blnInitDone = False Then Exit Sub
        Dim N As Integer
        page.GetNMasks(N)
        If N = 0 Then Exit Sub
        ' The page's masks are copied into arrays, only the first mask's colour is replaced, and
        ' the list is cleared and rebuilt in the same order. The other masks keep their file and
        ' colour.
        Dim f(N - 1) As String
        Dim c(N - 1) As String
        Dim i As Integer
        For i = 0 To N - 1
            page.GetMask(i, f(i), c(i))
        Next
        c(0) = UcLibColorCombo1.Couleur
        page.ClearMasks()
        For i = 0 To N - 1
            page.AddMask(f(i), c(i))
        Next
        UpdateMaskColors()
    End Sub

    Private Sub UcLibColorComboR2_SettingChanged() Handles UcLibColorCombo2.SettingChanged
        If m_blnInitDone = False Then Exit Sub
        Dim N As Integer
        page.GetNMasks(N)
        ' The second combo edits mask index 1, so fewer than two masks means there is nothing to
        ' change.
        If N < 2 Then Exit Sub
        Dim f(N - 1) As String
        Dim c(N - 1) As String
        Dim i As Integer
        For i = 0 To N - 1
            page.GetMask(i, f(i), c(i))
        Next
        c(1) = UcLibColorCombo2.Couleur
        page.ClearMasks()
        For i = 0 To N - 1
            page.AddMask(f(i), c(i))
        Next
        UpdateMaskColors()
    End Sub
    Private Sub UcLibColorCombo1_PaletteChanged() Handles UcLibColorCombo1.BeginPaletteChanged
        ' When one combo's palette changes, the other is refreshed so both offer the same colours.
        UcLibColorCombo2.RefreshColors()
    End Sub
    Private Sub UcLibColorCombo2_PaletteChanged() Handles UcLibColorCombo2.BeginPaletteChanged
        UcLibColorCombo1.RefreshColors()
    End Sub
End Class
