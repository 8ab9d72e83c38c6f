''' <summary>
''' Dialog for adding a new template name to a combo box owned by the caller. The OK path rejects
''' the name if it is empty, fails the helper's name check against the kernel, or matches an
''' existing combo entry ignoring case. Only then is the name added, selected and the dialog ended
''' with OK. Escape and Return are routed to the Cancel and OK handlers.
''' </summary>
Public Class FormTemplate
    Inherits System.Windows.Forms.Form
    Private m_combo As System.Windows.Forms.ComboBox
    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Supplies the localized text and caption for every error box on this form.
    ''' </summary>
    Dim ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)

    Private m_kernel As LMHypKernelWrp6.CLMKernel

    ''' <summary>
    ''' The combo box is stored, not copied, so a name accepted here is added straight to the
    ''' caller's list.
    ''' </summary>
    Public Sub New(ByRef combo As System.Windows.Forms.ComboBox, ByVal lng As String, ByVal slng As String, ByVal kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        m_combo = combo
        lang = lng
        slang = slng
        m_kernel = kern
    End Sub

    Private Sub ButOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Dim num As Integer
        Dim helper As MellaRex.VBHelpers

        ' Each failed check returns without setting DialogResult, so the dialog stays open for
        ' another try.
        If txtTemplateName.Text = "" Then
            MsgBox(ResMan.GetString("RES_TEMPLATE_NAME_EMPTY"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        helper = New MellaRex.VBHelpers
        If helper.IsObjectNameValid(m_kernel, txtTemplateName.Text) = False Then
            MsgBox(ResMan.GetString("RES_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' UCase makes the match case-insensitive, so "menu1" is refused when "MENU1" is already
        ' listed.
        For num = 0 To m_combo.Items.Count - 1
            If UCase(txtTemplateName.Text) = UCase(m_combo.Items.Item(num)) Then
                MsgBox(ResMan.GetString("RES_TEMPLATE_ALREADY_EXISTS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End If
        Next num

        m_combo.Items.Add(txtTemplateName.Text)
        m_combo.SelectedItem = m_combo.Items.Item(m_combo.Items.Count - 1)

        'Close the form with DialogResult = OK
        DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        'Close the form with DialogResult = Cancel
        DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' return Cancel if Escape is pressed
        If keyData = Windows.Forms.Keys.Escape Then
            ' Returning True marks the key as handled.
            ButCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Windows.Forms.Keys.Return Then
            'Sets the focus if return is pressed
            ButOk.Focus()
            ' Return runs the same validation as clicking OK, so an invalid name still keeps the
            ' form open.
            ButOk_Click(Nothing, Nothing)
            Return True
        End If

        ' Every other key gets the default dialog-key handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
