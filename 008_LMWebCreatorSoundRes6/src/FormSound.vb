' Edits one sound object in a tabbed dialog. The object is bound through m_sound before the form
' is shown, and the kernel is read from it on first activation. That first activation fills the
' general, action, branch and sound tabs in turn, then sets m_blnInitDone, which the tab-change
' handler checks. Sound-tab edits (file name, loop flag, loop count) are written to m_sound as
' soon as they are accepted, while the action tab commits only through OK or Enter. Play and Stop
' swap their enabled state, and the sound's SoundTerminate event restores them when playback ends
' by itself. Closing unhooks the event handlers.
Partial Public Class FormSound

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        AddHandler Me.Closing, AddressOf FormSound_Closing
    End Sub
    ''' <summary>
    ''' The culture is set on the current thread itself, so it stays in force for any later work on
    ''' that thread. Only this constructor subscribes SetTitle to name changes; with the
    ''' parameterless one, the caption is set once, on first activation.
    ''' </summary>
    Sub New(ByVal lang As String)
        MyBase.New()

        'Il faut modifier la culture avant l'InitializeComponent
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'Cet appel est requis par le concepteur Windows Form.
        InitializeComponent()

        'Ajoutez le code d'initialisation après l'appel de InitializeComponent
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle

        AddHandler Me.Closing, AddressOf FormSound_Closing
    End Sub

    Public m_sound As LMHypSoundWRP6.CLMSound
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Dim m_title As String
    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Stays False until OnActivated has filled every tab, so earlier tab-change events do nothing.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False
    Dim OpenFile As New MellaRex.ClassOpenFile
    Dim ResMan As New Resources.ResourceManager("LMWebCreatorSoundRes6.strings", Me.GetType.Assembly)


    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        LmTabAction.OK()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The sound supplies its default width and height, and these are passed, with x and y, to the
    ''' kernel's default-position query before all four go to the general tab.
    ''' </summary>
    Private Sub FillGeneralTab()
        Dim w As Integer
        Dim h As Integer
        Dim x, y As Integer
        m_sound.GetDefaultWH(w, h)
        m_kernel.GetDefaultPosition(x, y, w, h)
        LmTabGeneral1.SetDefaultSizeAndPos(x, y, w, h)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_sound, "Snd")
        LmTabGeneral1.ModifyAspectForSound()
        LmTabGeneral1.DisableCoordinates()
    End Sub

    Private Sub FillActionTab()

        Dim bookVarNames(), eventsNames() As String

        ' The two arrays are filled by the sound object, and the descriptions are passed as the
        ' last argument of SetTabActionData.
        m_sound.GetEventsName(eventsNames)
        m_sound.GetEventsDescription(bookVarNames)

        LmTabAction.SetTabActionData(lang, slang, m_kernel, m_sound, "", False, False, True, Nothing, eventsNames, bookVarNames)

    End Sub

    Private Sub FillBranchTab()
        Dim branch As LMHypKernelWrp6.CLMBranch

        LmTabBranch1.SetKernel(m_kernel)
        ' Only branch index 0 of the sound is shown and edited.
        m_sound.GetBranch(0, branch)
        LmTabBranch1.SetBranch(branch)
    End Sub

    Private Sub FillSoundTab()
        ChangeFilenameInForm(m_sound.Filename)
        chkLoop.Checked = m_sound.Loop
        lblNloops1.Enabled = chkLoop.Checked
        lblNloops2.Enabled = chkLoop.Checked
        txtNLoop.Enabled = chkLoop.Checked
        txtNLoop.Text = CStr(m_sound.NLoop)
    End Sub

    ''' <summary>
    ''' Refreshes the sound-tab display after the file name changes. Stop is always disabled here
    ''' because nothing is playing for a newly chosen file, and Play is enabled only if a name is
    ''' set.
    ''' </summary>
    Private Sub ChangeFilenameInForm(ByVal name As String)

        Dim Filesize, Seconds As Integer

        txtFilename.Text = name
        If txtFilename.Text <> "" Then
            butPlay.Enabled = True
            butStop.Enabled = False
        Else
            butPlay.Enabled = False
            butStop.Enabled = False
        End If
        ' For example, 125 seconds shows as "2 min 5 sec", and 59 seconds shows as "59 sec".
        m_sound.GetDownloadTime(Seconds)
        If Seconds >= 60 Then
            lblTime.Text = Seconds \ 60 & " min " & Seconds Mod 60 & " sec"
        Else
            lblTime.Text = Seconds & " sec"
        End If
        m_sound.GetFileSize(Filesize)
        ' 1100 bytes gives 1.07, rounded up and shown as 2 KB. An empty file gives 0, shown as
        ' 0 KB.
        lblSize.Text = CInt(Math.Ceiling(Filesize / 1024)) & " " & ResMan.GetString("RES_SOUND_KBSTRING")

    End Sub

    Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
        Dim frmSel As New MellaRex.FormSelectSound(m_kernel)

        ' Stops any playback before the picker opens, and ChangeFilenameInForm then resets the
        ' buttons for the new file.
        butStop_Click(Nothing, Nothing)
        If frmSel.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If frmSel.SoundSelect Is Nothing Then Exit Sub

        m_sound.Filename = frmSel.SoundSelect.Filename
        ChangeFilenameInForm(m_sound.Filename)
    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butFNSelUp.Click
        Dim Resultat As String

        Resultat = OpenFile.GetSoundFile(Me, txtFilename.Text, True)
        If Resultat = "" Then Exit Sub
        ' An empty result (dialog cancelled) or the same name leaves the sound unchanged.
        If Resultat = txtFilename.Text Then Exit Sub
        m_sound.Filename = Resultat
        ChangeFilenameInForm(m_sound.Filename)
    End Sub

    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        m_sound.Loop = chkLoop.Checked
        txtNLoop.Enabled = chkLoop.Checked
        lblNloops1.Enabled = chkLoop.Checked
        lblNloops2.Enabled = chkLoop.Checked

    End Sub

    Private Sub butPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlay.Click
        ' Plays the stored file name. Play stays disabled until Stop is pressed or SoundTerminate
        ' fires.
        m_sound.PlaySoundA(m_sound.Filename)
        butPlay.Enabled = False
        butStop.Enabled = True
    End Sub

    Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
        m_sound.StopSound()
        butPlay.Enabled = True
        butStop.Enabled = False
    End Sub

    Private Sub txtNLoop_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNLoop.Validating
        ' A non-numeric text makes CInt raise an error, which jumps to the same message as an
        ' out-of-range value. Only 1 to 10000 inclusive is stored, so "5" is kept, while "0" or
        ' "abc" shows the warning.
        On Error GoTo ByeBye
        If CInt(txtNLoop.Text) < 1 Or CInt(txtNLoop.Text) > 10000 Then
        Else
            m_sound.NLoop = CInt(txtNLoop.Text)
            Exit Sub
        End If
