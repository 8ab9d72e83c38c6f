Partial Class FormRegLogin
	Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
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
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents TextSERIALNO1 As System.Windows.Forms.TextBox
	Friend WithEvents TextEmail As System.Windows.Forms.TextBox
	Friend WithEvents TextSERIALNO3 As System.Windows.Forms.TextBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents TextSERIALNO2 As System.Windows.Forms.TextBox
	Friend WithEvents ButOK As System.Windows.Forms.Button
	Friend WithEvents ButCancel As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormRegLogin))
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextSERIALNO1 = New System.Windows.Forms.TextBox
        Me.TextEmail = New System.Windows.Forms.TextBox
        Me.TextSERIALNO3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextSERIALNO2 = New System.Windows.Forms.TextBox
        Me.ButOK = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'TextSERIALNO1
        '
        Me.TextSERIALNO1.AccessibleDescription = resources.GetString("TextSERIALNO1.AccessibleDescription")
        Me.TextSERIALNO1.AccessibleName = resources.GetString("TextSERIALNO1.AccessibleName")
        Me.TextSERIALNO1.Anchor = CType(resources.GetObject("TextSERIALNO1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO1.AutoSize = CType(resources.GetObject("TextSERIALNO1.AutoSize"), Boolean)
        Me.TextSERIALNO1.BackColor = System.Drawing.SystemColors.Window
        Me.TextSERIALNO1.BackgroundImage = CType(resources.GetObject("TextSERIALNO1.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO1.Dock = CType(resources.GetObject("TextSERIALNO1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO1.Enabled = CType(resources.GetObject("TextSERIALNO1.Enabled"), Boolean)
        Me.TextSERIALNO1.Font = CType(resources.GetObject("TextSERIALNO1.Font"), System.Drawing.Font)
        Me.TextSERIALNO1.ImeMode = CType(resources.GetObject("TextSERIALNO1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO1.Location = CType(resources.GetObject("TextSERIALNO1.Location"), System.Drawing.Point)
        Me.TextSERIALNO1.MaxLength = CType(resources.GetObject("TextSERIALNO1.MaxLength"), Integer)
        Me.TextSERIALNO1.Multiline = CType(resources.GetObject("TextSERIALNO1.Multiline"), Boolean)
        Me.TextSERIALNO1.Name = "TextSERIALNO1"
        Me.TextSERIALNO1.PasswordChar = CType(resources.GetObject("TextSERIALNO1.PasswordChar"), Char)
        Me.TextSERIALNO1.RightToLeft = CType(resources.GetObject("TextSERIALNO1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO1.ScrollBars = CType(resources.GetObject("TextSERIALNO1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO1.Size = CType(resources.GetObject("TextSERIALNO1.Size"), System.Drawing.Size)
        Me.TextSERIALNO1.TabIndex = CType(resources.GetObject("TextSERIALNO1.TabIndex"), Integer)
        Me.TextSERIALNO1.Text = resources.GetString("TextSERIALNO1.Text")
        Me.TextSERIALNO1.TextAlign = CType(resources.GetObject("TextSERIALNO1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO1.Visible = CType(resources.GetObject("TextSERIALNO1.Visible"), Boolean)
        Me.TextSERIALNO1.WordWrap = CType(resources.GetObject("TextSERIALNO1.WordWrap"), Boolean)
        '
        'TextEmail
        '
        Me.TextEmail.AccessibleDescription = resources.GetString("TextEmail.AccessibleDescription")
        Me.TextEmail.AccessibleName = resources.GetString("TextEmail.AccessibleName")
        Me.TextEmail.Anchor = CType(resources.GetObject("TextEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextEmail.AutoSize = CType(resources.GetObject("TextEmail.AutoSize"), Boolean)
        Me.TextEmail.BackColor = System.Drawing.SystemColors.Window
        Me.TextEmail.BackgroundImage = CType(resources.GetObject("TextEmail.BackgroundImage"), System.Drawing.Image)
        Me.TextEmail.Dock = CType(resources.GetObject("TextEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.TextEmail.Enabled = CType(resources.GetObject("TextEmail.Enabled"), Boolean)
        Me.TextEmail.Font = CType(resources.GetObject("TextEmail.Font"), System.Drawing.Font)
        Me.TextEmail.ImeMode = CType(resources.GetObject("TextEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextEmail.Location = CType(resources.GetObject("TextEmail.Location"), System.Drawing.Point)
        Me.TextEmail.MaxLength = CType(resources.GetObject("TextEmail.MaxLength"), Integer)
        Me.TextEmail.Multiline = CType(resources.GetObject("TextEmail.Multiline"), Boolean)
        Me.TextEmail.Name = "TextEmail"
        Me.TextEmail.PasswordChar = CType(resources.GetObject("TextEmail.PasswordChar"), Char)
        Me.TextEmail.RightToLeft = CType(resources.GetObject("TextEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextEmail.ScrollBars = CType(resources.GetObject("TextEmail.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextEmail.Size = CType(resources.GetObject("TextEmail.Size"), System.Drawing.Size)
        Me.TextEmail.TabIndex = CType(resources.GetObject("TextEmail.TabIndex"), Integer)
        Me.TextEmail.Text = resources.GetString("TextEmail.Text")
        Me.TextEmail.TextAlign = CType(resources.GetObject("TextEmail.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextEmail.Visible = CType(resources.GetObject("TextEmail.Visible"), Boolean)
        Me.TextEmail.WordWrap = CType(resources.GetObject("TextEmail.WordWrap"), Boolean)
        '
        'TextSERIALNO3
        '
        Me.TextSERIALNO3.AccessibleDescription = resources.GetString("TextSERIALNO3.AccessibleDescription")
        Me.TextSERIALNO3.AccessibleName = resources.GetString("TextSERIALNO3.AccessibleName")
        Me.TextSERIALNO3.Anchor = CType(resources.GetObject("TextSERIALNO3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO3.AutoSize = CType(resources.GetObject("TextSERIALNO3.AutoSize"), Boolean)
        Me.TextSERIALNO3.BackColor = System.Drawing.SystemColors.Window
        Me.TextSERIALNO3.BackgroundImage = CType(resources.GetObject("TextSERIALNO3.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO3.Dock = CType(resources.GetObject("TextSERIALNO3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO3.Enabled = CType(resources.GetObject("TextSERIALNO3.Enabled"), Boolean)
        Me.TextSERIALNO3.Font = CType(resources.GetObject("TextSERIALNO3.Font"), System.Drawing.Font)
        Me.TextSERIALNO3.ImeMode = CType(resources.GetObject("TextSERIALNO3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO3.Location = CType(resources.GetObject("TextSERIALNO3.Location"), System.Drawing.Point)
        Me.TextSERIALNO3.MaxLength = CType(resources.GetObject("TextSERIALNO3.MaxLength"), Integer)
        Me.TextSERIALNO3.Multiline = CType(resources.GetObject("TextSERIALNO3.Multiline"), Boolean)
        Me.TextSERIALNO3.Name = "TextSERIALNO3"
        Me.TextSERIALNO3.PasswordChar = CType(resources.GetObject("TextSERIALNO3.PasswordChar"), Char)
        Me.TextSERIALNO3.RightToLeft = CType(resources.GetObject("TextSERIALNO3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO3.ScrollBars = CType(resources.GetObject("TextSERIALNO3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO3.Size = CType(resources.GetObject("TextSERIALNO3.Size"), System.Drawing.Size)
        Me.TextSERIALNO3.TabIndex = CType(resources.GetObject("TextSERIALNO3.TabIndex"), Integer)
        Me.TextSERIALNO3.Text = resources.GetString("TextSERIALNO3.Text")
        Me.TextSERIALNO3.TextAlign = CType(resources.GetObject("TextSERIALNO3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO3.Visible = CType(resources.GetObject("TextSERIALNO3.Visible"), Boolean)
        Me.TextSERIALNO3.WordWrap = CType(resources.GetObject("TextSERIALNO3.WordWrap"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'TextSERIALNO2
        '
        Me.TextSERIALNO2.AccessibleDescription = resources.GetString("TextSERIALNO2.AccessibleDescription")
        Me.TextSERIALNO2.AccessibleName = resources.GetString("TextSERIALNO2.AccessibleName")
        Me.TextSERIALNO2.Anchor = CType(resources.GetObject("TextSERIALNO2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO2.AutoSize = CType(resources.GetObject("TextSERIALNO2.AutoSize"), Boolean)
        Me.TextSERIALNO2.BackColor = System.Drawing.SystemColors.Window
        Me.TextSERIALNO2.BackgroundImage = CType(resources.GetObject("TextSERIALNO2.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO2.Dock = CType(resources.GetObject("TextSERIALNO2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO2.Enabled = CType(resources.GetObject("TextSERIALNO2.Enabled"), Boolean)
        Me.TextSERIALNO2.Font = CType(resources.GetObject("TextSERIALNO2.Font"), System.Drawing.Font)
        Me.TextSERIALNO2.ImeMode = CType(resources.GetObject("TextSERIALNO2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO2.Location = CType(resources.GetObject("TextSERIALNO2.Location"), System.Drawing.Point)
        Me.TextSERIALNO2.MaxLength = CType(resources.GetObject("TextSERIALNO2.MaxLength"), Integer)
        Me.TextSERIALNO2.Multiline = CType(resources.GetObject("TextSERIALNO2.Multiline"), Boolean)
        Me.TextSERIALNO2.Name = "TextSERIALNO2"
        Me.TextSERIALNO2.PasswordChar = CType(resources.GetObject("TextSERIALNO2.PasswordChar"), Char)
        Me.TextSERIALNO2.RightToLeft = CType(resources.GetObject("TextSERIALNO2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO2.ScrollBars = CType(resources.GetObject("TextSERIALNO2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO2.Size = CType(resources.GetObject("TextSERIALNO2.Size"), System.Drawing.Size)
        Me.TextSERIALNO2.TabIndex = CType(resources.GetObject("TextSERIALNO2.TabIndex"), Integer)
        Me.TextSERIALNO2.Text = resources.GetString("TextSERIALNO2.Text")
        Me.TextSERIALNO2.TextAlign = CType(resources.GetObject("TextSERIALNO2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO2.Visible = CType(resources.GetObject("TextSERIALNO2.Visible"), Boolean)
        Me.TextSERIALNO2.WordWrap = CType(resources.GetObject("TextSERIALNO2.WordWrap"), Boolean)
        '
        'ButOK
        '
        Me.ButOK.AccessibleDescription = resources.GetString("ButOK.AccessibleDescription")
        Me.ButOK.AccessibleName = resources.GetString("ButOK.AccessibleName")
        Me.ButOK.Anchor = CType(resources.GetObject("ButOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOK.BackgroundImage = CType(resources.GetObject("ButOK.BackgroundImage"), System.Drawing.Image)
        Me.ButOK.Dock = CType(resources.GetObject("ButOK.Dock"), System.Windows.Forms.DockStyle)
        Me.ButOK.Enabled = CType(resources.GetObject("ButOK.Enabled"), Boolean)
        Me.ButOK.FlatStyle = CType(resources.GetObject("ButOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButOK.Font = CType(resources.GetObject("ButOK.Font"), System.Drawing.Font)
        Me.ButOK.Image = CType(resources.GetObject("ButOK.Image"), System.Drawing.Image)
        Me.ButOK.ImageAlign = CType(resources.GetObject("ButOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.ImageIndex = CType(resources.GetObject("ButOK.ImageIndex"), Integer)
        Me.ButOK.ImeMode = CType(resources.GetObject("ButOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButOK.Location = CType(resources.GetObject("ButOK.Location"), System.Drawing.Point)
        Me.ButOK.Name = "ButOK"
        Me.ButOK.RightToLeft = CType(resources.GetObject("ButOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButOK.Size = CType(resources.GetObject("ButOK.Size"), System.Drawing.Size)
        Me.ButOK.TabIndex = CType(resources.GetObject("ButOK.TabIndex"), Integer)
        Me.ButOK.Text = resources.GetString("ButOK.Text")
        Me.ButOK.TextAlign = CType(resources.GetObject("ButOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.Visible = CType(resources.GetObject("ButOK.Visible"), Boolean)
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = resources.GetString("ButCancel.AccessibleDescription")
        Me.ButCancel.AccessibleName = resources.GetString("ButCancel.AccessibleName")
        Me.ButCancel.Anchor = CType(resources.GetObject("ButCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButCancel.BackgroundImage = CType(resources.GetObject("ButCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'FormRegLogin
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButOK)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextSERIALNO1)
        Me.Controls.Add(Me.TextEmail)
        Me.Controls.Add(Me.TextSERIALNO3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextSERIALNO2)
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
        Me.Name = "FormRegLogin"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
