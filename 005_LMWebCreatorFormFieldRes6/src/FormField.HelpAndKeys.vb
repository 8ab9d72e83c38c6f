Imports MellaRex

Partial Public Class FormField
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


#End Region

#Region "Private Methods"

	'--- EVENT ___________________________________________________________________-
	Private Sub FormForm_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
		HelpDlg()
		' Marks help as shown so the request is not passed on to the parent.
		hlpevent.Handled = True
	End Sub

#End Region

#Region "Protected Methods"

	' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
	Public Overrides Function ValidateChildren() As Boolean
		Return Validate()
	End Function

	Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

		If keyData = Keys.Escape Then
			DialogResult = Windows.Forms.DialogResult.Cancel
			Me.Close()
			Return True

		ElseIf keyData = Keys.Enter Then 'OK
			' Called with Nothing arguments, so ButOk_Click must not use sender or e. Moving to OK
			' first runs the Validating of the box being left, as a click on OK does; a refused
			' value keeps the focus there.
			ActiveControl = ButOk
			If ActiveControl Is ButOk Then ButOk_Click(Nothing, Nothing)
			Return True

		End If

		Return MyBase.ProcessDialogKey(keyData)

	End Function

#End Region


	'--- EVENT ___________________________________________________________________-
	Private Sub FormField_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
		' Stops title updates once the dialog closes; the handler is detached here, not in
		' Dispose.
		RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
	End Sub

End Class
