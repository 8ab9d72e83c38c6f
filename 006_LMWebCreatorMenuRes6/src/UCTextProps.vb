' Edits a menu's background colour, frame colour, their transparency flags and frame width,
' writing each change straight into the menu-properties object handed to Init and refreshing two
' preview panels. Init must run first: it stores the properties and kernel objects, and every
' handler exits until both are set, so events raised while the designer builds the control are
' ignored. Colour buttons open the kernel's colour chooser through Util, and checkboxes toggle
' transparency while keeping the stored RGB. UpdatePreview rereads the properties after each
' change, so the panels show the stored state rather than the controls' state.
Imports MellaRex

Public Class UCTextProps
    Inherits System.Windows.Forms.UserControl

    Public lang As String
    Public slang As String
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)
    '==============================
    Private KernelUtil As New Util
    '==============================
    Private m_mnuProps As LMHypMenuWRP6.CLMMenuProps
    Private m_kernel As LMHypKernelWrp6.CLMKernel

#Region " Code généré par le Concepteur de composants "

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur de composants.
        InitializeComponent()

    End Sub

#End Region

    Sub Init(ByRef prop As LMHypMenuWRP6.CLMMenuProps, ByRef kern As LMHypKernelWrp6.CLMKernel, ByVal lng As String, ByVal slng As String, ByVal isOverride As Boolean)
        ' Both fields are assigned before any checkbox or text is set, because the handlers those
        ' assignments raise exit while either is Nothing.
        m_mnuProps = prop
        m_kernel = kern

        Dim red, green, blue As Integer
        Dim bCheck As Boolean

        ' Checking the box fires chkTransFond_CheckedChanged, which writes the colour back with the flag.
        Call m_mnuProps.GetBackgroundColor(red, green, blue, bCheck)
        If bCheck = True Then
            chkTransFond.Checked = True
        End If

        Call m_mnuProps.GetFrameColor(red, green, blue, bCheck)
        If bCheck = True Then
            chkTransBordure.Checked = True
        End If

        ' Assigning the text raises TextChanged, which parses it back into frameWidth.
        txtEpaisseur.Text = CStr(m_mnuProps.frameWidth)

        ' In override mode only the background settings stay visible, and the frame controls are
        ' hidden.
        If isOverride Then
            chkTransBordure.Visible = False
            txtEpaisseur.Visible = False
            butColBordure.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            panFrameColor.Visible = False
        End If
        UpdatePreview()

        lang = lng
        slang = slng
    End Sub
    Private Sub butColFond_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColFond.Click
        If m_kernel Is Nothing Or m_mnuProps Is Nothing Then Exit Sub

        Dim red, green, blue As Integer
        Dim bCheck As Boolean = False

        Call m_mnuProps.GetBackgroundColor(red, green, blue, bCheck)
        Dim theColor As Color = Color.FromArgb(red, green, blue)

        If KernelUtil.ChooseColor(m_kernel, ParentForm, theColor, theColor) = False Then Exit Sub


        ' Writes the chosen colour with the flag read above, so choosing a colour leaves
        ' transparency unchanged.
        m_mnuProps.SetBackgroundColor(theColor.R, theColor.G, theColor.B, bCheck)

        UpdatePreview()

    End Sub
    Private Sub butColBordure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColBordure.Click
        If m_kernel Is Nothing Or m_mnuProps Is Nothing Then Exit Sub


        Dim red, green, blue As Integer
        Dim bCheck As Boolean = False

        Call m_mnuProps.GetFrameColor(red, green, blue, bCheck)
        Dim theColor As Color = Color.FromArgb(red, green, blue)

        If KernelUtil.ChooseColor(m_kernel, ParentForm, theColor, theColor) = False Then Exit Sub

        m_mnuProps.SetFrameColor(theColor.R, theColor.G, theColor.B, bCheck)
        UpdatePreview()

    End Sub

    Private Sub chkTransFond_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransFond.CheckedChanged
        If m_kernel Is Nothing Or m_mnuProps Is Nothing Then Exit Sub

        ' The colour button stays disabled while the background is transparent.
        butColFond.Enabled = Not (chkTransFond.Checked)

        Dim red, green, blue As Integer
        Dim bCheck As Boolean

        Call m_mnuProps.GetBackgroundColor(red, green, blue, bCheck)

        ' Rewrites the stored RGB unchanged and replaces only the flag. CByte throws
        ' OverflowException if a component lies outside 0–255.
        m_mnuProps.SetBackgroundColor(CByte(red), CByte(green), CByte(blue), chkTransFond.Checked)
        UpdatePreview()

    End Sub

    Private Sub chkTransBordure_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTransBordure.CheckedChanged
        If m_kernel Is Nothing Or m_mnuProps Is Nothing Then Exit Sub

        ' Mirrors the background handler for the frame: the button is disabled while the frame is
        ' transparent.
        butColBordure.Enabled = Not (chkTransBordure.Checked)

        Dim red, green, blue As Integer
        Dim bCheck As Boolean

        Call m_mnuProps.GetFrameColor(red, green, blue, bCheck)

        m_mnuProps.SetFrameColor(CByte(red), CByte(green), CByte(blue), chkTransBordure.Checked)
        UpdatePreview()

    End Sub

    Private Sub txtEpaisseur_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEpaisseur.TextChanged
        If m_kernel Is Nothing Or m_mnuProps Is Nothing Then Exit Sub
        If m_mnuProps Is Nothing Then Exit Sub
        ' CInt throws on input such as "" or "abc", and the error is swallowed, so frameWidth
        ' keeps its last value. "12.6" rounds to 13. The preview is not refreshed here.
        Try
            m_mnuProps.frameWidth = CInt(txtEpaisseur.Text)
        Catch
        End Try
    End Sub
    Private Sub UpdatePreview()
        If m_mnuProps Is Nothing Then Exit Sub

        Dim red, green, blue As Integer
        Dim bCheck As Boolean

        Call m_mnuProps.GetBackgroundColor(red, green, blue, bCheck)
        ' A transparent background shows as a bordered panel in the system control colour instead
        ' of the stored RGB.
        If bCheck Then
            panBackColor.BackColor = SystemColors.Control
            panBackColor.BorderStyle = BorderStyle.FixedSingle
        Else
            panBackColor.BackColor = Color.FromArgb(red, green, blue)
            panBackColor.BorderStyle = BorderStyle.None
        End If

        Call m_mnuProps.GetFrameColor(red, green, blue, bCheck)
        panFrameColor.BackColor = Color.FromArgb(red, green, blue)

        ' The frame preview follows the same rule as the background.
        If bCheck Then
            panFrameColor.BackColor = SystemColors.Control
            panFrameColor.BorderStyle = BorderStyle.FixedSingle
        Else
            panFrameColor.BackColor = Color.FromArgb(red, green, blue)
            panFrameColor.BorderStyle = BorderStyle.None
        End If
    End Sub
End Class
