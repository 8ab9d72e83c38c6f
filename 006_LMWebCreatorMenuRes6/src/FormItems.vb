Option Strict Off
Option Explicit On 
Imports Microsoft.VisualBasic
Imports VB = Microsoft.VisualBasic
Imports LMHypMenuWRP6
Partial Public Class FormItems

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Hands the menu to the embedded item panel for editing.
    ''' </summary>
    Public Sub Init(ByRef menu As CLMMenu)
        Me.UcItems1.Init(menu)
    End Sub

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
        ' ButOK sets no DialogResult in the designer, so this line is what closes the dialog as
        ' OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
