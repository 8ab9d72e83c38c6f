''' <summary>
''' Picks a Flash movie from the library (Lib\*.lml, kind "Flashs"); FlashSelect is the entry chosen with OK.
''' </summary>
Public Class FormSelectFlash
    Inherits FormSelectLib

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Flashs")
    End Sub

    Public ReadOnly Property FlashSelect() As LibEntry
        Get
            Return m_select
        End Get
    End Property
End Class
