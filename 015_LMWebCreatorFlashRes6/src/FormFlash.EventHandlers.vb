' Event handlers for the Flash object's property dialog. The dialog moves values between the
' m_flash object and the form's controls. OnActivated fills every tab from m_flash once, guarded
' by m_blnInitDone. The user then edits the controls and the background colour, which is held in
' R, G and B. ButOk_Click writes everything back to m_flash. A separate preview player, Flash, is
' created by butPlay and disposed by butStop, the preview checkbox or the library picker. The
' handlers share m_flash, m_kernel and that player field.
Option Strict Off
Option Explicit On
Imports MellaRex.WingDing
Imports MellaRex
Imports LMUtilRes6.Util
Imports LMHypKernelWrp6

Partial Public Class FormFlash
    Inherits System.Windows.Forms.Form

#Region "Interface utilisée avec LMWebCreator "

    'Variable nécéssaire à la comm. entre LMWebCreator et cette feuille

#End Region

    ''' <summary>
    ''' Mirror of FillFlashTab: checkboxes go back to their flags and combos are stored by
    ''' SelectedIndex, so the saved values are list positions. The colour written is whatever R, G,
    ''' B hold, read in FillFlashTab or picked in butColFond_Click.
    ''' </summary>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        LmTabAction.OK()

        m_flash.AutoStart = Me.chkAutoStart.Checked
        m_flash.Loop = Me.chkLoop.Checked
        m_flash.ControlBar = Me.chkControlBar.Checked

        m_flash.Quality = Me.ComboQuality.SelectedIndex
        m_flash.Scale = Me.ComboScale.SelectedIndex
        m_flash.WMode = Me.ComboWMode.SelectedIndex

        m_flash.OverwriteBgGColor = Me.chkBackground.Checked
        m_flash.SetBgGColor(R, G, B)

        Me.Close()

    End Sub

    ''' <summary>
    ''' Reads time and size from m_flash, not from name, so callers set m_flash.Filename first. An
    ''' empty name disables play/stop but leaves PanelSetting as it was.
    ''' </summary>
    Private Sub ChangeFilenameInForm(ByVal name As String)
        '-----------------------------------------------------
        Me.txtFilename.Text = name
        If Len(name) > 0 Then
            Me.PanelSetting.Enabled = True
            Me.butPlay.Enabled = True
            Me.butStop.Enabled = True
        Else
            Me.butPlay.Enabled = False
            Me.butStop.Enabled = False
        End If
        Dim j As Integer
        Dim t As Integer

        m_flash.GetDownloadTime(t)
        ' Integer division splits seconds, e.g. t = 135 gives "2 min 15 sec".
        If t >= 60 Then
            Me.lblTime.Text = CStr(t \ 60) & " min " & CStr(t Mod 60) & " sec"
        Else
            Me.lblTime.Text = CStr(t) & " sec"
        End If
        m_flash.GetFileSize(j)
        ' Rounds bytes to the nearest kilobyte: j = 1536 gives 1.5 + 0.5 = 2.
        Me.lblSize.Text = CStr(Int(j / 1024 + 0.5)) & " " & ResMan.GetString("RES_FLASH_KBSTRING")
    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        'charge le flash choisi dans la librairie

        Dim flashSelectDialog As FormSelectFlash
        ' Disposes any running preview before the library dialog opens.
        butStop_Click(Nothing, Nothing)
        flashSelectDialog = New FormSelectFlash(m_kernel)
        Try
            Dim retVal As Object
            retVal = flashSelectDialog.ShowDialog()
            ' Cancel or no selection keeps the current filename; Finally still disposes the dialog
            ' on these early exits.
            If retVal <> System.Windows.Forms.DialogResult.OK Then Exit Sub
            If flashSelectDialog.FlashSelect Is Nothing Then Exit Sub

            m_flash.Filename = flashSelectDialog.FlashSelect.Filename

            ChangeFilenameInForm(m_flash.Filename)
        Finally
            flashSelectDialog.Dispose()
        End Try

    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        '-----------------------------------------------------
        m_flash.Filename = OpenFile.GetFlashFile(Me, txtFilename.Text, True)
        ChangeFilenameInForm(m_flash.Filename)

    End Sub


#Region "IHM"

    ''' <summary>
    ''' Activation happens each time the form regains focus; the flag limits the fill to the first
    ''' time. m_kernel must be fetched before the Fill calls, which pass it on.
    ''' UpdatePanelBackground must follow FillFlashTab, which loads R, G, B.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        '-----------------------------------------------------
        If m_blnInitDone Then Exit Sub

        ' Keeps the designer title so SetTitle can append the object name repeatedly without
        ' stacking names.
        m_title = Me.Text
        SetTitle()

        m_flash.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel

        FillGeneralTab()
        FillActionTab()
        FillBranchTab()
        FillFlashTab()

        UpdatePanelBackground()

        m_blnInitDone = True
    End Sub

    Private Sub UpdatePanelBackground()
        '-----------------------------------------------------
        PanelBgColorSample.BackColor = Color.FromArgb(R, G, B)
    End Sub

    ''' <summary>
    ''' Event names and descriptions come from the object and go to the action tab together with the
    ''' kernel and object.
    ''' </summary>
    Private Sub FillActionTab()
        Dim Events() As String
        Dim Description() As String

        m_flash.GetEventsName(Events)
        m_flash.GetEventsDescription(Description)

        LmTabAction.SetTabActionData(lang, slang, m_kernel, m_flash, "", False, False, True, Nothing, Events, Description)
    End Sub

    ''' <summary>
    ''' The object's default width/height are handed to the kernel to get a default position, and
    ''' all four feed the general tab.
    ''' </summary>
    Private Sub FillGeneralTab()
        Dim dim_y As Integer
        Dim dim_x As Integer
        Dim pos_y As Long
        Dim pos_x As Long

        'Obtention des dimensions par défaut
        m_flash.GetDefaultWH(dim_x, dim_y)

        'donne au tabgeneral les dimensions par défaut de l'objet
        m_kernel.GetDefaultPosition(pos_x, pos_y, dim_x, dim_y)

        LmTabGeneral1.SetDefaultSizeAndPos(pos_x, pos_y, dim_x, dim_y)

        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_flash, "Flash")


    End Sub

    Private Sub FillBranchTab()

        LmTabBranch1.SetKernel(m_kernel)
        Dim branch As CLMBranch
        ' Only branch index 0 is shown in the link tab.
        m_flash.GetBranch(0, branch)
        LmTabBranch1.SetBranch(branch)

    End Sub


    Private Sub FillFlashTab()

        Me.ChangeFilenameInForm(m_flash.Filename)

        '*** Options 1 ***'
        chkAutoStart.Checked = m_flash.AutoStart
        chkLoop.Checked = m_flash.Loop
        chkControlBar.Checked = m_flash.ControlBar

        ' Stored values are used directly as list positions, so they must fall within each combo's
        ' item count.
        ComboQuality.SelectedIndex = m_flash.Quality
        ComboScale.SelectedIndex = m_flash.Scale
        ComboWMode.SelectedIndex = m_flash.WMode


        '*** Options 2 ***
        chkBackground.Checked = m_flash.OverwriteBgGColor
        m_flash.GetBgGColor(R, G, B)

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Ignores tab changes raised before initialisation finishes.
        If Not m_blnInitDone Then Exit Sub

        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Unchecking destroys the player; checking only re-enables the buttons when a filename exists
    ''' and does not start playback.
    ''' </summary>
    Private Sub chkPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPreview.CheckedChanged
        If Not m_blnInitDone Then Exit Sub

        If Not chkPreview.Checked Then
            Me.butPlay.Enabled = False
            Me.butStop.Enabled = False
            If Flash IsNot Nothing Then
                Flash.Dispose()
                Flash = Nothing
            End If
        Else
            If Me.txtFilename.Text.Length > 0 Then
                Me.butPlay.Enabled = True
                Me.butStop.Enabled = True
            End If
        End If
    End Sub


    Private Sub butColFond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColFond.Click
        Dim couleur As New Color


        ' The current colour is offered as the starting choice; a false return keeps R, G, B
        ' unchanged.
        If Not KernelUtil.ChooseColor(m_kernel, Me, Color.FromArgb(R, G, B), couleur) Then Exit Sub

        R = couleur.R
        G = couleur.G
        B = couleur.B

        UpdatePanelBackground()

    End Sub

    Private Sub butPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlay.Click
        ' Removes any existing player first, so panPreview holds at most one, then builds a fresh
        ' ActiveX control filling the panel.
        butStop_Click(Nothing, Nothing)
        Me.Flash = New AxShockwaveFlashObjects.AxShockwaveFlash
        Me.panPreview.Controls.Add(Me.Flash)
        Me.Flash.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Flash.Visible = True
        Me.Flash.Movie = Me.txtFilename.Text

    End Sub

    Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
        If Flash Is Nothing Then Exit Sub
        Flash.Dispose()
        Flash = Nothing
    End Sub


    ''' <summary>
    ''' Also used as the ObjectNameChanged handler, so a renamed object updates the caption.
    ''' </summary>
    Private Sub SetTitle()
        '----------------------------------------------------------
        Me.Text = m_title & " (" & m_flash.ObjectName & ")"
    End Sub

#Region "AIDE"

    ''' <summary>
    ''' Each tab with its own control gets that control's help; any other tab uses the kernel help
    ''' with a fixed id.
    ''' </summary>
    Private Sub HelpDlg()

        Dim selectedTab As TabPage = TabControl1.TabPages(TabControl1.SelectedIndex)

        If selectedTab Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf selectedTab Is TabAction Then
            LmTabAction.Help()
        ElseIf selectedTab Is TabLink Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(80)
        End If


    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub


    Private Sub FormFlash_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marks the request handled so it is not processed further.
        hlpevent.Handled = True
    End Sub

#End Region

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ''' <summary>
    ''' Returning True consumes the key so the base dialog handling does not also act. Escape closes
    ''' without writing to m_flash; Enter applies the settings through ButOk_Click first.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.DialogResult = DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub FormFlash_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Detaches SetTitle so a name change raised by the tab no longer reaches this closing
        ' form.
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub


End Class
