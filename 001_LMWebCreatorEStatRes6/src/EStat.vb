''' <summary>
''' Plain container of five public string fields, with no methods or validation.
''' </summary>
Public Class Estat

    Public SerialNumber As String = ""
    Public Login As String = ""
    Public Password As String = ""
    Public Email As String = ""
    Public WebSite As String = ""

End Class
