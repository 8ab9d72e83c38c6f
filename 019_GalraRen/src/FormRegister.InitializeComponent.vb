Imports MagicLibrary
Imports Microsoft.Win32

Partial Public Class FormRegister
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormRegister))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextName = New System.Windows.Forms.TextBox
        Me.TextCIE = New System.Windows.Forms.TextBox
        Me.TextSERIALNO1 = New System.Windows.Forms.TextBox
        Me.TextSERIALNO2 = New System.Windows.Forms.TextBox
        Me.TextAKEY1 = New System.Windows.Forms.TextBox
        Me.TextAKEY2 = New System.Windows.Forms.TextBox
        Me.TextSERIALNO3 = New System.Windows.Forms.TextBox
        Me.TextAKEY3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButOK = New System.Windows.Forms.Button
        Me.ButBuyNow = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextEmail = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextFirstName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextAddr1 = New System.Windows.Forms.TextBox
        Me.TextAddr2 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextCity = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextState = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextZIP = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.cboCountry = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextPhone = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextFax = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtBypass = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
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
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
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
        'TextName
        '
        Me.TextName.AccessibleDescription = resources.GetString("TextName.AccessibleDescription")
        Me.TextName.AccessibleName = resources.GetString("TextName.AccessibleName")
        Me.TextName.Anchor = CType(resources.GetObject("TextName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextName.AutoSize = CType(resources.GetObject("TextName.AutoSize"), Boolean)
        Me.TextName.BackColor = System.Drawing.SystemColors.Info
        Me.TextName.BackgroundImage = CType(resources.GetObject("TextName.BackgroundImage"), System.Drawing.Image)
        Me.TextName.Dock = CType(resources.GetObject("TextName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextName.Enabled = CType(resources.GetObject("TextName.Enabled"), Boolean)
        Me.TextName.Font = CType(resources.GetObject("TextName.Font"), System.Drawing.Font)
        Me.TextName.ImeMode = CType(resources.GetObject("TextName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextName.Location = CType(resources.GetObject("TextName.Location"), System.Drawing.Point)
        Me.TextName.MaxLength = CType(resources.GetObject("TextName.MaxLength"), Integer)
        Me.TextName.Multiline = CType(resources.GetObject("TextName.Multiline"), Boolean)
        Me.TextName.Name = "TextName"
        Me.TextName.PasswordChar = CType(resources.GetObject("TextName.PasswordChar"), Char)
        Me.TextName.RightToLeft = CType(resources.GetObject("TextName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextName.ScrollBars = CType(resources.GetObject("TextName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextName.Size = CType(resources.GetObject("TextName.Size"), System.Drawing.Size)
        Me.TextName.TabIndex = CType(resources.GetObject("TextName.TabIndex"), Integer)
        Me.TextName.Text = resources.GetString("TextName.Text")
        Me.TextName.TextAlign = CType(resources.GetObject("TextName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextName.Visible = CType(resources.GetObject("TextName.Visible"), Boolean)
        Me.TextName.WordWrap = CType(resources.GetObject("TextName.WordWrap"), Boolean)
        '
        'TextCIE
        '
        Me.TextCIE.AccessibleDescription = resources.GetString("TextCIE.AccessibleDescription")
        Me.TextCIE.AccessibleName = resources.GetString("TextCIE.AccessibleName")
        Me.TextCIE.Anchor = CType(resources.GetObject("TextCIE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextCIE.AutoSize = CType(resources.GetObject("TextCIE.AutoSize"), Boolean)
        Me.TextCIE.BackgroundImage = CType(resources.GetObject("TextCIE.BackgroundImage"), System.Drawing.Image)
        Me.TextCIE.Dock = CType(resources.GetObject("TextCIE.Dock"), System.Windows.Forms.DockStyle)
        Me.TextCIE.Enabled = CType(resources.GetObject("TextCIE.Enabled"), Boolean)
        Me.TextCIE.Font = CType(resources.GetObject("TextCIE.Font"), System.Drawing.Font)
        Me.TextCIE.ImeMode = CType(resources.GetObject("TextCIE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextCIE.Location = CType(resources.GetObject("TextCIE.Location"), System.Drawing.Point)
        Me.TextCIE.MaxLength = CType(resources.GetObject("TextCIE.MaxLength"), Integer)
        Me.TextCIE.Multiline = CType(resources.GetObject("TextCIE.Multiline"), Boolean)
        Me.TextCIE.Name = "TextCIE"
        Me.TextCIE.PasswordChar = CType(resources.GetObject("TextCIE.PasswordChar"), Char)
        Me.TextCIE.RightToLeft = CType(resources.GetObject("TextCIE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextCIE.ScrollBars = CType(resources.GetObject("TextCIE.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextCIE.Size = CType(resources.GetObject("TextCIE.Size"), System.Drawing.Size)
        Me.TextCIE.TabIndex = CType(resources.GetObject("TextCIE.TabIndex"), Integer)
        Me.TextCIE.Text = resources.GetString("TextCIE.Text")
        Me.TextCIE.TextAlign = CType(resources.GetObject("TextCIE.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextCIE.Visible = CType(resources.GetObject("TextCIE.Visible"), Boolean)
        Me.TextCIE.WordWrap = CType(resources.GetObject("TextCIE.WordWrap"), Boolean)
        '
        'TextSERIALNO1
        '
        Me.TextSERIALNO1.AccessibleDescription = resources.GetString("TextSERIALNO1.AccessibleDescription")
        Me.TextSERIALNO1.AccessibleName = resources.GetString("TextSERIALNO1.AccessibleName")
        Me.TextSERIALNO1.Anchor = CType(resources.GetObject("TextSERIALNO1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO1.AutoSize = CType(resources.GetObject("TextSERIALNO1.AutoSize"), Boolean)
        Me.TextSERIALNO1.BackColor = System.Drawing.SystemColors.Info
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
        'TextSERIALNO2
        '
        Me.TextSERIALNO2.AccessibleDescription = resources.GetString("TextSERIALNO2.AccessibleDescription")
        Me.TextSERIALNO2.AccessibleName = resources.GetString("TextSERIALNO2.AccessibleName")
        Me.TextSERIALNO2.Anchor = CType(resources.GetObject("TextSERIALNO2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO2.AutoSize = CType(resources.GetObject("TextSERIALNO2.AutoSize"), Boolean)
        Me.TextSERIALNO2.BackColor = System.Drawing.SystemColors.Info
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
        'TextAKEY1
        '
        Me.TextAKEY1.AccessibleDescription = resources.GetString("TextAKEY1.AccessibleDescription")
        Me.TextAKEY1.AccessibleName = resources.GetString("TextAKEY1.AccessibleName")
        Me.TextAKEY1.Anchor = CType(resources.GetObject("TextAKEY1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY1.AutoSize = CType(resources.GetObject("TextAKEY1.AutoSize"), Boolean)
        Me.TextAKEY1.BackColor = System.Drawing.SystemColors.Info
        Me.TextAKEY1.BackgroundImage = CType(resources.GetObject("TextAKEY1.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY1.Dock = CType(resources.GetObject("TextAKEY1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY1.Enabled = CType(resources.GetObject("TextAKEY1.Enabled"), Boolean)
        Me.TextAKEY1.Font = CType(resources.GetObject("TextAKEY1.Font"), System.Drawing.Font)
        Me.TextAKEY1.ImeMode = CType(resources.GetObject("TextAKEY1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY1.Location = CType(resources.GetObject("TextAKEY1.Location"), System.Drawing.Point)
        Me.TextAKEY1.MaxLength = CType(resources.GetObject("TextAKEY1.MaxLength"), Integer)
        Me.TextAKEY1.Multiline = CType(resources.GetObject("TextAKEY1.Multiline"), Boolean)
        Me.TextAKEY1.Name = "TextAKEY1"
        Me.TextAKEY1.PasswordChar = CType(resources.GetObject("TextAKEY1.PasswordChar"), Char)
        Me.TextAKEY1.RightToLeft = CType(resources.GetObject("TextAKEY1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY1.ScrollBars = CType(resources.GetObject("TextAKEY1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY1.Size = CType(resources.GetObject("TextAKEY1.Size"), System.Drawing.Size)
        Me.TextAKEY1.TabIndex = CType(resources.GetObject("TextAKEY1.TabIndex"), Integer)
        Me.TextAKEY1.Text = resources.GetString("TextAKEY1.Text")
        Me.TextAKEY1.TextAlign = CType(resources.GetObject("TextAKEY1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY1.Visible = CType(resources.GetObject("TextAKEY1.Visible"), Boolean)
        Me.TextAKEY1.WordWrap = CType(resources.GetObject("TextAKEY1.WordWrap"), Boolean)
        '
        'TextAKEY2
        '
        Me.TextAKEY2.AccessibleDescription = resources.GetString("TextAKEY2.AccessibleDescription")
        Me.TextAKEY2.AccessibleName = resources.GetString("TextAKEY2.AccessibleName")
        Me.TextAKEY2.Anchor = CType(resources.GetObject("TextAKEY2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY2.AutoSize = CType(resources.GetObject("TextAKEY2.AutoSize"), Boolean)
        Me.TextAKEY2.BackColor = System.Drawing.SystemColors.Info
        Me.TextAKEY2.BackgroundImage = CType(resources.GetObject("TextAKEY2.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY2.Dock = CType(resources.GetObject("TextAKEY2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY2.Enabled = CType(resources.GetObject("TextAKEY2.Enabled"), Boolean)
        Me.TextAKEY2.Font = CType(resources.GetObject("TextAKEY2.Font"), System.Drawing.Font)
        Me.TextAKEY2.ImeMode = CType(resources.GetObject("TextAKEY2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY2.Location = CType(resources.GetObject("TextAKEY2.Location"), System.Drawing.Point)
        Me.TextAKEY2.MaxLength = CType(resources.GetObject("TextAKEY2.MaxLength"), Integer)
        Me.TextAKEY2.Multiline = CType(resources.GetObject("TextAKEY2.Multiline"), Boolean)
        Me.TextAKEY2.Name = "TextAKEY2"
        Me.TextAKEY2.PasswordChar = CType(resources.GetObject("TextAKEY2.PasswordChar"), Char)
        Me.TextAKEY2.RightToLeft = CType(resources.GetObject("TextAKEY2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY2.ScrollBars = CType(resources.GetObject("TextAKEY2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY2.Size = CType(resources.GetObject("TextAKEY2.Size"), System.Drawing.Size)
        Me.TextAKEY2.TabIndex = CType(resources.GetObject("TextAKEY2.TabIndex"), Integer)
        Me.TextAKEY2.Text = resources.GetString("TextAKEY2.Text")
        Me.TextAKEY2.TextAlign = CType(resources.GetObject("TextAKEY2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY2.Visible = CType(resources.GetObject("TextAKEY2.Visible"), Boolean)
        Me.TextAKEY2.WordWrap = CType(resources.GetObject("TextAKEY2.WordWrap"), Boolean)
        '
        'TextSERIALNO3
        '
        Me.TextSERIALNO3.AccessibleDescription = resources.GetString("TextSERIALNO3.AccessibleDescription")
        Me.TextSERIALNO3.AccessibleName = resources.GetString("TextSERIALNO3.AccessibleName")
        Me.TextSERIALNO3.Anchor = CType(resources.GetObject("TextSERIALNO3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO3.AutoSize = CType(resources.GetObject("TextSERIALNO3.AutoSize"), Boolean)
        Me.TextSERIALNO3.BackColor = System.Drawing.SystemColors.Info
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
        'TextAKEY3
        '
        Me.TextAKEY3.AccessibleDescription = resources.GetString("TextAKEY3.AccessibleDescription")
        Me.TextAKEY3.AccessibleName = resources.GetString("TextAKEY3.AccessibleName")
        Me.TextAKEY3.Anchor = CType(resources.GetObject("TextAKEY3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY3.AutoSize = CType(resources.GetObject("TextAKEY3.AutoSize"), Boolean)
        Me.TextAKEY3.BackColor = System.Drawing.SystemColors.Info
        Me.TextAKEY3.BackgroundImage = CType(resources.GetObject("TextAKEY3.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY3.Dock = CType(resources.GetObject("TextAKEY3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY3.Enabled = CType(resources.GetObject("TextAKEY3.Enabled"), Boolean)
        Me.TextAKEY3.Font = CType(resources.GetObject("TextAKEY3.Font"), System.Drawing.Font)
        Me.TextAKEY3.ImeMode = CType(resources.GetObject("TextAKEY3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY3.Location = CType(resources.GetObject("TextAKEY3.Location"), System.Drawing.Point)
        Me.TextAKEY3.MaxLength = CType(resources.GetObject("TextAKEY3.MaxLength"), Integer)
        Me.TextAKEY3.Multiline = CType(resources.GetObject("TextAKEY3.Multiline"), Boolean)
        Me.TextAKEY3.Name = "TextAKEY3"
        Me.TextAKEY3.PasswordChar = CType(resources.GetObject("TextAKEY3.PasswordChar"), Char)
        Me.TextAKEY3.RightToLeft = CType(resources.GetObject("TextAKEY3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY3.ScrollBars = CType(resources.GetObject("TextAKEY3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY3.Size = CType(resources.GetObject("TextAKEY3.Size"), System.Drawing.Size)
        Me.TextAKEY3.TabIndex = CType(resources.GetObject("TextAKEY3.TabIndex"), Integer)
        Me.TextAKEY3.Text = resources.GetString("TextAKEY3.Text")
        Me.TextAKEY3.TextAlign = CType(resources.GetObject("TextAKEY3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY3.Visible = CType(resources.GetObject("TextAKEY3.Visible"), Boolean)
        Me.TextAKEY3.WordWrap = CType(resources.GetObject("TextAKEY3.WordWrap"), Boolean)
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
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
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
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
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
        'ButBuyNow
        '
        Me.ButBuyNow.AccessibleDescription = resources.GetString("ButBuyNow.AccessibleDescription")
        Me.ButBuyNow.AccessibleName = resources.GetString("ButBuyNow.AccessibleName")
        Me.ButBuyNow.Anchor = CType(resources.GetObject("ButBuyNow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButBuyNow.BackgroundImage = CType(resources.GetObject("ButBuyNow.BackgroundImage"), System.Drawing.Image)
        Me.ButBuyNow.Dock = CType(resources.GetObject("ButBuyNow.Dock"), System.Windows.Forms.DockStyle)
        Me.ButBuyNow.Enabled = CType(resources.GetObject("ButBuyNow.Enabled"), Boolean)
        Me.ButBuyNow.FlatStyle = CType(resources.GetObject("ButBuyNow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButBuyNow.Font = CType(resources.GetObject("ButBuyNow.Font"), System.Drawing.Font)
        Me.ButBuyNow.Image = CType(resources.GetObject("ButBuyNow.Image"), System.Drawing.Image)
        Me.ButBuyNow.ImageAlign = CType(resources.GetObject("ButBuyNow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButBuyNow.ImageIndex = CType(resources.GetObject("ButBuyNow.ImageIndex"), Integer)
        Me.ButBuyNow.ImeMode = CType(resources.GetObject("ButBuyNow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButBuyNow.Location = CType(resources.GetObject("ButBuyNow.Location"), System.Drawing.Point)
        Me.ButBuyNow.Name = "ButBuyNow"
        Me.ButBuyNow.RightToLeft = CType(resources.GetObject("ButBuyNow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButBuyNow.Size = CType(resources.GetObject("ButBuyNow.Size"), System.Drawing.Size)
        Me.ButBuyNow.TabIndex = CType(resources.GetObject("ButBuyNow.TabIndex"), Integer)
        Me.ButBuyNow.Text = resources.GetString("ButBuyNow.Text")
        Me.ButBuyNow.TextAlign = CType(resources.GetObject("ButBuyNow.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButBuyNow.Visible = CType(resources.GetObject("ButBuyNow.Visible"), Boolean)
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
        'TextEmail
        '
        Me.TextEmail.AccessibleDescription = resources.GetString("TextEmail.AccessibleDescription")
        Me.TextEmail.AccessibleName = resources.GetString("TextEmail.AccessibleName")
        Me.TextEmail.Anchor = CType(resources.GetObject("TextEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextEmail.AutoSize = CType(resources.GetObject("TextEmail.AutoSize"), Boolean)
        Me.TextEmail.BackColor = System.Drawing.SystemColors.Info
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
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'TextFirstName
        '
        Me.TextFirstName.AccessibleDescription = resources.GetString("TextFirstName.AccessibleDescription")
        Me.TextFirstName.AccessibleName = resources.GetString("TextFirstName.AccessibleName")
        Me.TextFirstName.Anchor = CType(resources.GetObject("TextFirstName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFirstName.AutoSize = CType(resources.GetObject("TextFirstName.AutoSize"), Boolean)
        Me.TextFirstName.BackColor = System.Drawing.SystemColors.Info
        Me.TextFirstName.BackgroundImage = CType(resources.GetObject("TextFirstName.BackgroundImage"), System.Drawing.Image)
        Me.TextFirstName.Dock = CType(resources.GetObject("TextFirstName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFirstName.Enabled = CType(resources.GetObject("TextFirstName.Enabled"), Boolean)
        Me.TextFirstName.Font = CType(resources.GetObject("TextFirstName.Font"), System.Drawing.Font)
        Me.TextFirstName.ImeMode = CType(resources.GetObject("TextFirstName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFirstName.Location = CType(resources.GetObject("TextFirstName.Location"), System.Drawing.Point)
        Me.TextFirstName.MaxLength = CType(resources.GetObject("TextFirstName.MaxLength"), Integer)
        Me.TextFirstName.Multiline = CType(resources.GetObject("TextFirstName.Multiline"), Boolean)
        Me.TextFirstName.Name = "TextFirstName"
        Me.TextFirstName.PasswordChar = CType(resources.GetObject("TextFirstName.PasswordChar"), Char)
        Me.TextFirstName.RightToLeft = CType(resources.GetObject("TextFirstName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFirstName.ScrollBars = CType(resources.GetObject("TextFirstName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextFirstName.Size = CType(resources.GetObject("TextFirstName.Size"), System.Drawing.Size)
        Me.TextFirstName.TabIndex = CType(resources.GetObject("TextFirstName.TabIndex"), Integer)
        Me.TextFirstName.Text = resources.GetString("TextFirstName.Text")
        Me.TextFirstName.TextAlign = CType(resources.GetObject("TextFirstName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextFirstName.Visible = CType(resources.GetObject("TextFirstName.Visible"), Boolean)
        Me.TextFirstName.WordWrap = CType(resources.GetObject("TextFirstName.WordWrap"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'TextAddr1
        '
        Me.TextAddr1.AccessibleDescription = resources.GetString("TextAddr1.AccessibleDescription")
        Me.TextAddr1.AccessibleName = resources.GetString("TextAddr1.AccessibleName")
        Me.TextAddr1.Anchor = CType(resources.GetObject("TextAddr1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAddr1.AutoSize = CType(resources.GetObject("TextAddr1.AutoSize"), Boolean)
        Me.TextAddr1.BackgroundImage = CType(resources.GetObject("TextAddr1.BackgroundImage"), System.Drawing.Image)
        Me.TextAddr1.Dock = CType(resources.GetObject("TextAddr1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAddr1.Enabled = CType(resources.GetObject("TextAddr1.Enabled"), Boolean)
        Me.TextAddr1.Font = CType(resources.GetObject("TextAddr1.Font"), System.Drawing.Font)
        Me.TextAddr1.ImeMode = CType(resources.GetObject("TextAddr1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAddr1.Location = CType(resources.GetObject("TextAddr1.Location"), System.Drawing.Point)
        Me.TextAddr1.MaxLength = CType(resources.GetObject("TextAddr1.MaxLength"), Integer)
        Me.TextAddr1.Multiline = CType(resources.GetObject("TextAddr1.Multiline"), Boolean)
        Me.TextAddr1.Name = "TextAddr1"
        Me.TextAddr1.PasswordChar = CType(resources.GetObject("TextAddr1.PasswordChar"), Char)
        Me.TextAddr1.RightToLeft = CType(resources.GetObject("TextAddr1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAddr1.ScrollBars = CType(resources.GetObject("TextAddr1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAddr1.Size = CType(resources.GetObject("TextAddr1.Size"), System.Drawing.Size)
        Me.TextAddr1.TabIndex = CType(resources.GetObject("TextAddr1.TabIndex"), Integer)
        Me.TextAddr1.Text = resources.GetString("TextAddr1.Text")
        Me.TextAddr1.TextAlign = CType(resources.GetObject("TextAddr1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAddr1.Visible = CType(resources.GetObject("TextAddr1.Visible"), Boolean)
        Me.TextAddr1.WordWrap = CType(resources.GetObject("TextAddr1.WordWrap"), Boolean)
        '
        'TextAddr2
        '
        Me.TextAddr2.AccessibleDescription = resources.GetString("TextAddr2.AccessibleDescription")
        Me.TextAddr2.AccessibleName = resources.GetString("TextAddr2.AccessibleName")
        Me.TextAddr2.Anchor = CType(resources.GetObject("TextAddr2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAddr2.AutoSize = CType(resources.GetObject("TextAddr2.AutoSize"), Boolean)
        Me.TextAddr2.BackgroundImage = CType(resources.GetObject("TextAddr2.BackgroundImage"), System.Drawing.Image)
        Me.TextAddr2.Dock = CType(resources.GetObject("TextAddr2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAddr2.Enabled = CType(resources.GetObject("TextAddr2.Enabled"), Boolean)
        Me.TextAddr2.Font = CType(resources.GetObject("TextAddr2.Font"), System.Drawing.Font)
        Me.TextAddr2.ImeMode = CType(resources.GetObject("TextAddr2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAddr2.Location = CType(resources.GetObject("TextAddr2.Location"), System.Drawing.Point)
        Me.TextAddr2.MaxLength = CType(resources.GetObject("TextAddr2.MaxLength"), Integer)
        Me.TextAddr2.Multiline = CType(resources.GetObject("TextAddr2.Multiline"), Boolean)
        Me.TextAddr2.Name = "TextAddr2"
        Me.TextAddr2.PasswordChar = CType(resources.GetObject("TextAddr2.PasswordChar"), Char)
        Me.TextAddr2.RightToLeft = CType(resources.GetObject("TextAddr2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAddr2.ScrollBars = CType(resources.GetObject("TextAddr2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAddr2.Size = CType(resources.GetObject("TextAddr2.Size"), System.Drawing.Size)
        Me.TextAddr2.TabIndex = CType(resources.GetObject("TextAddr2.TabIndex"), Integer)
        Me.TextAddr2.Text = resources.GetString("TextAddr2.Text")
        Me.TextAddr2.TextAlign = CType(resources.GetObject("TextAddr2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAddr2.Visible = CType(resources.GetObject("TextAddr2.Visible"), Boolean)
        Me.TextAddr2.WordWrap = CType(resources.GetObject("TextAddr2.WordWrap"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'TextCity
        '
        Me.TextCity.AccessibleDescription = resources.GetString("TextCity.AccessibleDescription")
        Me.TextCity.AccessibleName = resources.GetString("TextCity.AccessibleName")
        Me.TextCity.Anchor = CType(resources.GetObject("TextCity.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextCity.AutoSize = CType(resources.GetObject("TextCity.AutoSize"), Boolean)
        Me.TextCity.BackgroundImage = CType(resources.GetObject("TextCity.BackgroundImage"), System.Drawing.Image)
        Me.TextCity.Dock = CType(resources.GetObject("TextCity.Dock"), System.Windows.Forms.DockStyle)
        Me.TextCity.Enabled = CType(resources.GetObject("TextCity.Enabled"), Boolean)
        Me.TextCity.Font = CType(resources.GetObject("TextCity.Font"), System.Drawing.Font)
        Me.TextCity.ImeMode = CType(resources.GetObject("TextCity.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextCity.Location = CType(resources.GetObject("TextCity.Location"), System.Drawing.Point)
        Me.TextCity.MaxLength = CType(resources.GetObject("TextCity.MaxLength"), Integer)
        Me.TextCity.Multiline = CType(resources.GetObject("TextCity.Multiline"), Boolean)
        Me.TextCity.Name = "TextCity"
        Me.TextCity.PasswordChar = CType(resources.GetObject("TextCity.PasswordChar"), Char)
        Me.TextCity.RightToLeft = CType(resources.GetObject("TextCity.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextCity.ScrollBars = CType(resources.GetObject("TextCity.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextCity.Size = CType(resources.GetObject("TextCity.Size"), System.Drawing.Size)
        Me.TextCity.TabIndex = CType(resources.GetObject("TextCity.TabIndex"), Integer)
        Me.TextCity.Text = resources.GetString("TextCity.Text")
        Me.TextCity.TextAlign = CType(resources.GetObject("TextCity.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextCity.Visible = CType(resources.GetObject("TextCity.Visible"), Boolean)
        Me.TextCity.WordWrap = CType(resources.GetObject("TextCity.WordWrap"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'TextState
        '
        Me.TextState.AccessibleDescription = resources.GetString("TextState.AccessibleDescription")
        Me.TextState.AccessibleName = resources.GetString("TextState.AccessibleName")
        Me.TextState.Anchor = CType(resources.GetObject("TextState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextState.AutoSize = CType(resources.GetObject("TextState.AutoSize"), Boolean)
        Me.TextState.BackgroundImage = CType(resources.GetObject("TextState.BackgroundImage"), System.Drawing.Image)
        Me.TextState.Dock = CType(resources.GetObject("TextState.Dock"), System.Windows.Forms.DockStyle)
        Me.TextState.Enabled = CType(resources.GetObject("TextState.Enabled"), Boolean)
        Me.TextState.Font = CType(resources.GetObject("TextState.Font"), System.Drawing.Font)
        Me.TextState.ImeMode = CType(resources.GetObject("TextState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextState.Location = CType(resources.GetObject("TextState.Location"), System.Drawing.Point)
        Me.TextState.MaxLength = CType(resources.GetObject("TextState.MaxLength"), Integer)
        Me.TextState.Multiline = CType(resources.GetObject("TextState.Multiline"), Boolean)
        Me.TextState.Name = "TextState"
        Me.TextState.PasswordChar = CType(resources.GetObject("TextState.PasswordChar"), Char)
        Me.TextState.RightToLeft = CType(resources.GetObject("TextState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextState.ScrollBars = CType(resources.GetObject("TextState.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextState.Size = CType(resources.GetObject("TextState.Size"), System.Drawing.Size)
        Me.TextState.TabIndex = CType(resources.GetObject("TextState.TabIndex"), Integer)
        Me.TextState.Text = resources.GetString("TextState.Text")
        Me.TextState.TextAlign = CType(resources.GetObject("TextState.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextState.Visible = CType(resources.GetObject("TextState.Visible"), Boolean)
        Me.TextState.WordWrap = CType(resources.GetObject("TextState.WordWrap"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'TextZIP
        '
        Me.TextZIP.AccessibleDescription = resources.GetString("TextZIP.AccessibleDescription")
        Me.TextZIP.AccessibleName = resources.GetString("TextZIP.AccessibleName")
        Me.TextZIP.Anchor = CType(resources.GetObject("TextZIP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextZIP.AutoSize = CType(resources.GetObject("TextZIP.AutoSize"), Boolean)
        Me.TextZIP.BackgroundImage = CType(resources.GetObject("TextZIP.BackgroundImage"), System.Drawing.Image)
        Me.TextZIP.Dock = CType(resources.GetObject("TextZIP.Dock"), System.Windows.Forms.DockStyle)
        Me.TextZIP.Enabled = CType(resources.GetObject("TextZIP.Enabled"), Boolean)
        Me.TextZIP.Font = CType(resources.GetObject("TextZIP.Font"), System.Drawing.Font)
        Me.TextZIP.ImeMode = CType(resources.GetObject("TextZIP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextZIP.Location = CType(resources.GetObject("TextZIP.Location"), System.Drawing.Point)
        Me.TextZIP.MaxLength = CType(resources.GetObject("TextZIP.MaxLength"), Integer)
        Me.TextZIP.Multiline = CType(resources.GetObject("TextZIP.Multiline"), Boolean)
        Me.TextZIP.Name = "TextZIP"
        Me.TextZIP.PasswordChar = CType(resources.GetObject("TextZIP.PasswordChar"), Char)
        Me.TextZIP.RightToLeft = CType(resources.GetObject("TextZIP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextZIP.ScrollBars = CType(resources.GetObject("TextZIP.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextZIP.Size = CType(resources.GetObject("TextZIP.Size"), System.Drawing.Size)
        Me.TextZIP.TabIndex = CType(resources.GetObject("TextZIP.TabIndex"), Integer)
        Me.TextZIP.Text = resources.GetString("TextZIP.Text")
        Me.TextZIP.TextAlign = CType(resources.GetObject("TextZIP.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextZIP.Visible = CType(resources.GetObject("TextZIP.Visible"), Boolean)
        Me.TextZIP.WordWrap = CType(resources.GetObject("TextZIP.WordWrap"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'cboCountry
        '
        Me.cboCountry.AccessibleDescription = resources.GetString("cboCountry.AccessibleDescription")
        Me.cboCountry.AccessibleName = resources.GetString("cboCountry.AccessibleName")
        Me.cboCountry.Anchor = CType(resources.GetObject("cboCountry.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboCountry.BackgroundImage = CType(resources.GetObject("cboCountry.BackgroundImage"), System.Drawing.Image)
        Me.cboCountry.Dock = CType(resources.GetObject("cboCountry.Dock"), System.Windows.Forms.DockStyle)
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.Enabled = CType(resources.GetObject("cboCountry.Enabled"), Boolean)
        Me.cboCountry.Font = CType(resources.GetObject("cboCountry.Font"), System.Drawing.Font)
        Me.cboCountry.ImeMode = CType(resources.GetObject("cboCountry.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboCountry.IntegralHeight = CType(resources.GetObject("cboCountry.IntegralHeight"), Boolean)
        Me.cboCountry.ItemHeight = CType(resources.GetObject("cboCountry.ItemHeight"), Integer)
        Me.cboCountry.Location = CType(resources.GetObject("cboCountry.Location"), System.Drawing.Point)
        Me.cboCountry.MaxDropDownItems = CType(resources.GetObject("cboCountry.MaxDropDownItems"), Integer)
        Me.cboCountry.MaxLength = CType(resources.GetObject("cboCountry.MaxLength"), Integer)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.RightToLeft = CType(resources.GetObject("cboCountry.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboCountry.Size = CType(resources.GetObject("cboCountry.Size"), System.Drawing.Size)
        Me.cboCountry.Sorted = True
        Me.cboCountry.TabIndex = CType(resources.GetObject("cboCountry.TabIndex"), Integer)
        Me.cboCountry.Text = resources.GetString("cboCountry.Text")
        Me.cboCountry.Visible = CType(resources.GetObject("cboCountry.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'TextPhone
        '
        Me.TextPhone.AccessibleDescription = resources.GetString("TextPhone.AccessibleDescription")
        Me.TextPhone.AccessibleName = resources.GetString("TextPhone.AccessibleName")
        Me.TextPhone.Anchor = CType(resources.GetObject("TextPhone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextPhone.AutoSize = CType(resources.GetObject("TextPhone.AutoSize"), Boolean)
        Me.TextPhone.BackgroundImage = CType(resources.GetObject("TextPhone.BackgroundImage"), System.Drawing.Image)
        Me.TextPhone.Dock = CType(resources.GetObject("TextPhone.Dock"), System.Windows.Forms.DockStyle)
        Me.TextPhone.Enabled = CType(resources.GetObject("TextPhone.Enabled"), Boolean)
        Me.TextPhone.Font = CType(resources.GetObject("TextPhone.Font"), System.Drawing.Font)
        Me.TextPhone.ImeMode = CType(resources.GetObject("TextPhone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextPhone.Location = CType(resources.GetObject("TextPhone.Location"), System.Drawing.Point)
        Me.TextPhone.MaxLength = CType(resources.GetObject("TextPhone.MaxLength"), Integer)
        Me.TextPhone.Multiline = CType(resources.GetObject("TextPhone.Multiline"), Boolean)
        Me.TextPhone.Name = "TextPhone"
        Me.TextPhone.PasswordChar = CType(resources.GetObject("TextPhone.PasswordChar"), Char)
        Me.TextPhone.RightToLeft = CType(resources.GetObject("TextPhone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextPhone.ScrollBars = CType(resources.GetObject("TextPhone.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextPhone.Size = CType(resources.GetObject("TextPhone.Size"), System.Drawing.Size)
        Me.TextPhone.TabIndex = CType(resources.GetObject("TextPhone.TabIndex"), Integer)
        Me.TextPhone.Text = resources.GetString("TextPhone.Text")
        Me.TextPhone.TextAlign = CType(resources.GetObject("TextPhone.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextPhone.Visible = CType(resources.GetObject("TextPhone.Visible"), Boolean)
        Me.TextPhone.WordWrap = CType(resources.GetObject("TextPhone.WordWrap"), Boolean)
        '
        'Label17
        '
        Me.Label17.AccessibleDescription = resources.GetString("Label17.AccessibleDescription")
        Me.Label17.AccessibleName = resources.GetString("Label17.AccessibleName")
        Me.Label17.Anchor = CType(resources.GetObject("Label17.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = CType(resources.GetObject("Label17.AutoSize"), Boolean)
        Me.Label17.Dock = CType(resources.GetObject("Label17.Dock"), System.Windows.Forms.DockStyle)
        Me.Label17.Enabled = CType(resources.GetObject("Label17.Enabled"), Boolean)
        Me.Label17.Font = CType(resources.GetObject("Label17.Font"), System.Drawing.Font)
        Me.Label17.Image = CType(resources.GetObject("Label17.Image"), System.Drawing.Image)
        Me.Label17.ImageAlign = CType(resources.GetObject("Label17.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label17.ImageIndex = CType(resources.GetObject("Label17.ImageIndex"), Integer)
        Me.Label17.ImeMode = CType(resources.GetObject("Label17.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label17.Location = CType(resources.GetObject("Label17.Location"), System.Drawing.Point)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = CType(resources.GetObject("Label17.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label17.Size = CType(resources.GetObject("Label17.Size"), System.Drawing.Size)
        Me.Label17.TabIndex = CType(resources.GetObject("Label17.TabIndex"), Integer)
        Me.Label17.Text = resources.GetString("Label17.Text")
        Me.Label17.TextAlign = CType(resources.GetObject("Label17.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
        '
        'TextFax
        '
        Me.TextFax.AccessibleDescription = resources.GetString("TextFax.AccessibleDescription")
        Me.TextFax.AccessibleName = resources.GetString("TextFax.AccessibleName")
        Me.TextFax.Anchor = CType(resources.GetObject("TextFax.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFax.AutoSize = CType(resources.GetObject("TextFax.AutoSize"), Boolean)
        Me.TextFax.BackgroundImage = CType(resources.GetObject("TextFax.BackgroundImage"), System.Drawing.Image)
        Me.TextFax.Dock = CType(resources.GetObject("TextFax.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFax.Enabled = CType(resources.GetObject("TextFax.Enabled"), Boolean)
        Me.TextFax.Font = CType(resources.GetObject("TextFax.Font"), System.Drawing.Font)
        Me.TextFax.ImeMode = CType(resources.GetObject("TextFax.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFax.Location = CType(resources.GetObject("TextFax.Location"), System.Drawing.Point)
        Me.TextFax.MaxLength = CType(resources.GetObject("TextFax.MaxLength"), Integer)
        Me.TextFax.Multiline = CType(resources.GetObject("TextFax.Multiline"), Boolean)
        Me.TextFax.Name = "TextFax"
        Me.TextFax.PasswordChar = CType(resources.GetObject("TextFax.PasswordChar"), Char)
        Me.TextFax.RightToLeft = CType(resources.GetObject("TextFax.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFax.ScrollBars = CType(resources.GetObject("TextFax.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextFax.Size = CType(resources.GetObject("TextFax.Size"), System.Drawing.Size)
        Me.TextFax.TabIndex = CType(resources.GetObject("TextFax.TabIndex"), Integer)
        Me.TextFax.Text = resources.GetString("TextFax.Text")
        Me.TextFax.TextAlign = CType(resources.GetObject("TextFax.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextFax.Visible = CType(resources.GetObject("TextFax.Visible"), Boolean)
        Me.TextFax.WordWrap = CType(resources.GetObject("TextFax.WordWrap"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.txtBypass)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextFirstName)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextName)
        Me.GroupBox1.Controls.Add(Me.TextSERIALNO1)
        Me.GroupBox1.Controls.Add(Me.TextEmail)
        Me.GroupBox1.Controls.Add(Me.TextAKEY1)
        Me.GroupBox1.Controls.Add(Me.TextAKEY2)
        Me.GroupBox1.Controls.Add(Me.TextSERIALNO3)
        Me.GroupBox1.Controls.Add(Me.TextAKEY3)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.TextSERIALNO2)
        Me.GroupBox1.Controls.Add(Me.ButBuyNow)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'txtBypass
        '
        Me.txtBypass.AccessibleDescription = resources.GetString("txtBypass.AccessibleDescription")
        Me.txtBypass.AccessibleName = resources.GetString("txtBypass.AccessibleName")
        Me.txtBypass.Anchor = CType(resources.GetObject("txtBypass.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtBypass.AutoSize = CType(resources.GetObject("txtBypass.AutoSize"), Boolean)
        Me.txtBypass.BackColor = System.Drawing.Color.Yellow
        Me.txtBypass.BackgroundImage = CType(resources.GetObject("txtBypass.BackgroundImage"), System.Drawing.Image)
        Me.txtBypass.Dock = CType(resources.GetObject("txtBypass.Dock"), System.Windows.Forms.DockStyle)
        Me.txtBypass.Enabled = CType(resources.GetObject("txtBypass.Enabled"), Boolean)
        Me.txtBypass.Font = CType(resources.GetObject("txtBypass.Font"), System.Drawing.Font)
        Me.txtBypass.ForeColor = System.Drawing.Color.Black
        Me.txtBypass.ImeMode = CType(resources.GetObject("txtBypass.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtBypass.Location = CType(resources.GetObject("txtBypass.Location"), System.Drawing.Point)
        Me.txtBypass.MaxLength = CType(resources.GetObject("txtBypass.MaxLength"), Integer)
        Me.txtBypass.Multiline = CType(resources.GetObject("txtBypass.Multiline"), Boolean)
        Me.txtBypass.Name = "txtBypass"
        Me.txtBypass.PasswordChar = CType(resources.GetObject("txtBypass.PasswordChar"), Char)
        Me.txtBypass.RightToLeft = CType(resources.GetObject("txtBypass.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtBypass.ScrollBars = CType(resources.GetObject("txtBypass.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtBypass.Size = CType(resources.GetObject("txtBypass.Size"), System.Drawing.Size)
        Me.txtBypass.TabIndex = CType(resources.GetObject("txtBypass.TabIndex"), Integer)
        Me.txtBypass.Text = resources.GetString("txtBypass.Text")
        Me.txtBypass.TextAlign = CType(resources.GetObject("txtBypass.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtBypass.Visible = CType(resources.GetObject("txtBypass.Visible"), Boolean)
        Me.txtBypass.WordWrap = CType(resources.GetObject("txtBypass.WordWrap"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.TextCity)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.cboCountry)
        Me.GroupBox2.Controls.Add(Me.TextAddr1)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.TextFax)
        Me.GroupBox2.Controls.Add(Me.TextZIP)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.TextCIE)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.TextAddr2)
        Me.GroupBox2.Controls.Add(Me.TextPhone)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.TextState)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = resources.GetString("LinkLabel1.AccessibleDescription")
        Me.LinkLabel1.AccessibleName = resources.GetString("LinkLabel1.AccessibleName")
        Me.LinkLabel1.Anchor = CType(resources.GetObject("LinkLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = CType(resources.GetObject("LinkLabel1.AutoSize"), Boolean)
        Me.LinkLabel1.Dock = CType(resources.GetObject("LinkLabel1.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel1.Enabled = CType(resources.GetObject("LinkLabel1.Enabled"), Boolean)
        Me.LinkLabel1.Font = CType(resources.GetObject("LinkLabel1.Font"), System.Drawing.Font)
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = CType(resources.GetObject("LinkLabel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.ImageIndex = CType(resources.GetObject("LinkLabel1.ImageIndex"), Integer)
        Me.LinkLabel1.ImeMode = CType(resources.GetObject("LinkLabel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel1.LinkArea = CType(resources.GetObject("LinkLabel1.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel1.Location = CType(resources.GetObject("LinkLabel1.Location"), System.Drawing.Point)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.RightToLeft = CType(resources.GetObject("LinkLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel1.Size = CType(resources.GetObject("LinkLabel1.Size"), System.Drawing.Size)
        Me.LinkLabel1.TabIndex = CType(resources.GetObject("LinkLabel1.TabIndex"), Integer)
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = resources.GetString("LinkLabel1.Text")
        Me.LinkLabel1.TextAlign = CType(resources.GetObject("LinkLabel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.Visible = CType(resources.GetObject("LinkLabel1.Visible"), Boolean)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AccessibleDescription = resources.GetString("LinkLabel2.AccessibleDescription")
        Me.LinkLabel2.AccessibleName = resources.GetString("LinkLabel2.AccessibleName")
        Me.LinkLabel2.Anchor = CType(resources.GetObject("LinkLabel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = CType(resources.GetObject("LinkLabel2.AutoSize"), Boolean)
        Me.LinkLabel2.Dock = CType(resources.GetObject("LinkLabel2.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel2.Enabled = CType(resources.GetObject("LinkLabel2.Enabled"), Boolean)
        Me.LinkLabel2.Font = CType(resources.GetObject("LinkLabel2.Font"), System.Drawing.Font)
        Me.LinkLabel2.Image = CType(resources.GetObject("LinkLabel2.Image"), System.Drawing.Image)
        Me.LinkLabel2.ImageAlign = CType(resources.GetObject("LinkLabel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.ImageIndex = CType(resources.GetObject("LinkLabel2.ImageIndex"), Integer)
        Me.LinkLabel2.ImeMode = CType(resources.GetObject("LinkLabel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel2.LinkArea = CType(resources.GetObject("LinkLabel2.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel2.Location = CType(resources.GetObject("LinkLabel2.Location"), System.Drawing.Point)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.RightToLeft = CType(resources.GetObject("LinkLabel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel2.Size = CType(resources.GetObject("LinkLabel2.Size"), System.Drawing.Size)
        Me.LinkLabel2.TabIndex = CType(resources.GetObject("LinkLabel2.TabIndex"), Integer)
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = resources.GetString("LinkLabel2.Text")
        Me.LinkLabel2.TextAlign = CType(resources.GetObject("LinkLabel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.Visible = CType(resources.GetObject("LinkLabel2.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10000
        '
        'FormRegister
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ButOK)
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
        Me.Name = "FormRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
