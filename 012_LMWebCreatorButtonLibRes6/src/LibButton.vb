''' <summary>
''' Holds a library button: a description, a thumbnail and three states, each a source image plus an
''' ordered collection of coloured masks.
''' </summary>
Public Class LibButton

    Public Description As String
    Public Thumbnail As String
    Public Raise As SrcMask
    Public Press As SrcMask
    Public Over As SrcMask

End Class

Public Class SrcMask

    Public Filename As String
    Public Masks As Collection

    Public Sub New()
        MyBase.new()
        Masks = New Collection
    End Sub

End Class

Public Class Mask

    Public Filename As String
    Public Color As String

End Class
