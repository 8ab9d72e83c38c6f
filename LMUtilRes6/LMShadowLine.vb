''' <summary>A separator: an etched horizontal line (dark line with a light line under it).</summary>
Public Class LMShadowLine
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        TabStop = False
        Size = New Size(100, 2)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Dim y As Integer = Math.Max(0, Height \ 2 - 1)
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, y, Width - 1, y)
        e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, y + 1, Width - 1, y + 1)
    End Sub
End Class
