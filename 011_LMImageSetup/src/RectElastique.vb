Public Class RectElastique
    Private Const PS_SOLID As Integer = 0
    Private Const NULL_BRUSH As Integer = 5
    Private Const R2_XORPEN As Integer = 7
    Private m_x1 As Integer
    Private m_y1 As Integer
    Private m_x2 As Integer
    Private m_y2 As Integer
    Private m_pan As System.Windows.Forms.Panel
    Private Declare Function SetROP2 Lib "gdi32" (ByVal hdc As IntPtr, ByVal nDrawMode As Integer) As Integer
    Private Declare Function SelectObject Lib "gdi32" (ByVal hdc As IntPtr, ByVal hObject As Integer) As Integer
    Private Declare Function GetStockObject Lib "gdi32" (ByVal nIndex As Integer) As Integer
    Private Declare Function CreatePen Lib "gdi32" (ByVal nPenStyle As Integer, ByVal nWidth As Integer, ByVal crColor As Integer) As Integer
    Private Declare Function Rectangle Lib "gdi32" (ByVal hdc As IntPtr, ByVal X1 As Integer, ByVal Y1 As Integer, ByVal X2 As Integer, ByVal Y2 As Integer) As Integer
    Private Declare Function DeleteObject Lib "gdi32" (ByVal hObject As Integer) As Integer

    Public Sub New(ByVal panDraw As System.Windows.Forms.Panel, ByVal X As Integer, ByVal Y As Integer)
        m_x1 = X
        m_x2 = X
        m_y1 = Y
        m_y2 = Y
        m_pan = panDraw
        Snap()
        ' The start is a single point drawn once, so the first Move has an outline to erase.
        Draw()
    End Sub
    Private Sub Snap()
        If m_x1 < 0 Then m_x1 = 0
        If m_x2 < 0 Then m_x2 = 0
        If m_y1 < 0 Then m_y1 = 0
        If m_y2 < 0 Then m_y2 = 0
        ' Corners stay between 0 and the panel size less 6; on a 200-pixel-wide panel, x stops at
        ' 194.
        If m_x1 > m_pan.Width - 6 Then m_x1 = m_pan.Width - 6
        If m_x2 > m_pan.Width - 6 Then m_x2 = m_pan.Width - 6
        If m_y1 > m_pan.Height - 6 Then m_y1 = m_pan.Height - 6
        If m_y2 > m_pan.Height - 6 Then m_y2 = m_pan.Height - 6
    End Sub
    Public Sub Move(ByVal X As Integer, ByVal Y As Integer)
        ' Drawing the XOR outline again at the same corners restores the pixels, so this erases
        ' the old rectangle before the corner moves.
        Draw()
        m_x2 = X
        m_y2 = Y
        Snap()
        Draw()
    End Sub

    Public Sub Draw()
        Dim g As System.Drawing.Graphics = m_pan.CreateGraphics()
        Dim hBrush As Long
        Dim hdc As IntPtr = g.GetHdc
        Dim lBrushOld As Long
        Dim hPenOld As Long
        Dim hPen As Long
        ' XOR with a white pen inverts each pixel it touches, so one call both shows and erases
        ' the outline.
        Dim lOld As Long = SetROP2(hdc, R2_XORPEN)
        hPen = CreatePen(PS_SOLID, 1, RGB(255, 255, 255))
        hPenOld = SelectObject(hdc, CInt(hPen))
        ' The null brush leaves the interior unpainted, so only the border is inverted.
        hBrush = GetStockObject(NULL_BRUSH)
        lBrushOld = SelectObject(hdc, CInt(hBrush))
        Rectangle(hdc, m_x1, m_y1, m_x2, m_y2)
        SelectObject(hdc, CInt(hPenOld))
        SelectObject(hdc, CInt(lBrushOld))
        DeleteObject(CInt(hPen))
        DeleteObject(CInt(hBrush))
        SetROP2(hdc, CInt(lOld))
        g.ReleaseHdc(hdc)
    End Sub

    Public Sub GetX1Y1X2Y2(ByRef x1 As Integer, ByRef y1 As Integer, ByRef x2 As Integer, ByRef y2 As Integer)
        Snap()
        ' Corners are swapped per axis so callers get top-left then bottom-right whichever way the
        ' drag went.
        If m_x1 < m_x2 Then
            x1 = m_x1
            x2 = m_x2
        Else
            x1 = m_x2
            x2 = m_x1
        End If
        If m_y1 < m_y2 Then
            y1 = m_y1
            y2 = m_y2
        Else
            y1 = m_y2
            y2 = m_y1
        End If
    End Sub

End Class
