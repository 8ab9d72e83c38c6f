' Stand-in for the native engine's eStat statistics tag (LMHypEStatWRP6.CLMEStat, kind LMESTAT): its settings are
' kept in the base bag (set, then read back); the tag's picture was drawn by the engine, the stand-in draws nothing.
Public Class CLMEStat
    Inherits CLMObject

    Public Sub New()
        Kind = "LMESTAT"
    End Sub

    Public Property SerialNumber() As String
        Get
            Return CStr(GetProp("SerialNumber", ""))
        End Get
        Set(ByVal value As String)
            SetProp("SerialNumber", value)
        End Set
    End Property
    Public Property PageName() As String
        Get
            Return CStr(GetProp("PageName", ""))
        End Get
        Set(ByVal value As String)
            SetProp("PageName", value)
        End Set
    End Property
    Public Property SectionName() As String
        Get
            Return CStr(GetProp("SectionName", ""))
        End Get
        Set(ByVal value As String)
            SetProp("SectionName", value)
        End Set
    End Property

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 88 : h = 31
    End Sub
End Class
