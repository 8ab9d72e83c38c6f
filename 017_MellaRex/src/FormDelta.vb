' Asks the user to choose among three options and returns the choice through DialogResult:
' radComplete gives OK, radDelta gives Yes, radNo gives No. The m_delta object passed in supplies
' two things: the output path, which decides on load whether the radDelta option is offered, and
' the kernel used for help. F1, the Help button and HelpRequested all open the same help topic
' through HelpDlg.
Imports System.Resources

Public Class FormDelta
    Inherits System.Windows.Forms.Form
    Public lang As String
    Public slang As String
    Private m_delta As ComDelta
    Private ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)
    Public Sub New(ByVal lang As String, ByRef delta As ComDelta)
        MyBase.New()
        m_delta = delta
        ' The thread's culture is set before InitializeComponent so that the controls load their
        ' localized resources in the requested language. The change stays on the thread after the
        ' dialog closes.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        InitializeComponent()
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' If no radio button is checked, DialogResult is left unchanged, so clicking OK does not
        ' close the dialog.
        If radComplete.Checked Then
            Me.DialogResult = DialogResult.OK
        ElseIf radDelta.Checked Then
            Me.DialogResult = DialogResult.Yes
        ElseIf radNo.Checked Then
            Me.DialogResult = DialogResult.No
        End If

    End Sub

    Private Sub FormDelta_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        e.Graphics.DrawIcon(System.Drawing.SystemIcons.Question, 12, 12)
    End Sub

    Private Sub FormDelta_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim path As String
        m_delta.GetDeltaOutputPath(path)
        ' The radDelta option stays enabled only when the directory reported by m_delta already
        ' exists.
        If Not System.IO.Directory.Exists(path) Then
            radDelta.Enabled = False
        End If
    End Sub

	
	Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		Dim url As String = ResMan.GetString("RES_HOSTING_URL")
		Util.StartAddress(url)

	End Sub

    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub HelpDlg()
        CType(m_delta.m_kernel, LMHypKernelWrp6.ILMKernel).Help(129)
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape does not cancel. Like Enter, it submits the current radio selection through the
        ' OK handler.
        If keyData = Keys.Escape Then
            butOK_Click(Nothing, Nothing)
            Return True
        End If
        If keyData = Keys.Enter Then
            butOK_Click(Nothing, Nothing)
            Return True
        End If
        If keyData = Keys.F1 Then
            HelpDlg()
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

    Private Sub FormLibManager_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub
End Class
