' A modal dialog for choosing a mask source, which is either an image file picked through
' ClassOpenFile or a grey value from 0 to 255. Init must be called with the kernel before the
' dialog is shown, because the file picker, the colour combo and help all use it. OK checks the
' selected option and then hides the form with DialogResult OK. The caller then reads Source,
' which stores a grey value as "Value:" followed by the number. Escape, Enter and F1 are sent to
' the same handlers as the buttons.
Option Explicit On 
Imports LMHypKernelWrp6

Partial Public Class FormLinkMask

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call
	End Sub

	Private OpenFile As New ClassOpenFile
	Private m_kernel As CLMKernel
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

	Public Sub Init(ByVal kern As CLMKernel)
		OpenFile.m_kernel = kern
		m_kernel = kern
		UcLibColorCombo1.Init(kern)
	End Sub

	Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
		' Only the selected option is checked. An empty path for an image, or a grey value that
		' fails to convert (GreyValue returns -1) or lies outside 0–255, keeps the dialog open.
		If radImage.Checked And txtSource.Text = "" Then
            MsgBox(ResMan.GetString("RES_MUST_SELECT_MASK_FILE"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            Exit Sub
		ElseIf radGreyValue.Checked AndAlso (GreyValue < 0 Or GreyValue > 255 Or txtGreyValue.Text = "") Then
            MsgBox(ResMan.GetString("RES_BAD_GREY_VALUE"), MsgBoxStyle.Exclamation Or MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
			Exit Sub
		End If
		Me.DialogResult = DialogResult.OK
		' Hiding instead of closing ends the modal loop, and the caller can still read Source
		' afterwards.
		Me.Hide()
	End Sub

	Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
		Me.DialogResult = DialogResult.Cancel
		Me.Hide()
	End Sub

	Private Sub butOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOpen.Click
		txtSource.Text = OpenFile.GetImageFile(Me, txtSource.Text, True)
    End Sub

    Private Sub radImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        panImage.Enabled = radImage.Checked
        If Not radImage.Checked Then
            ' Clearing the path means an old file name is not reused if the image option is
            ' selected again.
            txtSource.Text = ""
        End If
    End Sub

    Private Sub radGreyValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGreyValue.CheckedChanged
        panGreyValue.Enabled = radGreyValue.Checked
    End Sub

    Public ReadOnly Property GreyValue() As Integer
        Get
            Dim value As Integer = -1
            Try
                ' Any text that fails to convert leaves the value at -1, outside the valid range.
                value = CType(txtGreyValue.Text, Integer)
            Catch ex As Exception
            End Try
            Return value
        End Get
    End Property

    Public Property Source() As String
        Get
            If radImage.Checked Then
                Return txtSource.Text
            Else
                ' For example, "128" gives "Value:128", and text that cannot be parsed gives
                ' "Value:-1".
                Return "Value:" & GreyValue.ToString
            End If
        End Get
        Set(ByVal Value As String)
            If Value.StartsWith("Value:") Then
                radGreyValue.Checked = True
                ' Mid$ counts from 1, so position 7 skips the six-character "Value:" prefix, and
                ' "Value:128" puts "128" in the text box.
                txtGreyValue.Text = Mid$(Value, 7)
            Else
                radImage.Checked = True
                txtSource.Text = Value
            End If
        End Set
    End Property

	Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
		HelpDlg()
	End Sub

	Private Sub HelpDlg()
		m_kernel.Help(85)
	End Sub

	'Gestion HelpTouch
	Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
		If keyData = Keys.Escape Then
			butCancel_Click(Nothing, Nothing)
			Return True
		ElseIf keyData = Keys.Enter Then
			butOK_Click(Nothing, Nothing)
			Return True
		ElseIf keyData = Keys.F1 Then
			HelpDlg()
			' Help opens, but returning False leaves F1 marked as not handled.
			Return False
		Else
			Return MyBase.ProcessDialogKey(keyData)
		End If
	End Function
End Class
