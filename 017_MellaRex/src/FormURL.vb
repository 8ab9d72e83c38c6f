' A dialog for editing a CLMBranch's link URL and the options for the browser window it opens. The
' caller passes the branch to SetBranch, which loads it into the controls. OK validates the input,
' writes it back into the same branch object and sets blnOkPressed. Cancel and Escape close
' without touching the branch. The window name is checked against m_kernel as focus leaves its
' box, and Enter runs that check before OK.
Imports LMHypKernelWrp6

Public Class FormURL

    ''' <summary>
    ''' Set True only after every check has passed and the branch has been updated, so the caller
    ''' can test it after the form closes.
    ''' </summary>
    Public blnOkPressed As Boolean = False

    Dim m_branch As CLMBranch
    Public m_kernel As CLMKernel

    Dim ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Must be called before the form is used, because FillControls and butOK_Click both
    ''' dereference m_branch.
    ''' </summary>
    Public Sub SetBranch(ByVal newBranch As CLMBranch)
        m_branch = newBranch
        FillControls()
    End Sub

    Private Sub FillControls()

        'If no URL in field then don't try to fill anything
        If InStr(m_branch.LinkTo, "://", CompareMethod.Text) = 0 Then Exit Sub

        ' When LinkTo lacks "://", the controls keep whatever values they already had.
        txtURL.Text = m_branch.LinkTo
        txtWindowName.Text = m_branch.BrowserWindowName
        ' Changing this value fires radNewWindow_CheckedChanged, which resets the options to
        ' defaults, so the branch's stored values must be assigned after it.
        radNewWindow.Checked = m_branch.BrowserOpenInNewWindow
        If radNewWindow.Checked Then
            chkDimension.Checked = m_branch.BrowserSetDefaultWH
            If chkDimension.Checked Then
                txtWidth.Text = CStr(m_branch.BrowserW)
                txtHeight.Text = CStr(m_branch.BrowserH)
            End If

            chkResizable.Checked = m_branch.BrowserResizeEnable
            chkMenuBar.Checked = m_branch.BrowserMenuBar
            chkToolBar.Checked = m_branch.BrowserToolBar
            chkStatusBar.Checked = m_branch.BrowserStatus
            chkScrollbars.Checked = m_branch.BrowserScrollBar
        Else
            ' A branch that opens in the same window shows the default options instead of its
            ' stored ones.
            FillControlsWithDefaultValues()
        End If

        txtURL.Focus()
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

        If UCase(Mid$(txtURL.Text, 1, 3)) = "WWW" Then
            txtURL.Text = "http://" & txtURL.Text
        End If

        ' Any scheme passes, since "://" may appear anywhere in the text.
        If InStr(txtURL.Text, "://", CompareMethod.Text) = 0 Then
            MsgBox(ResMan.GetString("RES_URL_BAD_FORMAT"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' Sizes are validated only when custom dimensions are on. Empty or non-numeric text makes
        ' CInt throw, and that lands in the same Catch as an out-of-range value. The allowed range
        ' is 0 to 10000 inclusive.
        If chkDimension.Checked Then
            Dim intWidth As Integer
            Dim intHeight As Integer

            Try
                intWidth = CInt(txtWidth.Text)
                If intWidth < 0 Or intWidth > 10000 Then Throw New System.Exception("badwidth")
            Catch
                MsgBox(ResMan.GetString("RES_URL_BAD_WIDTH"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End Try

            Try
                intHeight = CInt(txtHeight.Text)
                If intHeight < 0 Or intHeight > 10000 Then Throw New System.Exception("badheight")
            Catch
                MsgBox(ResMan.GetString("RES_URL_BAD_HEIGHT"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End Try
        End If

        ' Cleared whenever a URL link is stored.
        m_branch.GadgetID = 0
        m_branch.LinkTo = txtURL.Text
        m_branch.BrowserWindowName = txtWindowName.Text
        m_branch.BrowserOpenInNewWindow = radNewWindow.Checked

        m_branch.BrowserSetDefaultWH = chkDimension.Checked
        ' When dimensions are off, the branch keeps its previous BrowserW and BrowserH values.
        If chkDimension.Checked Then
            m_branch.BrowserW = CInt(txtWidth.Text)
            m_branch.BrowserH = CInt(txtHeight.Text)
        End If

        ' These flags are written even for a same-window link.
        m_branch.BrowserResizeEnable = Me.chkResizable.Checked
        m_branch.BrowserMenuBar = Me.chkMenuBar.Checked
        m_branch.BrowserToolBar = Me.chkToolBar.Checked
        m_branch.BrowserStatus = Me.chkStatusBar.Checked
        m_branch.BrowserScrollBar = Me.chkScrollbars.Checked

        blnOkPressed = True
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub

    Private Sub radSameWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSameWindow.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so only the newly checked button acts.
        If radSameWindow.Checked Then
            Me.PanelNewBrowser.Enabled = False
            FillControlsWithDefaultValues()
        End If
    End Sub

    Private Sub FillControlsWithDefaultValues()

        chkDimension.Checked = False
        txtWidth.Text = "640"
        txtHeight.Text = "480"
        chkResizable.Checked = True
        chkMenuBar.Checked = True
        chkToolBar.Checked = True
        chkStatusBar.Checked = True
        chkScrollbars.Checked = True
    End Sub

    Private Sub radNewWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNewWindow.CheckedChanged
        If radNewWindow.Checked Then
            Me.PanelNewBrowser.Enabled = True
            FillControlsWithDefaultValues()
        End If
    End Sub

    ''' <summary>
    ''' Keeps the size boxes editable only while custom dimensions are on.
    ''' </summary>
    Private Sub chkDimension_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDimension.CheckedChanged
        txtWidth.Enabled = chkDimension.Checked
        txtHeight.Enabled = chkDimension.Checked
    End Sub

#Region " HELP Routines "
    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    ''' <summary>
    ''' Marking the event handled stops further processing of the help request.
    ''' </summary>
    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub
#End Region
    ''' <summary>
    ''' Returning True marks the key as consumed. Escape exits without writing to the branch. Enter
    ''' first runs Validate, so txtWindowName_Validating can block it, and then takes the same path
    ''' as the OK button.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            If Not Me.Validate() Then Return True
            Call butOK_Click(Nothing, Nothing)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

    Private Sub txtWindowName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWindowName.Validating
        ' With no kernel set, the window name is accepted unchecked.
        If m_kernel Is Nothing Then Exit Sub
        Dim h As New VBHelpers
        If Not (h.IsObjectNameValid(m_kernel, txtWindowName.Text)) Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            ' Cancelling the validation keeps focus in the window-name box until the name passes.
            e.Cancel = True
            Exit Sub
        End If
    End Sub

End Class
