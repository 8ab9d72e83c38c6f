''' <summary>
''' Picks an animation from the library (Lib\*.lml, kind "Anims"); AnimSelect is the entry chosen with OK.
''' </summary>
Public Class FormSelectAnim
    Inherits FormSelectLib

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Anims")
    End Sub

    Public ReadOnly Property AnimSelect() As LibEntry
        Get
            Return m_select
        End Get
    End Property
End Class
