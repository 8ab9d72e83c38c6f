Option Strict Off
Option Explicit On
Partial Class FormGetSerialNumber
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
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
	Friend WithEvents ButHelp As System.Windows.Forms.Button
	Friend WithEvents ButGet As System.Windows.Forms.Button
	Friend WithEvents ButCancel As System.Windows.Forms.Button
	Friend WithEvents TextWebSite As System.Windows.Forms.TextBox
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents TextEmail As System.Windows.Forms.TextBox
	Friend WithEvents TextPassword As System.Windows.Forms.TextBox
	Friend WithEvents TextLogin As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents TextSerialNumber As System.Windows.Forms.TextBox
	Friend WithEvents ButOk As System.Windows.Forms.Button
	Friend WithEvents Label6 As System.Windows.Forms.Label
	Friend WithEvents Label7 As System.Windows.Forms.Label
	Friend WithEvents LinkConditions As System.Windows.Forms.LinkLabel
	Friend WithEvents CheckConditions As System.Windows.Forms.CheckBox
	Friend WithEvents LinkChartes As System.Windows.Forms.LinkLabel
	Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
	Friend WithEvents Label9 As System.Windows.Forms.Label
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGetSerialNumber))
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ButGet = New System.Windows.Forms.Button()
        Me.ButCancel = New System.Windows.Forms.Button()
        Me.TextWebSite = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextEmail = New System.Windows.Forms.TextBox()
        Me.TextPassword = New System.Windows.Forms.TextBox()
        Me.TextLogin = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextSerialNumber = New System.Windows.Forms.TextBox()
        Me.ButOk = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LinkConditions = New System.Windows.Forms.LinkLabel()
        Me.CheckConditions = New System.Windows.Forms.CheckBox()
        Me.LinkChartes = New System.Windows.Forms.LinkLabel()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = CType(resources.GetObject("ButHelp.AccessibleDescription"), String)
        Me.ButHelp.AccessibleName = CType(resources.GetObject("ButHelp.AccessibleName"), String)
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CType(resources.GetObject("ButHelp.Enabled"), Boolean)
        Me.ButHelp.FlatStyle = CType(resources.GetObject("ButHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButHelp.Font = CType(resources.GetObject("ButHelp.Font"), System.Drawing.Font)
        Me.ButHelp.Image = CType(resources.GetObject("ButHelp.Image"), System.Drawing.Image)
        Me.ButHelp.ImageAlign = CType(resources.GetObject("ButHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.ImageIndex = CType(resources.GetObject("ButHelp.ImageIndex"), Integer)
        Me.ButHelp.ImeMode = CType(resources.GetObject("ButHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButHelp.Location = CType(resources.GetObject("ButHelp.Location"), System.Drawing.Point)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.RightToLeft = CType(resources.GetObject("ButHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButHelp.Size = CType(resources.GetObject("ButHelp.Size"), System.Drawing.Size)
        Me.ButHelp.TabIndex = CType(resources.GetObject("ButHelp.TabIndex"), Integer)
        Me.ButHelp.Text = resources.GetString("ButHelp.Text")
        Me.ButHelp.TextAlign = CType(resources.GetObject("ButHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'ButGet
        '
        Me.ButGet.AccessibleDescription = CType(resources.GetObject("ButGet.AccessibleDescription"), String)
        Me.ButGet.AccessibleName = CType(resources.GetObject("ButGet.AccessibleName"), String)
        Me.ButGet.Anchor = CType(resources.GetObject("ButGet.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButGet.BackgroundImage = CType(resources.GetObject("ButGet.BackgroundImage"), System.Drawing.Image)
        Me.ButGet.Dock = CType(resources.GetObject("ButGet.Dock"), System.Windows.Forms.DockStyle)
        Me.ButGet.Enabled = CType(resources.GetObject("ButGet.Enabled"), Boolean)
        Me.ButGet.FlatStyle = CType(resources.GetObject("ButGet.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButGet.Font = CType(resources.GetObject("ButGet.Font"), System.Drawing.Font)
        Me.ButGet.Image = CType(resources.GetObject("ButGet.Image"), System.Drawing.Image)
        Me.ButGet.ImageAlign = CType(resources.GetObject("ButGet.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButGet.ImageIndex = CType(resources.GetObject("ButGet.ImageIndex"), Integer)
        Me.ButGet.ImeMode = CType(resources.GetObject("ButGet.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButGet.Location = CType(resources.GetObject("ButGet.Location"), System.Drawing.Point)
        Me.ButGet.Name = "ButGet"
        Me.ButGet.RightToLeft = CType(resources.GetObject("ButGet.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButGet.Size = CType(resources.GetObject("ButGet.Size"), System.Drawing.Size)
        Me.ButGet.TabIndex = CType(resources.GetObject("ButGet.TabIndex"), Integer)
        Me.ButGet.Text = resources.GetString("ButGet.Text")
        Me.ButGet.TextAlign = CType(resources.GetObject("ButGet.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButGet.Visible = CType(resources.GetObject("ButGet.Visible"), Boolean)
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = CType(resources.GetObject("ButCancel.AccessibleDescription"), String)
        Me.ButCancel.AccessibleName = CType(resources.GetObject("ButCancel.AccessibleName"), String)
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
        'TextWebSite
        '
        Me.TextWebSite.AccessibleDescription = CType(resources.GetObject("TextWebSite.AccessibleDescription"), String)
        Me.TextWebSite.AccessibleName = CType(resources.GetObject("TextWebSite.AccessibleName"), String)
        Me.TextWebSite.Anchor = CType(resources.GetObject("TextWebSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextWebSite.AutoSize = CType(resources.GetObject("TextWebSite.AutoSize"), Boolean)
        Me.TextWebSite.BackgroundImage = CType(resources.GetObject("TextWebSite.BackgroundImage"), System.Drawing.Image)
        Me.TextWebSite.Dock = CType(resources.GetObject("TextWebSite.Dock"), System.Windows.Forms.DockStyle)
        Me.TextWebSite.Enabled = CType(resources.GetObject("TextWebSite.Enabled"), Boolean)
        Me.TextWebSite.Font = CType(resources.GetObject("TextWebSite.Font"), System.Drawing.Font)
        Me.TextWebSite.ImeMode = CType(resources.GetObject("TextWebSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextWebSite.Location = CType(resources.GetObject("TextWebSite.Location"), System.Drawing.Point)
        Me.TextWebSite.MaxLength = CType(resources.GetObject("TextWebSite.MaxLength"), Integer)
        Me.TextWebSite.MultiLine = CType(resources.GetObject("TextWebSite.Multiline"), Boolean)
        Me.TextWebSite.Name = "TextWebSite"
        Me.TextWebSite.PasswordChar = CType(resources.GetObject("TextWebSite.PasswordChar"), Char)
        Me.TextWebSite.RightToLeft = CType(resources.GetObject("TextWebSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextWebSite.ScrollBars = CType(resources.GetObject("TextWebSite.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextWebSite.Size = CType(resources.GetObject("TextWebSite.Size"), System.Drawing.Size)
        Me.TextWebSite.TabIndex = CType(resources.GetObject("TextWebSite.TabIndex"), Integer)
        Me.TextWebSite.Text = resources.GetString("TextWebSite.Text")
        Me.TextWebSite.TextAlign = CType(resources.GetObject("TextWebSite.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextWebSite.Visible = CType(resources.GetObject("TextWebSite.Visible"), Boolean)
        Me.TextWebSite.WordWrap = CType(resources.GetObject("TextWebSite.WordWrap"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'TextEmail
        '
        Me.TextEmail.AccessibleDescription = CType(resources.GetObject("TextEmail.AccessibleDescription"), String)
        Me.TextEmail.AccessibleName = CType(resources.GetObject("TextEmail.AccessibleName"), String)
        Me.TextEmail.Anchor = CType(resources.GetObject("TextEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextEmail.AutoSize = CType(resources.GetObject("TextEmail.AutoSize"), Boolean)
        Me.TextEmail.BackgroundImage = CType(resources.GetObject("TextEmail.BackgroundImage"), System.Drawing.Image)
        Me.TextEmail.Dock = CType(resources.GetObject("TextEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.TextEmail.Enabled = CType(resources.GetObject("TextEmail.Enabled"), Boolean)
        Me.TextEmail.Font = CType(resources.GetObject("TextEmail.Font"), System.Drawing.Font)
        Me.TextEmail.ImeMode = CType(resources.GetObject("TextEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextEmail.Location = CType(resources.GetObject("TextEmail.Location"), System.Drawing.Point)
        Me.TextEmail.MaxLength = CType(resources.GetObject("TextEmail.MaxLength"), Integer)
        Me.TextEmail.MultiLine = CType(resources.GetObject("TextEmail.Multiline"), Boolean)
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
        'TextPassword
        '
        Me.TextPassword.AccessibleDescription = CType(resources.GetObject("TextPassword.AccessibleDescription"), String)
        Me.TextPassword.AccessibleName = CType(resources.GetObject("TextPassword.AccessibleName"), String)
        Me.TextPassword.Anchor = CType(resources.GetObject("TextPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextPassword.AutoSize = CType(resources.GetObject("TextPassword.AutoSize"), Boolean)
        Me.TextPassword.BackgroundImage = CType(resources.GetObject("TextPassword.BackgroundImage"), System.Drawing.Image)
        Me.TextPassword.Dock = CType(resources.GetObject("TextPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.TextPassword.Enabled = CType(resources.GetObject("TextPassword.Enabled"), Boolean)
        Me.TextPassword.Font = CType(resources.GetObject("TextPassword.Font"), System.Drawing.Font)
        Me.TextPassword.ImeMode = CType(resources.GetObject("TextPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextPassword.Location = CType(resources.GetObject("TextPassword.Location"), System.Drawing.Point)
        Me.TextPassword.MaxLength = CType(resources.GetObject("TextPassword.MaxLength"), Integer)
        Me.TextPassword.MultiLine = CType(resources.GetObject("TextPassword.Multiline"), Boolean)
        Me.TextPassword.Name = "TextPassword"
        Me.TextPassword.PasswordChar = CType(resources.GetObject("TextPassword.PasswordChar"), Char)
        Me.TextPassword.RightToLeft = CType(resources.GetObject("TextPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextPassword.ScrollBars = CType(resources.GetObject("TextPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextPassword.Size = CType(resources.GetObject("TextPassword.Size"), System.Drawing.Size)
        Me.TextPassword.TabIndex = CType(resources.GetObject("TextPassword.TabIndex"), Integer)
        Me.TextPassword.Text = resources.GetString("TextPassword.Text")
        Me.TextPassword.TextAlign = CType(resources.GetObject("TextPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextPassword.Visible = CType(resources.GetObject("TextPassword.Visible"), Boolean)
        Me.TextPassword.WordWrap = CType(resources.GetObject("TextPassword.WordWrap"), Boolean)
        '
        'TextLogin
        '
        Me.TextLogin.AccessibleDescription = CType(resources.GetObject("TextLogin.AccessibleDescription"), String)
        Me.TextLogin.AccessibleName = CType(resources.GetObject("TextLogin.AccessibleName"), String)
        Me.TextLogin.Anchor = CType(resources.GetObject("TextLogin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextLogin.AutoSize = CType(resources.GetObject("TextLogin.AutoSize"), Boolean)
        Me.TextLogin.BackgroundImage = CType(resources.GetObject("TextLogin.BackgroundImage"), System.Drawing.Image)
        Me.TextLogin.Dock = CType(resources.GetObject("TextLogin.Dock"), System.Windows.Forms.DockStyle)
        Me.TextLogin.Enabled = CType(resources.GetObject("TextLogin.Enabled"), Boolean)
        Me.TextLogin.Font = CType(resources.GetObject("TextLogin.Font"), System.Drawing.Font)
        Me.TextLogin.ImeMode = CType(resources.GetObject("TextLogin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextLogin.Location = CType(resources.GetObject("TextLogin.Location"), System.Drawing.Point)
        Me.TextLogin.MaxLength = CType(resources.GetObject("TextLogin.MaxLength"), Integer)
        Me.TextLogin.MultiLine = CType(resources.GetObject("TextLogin.Multiline"), Boolean)
        Me.TextLogin.Name = "TextLogin"
        Me.TextLogin.PasswordChar = CType(resources.GetObject("TextLogin.PasswordChar"), Char)
        Me.TextLogin.RightToLeft = CType(resources.GetObject("TextLogin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextLogin.ScrollBars = CType(resources.GetObject("TextLogin.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextLogin.Size = CType(resources.GetObject("TextLogin.Size"), System.Drawing.Size)
        Me.TextLogin.TabIndex = CType(resources.GetObject("TextLogin.TabIndex"), Integer)
        Me.TextLogin.Text = resources.GetString("TextLogin.Text")
        Me.TextLogin.TextAlign = CType(resources.GetObject("TextLogin.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextLogin.Visible = CType(resources.GetObject("TextLogin.Visible"), Boolean)
        Me.TextLogin.WordWrap = CType(resources.GetObject("TextLogin.WordWrap"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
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
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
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
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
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
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = CType(resources.GetObject("ProgressBar1.AccessibleDescription"), String)
        Me.ProgressBar1.AccessibleName = CType(resources.GetObject("ProgressBar1.AccessibleName"), String)
        Me.ProgressBar1.Anchor = CType(resources.GetObject("ProgressBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackgroundImage = CType(resources.GetObject("ProgressBar1.BackgroundImage"), System.Drawing.Image)
        Me.ProgressBar1.Dock = CType(resources.GetObject("ProgressBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.ProgressBar1.Enabled = CType(resources.GetObject("ProgressBar1.Enabled"), Boolean)
        Me.ProgressBar1.Font = CType(resources.GetObject("ProgressBar1.Font"), System.Drawing.Font)
        Me.ProgressBar1.ImeMode = CType(resources.GetObject("ProgressBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ProgressBar1.Location = CType(resources.GetObject("ProgressBar1.Location"), System.Drawing.Point)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.RightToLeft = CType(resources.GetObject("ProgressBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ProgressBar1.Size = CType(resources.GetObject("ProgressBar1.Size"), System.Drawing.Size)
        Me.ProgressBar1.Step = 5
        Me.ProgressBar1.TabIndex = CType(resources.GetObject("ProgressBar1.TabIndex"), Integer)
        Me.ProgressBar1.Text = resources.GetString("ProgressBar1.Text")
        Me.ProgressBar1.Visible = CType(resources.GetObject("ProgressBar1.Visible"), Boolean)
        '
        'Timer1
        '
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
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
        'TextSerialNumber
        '
        Me.TextSerialNumber.AccessibleDescription = CType(resources.GetObject("TextSerialNumber.AccessibleDescription"), String)
        Me.TextSerialNumber.AccessibleName = CType(resources.GetObject("TextSerialNumber.AccessibleName"), String)
        Me.TextSerialNumber.Anchor = CType(resources.GetObject("TextSerialNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSerialNumber.AutoSize = CType(resources.GetObject("TextSerialNumber.AutoSize"), Boolean)
        Me.TextSerialNumber.BackgroundImage = CType(resources.GetObject("TextSerialNumber.BackgroundImage"), System.Drawing.Image)
        Me.TextSerialNumber.Dock = CType(resources.GetObject("TextSerialNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSerialNumber.Enabled = CType(resources.GetObject("TextSerialNumber.Enabled"), Boolean)
        Me.TextSerialNumber.Font = CType(resources.GetObject("TextSerialNumber.Font"), System.Drawing.Font)
        Me.TextSerialNumber.ImeMode = CType(resources.GetObject("TextSerialNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSerialNumber.Location = CType(resources.GetObject("TextSerialNumber.Location"), System.Drawing.Point)
        Me.TextSerialNumber.MaxLength = CType(resources.GetObject("TextSerialNumber.MaxLength"), Integer)
        Me.TextSerialNumber.MultiLine = CType(resources.GetObject("TextSerialNumber.Multiline"), Boolean)
        Me.TextSerialNumber.Name = "TextSerialNumber"
        Me.TextSerialNumber.PasswordChar = CType(resources.GetObject("TextSerialNumber.PasswordChar"), Char)
        Me.TextSerialNumber.RightToLeft = CType(resources.GetObject("TextSerialNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSerialNumber.ScrollBars = CType(resources.GetObject("TextSerialNumber.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSerialNumber.Size = CType(resources.GetObject("TextSerialNumber.Size"), System.Drawing.Size)
        Me.TextSerialNumber.TabIndex = CType(resources.GetObject("TextSerialNumber.TabIndex"), Integer)
        Me.TextSerialNumber.Text = resources.GetString("TextSerialNumber.Text")
        Me.TextSerialNumber.TextAlign = CType(resources.GetObject("TextSerialNumber.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSerialNumber.Visible = CType(resources.GetObject("TextSerialNumber.Visible"), Boolean)
        Me.TextSerialNumber.WordWrap = CType(resources.GetObject("TextSerialNumber.WordWrap"), Boolean)
        '
        'ButOk
        '
        Me.ButOk.AccessibleDescription = CType(resources.GetObject("ButOk.AccessibleDescription"), String)
        Me.ButOk.AccessibleName = CType(resources.GetObject("ButOk.AccessibleName"), String)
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
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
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
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'LinkConditions
        '
        Me.LinkConditions.AccessibleDescription = CType(resources.GetObject("LinkConditions.AccessibleDescription"), String)
        Me.LinkConditions.AccessibleName = CType(resources.GetObject("LinkConditions.AccessibleName"), String)
        Me.LinkConditions.Anchor = CType(resources.GetObject("LinkConditions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkConditions.AutoSize = CType(resources.GetObject("LinkConditions.AutoSize"), Boolean)
        Me.LinkConditions.Dock = CType(resources.GetObject("LinkConditions.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkConditions.Enabled = CType(resources.GetObject("LinkConditions.Enabled"), Boolean)
        Me.LinkConditions.Font = CType(resources.GetObject("LinkConditions.Font"), System.Drawing.Font)
        Me.LinkConditions.Image = CType(resources.GetObject("LinkConditions.Image"), System.Drawing.Image)
        Me.LinkConditions.ImageAlign = CType(resources.GetObject("LinkConditions.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkConditions.ImageIndex = CType(resources.GetObject("LinkConditions.ImageIndex"), Integer)
        Me.LinkConditions.ImeMode = CType(resources.GetObject("LinkConditions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkConditions.LinkArea = CType(resources.GetObject("LinkConditions.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkConditions.Location = CType(resources.GetObject("LinkConditions.Location"), System.Drawing.Point)
        Me.LinkConditions.Name = "LinkConditions"
        Me.LinkConditions.RightToLeft = CType(resources.GetObject("LinkConditions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkConditions.Size = CType(resources.GetObject("LinkConditions.Size"), System.Drawing.Size)
        Me.LinkConditions.TabIndex = CType(resources.GetObject("LinkConditions.TabIndex"), Integer)
        Me.LinkConditions.TabStop = True
        Me.LinkConditions.Text = resources.GetString("LinkConditions.Text")
        Me.LinkConditions.TextAlign = CType(resources.GetObject("LinkConditions.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkConditions.Visible = CType(resources.GetObject("LinkConditions.Visible"), Boolean)
        '
        'CheckConditions
        '
        Me.CheckConditions.AccessibleDescription = CType(resources.GetObject("CheckConditions.AccessibleDescription"), String)
        Me.CheckConditions.AccessibleName = CType(resources.GetObject("CheckConditions.AccessibleName"), String)
        Me.CheckConditions.Anchor = CType(resources.GetObject("CheckConditions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckConditions.Appearance = CType(resources.GetObject("CheckConditions.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckConditions.BackgroundImage = CType(resources.GetObject("CheckConditions.BackgroundImage"), System.Drawing.Image)
        Me.CheckConditions.CheckAlign = CType(resources.GetObject("CheckConditions.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckConditions.Dock = CType(resources.GetObject("CheckConditions.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckConditions.Enabled = CType(resources.GetObject("CheckConditions.Enabled"), Boolean)
        Me.CheckConditions.FlatStyle = CType(resources.GetObject("CheckConditions.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckConditions.Font = CType(resources.GetObject("CheckConditions.Font"), System.Drawing.Font)
        Me.CheckConditions.Image = CType(resources.GetObject("CheckConditions.Image"), System.Drawing.Image)
        Me.CheckConditions.ImageAlign = CType(resources.GetObject("CheckConditions.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckConditions.ImageIndex = CType(resources.GetObject("CheckConditions.ImageIndex"), Integer)
        Me.CheckConditions.ImeMode = CType(resources.GetObject("CheckConditions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckConditions.Location = CType(resources.GetObject("CheckConditions.Location"), System.Drawing.Point)
        Me.CheckConditions.Name = "CheckConditions"
        Me.CheckConditions.RightToLeft = CType(resources.GetObject("CheckConditions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckConditions.Size = CType(resources.GetObject("CheckConditions.Size"), System.Drawing.Size)
        Me.CheckConditions.TabIndex = CType(resources.GetObject("CheckConditions.TabIndex"), Integer)
        Me.CheckConditions.Text = resources.GetString("CheckConditions.Text")
        Me.CheckConditions.TextAlign = CType(resources.GetObject("CheckConditions.TextAlign"), System.Drawing.ContentAlignment)
        Me.CheckConditions.Visible = CType(resources.GetObject("CheckConditions.Visible"), Boolean)
        '
        'LinkChartes
        '
        Me.LinkChartes.AccessibleDescription = CType(resources.GetObject("LinkChartes.AccessibleDescription"), String)
        Me.LinkChartes.AccessibleName = CType(resources.GetObject("LinkChartes.AccessibleName"), String)
        Me.LinkChartes.Anchor = CType(resources.GetObject("LinkChartes.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkChartes.AutoSize = CType(resources.GetObject("LinkChartes.AutoSize"), Boolean)
        Me.LinkChartes.Dock = CType(resources.GetObject("LinkChartes.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkChartes.Enabled = CType(resources.GetObject("LinkChartes.Enabled"), Boolean)
        Me.LinkChartes.Font = CType(resources.GetObject("LinkChartes.Font"), System.Drawing.Font)
        Me.LinkChartes.Image = CType(resources.GetObject("LinkChartes.Image"), System.Drawing.Image)
        Me.LinkChartes.ImageAlign = CType(resources.GetObject("LinkChartes.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkChartes.ImageIndex = CType(resources.GetObject("LinkChartes.ImageIndex"), Integer)
        Me.LinkChartes.ImeMode = CType(resources.GetObject("LinkChartes.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkChartes.LinkArea = CType(resources.GetObject("LinkChartes.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkChartes.Location = CType(resources.GetObject("LinkChartes.Location"), System.Drawing.Point)
        Me.LinkChartes.Name = "LinkChartes"
        Me.LinkChartes.RightToLeft = CType(resources.GetObject("LinkChartes.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkChartes.Size = CType(resources.GetObject("LinkChartes.Size"), System.Drawing.Size)
        Me.LinkChartes.TabIndex = CType(resources.GetObject("LinkChartes.TabIndex"), Integer)
        Me.LinkChartes.TabStop = True
        Me.LinkChartes.Text = resources.GetString("LinkChartes.Text")
        Me.LinkChartes.TextAlign = CType(resources.GetObject("LinkChartes.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkChartes.Visible = CType(resources.GetObject("LinkChartes.Visible"), Boolean)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.AccessibleDescription = CType(resources.GetObject("RichTextBox1.AccessibleDescription"), String)
        Me.RichTextBox1.AccessibleName = CType(resources.GetObject("RichTextBox1.AccessibleName"), String)
        Me.RichTextBox1.Anchor = CType(resources.GetObject("RichTextBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RichTextBox1.AutoSize = CType(resources.GetObject("RichTextBox1.AutoSize"), Boolean)
        Me.RichTextBox1.BackgroundImage = CType(resources.GetObject("RichTextBox1.BackgroundImage"), System.Drawing.Image)
        Me.RichTextBox1.BulletIndent = CType(resources.GetObject("RichTextBox1.BulletIndent"), Integer)
        Me.RichTextBox1.Dock = CType(resources.GetObject("RichTextBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.RichTextBox1.Enabled = CType(resources.GetObject("RichTextBox1.Enabled"), Boolean)
        Me.RichTextBox1.Font = CType(resources.GetObject("RichTextBox1.Font"), System.Drawing.Font)
        Me.RichTextBox1.ImeMode = CType(resources.GetObject("RichTextBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RichTextBox1.Location = CType(resources.GetObject("RichTextBox1.Location"), System.Drawing.Point)
        Me.RichTextBox1.MaxLength = CType(resources.GetObject("RichTextBox1.MaxLength"), Integer)
        Me.RichTextBox1.MultiLine = CType(resources.GetObject("RichTextBox1.Multiline"), Boolean)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.RightMargin = CType(resources.GetObject("RichTextBox1.RightMargin"), Integer)
        Me.RichTextBox1.RightToLeft = CType(resources.GetObject("RichTextBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RichTextBox1.ScrollBars = CType(resources.GetObject("RichTextBox1.ScrollBars"), System.Windows.Forms.RichTextBoxScrollBars)
        Me.RichTextBox1.Size = CType(resources.GetObject("RichTextBox1.Size"), System.Drawing.Size)
        Me.RichTextBox1.TabIndex = CType(resources.GetObject("RichTextBox1.TabIndex"), Integer)
        Me.RichTextBox1.Text = resources.GetString("RichTextBox1.Text")
        Me.RichTextBox1.Visible = CType(resources.GetObject("RichTextBox1.Visible"), Boolean)
        Me.RichTextBox1.WordWrap = CType(resources.GetObject("RichTextBox1.WordWrap"), Boolean)
        Me.RichTextBox1.ZoomFactor = CType(resources.GetObject("RichTextBox1.ZoomFactor"), Single)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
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
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = CType(resources.GetObject("GroupBox3.AccessibleDescription"), String)
        Me.GroupBox3.AccessibleName = CType(resources.GetObject("GroupBox3.AccessibleName"), String)
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox4})
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = CType(resources.GetObject("GroupBox4.AccessibleDescription"), String)
        Me.GroupBox4.AccessibleName = CType(resources.GetObject("GroupBox4.AccessibleName"), String)
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'FormGetSerialNumber
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.LinkConditions, Me.CheckConditions, Me.LinkChartes, Me.RichTextBox1, Me.Label9, Me.GroupBox3, Me.Label6, Me.Label7, Me.ButOk, Me.TextSerialNumber, Me.Label5, Me.ProgressBar1, Me.ButHelp, Me.ButGet, Me.ButCancel, Me.TextWebSite, Me.Label4, Me.TextEmail, Me.TextPassword, Me.TextLogin, Me.Label3, Me.Label2, Me.Label1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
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
        Me.Name = "FormGetSerialNumber"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
