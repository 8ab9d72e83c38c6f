' Lets the user pick an entry in lbGadgets and confirm it with OK or a double-click, or leave with
' Cancel. The caller reads blnOkPressed after the form closes. m_kernel must be assigned first,
' because help requests call it directly.
Option Strict Off
Option Explicit On 

Imports LMHypKernelWrp6

Public Class FormGadget
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public m_kernel As CLMKernel
    ''' <summary>
    ''' Becomes True only when OK succeeds with an item selected, so Cancel or closing the window
    ''' leaves it False.
    ''' </summary>
    Public blnOkPressed As Boolean = False
    Private ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' An index of -1 means nothing is selected; the warning keeps the form open.
        If lbGadgets.SelectedIndex = -1 Then
            MsgBox(ResMan.GetString("RES_GADGET_MUST_CHOOSE"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        blnOkPressed = True
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()
    End Sub

    Private Sub HelpDlg()
        Me.m_kernel.Help(24)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Setting Handled stops any further default help handling.
        hlpevent.Handled = True
    End Sub

    Private Sub lbGadgets_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbGadgets.DoubleClick
        ' Routes through OK so a double-click gets the same selection check.
        butOK_Click(sender, e)
    End Sub

End Class
