' Stand-in for the native engine's counter object (LMHypCounterWRP6.CLMCounter, kind LMCOUN): its HTML code is the
' base bag's HtmlCode; the counter was drawn by the engine, the stand-in draws nothing.
Public Class CLMCounter
    Inherits CLMObject

    Public Sub New()
        Kind = "LMCOUN"
    End Sub

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 88 : h = 31
    End Sub
End Class
