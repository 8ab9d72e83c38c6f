''' <summary>
''' Picks an image from the library (Lib\*.lml, kind "Images"). ImageSelect is the entry chosen
''' with OK: its file and, for a masked image, its masks (a 1-based Collection of Mask).
''' </summary>
Public Class FormSelectImage
    Inherits FormSelectLib

    Public Class LibImage
        Inherits FormSelectLib.LibEntry
        Public Masks As New Collection
    End Class

    Public Class Mask
        Public Filename As String
        Public Color As String
    End Class

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Images")
    End Sub

    Public ReadOnly Property ImageSelect() As LibImage
        Get
            Return m_select
        End Get
    End Property

    Protected Overrides Function NewEntry() As LibEntry
        Return New LibImage
    End Function

    Protected Overrides Sub AddMask(ByVal entry As LibEntry, ByVal color As String, ByVal filename As String)
        Dim m As New Mask
        m.Color = color
        m.Filename = filename
        CType(entry, LibImage).Masks.Add(m)
    End Sub
End Class
