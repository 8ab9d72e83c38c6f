Imports System.Collections.Generic

''' <summary>
''' One state of a standard library button: its primary colour (RRGGBB, chosen on the colour button) and the preview
''' of the state as FormLibButton hands it (SetPreviewData): the source (texture file or "Value:n" grey) with each mask
''' laying its colour over the source's shading by the mask's grey levels.
''' </summary>
Public Class UCButLibStandard
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Raised through OnSettingChanged after a colour is picked; subclasses call OnSettingChanged
    ''' for their own settings too.
    ''' </summary>
    Public Event SettingChanged()
    Friend WithEvents butColor As New Button
    Public WithEvents pbPreview As New PictureBox
    ''' <summary>
    ''' Six hex digits RRGGBB with no alpha; the PrimaryColor setter adds the opaque alpha itself.
    ''' </summary>
    Private m_color As String = "B4B4B4"
    ''' <summary>
    ''' Stays Nothing until SetPreviewData is called, and the preview paints nothing until then.
    ''' </summary>
    Private m_preview As SrcMask

    Public Sub New()
        butColor.SetBounds(0, 0, 80, 23)
        butColor.FlatStyle = FlatStyle.Flat
        pbPreview.SetBounds(0, 50, 200, 70)
        pbPreview.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right Or AnchorStyles.Bottom
        Controls.Add(butColor)
        Controls.Add(pbPreview)
        ' Going through the property makes the colour button show the default colour from the
        ' start.
        PrimaryColor = m_color
    End Sub

    Public Property PrimaryColor() As String
        Get
            Return m_color
        End Get
        Set(ByVal Value As String)
            m_color = Value
            ' For example "B4B4B4" becomes "ARGB:FFB4B4B4", an opaque colour; text that does not
            ' parse as hex gives gray.
            butColor.BackColor = ParseColor("ARGB:FF" & Value)
        End Set
    End Property

    Public Sub SetPreviewData(ByVal src As SrcMask)
        ' Only the source is stored, so the caller must repaint pbPreview to show it.
        m_preview = src
    End Sub

    Protected Sub OnSettingChanged()
        RaiseEvent SettingChanged()
    End Sub

    Private Sub butColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butColor.Click
        Using dlg As New ColorDialog
            dlg.Color = butColor.BackColor
            If dlg.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ' Builds uppercase RRGGBB and drops alpha, so R=255, G=128, B=0 gives "FF8000".
            PrimaryColor = dlg.Color.R.ToString("X2") & dlg.Color.G.ToString("X2") & dlg.Color.B.ToString("X2")
        End Using
        ' Reached only when the dialog returns OK, because a cancel exits above.
        OnSettingChanged()
    End Sub

    Private Sub pbPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pbPreview.Paint
        If m_preview Is Nothing Then Exit Sub
        ' 75 x 23 is only the fallback size. The image is centred, and one larger than the box is
        ' pinned at the top-left edge.
        Using b As Bitmap = Compose(m_preview, 75, 23)
            e.Graphics.DrawImage(b, Math.Max(0, (pbPreview.Width - b.Width) \ 2), Math.Max(0, (pbPreview.Height - b.Height) \ 2), b.Width, b.Height)
        End Using
    End Sub

    Friend Shared Function ParseColor(ByVal s As String) As Color
        Try
            ' Any string without the prefix, or whose hex fails to convert, falls through to gray.
            If s.StartsWith("ARGB:") Then Return Color.FromArgb(Convert.ToInt32(s.Substring(5), 16))
        Catch
        End Try
        Return Color.Gray
    End Function

    Private Shared Function LoadBmp(ByVal f As String) As Bitmap
        If f Is Nothing OrElse f.StartsWith("Value:") OrElse Not IO.File.Exists(f) Then Return Nothing
        ' The file is read whole into memory and copied into a new Bitmap, so no file handle stays
        ' open while the bitmap is in use.
        Using img As Image = Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(f)))
            Return New Bitmap(img)
        End Using
    End Function

    Private Shared Function Grey(ByVal c As Color) As Double
        ' Weighted luminance from 0 to 1: white gives 1, and (128,128,128) gives about 0.502.
        Return (c.R * 0.3 + c.G * 0.59 + c.B * 0.11) / 255
    End Function

    ''' <summary>The state's picture: the source's size, else the first mask file's, else w x h.</summary>
    Friend Shared Function Compose(ByVal src As SrcMask, ByVal w As Integer, ByVal h As Integer) As Bitmap
        Dim tex As Bitmap = LoadBmp(src.Filename), sz As Size = Nothing
        Dim masks As New List(Of Object())
        For Each m As Mask In src.Masks
            Dim mb As Bitmap = LoadBmp(m.Filename)
            ' The first mask that loads sets the size, but a loaded texture overrides it below.
            If sz.IsEmpty AndAlso mb IsNot Nothing Then sz = mb.Size
            masks.Add(New Object() {mb, m.Filename, ParseColor(m.Color)})
        Next
        If tex IsNot Nothing Then sz = tex.Size
        If sz.IsEmpty Then sz = New Size(w, h)
        w = sz.Width : h = sz.Height
        ' "Value:128" gives a flat grey of 128. Without a "Value:" source, a missing texture falls
        ' back to white (255).
        Dim v As Integer = If(src.Filename IsNot Nothing AndAlso src.Filename.StartsWith("Value:"), CInt(Val(Mid(src.Filename, 7))), 255)
        Dim outb As New Bitmap(w, h)
        For y As Integer = 0 To h - 1
            For x As Integer = 0 To w - 1
                Dim p As Color = If(tex Is Nothing, Color.FromArgb(v, v, v), tex.GetPixel(x, y))
                For Each m As Object() In masks
                    Dim mb As Bitmap = CType(m(0), Bitmap)
                    Dim wgt As Double
                    If mb IsNot Nothing Then
                        ' Nearest-neighbour scaling maps the mask onto the output size.
                        wgt = Grey(mb.GetPixel(x * mb.Width \ w, y * mb.Height \ h))
                    ElseIf CStr(m(1)).StartsWith("Value:") Then
                        wgt = Val(Mid(CStr(m(1)), 7)) / 255
                    Else
                        ' A mask whose file failed to load and is not "Value:n" has no effect.
                        Continue For
                    End If
                    Dim c As Color = CType(m(2), Color), lum As Double = Grey(p)
                    Dim t() As Integer = {c.R, c.G, c.B}, pv() As Integer = {p.R, p.G, p.B}
                    For ch As Integer = 0 To 2
                        ' Overlay blend: dark pixels multiply, light pixels screen. With lum 0.25
                        ' and t=200, o=100; with lum 0.75 and t=200, o=227.5.
                        Dim o As Double = If(lum < 0.5, 2 * lum * t(ch), 255 - 2 * (1 - lum) * (255 - t(ch)))
                        ' Interpolates toward o by the mask weight and clamps: pv 128, o 100 and
                        ' wgt 0.5 give 114.
                        pv(ch) = CInt(Math.Max(0, Math.Min(255, pv(ch) + (o - pv(ch)) * wgt)))
                    Next
                    ' Masks apply in list order, each on the previous result, and lum is
                    ' recomputed each time.
                    p = Color.FromArgb(pv(0), pv(1), pv(2))
                Next
                outb.SetPixel(x, y, p)
            Next
        Next
        ' The caller owns the bitmap and must dispose it, as pbPreview_Paint does with Using.
        Return outb
    End Function
End Class
