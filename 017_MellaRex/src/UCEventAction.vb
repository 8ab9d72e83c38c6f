''' <summary>
''' Hosts UcEventAction21 inside a Windows Forms editor drop-down. Init hands the target object,
''' subset and event names and descriptions to the inner control and keeps the editor service. OK
''' notifies the control before closing, and SaveToObject forwards to it.
''' </summary>
Public Class UCEventAction
    Inherits System.Windows.Forms.Form

    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService
    

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Me.UcEventAction21.NotifyOK()

        Me.DialogResult = DialogResult.OK
        ' Closing the drop-down returns control to the editor, which reads DialogResult.
        Me.m_service.CloseDropDown()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.m_service.CloseDropDown()
    End Sub

    Public Function Init(ByVal service As System.Windows.Forms.Design.IWindowsFormsEditorService, ByVal _object As Object, ByVal _subset As String, ByVal _ListEventsName() As String, ByVal _ListEventsDescription() As String) As Object
        Me.UcEventAction21.Init(_object, _subset, _ListEventsName, _ListEventsDescription)
        ' Both button handlers call m_service, so Init must run before either is clicked.
        m_service = service
    End Function

    Public Sub SaveToObject()
        Me.UcEventAction21.SaveToObject()
    End Sub
End Class
