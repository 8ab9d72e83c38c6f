' A Windows Forms dialog that edits a message object's name, text, speed, display target,
' animation type and initial visibility. On first activation it builds the title, calls GetKernel
' and copies the message's properties into the controls. After that, each control's change handler
' writes straight back into m_message, so edits land immediately rather than when OK is pressed.
' Callers must set m_message before the form is first shown. A name edit is checked against the
' kernel during validation and only stored if it passes.
Option Strict Off
Option Explicit On
Imports System.ComponentModel

Public Class FormMessage
    Inherits System.Windows.Forms.Form
    ' =======================================
    ' VARIABLES DECLARATION
    ' =======================================
    Const WM_SETREDRAW As Integer = 11
    Public m_message As LMHypMessageWRP6.CLMMessage
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Holds the designer-set caption captured on first activation, so SetTitle always rebuilds
    ''' from it instead of appending to an already suffixed title.
    ''' </summary>
    Private m_title As String
    Public lang As String
    Public slang As String
    Private m_blnInitDone As Boolean = False
    Private ResMan As System.Resources.ResourceManager

    ' =======================================
    ' CONSTRUCTORs
    ' =======================================
    Public Sub New()
        MyBase.New()
        ' With no culture given, resource strings are looked up for the thread's current UI
        ' culture.
        ResMan = New System.Resources.ResourceManager("LMWebCreatorMessageRes6.strings", Me.GetType().Assembly)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    Public Sub New(ByVal lang As String)
        MyBase.New()
        ResMan = New System.Resources.ResourceManager("LMWebCreatorMessageRes6.strings", Me.GetType().Assembly)
        ' Setting both cultures before InitializeComponent makes the designer resources and ResMan
        ' strings load in the requested language; this changes the calling thread's culture for
        ' everything else that runs on it too, and an unknown culture name throws here.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ' =======================================
    ' FROM INITIALIAZATION
    ' =======================================
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Activated fires every time the form regains focus, so the flag limits setup to once;
        ' without it the controls would be refilled and the title rebuilt on each refocus.
        If m_blnInitDone Then Exit Sub
        m_title = Me.Text
        SetTitle()
        ' GetKernel is called with m_kernel before anything uses the kernel; help and name
        ' validation both rely on m_kernel.
        m_message.GetKernel(m_kernel)
        FillMessageTab()
        m_blnInitDone = True
    End Sub


    ' =======================================
    ' FILL CONTROLS IN GENERAL TAB
    ' =======================================
    Private Sub FillMessageTab()
        ' Setting these controls raises their change handlers, which write the same values back
        ' into m_message; that echo is harmless.
        txtName.Text = m_message.ObjectName
        txtMessage.Text = m_message.message
        ' Inverse of the mapping in TrackBarSpeed_Scroll: a speed of 300 gives 100 - 30 = 70. With
        ' Option Strict Off the division is floating and the result is rounded when it is assigned
        ' to the Integer Value; a value outside the track bar's range would throw.
        TrackBarSpeed.Value = 100 - (m_message.speed / 10)

        'update target message option
        Select Case m_message.target
            ' A target matching none of these cases leaves every radio button as the designer set
            ' it.
            Case LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_STATUS_BAR
                radStatusBar.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_TITLE_BAR
                radTitleBar.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_MSG_BOX
                radMsgBox.Checked = True
        End Select

        'update Animation type option
        Select Case m_message.animationType
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_PLAIN_TEXT : radPlainText.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_BOUNCING : radBouncing.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_FLASHING : radFlashing.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_MARQUEE : radMarquee.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_RTL_SLIDE : radRtlSlide.Checked = True
            Case LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_LTR_TYPING : radLtrTypewritter.Checked = True
        End Select

        'update initial visible state checkBox
        If m_message.IsInitialyVisible Then
            chkInitialyActive.Checked = True
        Else
            chkInitialyActive.Checked = False
        End If
    End Sub

    ' =======================================
    ' SET WINDOWs TITLE
    ' =======================================
    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_message.ObjectName & ")"
    End Sub

    ' =======================================
    ' HELP MANAGMENT
    ' =======================================
    Private Sub HelpDlg()
        'show help dialog
        m_kernel.Help(94)

    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Marking the event handled keeps the help request from bubbling on to parent controls.
    ''' </summary>
    Private Sub FormMessage_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub
    ' =======================================
    ' TO ENABLE DISABLE CONTROLS 
    ' =======================================
    Public Sub CheckControlContext()

        ' A message box has no animation, so the animation type panel is disabled; the speed panel
        ' is also disabled for plain text. For example, title bar with marquee enables both
        ' panels, while message box disables both.
        If radMsgBox.Checked = True Then
            panType.Enabled = False
        Else
            panType.Enabled = True
        End If

        If radMsgBox.Checked = True Or radPlainText.Checked = True Then
            panSpeed.Enabled = False
        Else
            panSpeed.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires whenever the checked state changes, and CheckControlContext reads the
    ''' current states of all the buttons, so the panels match whichever option ends up checked.
    ''' </summary>
    Private Sub radMsgBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMsgBox.CheckedChanged
        CheckControlContext()
        m_message.target = LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_MSG_BOX
    End Sub

    Private Sub radTitleBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radTitleBar.CheckedChanged
        CheckControlContext()
        m_message.target = LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_TITLE_BAR
    End Sub

    Private Sub radStatusBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radStatusBar.CheckedChanged
        CheckControlContext()
        m_message.target = LMHypMessageWRP6.CLM_MESSAGE_TARGET.LMMSG_TARGET_STATUS_BAR
    End Sub

    Private Sub radPlainText_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radPlainText.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_PLAIN_TEXT

    End Sub

    Private Sub radBouncing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radBouncing.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_BOUNCING

    End Sub

    Private Sub radFlashing_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radFlashing.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_FLASHING

    End Sub

    Private Sub radMarquee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radMarquee.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_MARQUEE

    End Sub

    Private Sub radRtlSlide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radRtlSlide.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_RTL_SLIDE

    End Sub

    Private Sub radLtrTypewritter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radLtrTypewritter.CheckedChanged
        CheckControlContext()
        m_message.animationType = LMHypMessageWRP6.CLM_MESSAGE_ANIMATION_TYPE.LMMSG_ANI_LTR_TYPING

    End Sub

    Private Sub txtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMessage.TextChanged
        m_message.message = txtMessage.Text
    End Sub
    Private Sub chkInitialyActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkInitialyActive.CheckedChanged

        If chkInitialyActive.Checked Then
            m_message.IsInitialyVisible = True
        Else
            m_message.IsInitialyVisible = False
        End If

    End Sub
    ''' <summary>
    ''' Scroll fires only on user interaction, not when FillMessageTab sets Value. A value of 70
    ''' gives (100 - 70) * 10 = 300, which round-trips with FillMessageTab. Any exception from the
    ''' message's speed setter is swallowed, leaving the previous speed.
    ''' </summary>
    Private Sub TrackBarSpeed_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarSpeed.Scroll
        Try
            m_message.speed = (100 - TrackBarSpeed.Value) * 10
        Catch ex As Exception

        End Try

    End Sub

    ' =======================================
    ' CHECK NAME VALIDITY
    ' =======================================

    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        ' Before first activation the kernel is unset, so validation is skipped and the name is
        ' not stored.
        If m_kernel Is Nothing Then Exit Sub

        Dim myhelp As New MellaRex.VBHelpers

        ' Each failure cancels validation, keeping focus in the box until a valid name is entered.
        If txtName.Text = "" Then
            MsgBox(ResMan.GetString("RES_EMPTY_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        ElseIf Not myhelp.IsObjectNameValid(m_kernel, txtName.Text) Then
            MsgBox(ResMan.GetString("RES_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        ElseIf m_kernel.IsObjectNameExist(txtName.Text) = -1 Or txtName.Text = "Page" Then
            MsgBox(ResMan.GetString("RES_BAD_NAME_EXISTS"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        Else
            'change name, tell kernel (for query "IsNameExists)
            m_message.ObjectName = txtName.Text
            ' The title is rebuilt from m_title, so only one name suffix is ever shown.
            SetTitle()
        End If

    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True marks the key as consumed, so Escape and Enter are not passed to the
        ' focused control or the base form.
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Return True
        ElseIf keyData = Keys.Enter Then
            ' Moving focus to OK first forces txtName's Validating to run. If validation cancels,
            ' focus does not move, Focus returns False and the dialog stays open with the invalid
            ' name in place.
            If Me.ButOk.Focus() Then
                Me.DialogResult = DialogResult.OK
            End If
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub TabMessage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabMessage.Click

    End Sub
End Class
