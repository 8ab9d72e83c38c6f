''' <summary>
''' Picks the two mask colours of an image or a button; shown through the property grid's
''' IWindowsFormsEditorService.ShowDialog. With no second colour given only the first can be set.
''' </summary>
Public Class UCClolorChooser
    Inherits System.Windows.Forms.Form

    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService

    Public WithEvents UcLibColorCombo1 As UCLibColorCombo
    Public WithEvents UcLibColorCombo2 As UCLibColorCombo
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button

    ''' <summary>
    ''' Each combo gets the kernel through Init before any colour is assigned. An empty color1
    ''' leaves the first combo as Init left it, and an empty color2 also disables the second combo.
    ''' </summary>
    Public Sub New(ByVal service As System.Windows.Forms.Design.IWindowsFormsEditorService, ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal color1 As String, ByVal color2 As String)
        MyBase.New()
        InitializeComponent()
        m_service = service
        UcLibColorCombo1.Init(kernel)
        UcLibColorCombo2.Init(kernel)
        If color1 <> "" Then UcLibColorCombo1.Couleur = color1
        If color2 <> "" Then UcLibColorCombo2.Couleur = color2 Else UcLibColorCombo2.Enabled = False
    End Sub

    Private Sub InitializeComponent()
        Me.UcLibColorCombo1 = New UCLibColorCombo
        Me.UcLibColorCombo2 = New UCLibColorCombo
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.UcLibColorCombo1.Location = New System.Drawing.Point(0, 0)
        Me.UcLibColorCombo1.Name = "UcLibColorCombo1"
        Me.UcLibColorCombo1.TabIndex = 0
        Me.UcLibColorCombo2.Location = New System.Drawing.Point(232, 0)
        Me.UcLibColorCombo2.Name = "UcLibColorCombo2"
        Me.UcLibColorCombo2.TabIndex = 1
        Me.butOK.Location = New System.Drawing.Point(300, 338)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 2
        Me.butOK.Text = "OK"
        Me.butCancel.Location = New System.Drawing.Point(381, 338)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 3
        Me.butCancel.Text = "Cancel"
        Me.AcceptButton = Me.butOK
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(464, 370)
        Me.ControlBox = False
        Me.Controls.Add(Me.UcLibColorCombo1)
        Me.Controls.Add(Me.UcLibColorCombo2)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "UCClolorChooser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Assigning DialogResult on a modal form closes it, so ShowDialog returns OK and the
        ' combos' colours stay for the caller to read.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        ' Cancel closes the form the same way, and the combos are not reset here.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
