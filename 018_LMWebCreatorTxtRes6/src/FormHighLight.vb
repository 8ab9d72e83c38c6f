' Lets the user choose a highlight color, held in the public R, G and B bytes, or mark it
' transparent through Inv. The caller sets m_kernel, the color fields and Inv before showing the
' form. On the first activation a transparent setting ticks the check box and resets the color to
' 255,255,0. The color button, the check box and the sample panel keep these fields and the
' preview in step. Enter or Escape closes the dialog with OK or Cancel, and the caller then reads
' the fields.
Partial Public Class FormHighLight
    Inherits System.Windows.Forms.Form
    Dim KernelUtil As New MellaRex.Util
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Public R, G, B As Byte
    Public Inv As Boolean
    Dim m_blnInitDone As Boolean = False     'Flaggt ob die Initialisierung bereits erfolgt ist
    Sub New()
        MyBase.New()
        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()
    End Sub
    Sub New(ByVal lang As String)

        MyBase.New()
        'This Overload allows you to specify the language externaly
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        InitializeComponent()
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Activated fires each time the form regains focus, so this guard runs the setup only once
        ' and keeps later user choices.
        If m_blnInitDone Then Exit Sub
        If Inv Then
            ' Ticking the box raises CheckedChanged, which copies the state back into Inv and
            ' refreshes the sample.
            CheckTransColor.Checked = True
            R = 255
            G = 255
            B = 0
        End If
        UpdatePanelSample()
        m_blnInitDone = True
    End Sub

    Private Sub UpdatePanelSample()
        ' A transparent setting shows the system control color, and R, G and B are kept unchanged.
        If Inv Then
            PanelSample.BackColor = SystemColors.Control
        Else
            PanelSample.BackColor = Color.FromArgb(R, G, B)
        End If
    End Sub

    Private Sub ButColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButColor.Click
        Dim c As New Color
        ' When ChooseColor returns False, R, G and B keep their old values. Only the color
        ' channels of c are copied, not its alpha.
        If Not KernelUtil.ChooseColor(m_kernel, Me, Color.FromArgb(R, G, B), c) Then Exit Sub
        R = c.R
        G = c.G
        B = c.B
        UpdatePanelSample()
    End Sub

    Private Sub CheckTransColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTransColor.CheckedChanged
        Inv = CheckTransColor.Checked
        UpdatePanelSample()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(29)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormHighLight_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the default help processing from also running.
        hlpevent.Handled = True
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape and Enter close the dialog whatever control has focus, and every other key goes
        ' to the base handler.
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        End If
        If keyData = Keys.Enter Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
