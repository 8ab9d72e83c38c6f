''' <summary>
''' One state of a pictogram library button: the standard state's colour and preview, plus its icon (cboIcon) and,
''' for the pressed and over states, "same icon as raised" (chkUseRaised), which asks the form for the raised icon.
''' </summary>
Public Class UCButLibPicto
    Inherits UCButLibStandard

    Public Event UseRaisedIcon(ByRef idx As Integer)
    Public Event IconChanged(ByVal idx As Integer)
    Public WithEvents cboIcon As New ComboBox
    Public WithEvents chkUseRaised As New CheckBox

    Public Sub New()
        MyBase.New()
        cboIcon.DropDownStyle = ComboBoxStyle.DropDownList
        cboIcon.SetBounds(86, 0, 114, 21)
        chkUseRaised.SetBounds(0, 26, 200, 20)
        chkUseRaised.Text = "Same icon as raised"
        Controls.Add(cboIcon)
        Controls.Add(chkUseRaised)
    End Sub

    Private Sub cboIcon_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIcon.SelectedIndexChanged
        RaiseEvent IconChanged(cboIcon.SelectedIndex)
        OnSettingChanged()
    End Sub

    Private Sub chkUseRaised_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUseRaised.CheckedChanged
        cboIcon.Enabled = Not chkUseRaised.Checked
        If Not chkUseRaised.Checked Then Exit Sub
        Dim idx As Integer = cboIcon.SelectedIndex
        RaiseEvent UseRaisedIcon(idx)
        cboIcon.SelectedIndex = idx
    End Sub
End Class
