''' <summary>
''' Edits one link (branch) with LMTabBranch, as FormTxtBranch hosts it. The tab writes into the
''' branch it is given; callers hand it a copy and keep it only on OK.
''' </summary>
Public Class FormBranch
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SetKernelBranch hands its kernel straight to the tab and does not set this field.
    ''' </summary>
    Public m_kernel As LMHypKernelWrp6.CLMKernel

    Friend WithEvents LmTabBranch1 As LMTabBranch
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butHelp As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The culture is set on the current thread before InitializeComponent, so it applies to this
    ''' form's resources and to everything else that thread runs afterwards.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.LmTabBranch1 = New LMTabBranch
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.butHelp = New System.Windows.Forms.Button
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        Me.LmTabBranch1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LmTabBranch1.Name = "LmTabBranch1"
        Me.LmTabBranch1.TabIndex = 0
        Me.butOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.butOK.Location = New System.Drawing.Point(404, 8)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 0
        Me.butOK.Text = "OK"
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butCancel.Location = New System.Drawing.Point(485, 8)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 1
        Me.butCancel.Text = "Cancel"
        Me.butHelp.Location = New System.Drawing.Point(566, 8)
        Me.butHelp.Name = "butHelp"
        Me.butHelp.Size = New System.Drawing.Size(75, 23)
        Me.butHelp.TabIndex = 2
        Me.butHelp.Text = "Help"
        Me.PanelBottom.Controls.Add(Me.butOK)
        Me.PanelBottom.Controls.Add(Me.butCancel)
        Me.PanelBottom.Controls.Add(Me.butHelp)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(648, 40)
        Me.PanelBottom.TabIndex = 1
        Me.AcceptButton = Me.butOK
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(648, 460)
        Me.Controls.Add(Me.LmTabBranch1)
        Me.Controls.Add(Me.PanelBottom)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormBranch"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Link"
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' SetKernel must come first, because SetBranch fills the controls at once and may ask the
    ''' kernel for the gadget list.
    ''' </summary>
    Public Sub SetKernelBranch(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal branch As LMHypKernelWrp6.CLMBranch)
        Me.LmTabBranch1.SetKernel(kernel)
        Me.LmTabBranch1.SetBranch(branch)
    End Sub

    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        Me.LmTabBranch1.Help()
    End Sub

    Private Sub FormBranch_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Me.LmTabBranch1.Help()
        ' Marking the request handled stops it from being passed on, so F1 opens help once.
        hlpevent.Handled = True
    End Sub

End Class
