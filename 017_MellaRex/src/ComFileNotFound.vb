Option Strict Off
Option Explicit On


<ComClass(ComFileNotFound.ClassId, ComFileNotFound.InterfaceId, ComFileNotFound.EventsId)> _
Public Class ComFileNotFound

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "18D55955-02B6-42DF-84DF-E320FC7D1F29"
    Public Const InterfaceId As String = "7F60EC74-50FC-4777-8D92-F8B91143C131"
    Public Const EventsId As String = "112D901D-C09D-48F7-89D2-452143C9BF49"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    '
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Returns 0 for delete, 1 for ignore and -1 for stop. Closing with anything but OK, or with no
    ''' option checked, also returns -1, the same as stop.
    ''' </summary>
    Public Function Execute(ByVal Filename As String, ByVal PageName As String, ByVal ObjectName As String, ByVal lang As String) As Long
        Dim dialog As New FormFileNotFound(Filename, PageName, ObjectName, lang)

        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If dialog.radDelete.Checked = True Then
                Return 0
            ElseIf dialog.radIgnore.Checked = True Then
                Return 1
            ElseIf dialog.radStop.Checked = True Then
                Return -1
            End If
        End If

        dialog.Dispose()
        dialog = Nothing

        Return -1
    End Function

End Class
