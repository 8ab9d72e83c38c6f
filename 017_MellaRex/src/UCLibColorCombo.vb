' Shows one color setting as a label, a swatch and a transparency percentage, and lets the user
' change it through a palette dialog, a color picker or the percentage box. Colors are kept as a
' string that the kernel resolves with FindColorInPalette into red, green, blue and an alpha from
' 0 to 1. Init must supply the kernel first; until then the display, swatch and R, G, B reads do
' nothing or return 0. Edits made by the user rewrite the string, repaint the swatch and raise
' SettingChanged, while assigning Couleur from code raises nothing.
Imports LMHypKernelWrp6.LMKernelHyp
Imports System.ComponentModel
Public Class UCLibColorCombo

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Horizontal position of the caption label, applied by RecalcLayout.
    ''' </summary>
    Dim lblOffsetX As Integer = 0
    ''' <summary>
    ''' Width of the caption panel, which sets where the color controls begin.
    ''' </summary>
    Dim cboOffsetX As Integer = 70
    ''' <summary>
    ''' Starting color string, used until Couleur is assigned.
    ''' </summary>
    Dim m_colorstr As String = "GlobalColor1"
    Dim m_kernel As LMHypKernelWrp6.CLMKernel
    Dim KernelUtil As New Util
    Dim ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

    Private m_hideTrans As Boolean = False

    Public Event EndPaletteChanged()
    Public Event BeginPaletteChanged()
    Public Event SettingChanged()

    ''' <summary>
    ''' Shown transparency is the inverse of alpha as a percentage: alpha 0.75 displays 25. The
    ''' refresh triggers PanelColor_Paint so the swatch matches the new color.
    ''' </summary>
    Public Sub ShowColorAndName()
        If m_kernel Is Nothing Then Exit Sub

        LabelColor.Text = VBHelpers.ConvertColorName(m_colorstr)
        Dim red, green, blue As Integer
        Dim alpha As Double
        m_kernel.FindColorInPalette(m_colorstr, alpha, red, green, blue)

        TextBoxTrans.Text = CStr(100 - CInt(alpha * 100))
        PanelColor.Refresh()
    End Sub

    Public Property HideTrans() As Boolean
        Get
            Return m_hideTrans
        End Get
        Set(ByVal Value As Boolean)
            m_hideTrans = Value
        End Set
    End Property


    Public Property Couleur() As String
        Get
            Return m_colorstr
        End Get
        Set(ByVal Value As String)
            ' The display is updated before the box is enabled, and only strings with the ARGB:
            ' prefix get an editable transparency.
            m_colorstr = Value
            ShowColorAndName()

            If m_colorstr.StartsWith("ARGB:") Then
                TextBoxTrans.Enabled = True
            Else
                TextBoxTrans.Enabled = False
            End If
        End Set
    End Property


    ''' <summary>
    ''' R, G and B each ask the kernel again, so they reflect the current string and the current
    ''' palette contents.
    ''' </summary>
    Public ReadOnly Property R() As Integer
        Get
            If m_kernel Is Nothing Then Return 0

            Dim red, green, blue As Integer
            Dim alpha As Double

            m_kernel.FindColorInPalette(m_colorstr, alpha, red, green, blue)

            Return red
        End Get
    End Property

    Public ReadOnly Property G() As Integer
        Get
            If m_kernel Is Nothing Then Return 0

            Dim red, green, blue As Integer
            Dim alpha As Double

            m_kernel.FindColorInPalette(m_colorstr, alpha, red, green, blue)

            Return green
        End Get
    End Property

    Public ReadOnly Property B() As Integer
        Get
            If m_kernel Is Nothing Then Return 0

            Dim red, green, blue As Integer
            Dim alpha As Double

            m_kernel.FindColorInPalette(Me.m_colorstr, alpha, red, green, blue)

            Return blue
        End Get
    End Property

    Public ReadOnly Property TexteCouleur() As String
        Get
            Return VBHelpers.ConvertColorName(m_colorstr)
        End Get
    End Property

    ''' <summary>
    ''' Must run before the control is used, because the paint, display and picker handlers exit
    ''' early while the kernel is missing.
    ''' </summary>
    Public Sub Init(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        m_kernel = kernel
        RefreshColors()
    End Sub

    Public Sub RefreshColors()
    End Sub

    <Localizable(True)> _
    Public Property LabelText() As String
        Get
            Return lblLabel.Text
        End Get
        Set(ByVal Value As String)
            lblLabel.Text = Value
        End Set
    End Property

    <Localizable(True)> _
    Public Property TransText() As String
        Get
            Return LabelTrans.Text
        End Get
        Set(ByVal Value As String)
            LabelTrans.Text = Value
        End Set
    End Property

    Public Property LabelOffsetX() As Integer
        Get
            Return lblOffsetX
        End Get
        Set(ByVal Value As Integer)
            lblOffsetX = Value
            RecalcLayout()
        End Set
    End Property

    Public Property ComboOffsetX() As Integer
        Get
            Return cboOffsetX
        End Get
        Set(ByVal Value As Integer)
            cboOffsetX = Value
            RecalcLayout()
        End Set
    End Property

    Private Sub RecalcLayout()
        ' The control's height follows the picker button, and any resize puts this height back.
        Height = butColorPicker.Height

        lblLabel.Left = lblOffsetX
        panLabel.Width = cboOffsetX
    End Sub

    Private Sub UCLibColorCombo_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        RecalcLayout()
    End Sub

    ''' <summary>
    ''' Pads to two hex digits, so 5 gives "05" and 191 gives "BF", keeping each ARGB channel
    ''' exactly two characters long.
    ''' </summary>
    Private Function MakeHex(ByVal value As Integer) As String
        Dim hexvalue As String

        hexvalue = Format(value, "X")
        If Len(hexvalue) = 1 Then
            hexvalue = "0" & hexvalue
        End If

        Return hexvalue
    End Function

    Private Sub TextBoxTrans_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTrans.LostFocus
        Dim ncolor As String
        Dim amount As Integer = 0
        Dim red, green, blue As Integer
        ' Text that is not a number leaves amount at 0, which means fully opaque.
        Try
            amount = CInt(TextBoxTrans.Text)
        Catch ex As Exception
        End Try
        If amount > 100 Then
            amount = 100
        End If
        If amount < 0 Then
            amount = 0
        End If

        TextBoxTrans.Text = CStr(amount)

        ' The transparency box is only enabled for ARGB strings, so the string is read as "ARGB:"
        ' followed by alpha, red, green and blue, each as two hex digits. Red therefore starts at
        ' character 8, green at 10 and blue at 12.
        ncolor = Me.m_colorstr

        red = CInt("&H" & Mid(ncolor, 8, 2))
        green = CInt("&H" & Mid(ncolor, 10, 2))
        blue = CInt("&H" & Mid(ncolor, 12, 2))
        ' The percentage is turned back into an alpha byte: 25 gives 255 - 63.75 = 191.25, which
        ' CInt rounds to 191, written as "BF".
        Me.m_colorstr = "ARGB:" & MakeHex(CInt(255 - ((amount / 100) * 255))) & MakeHex(red) & MakeHex(green) & MakeHex(blue)
        PanelColor.Refresh()

        RaiseEvent SettingChanged()
    End Sub

    Private Sub butPalette_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPalette.Click
        Dim Dlg As New FormChooseColorInPalette
        Dim red, green, blue As Byte
        Dim ncolor As String
        Dim a As Byte

        Dlg.Init(m_kernel, m_colorstr)
        Dlg.ShowDialog(Me)
        ' Palette entries are stored as the string the kernel returns for the selected index, and
        ' the transparency box is disabled for them.
        If Dlg.DialogResult = DialogResult.OK Then
            TextBoxTrans.Enabled = False
            m_kernel.GetMaskColorAt(Dlg.UCCPal.ListBoxPalette.SelectedIndex, red, green, blue, _
                                      a, ncolor)
            m_colorstr = ncolor

            ShowColorAndName()
            RaiseEvent SettingChanged()
        End If
        Dlg.Dispose()

    End Sub

    Private Sub butColorPicker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColorPicker.Click
        Dim red, green, blue As Integer
        Dim alpha As Double
        Dim nr, ng, nb As Integer
        Dim ncolor As Color

        If m_kernel Is Nothing Then Exit Sub

        m_kernel.FindColorInPalette(m_colorstr, alpha, red, green, blue)

        ' Only the RGB channels are offered to the picker; the old alpha is kept and written back
        ' below.
        ncolor = Color.FromArgb(red, green, blue)

        If Not KernelUtil.ChooseColor(m_kernel, Me.ParentForm, ncolor, ncolor) Then
            Exit Sub
        End If

        Me.TextBoxTrans.Enabled = True

        nr = ncolor.R
        ng = ncolor.G
        nb = ncolor.B

        ' Alpha 0.5 becomes 127.5, which CInt rounds to 128, written as "80".
        m_colorstr = "ARGB:" & MakeHex(CInt(alpha * 255)) & MakeHex(nr) & MakeHex(ng) & MakeHex(nb)

        ShowColorAndName()
        RaiseEvent SettingChanged()
    End Sub

    Private Sub PanelColor_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelColor.Paint
        If m_kernel Is Nothing Then
            Exit Sub
        End If

        Dim blue As Integer
        Dim red, green, amount As Integer
        Dim alpha As Double
        Dim colorBrush As Brush

        m_kernel.FindColorInPalette(m_colorstr, alpha, red, green, blue)
        amount = 100 - CInt(alpha * 100)

        ' The swatch is filled with the opaque RGB color, so transparency appears only as the
        ' number drawn on top.
        colorBrush = New Drawing.SolidBrush(Color.FromArgb(red, green, blue))

        e.Graphics.FillRectangle(colorBrush, e.ClipRectangle)
        colorBrush.Dispose()

        ' write the amount transparency
        If (amount <> 0) Then
            Dim amountStr As String = CStr(amount)

            ' Inverting each channel keeps the number readable on the swatch; red 200 is drawn as
            ' 55.
            red = 255 - red
            green = 255 - green
            blue = 255 - blue

            colorBrush = New Drawing.SolidBrush(Color.FromArgb(red, green, blue))

            Dim amountFont As New System.Drawing.Font(Control.DefaultFont.FontFamily, 7, FontStyle.Regular, GraphicsUnit.Point)
            Dim textSize As SizeF = e.Graphics.MeasureString(amountStr, amountFont, New Drawing.SizeF(PanelColor.Width, PanelColor.Height), Drawing.StringFormat.GenericDefault, Len(amountStr), 1)
            ' The text is centred in the panel and then moved 2 pixels up and to the left.
            e.Graphics.DrawString(amountStr, amountFont, colorBrush, (PanelColor.Width - textSize.Width) / 2 - 2, (PanelColor.Height - textSize.Height) / 2 - 2)
            amountFont.Dispose()
            colorBrush.Dispose()
        End If
    End Sub

End Class
