Option Strict Off
Option Explicit On
Partial Class FormTemplate
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	Friend WithEvents ButOk As System.Windows.Forms.Button
	Friend WithEvents ButCancel As System.Windows.Forms.Button
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
			End If
		End If
        MyBase.Dispose(Disposing)
    End Sub
	'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtTemplateName As System.Windows.Forms.TextBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butHelp As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTemplate))
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTemplateName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.butHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'ButOk
        '
        Me.ButOk.AccessibleDescription = resources.GetString("ButOk.AccessibleDescription")
        Me.ButOk.AccessibleName = resources.GetString("ButOk.AccessibleName")
        Me.ButOk.Anchor = CType(resources.GetObject("ButOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOk.BackgroundImage = CType(resources.GetObject("ButOk.BackgroundImage"), System.Drawing.Image)
        Me.ButOk.Dock = CType(resources.GetObject("ButOk.Dock"), System.Windows.Forms.DockStyle)
        Me.ButOk.Enabled = CType(resources.GetObject("ButOk.Enabled"), Boolean)
        Me.ButOk.FlatStyle = CType(resources.GetObject("ButOk.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButOk.Font = CType(resources.GetObject("ButOk.Font"), System.Drawing.Font)
        Me.ButOk.Image = CType(resources.GetObject("ButOk.Image"), System.Drawing.Image)
        Me.ButOk.ImageAlign = CType(resources.GetObject("ButOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButOk.ImageIndex = CType(resources.GetObject("ButOk.ImageIndex"), Integer)
        Me.ButOk.ImeMode = CType(resources.GetObject("ButOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButOk.Location = CType(resources.GetObject("ButOk.Location"), System.Drawing.Point)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.RightToLeft = CType(resources.GetObject("ButOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButOk.Size = CType(resources.GetObject("ButOk.Size"), System.Drawing.Size)
        Me.ButOk.TabIndex = CType(resources.GetObject("ButOk.TabIndex"), Integer)
        Me.ButOk.Text = resources.GetString("ButOk.Text")
        Me.ButOk.TextAlign = CType(resources.GetObject("ButOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButOk.Visible = CType(resources.GetObject("ButOk.Visible"), Boolean)
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = resources.GetString("ButCancel.AccessibleDescription")
        Me.ButCancel.AccessibleName = resources.GetString("ButCancel.AccessibleName")
        Me.ButCancel.Anchor = CType(resources.GetObject("ButCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButCancel.BackgroundImage = CType(resources.GetObject("ButCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButCancel.Dock = CType(resources.GetObject("ButCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.ButCancel.Enabled = CType(resources.GetObject("ButCancel.Enabled"), Boolean)
        Me.ButCancel.FlatStyle = CType(resources.GetObject("ButCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButCancel.Font = CType(resources.GetObject("ButCancel.Font"), System.Drawing.Font)
        Me.ButCancel.Image = CType(resources.GetObject("ButCancel.Image"), System.Drawing.Image)
        Me.ButCancel.ImageAlign = CType(resources.GetObject("ButCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.ImageIndex = CType(resources.GetObject("ButCancel.ImageIndex"), Integer)
        Me.ButCancel.ImeMode = CType(resources.GetObject("ButCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButCancel.Location = CType(resources.GetObject("ButCancel.Location"), System.Drawing.Point)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.RightToLeft = CType(resources.GetObject("ButCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButCancel.Size = CType(resources.GetObject("ButCancel.Size"), System.Drawing.Size)
        Me.ButCancel.TabIndex = CType(resources.GetObject("ButCancel.TabIndex"), Integer)
        Me.ButCancel.Text = resources.GetString("ButCancel.Text")
        Me.ButCancel.TextAlign = CType(resources.GetObject("ButCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.Visible = CType(resources.GetObject("ButCancel.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'txtTemplateName
        '
        Me.txtTemplateName.AccessibleDescription = resources.GetString("txtTemplateName.AccessibleDescription")
        Me.txtTemplateName.AccessibleName = resources.GetString("txtTemplateName.AccessibleName")
        Me.txtTemplateName.Anchor = CType(resources.GetObject("txtTemplateName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTemplateName.AutoSize = CType(resources.GetObject("txtTemplateName.AutoSize"), Boolean)
        Me.txtTemplateName.BackgroundImage = CType(resources.GetObject("txtTemplateName.BackgroundImage"), System.Drawing.Image)
        Me.txtTemplateName.Dock = CType(resources.GetObject("txtTemplateName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTemplateName.Enabled = CType(resources.GetObject("txtTemplateName.Enabled"), Boolean)
        Me.txtTemplateName.Font = CType(resources.GetObject("txtTemplateName.Font"), System.Drawing.Font)
        Me.txtTemplateName.ImeMode = CType(resources.GetObject("txtTemplateName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTemplateName.Location = CType(resources.GetObject("txtTemplateName.Location"), System.Drawing.Point)
        Me.txtTemplateName.MaxLength = CType(resources.GetObject("txtTemplateName.MaxLength"), Integer)
        Me.txtTemplateName.Multiline = CType(resources.GetObject("txtTemplateName.Multiline"), Boolean)
        Me.txtTemplateName.Name = "txtTemplateName"
        Me.txtTemplateName.PasswordChar = CType(resources.GetObject("txtTemplateName.PasswordChar"), Char)
        Me.txtTemplateName.RightToLeft = CType(resources.GetObject("txtTemplateName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTemplateName.ScrollBars = CType(resources.GetObject("txtTemplateName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTemplateName.Size = CType(resources.GetObject("txtTemplateName.Size"), System.Drawing.Size)
        Me.txtTemplateName.TabIndex = CType(resources.GetObject("txtTemplateName.TabIndex"), Integer)
        Me.txtTemplateName.Text = resources.GetString("txtTemplateName.Text")
        Me.txtTemplateName.TextAlign = CType(resources.GetObject("txtTemplateName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTemplateName.Visible = CType(resources.GetObject("txtTemplateName.Visible"), Boolean)
        Me.txtTemplateName.WordWrap = CType(resources.GetObject("txtTemplateName.WordWrap"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'butHelp
        '
        Me.butHelp.AccessibleDescription = resources.GetString("butHelp.AccessibleDescription")
        Me.butHelp.AccessibleName = resources.GetString("butHelp.AccessibleName")
        Me.butHelp.Anchor = CType(resources.GetObject("butHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butHelp.BackgroundImage = CType(resources.GetObject("butHelp.BackgroundImage"), System.Drawing.Image)
        Me.butHelp.Dock = CType(resources.GetObject("butHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.butHelp.Enabled = CType(resources.GetObject("butHelp.Enabled"), Boolean)
        Me.butHelp.FlatStyle = CType(resources.GetObject("butHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butHelp.Font = CType(resources.GetObject("butHelp.Font"), System.Drawing.Font)
        Me.butHelp.Image = CType(resources.GetObject("butHelp.Image"), System.Drawing.Image)
        Me.butHelp.ImageAlign = CType(resources.GetObject("butHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.ImageIndex = CType(resources.GetObject("butHelp.ImageIndex"), Integer)
        Me.butHelp.ImeMode = CType(resources.GetObject("butHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butHelp.Location = CType(resources.GetObject("butHelp.Location"), System.Drawing.Point)
        Me.butHelp.Name = "butHelp"
        Me.butHelp.RightToLeft = CType(resources.GetObject("butHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butHelp.Size = CType(resources.GetObject("butHelp.Size"), System.Drawing.Size)
        Me.butHelp.TabIndex = CType(resources.GetObject("butHelp.TabIndex"), Integer)
        Me.butHelp.Text = resources.GetString("butHelp.Text")
        Me.butHelp.TextAlign = CType(resources.GetObject("butHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.Visible = CType(resources.GetObject("butHelp.Visible"), Boolean)
        '
        'FormTemplate
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.butHelp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtTemplateName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormTemplate"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
