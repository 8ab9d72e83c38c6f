''' <summary>
''' Draws a dashed rubber-band rectangle over a panel. The constructor fixes one corner where the
''' drag starts, and Move tracks the opposite corner. GetX1Y1X2Y2 returns the corners in order. Each
''' Draw inverts the pixels it covers, so Move draws once to erase the old frame and again to show
''' the new one, and one last Draw clears the frame.
''' </summary>
Public Class RectElastique
    Private m_x1 As Integer
    Private m_y1 As Integer
    Private m_x2 As Integer
    Private m_y2 As Integer
    Private m_pan As System.Windows.Forms.Panel

    Public Sub New(ByVal panDraw As System.Windows.Forms.Panel, ByVal X As Integer, ByVal Y As Integer)
        m_x1 = X
        m_x2 = X
        m_y1 = Y
        m_y2 = Y
        m_pan = panDraw
        Snap()
        Draw()
    End Sub
    ''' <summary>
    ''' Clamps both corners into the range 0 to the panel size minus 6; on a 100-pixel-wide panel an
    ''' X of 120 becomes 94.
    ''' </summary>
    Private Sub Snap()
        If m_x1 < 0 Then m_x1 = 0
        If m_x2 < 0 Then m_x2 = 0
        If m_y1 < 0 Then m_y1 = 0
        If m_y2 < 0 Then m_y2 = 0
        If m_x1 > m_pan.Width - 6 Then m_x1 = m_pan.Width - 6
        If m_x2 > m_pan.Width - 6 Then m_x2 = m_pan.Width - 6
        If m_y1 > m_pan.Height - 6 Then m_y1 = m_pan.Height - 6
        If m_y2 > m_pan.Height - 6 Then m_y2 = m_pan.Height - 6
    End Sub
    Public Sub Move(ByVal X As Integer, ByVal Y As Integer)
        ' Erases the frame at the old corners before they change; skipping this would leave stale
        ' outlines on screen.
        Draw()
        m_x2 = X
        m_y2 = Y
        Snap()
        Draw()
    End Sub

    Public Sub Draw()
        ' A reversible frame inverts each pixel it touches, so one call both shows and erases
        ' the outline.
        Dim rc As New System.Drawing.Rectangle(Math.Min(m_x1, m_x2), Math.Min(m_y1, m_y2), Math.Abs(m_x2 - m_x1), Math.Abs(m_y2 - m_y1))
        System.Windows.Forms.ControlPaint.DrawReversibleFrame(m_pan.RectangleToScreen(rc), System.Drawing.Color.Black, System.Windows.Forms.FrameStyle.Dashed)
    End Sub

    ''' <summary>
    ''' Orders the corners so x1&lt;=x2 and y1&lt;=y2 whatever the drag direction; anchor (50,40)
    ''' dragged to (10,70) gives 10,40,50,70.
    ''' </summary>
    Public Sub GetX1Y1X2Y2(ByRef x1 As Integer, ByRef y1 As Integer, ByRef x2 As Integer, ByRef y2 As Integer)
        Snap()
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
