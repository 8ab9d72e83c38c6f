' Dialog form that edits a single value, shows kernel help from its help button, and closes with a
' Cancel or OK result from the keyboard.
Option Strict Off
Option Explicit On

Public Class FormItem
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The caller must assign this before the help button is pressed, because HelpDlg uses it
    ''' directly.
    ''' </summary>
    Public m_kernel As LMHypKernelWrp6.CLMKernel

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextValue.TextChanged

    End Sub

    Private Sub HelpDlg()

        ' Help topic number 67 is passed to the kernel as is.
        m_kernel.Help(67)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click

        Call HelpDlg()

    End Sub

    ''' <summary>
    ''' Escape and Enter close the form with Cancel or OK. Returning True marks the key as handled.
    ''' Any other key falls through to the base handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Call Me.Close()
            Return True

        ElseIf keyData = System.Windows.Forms.Keys.Return Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Call Me.Close()
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function
End Class
