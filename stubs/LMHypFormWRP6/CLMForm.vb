' Stand-in for the native engine's HTML form object (LMHypFormWRP6.CLMForm, kind LMFORM): its Action is the base
' bag's; form fields (LMHypFormFieldWRP6) name it as their owner. The engine drew it; the stand-in draws nothing.
Public Class CLMForm
    Inherits CLMObject

    Public Sub New()
        Kind = "LMFORM"
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 300 : h = 200
    End Sub
End Class
