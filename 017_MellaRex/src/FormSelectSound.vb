''' <summary>
''' Picks a sound from the library (Lib\*.lml, kind "Sounds"); SoundSelect is the entry chosen with OK.
''' </summary>
Public Class FormSelectSound
    Inherits FormSelectLib

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Sounds")
    End Sub

    Public ReadOnly Property SoundSelect() As LibEntry
        Get
            Return m_select
        End Get
    End Property
End Class
