' Runs a dialog for choosing a color from a palette control. Init passes the kernel and the
' starting color string to the palette. The OK and Cancel buttons, the Enter and Escape keys, or a
' double-click on the palette end the dialog by setting DialogResult. The Help button and F1 both
' open help topic 75 through the kernel.
Imports LMHypKernelWrp6

Public Class FormChooseColorInPalette

    Private m_kernel As CLMKernel

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub


    ''' <summary>
    ''' Call this before the dialog is used; until then m_kernel is Nothing and HelpDlg would fail.
    ''' </summary>
    Public Sub Init(ByVal kern As CLMKernel, ByVal colorstr As String)
        m_kernel = kern
        UCCPal.Init(m_kernel, colorstr)
    End Sub

    ''' <summary>
    ''' keyData includes modifier keys, so Shift+Enter does not equal Keys.Enter and is passed on to
    ''' the base handler.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            Me.butOK_Click(Nothing, Nothing)
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub UCCPal_DoubleClick() Handles UCCPal.BDoubleClick
        butOK_Click(Nothing, Nothing)
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(75)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormLibManager_HelpRequested(sender As Object, hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from being passed on to parent controls.
        hlpevent.Handled = True
    End Sub
End Class
