''' <summary>
''' Nine-position picker (3 x 3 cells). Position holds the code of the chosen cell; a click on a cell
''' sets it and raises PositionChanged. propImageList holds two pictures per cell in reading order
''' (even index: plain, odd index: chosen), used by the grid's position editors to paint a value.
''' </summary>
<System.ComponentModel.DefaultEvent("PositionChanged")> _
Public Class LMTextPos
    Inherits System.Windows.Forms.UserControl

    ''' <summary>The position codes.</summary>
    Public Enum Positions
        ''' <summary>
        ''' The codes do not follow screen order: Cells maps each reading-order cell to its code.
        ''' For example, the top row, left to right, is 5, 2, 6.
        ''' </summary>
        Center = 0
        CenterLeft = 1
        TopCenter = 2
        CenterRight = 3
        BottomCenter = 4
        TopLeft = 5
        TopRight = 6
        BottomLeft = 7
        BottomRight = 8
    End Enum

    ' Codes of the cells in reading order.
    Private Shared ReadOnly Cells() As Integer = {5, 2, 6, 1, 0, 3, 7, 4, 8}

    ''' <summary>
    ''' The setter does no range check. A value outside 0-8 matches no cell, so no cell is
    ''' highlighted.
    ''' </summary>
    Private m_position As Integer
    Private m_images As ImageList

    Public Event PositionChanged()

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        Size = New Size(48, 48)
    End Sub

    ''' <summary>
    ''' Setting Position in code only repaints. PositionChanged is raised only by a click.
    ''' </summary>
    Public Property Position() As Integer
        Get
            Return m_position
        End Get
        Set(ByVal value As Integer)
            m_position = value
            Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' The image list is built on first read: 18 images of 16x16. Image i shows cell i \ 2,
    ''' highlighted when i is odd. For example, index 9 is cell 4, code 0 (Center), highlighted.
    ''' </summary>
    Public ReadOnly Property propImageList() As ImageList
        Get
            If m_images Is Nothing Then
                m_images = New ImageList()
                m_images.ImageSize = New Size(16, 16)
                For i As Integer = 0 To 17
                    Dim bm As New Bitmap(16, 16)
                    Using g As Graphics = Graphics.FromImage(bm)
                        g.Clear(SystemColors.Window)
                        DrawGrid(g, New Rectangle(0, 0, 16, 16), Cells(i \ 2), (i Mod 2) = 1)
                    End Using
                    m_images.Images.Add(bm)
                Next
            End If
            Return m_images
        End Get
    End Property

    ''' <summary>
    ''' When showCode is True, the cell whose code equals code is filled with the highlight colour.
    ''' When it is False, every cell is drawn plain.
    ''' </summary>
    Private Shared Sub DrawGrid(ByVal g As Graphics, ByVal r As Rectangle, ByVal code As Integer, ByVal showCode As Boolean)
        For i As Integer = 0 To 8
            Dim c As Rectangle = CellRect(r, i)
            ' Shrinking each cell by one pixel on every side leaves a gap between neighbouring
            ' cells.
            c.Inflate(-1, -1)
            If showCode AndAlso Cells(i) = code Then
                g.FillRectangle(SystemBrushes.Highlight, c)
            Else
                g.FillRectangle(SystemBrushes.ControlLight, c)
            End If
            g.DrawRectangle(SystemPens.ControlDark, c)
        Next
    End Sub

    Private Shared Function CellRect(ByVal r As Rectangle, ByVal i As Integer) As Rectangle
        ' Integer division: a 48x48 control gives 16-pixel cells. At 50 wide, the 2 leftover
        ' pixels at the right are neither painted nor clickable. The 16x16 images get 5-pixel
        ' cells with one spare pixel.
        Dim w As Integer = r.Width \ 3, h As Integer = r.Height \ 3
        Return New Rectangle(r.X + (i Mod 3) * w, r.Y + (i \ 3) * h, w, h)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        DrawGrid(e.Graphics, ClientRectangle, m_position, True)
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        ' A click in no cell changes nothing. A click on the cell already chosen still raises
        ' PositionChanged.
        For i As Integer = 0 To 8
            If CellRect(ClientRectangle, i).Contains(e.Location) Then
                Position = Cells(i)
                RaiseEvent PositionChanged()
                Exit For
            End If
        Next
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The image list exists only if propImageList was read, hence the Nothing check.
        If disposing AndAlso m_images IsNot Nothing Then m_images.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class
