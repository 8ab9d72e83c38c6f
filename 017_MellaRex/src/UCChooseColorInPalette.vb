' Shows the kernel's mask colors in an owner-drawn list box, with a color swatch and a converted
' color name on each row. Init must be called first: it stores the kernel and fills the list. The
' draw handler reads each color from the kernel by row index, not from the item text, so rows must
' line up with kernel indices. Double-clicking a row raises BDoubleClick.
Imports System.Drawing
Public Class UCChooseColorInPalette
    Inherits System.Windows.Forms.UserControl

    Public Event BDoubleClick()

    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Cleared while Init loads the list and set once loading finishes.
    ''' </summary>
    Private m_initDone As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Adds one row per kernel mask color and remembers the last index whose color string equals
    ''' selectedColor. With three colors and a match at index 1, row 1 is selected.
    ''' </summary>
    Private Sub LoadMaskColors(ByVal selectedColor As String)
        Dim ncolors As Integer = m_kernel.GetNMaskColor()
        Dim i As Integer
        Dim R As Byte, g As Byte, B As Byte
        Dim selectedMaskColor As Integer = -1
        Dim colorstr As String
        Dim trans As Byte
        For i = 0 To ncolors - 1
            m_kernel.GetMaskColorAt(i, R, g, B, trans, colorstr)
            ListBoxPalette.Items.Add("BOGUS")
            'Store selected color
            If colorstr = selectedColor Then
                selectedMaskColor = i
            End If
        Next

        If selectedMaskColor <> -1 Then
            ListBoxPalette.SelectedIndex = selectedMaskColor
        End If
        'Selected color
        If ListBoxPalette.SelectedItem Is Nothing AndAlso ListBoxPalette.Items.Count > 0 Then
            ' No match selects the first entry; with zero colors nothing is selected.
            ListBoxPalette.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' The kernel must be assigned before LoadMaskColors, which queries it.
    ''' </summary>
    Public Sub Init(ByVal kern As LMHypKernelWrp6.CLMKernel, ByVal colorstr As String)
        m_initDone = False
        m_kernel = kern
        LoadMaskColors(colorstr)
        m_initDone = True
    End Sub

    Private Sub ListBoxPalette_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBoxPalette.DrawItem
        Dim R As Byte, g As Byte, B As Byte
        Dim fillBrush As Brush
        Dim result As Integer
        Dim g1 As Graphics

        ' If a statement in this handler fails, it is skipped and drawing goes on with the next
        ' statement.
        On Error Resume Next

        'Return if the index is outside of the control
        If e.Index = -1 Then Exit Sub
        If e.Index > m_kernel.GetNMaskColor() Then Exit Sub

        g1 = e.Graphics

        e.DrawBackground()

        Dim R1 As Byte
        Dim g0 As Byte
        Dim B1 As Byte
        Dim colorstr As String
        Dim trans As Byte
        If Not (m_kernel Is Nothing) Then
            ' Without a kernel, R1, g0, B1 and trans stay zero, which gives a black swatch with no
            ' opacity text.
            m_kernel.GetMaskColorAt(e.Index, R1, g0, B1, trans, colorstr)
        End If
        If Me.Enabled Then
            fillBrush = New SolidBrush(System.Drawing.Color.FromArgb(R1, g0, B1))
        Else
            fillBrush = New SolidBrush(System.Drawing.Color.FromArgb(255, 192, 192, 192))
        End If
        ' A 22x12 outline is drawn one pixel in, and the 21x11 fill sits inside it.
        g1.DrawRectangle(Pens.Black, e.Bounds.X + 1, e.Bounds.Y + 1, 22, 12)
        g1.FillRectangle(fillBrush, e.Bounds.X + 2, e.Bounds.Y + 2, 21, 11)
        fillBrush.Dispose()

        ' Draw the opacity value inside the swatch in the inverted color
        If Not (trans = 0) And Me.Enabled Then
            Dim opacityText As String = CStr(trans)
            ' Each channel is inverted so the digits contrast with the swatch, e.g. (200, 50, 0)
            ' becomes (55, 205, 255).
            R1 = CByte(255 - R1)
            g0 = CByte(255 - g0)
            B1 = CByte(255 - B1)
            fillBrush = New SolidBrush(System.Drawing.Color.FromArgb(R1, g0, B1))
            Dim smallFont As Font = New Font(Control.DefaultFont.FontFamily, 7.0F, FontStyle.Regular, GraphicsUnit.Point)
            Dim charsFitted As Integer = Len(opacityText)
            Dim linesFilled As Integer = 1
            Dim textSize As SizeF = e.Graphics.MeasureString(opacityText, smallFont, New SizeF(22.0F, 12.0F), StringFormat.GenericDefault, charsFitted, linesFilled)
            ' The text is centred in the swatch box: half the spare width and height is added to
            ' the one-pixel inset, plus one more pixel horizontally.
            e.Graphics.DrawString(opacityText, smallFont, fillBrush, e.Bounds.X + 1 + (22.0F - textSize.Width) / 2.0F + 1.0F, e.Bounds.Y + 1 + (12.0F - textSize.Height) / 2.0F)
            smallFont.Dispose()
            fillBrush.Dispose()
        End If

        ' Draw the text portion
        If (e.State And System.Windows.Forms.DrawItemState.Selected) = System.Windows.Forms.DrawItemState.Selected Then
            fillBrush = SystemBrushes.HighlightText
        Else
            fillBrush = SystemBrushes.WindowText
        End If
        If Not Me.Enabled Then
            fillBrush = New SolidBrush(System.Drawing.Color.FromArgb(255, 192, 192, 192))
        End If
        ' The name starts at X+24, just right of the swatch.
        g1.DrawString(VBHelpers.ConvertColorName(colorstr), ListBoxPalette.Font, fillBrush, e.Bounds.X + 24, e.Bounds.Y + 1)
        ' System brushes are shared, so only the gray brush created for the disabled state is
        ' disposed.
        If Not Me.Enabled Then
            fillBrush.Dispose()
        End If

    End Sub
    Private Sub ListBoxPalette_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPalette.DoubleClick
        RaiseEvent BDoubleClick()
    End Sub
End Class