ByeBye:

        Select Case MsgBox(ResMan.GetString("RES_SOUND_BAD_NB_LOOPS"), CType(MsgBoxStyle.Exclamation + MsgBoxStyle.OkCancel, MsgBoxStyle), ResMan.GetString("RES_ERROR"))
            Case MsgBoxResult.Ok
                ' Ok keeps focus in the box until a valid count is typed, and Cancel reverts the
                ' box's last edit instead.
                e.Cancel = True
            Case MsgBoxResult.Cancel
                txtNLoop.Undo()
        End Select

    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If m_blnInitDone = False Then Exit Sub
        ' Activates the action tab's content each time that tab is selected after initialisation.
        If TabControl1.TabPages(TabControl1.SelectedIndex) Is TabAction Then
            LmTabAction.ActivateForm()
        End If
    End Sub

    ''' <summary>
    ''' Runs when the sound reports that playback has ended, leaving the buttons as Stop would.
    ''' </summary>
    Private Sub OnSoundTerminate()
        m_sound.StopSound()
        butPlay.Enabled = True
        butStop.Enabled = False
    End Sub

    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_sound.ObjectName & ")"
    End Sub

    ''' <summary>
    ''' OnActivated runs on every activation, but the setup below runs only once. The caption is
    ''' saved as m_title before SetTitle appends the object name. The kernel must be fetched before
    ''' the Fill methods, which all use m_kernel.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)
        If m_blnInitDone Then Exit Sub

        m_title = Me.Text
        SetTitle()

        m_sound.GetKernel(m_kernel)
        OpenFile.m_kernel = m_kernel
        AddHandler m_sound.SoundTerminate, AddressOf OnSoundTerminate

        FillGeneralTab()
        FillActionTab()
        FillBranchTab()
        FillSoundTab()

        m_blnInitDone = True
    End Sub

    ''' <summary>
    ''' Detaches the handlers so the sound and the general tab no longer call back into this form.
    ''' </summary>
    Private Sub FormSound_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
        RemoveHandler m_sound.SoundTerminate, AddressOf OnSoundTerminate
    End Sub
    ''' <summary>
    ''' Help follows the selected tab, and any tab other than general, action or link opens kernel
    ''' help topic 28.
    ''' </summary>
    Private Sub HelpDlg()
        Dim key As TabPage = Me.TabControl1.TabPages(Me.TabControl1.SelectedIndex)

        If key Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf key Is TabAction Then
            LmTabAction.Help()
        ElseIf key Is TabLink Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(28)
        End If
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormSound_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marks the request handled so it goes no further.
        hlpevent.Handled = True
    End Sub

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    Protected Overrides Function ProcessDialogKey( _
    ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Process Escape key. 
        If (keyData = Keys.Escape) Then
            ' Escape closes without LmTabAction.OK, but sound-tab values already written to
            ' m_sound stay changed.
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If

        ' Process enter key.
        If (keyData = Keys.Enter) Then
            ' DialogResult is set here because ButOk_Click itself does not set it.
            Me.DialogResult = DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If

        ' Call base.
        Return MyBase.ProcessDialogKey(keyData)

    End Function
End Class
