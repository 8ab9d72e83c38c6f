''' <summary>
''' Public mutable data holder with no validation or logic; fields start at Nothing, zero or False
''' until callers set them.
''' </summary>
Public Class ImageInfo
    Public Filename As String
    Public Proportional As Boolean
    Public Rotation As Integer
    Public Invisible As Boolean
    Public R As Integer
    Public G As Integer
    Public B As Integer
    Public cropLeft As Integer
    Public cropRight As Integer
    Public cropTop As Integer
    Public cropBottom As Integer
    Public FlipVert As Boolean
    Public FlipHorz As Boolean
End Class
