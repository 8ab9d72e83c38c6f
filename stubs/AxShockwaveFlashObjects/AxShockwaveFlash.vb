' Stand-in for the ActiveX Flash player control (AxShockwaveFlashObjects.AxShockwaveFlash): no player is rebuilt.
' It keeps the movie given and shows its path.
Public Class AxShockwaveFlash
    Inherits System.Windows.Forms.Control
    Private _movie As String = ""

    Public Property Movie() As String
        Get
            Return _movie
        End Get
        Set(ByVal value As String)
            _movie = If(value, "")
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, _movie, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
    End Sub
End Class
