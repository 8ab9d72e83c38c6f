Imports LMUtilRes6
Public Class FormFileNotFound

    Public Sub New(ByVal Filename As String, ByVal PageName As String, ByVal ObjectName As String, ByVal lang As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        TextFileNotFile.Text = Filename
        TextPageName.Text = PageName
        TextObjectName.Text = ObjectName

    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' ShowDialog returns this value; the delete, stop or ignore choice is kept only in the
        ' radio buttons, with delete checked by default.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
End Class
