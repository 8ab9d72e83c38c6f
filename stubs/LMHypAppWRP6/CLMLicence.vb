' Stand-in for the native engine's licence (LMHypAppWRP6.CLMLicence). It knows no licence and no trial: it always
' answers as an unregistered, limited demo whose time is up (no licensee, no serial, 0 days left) and Register
' always refuses. No key, date or setting changes that.
Public Class CLMLicence
    Public Sub Initialise(ByVal exePath As String, ByVal appName As String, ByVal serialKey As String, ByVal productId As String)
    End Sub

    Public Function Register(ByVal name As String, ByVal company As String, ByVal serial As String, ByVal activationKey As String) As Integer
        Return 0
    End Function

    Public Function isdemo() As Integer
        Return 1
    End Function

    Public Function IsLimited() As Integer
        Return 1
    End Function

    Public Function isExpired() As Integer
        Return 1
    End Function

    Public ReadOnly Property GetDaysLeft() As Integer
        Get
            Return 0
        End Get
    End Property

    Public Function GetTimeBoumb() As Integer
        Return 0
    End Function

    Public ReadOnly Property GetBatchNumber() As Integer
        Get
            Return 0
        End Get
    End Property

    Public Function GetBatchMin() As Integer
        Return 0
    End Function

    Public Function GetBatchMax() As Integer
        Return 0
    End Function

    Public Function GetLicenceeName() As String
        Return ""
    End Function

    Public Function GetLicenceeCompany() As String
        Return ""
    End Function

    Public Function GetSerialNumber() As String
        Return ""
    End Function

    Public Sub Dispose()
    End Sub
End Class
