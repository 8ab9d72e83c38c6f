Partial Class FormEStat
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TabEStat As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextPageName As System.Windows.Forms.TextBox
    Friend WithEvents TextSectionName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ButGetSerialNumber As System.Windows.Forms.Button
    Friend WithEvents ComboSerialNumber As System.Windows.Forms.ComboBox
    Friend WithEvents TextWebSite As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextEmail As System.Windows.Forms.TextBox
    Friend WithEvents TextPassword As System.Windows.Forms.TextBox
    Friend WithEvents TextLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButViewAccount As System.Windows.Forms.Button
    Friend WithEvents ButAbout As System.Windows.Forms.Button

    ''' <summary>Procédure de conception Windows Form - ne pas la modifier à l'aide de l'éditeur de code</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormEStat))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabEStat = New System.Windows.Forms.TabPage
        Me.ButViewAccount = New System.Windows.Forms.Button
        Me.TextWebSite = New System.Windows.Forms.TextBox
        Me.TextEmail = New System.Windows.Forms.TextBox
        Me.TextPassword = New System.Windows.Forms.TextBox
        Me.TextLogin = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ComboSerialNumber = New System.Windows.Forms.ComboBox
        Me.ButAbout = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ButGetSerialNumber = New System.Windows.Forms.Button
        Me.TextSectionName = New System.Windows.Forms.TextBox
        Me.TextPageName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabEStat.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ButHelp)
        Me.Panel1.Controls.Add(Me.ButOk)
        Me.Panel1.Controls.Add(Me.ButCancel)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = resources.GetString("ButHelp.AccessibleDescription")
        Me.ButHelp.AccessibleName = resources.GetString("ButHelp.AccessibleName")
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
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabEStat)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabEStat
        '
        Me.TabEStat.AccessibleDescription = resources.GetString("TabEStat.AccessibleDescription")
        Me.TabEStat.AccessibleName = resources.GetString("TabEStat.AccessibleName")
        Me.TabEStat.Anchor = CType(resources.GetObject("TabEStat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabEStat.AutoScroll = CType(resources.GetObject("TabEStat.AutoScroll"), Boolean)
        Me.TabEStat.AutoScrollMargin = CType(resources.GetObject("TabEStat.AutoScrollMargin"), System.Drawing.Size)
        Me.TabEStat.AutoScrollMinSize = CType(resources.GetObject("TabEStat.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabEStat.BackgroundImage = CType(resources.GetObject("TabEStat.BackgroundImage"), System.Drawing.Image)
        Me.TabEStat.Controls.Add(Me.ButViewAccount)
        Me.TabEStat.Controls.Add(Me.TextWebSite)
        Me.TabEStat.Controls.Add(Me.TextEmail)
        Me.TabEStat.Controls.Add(Me.TextPassword)
        Me.TabEStat.Controls.Add(Me.TextLogin)
        Me.TabEStat.Controls.Add(Me.Label6)
        Me.TabEStat.Controls.Add(Me.Label7)
        Me.TabEStat.Controls.Add(Me.Label8)
        Me.TabEStat.Controls.Add(Me.ComboSerialNumber)
        Me.TabEStat.Controls.Add(Me.ButAbout)
        Me.TabEStat.Controls.Add(Me.Label4)
        Me.TabEStat.Controls.Add(Me.GroupBox1)
        Me.TabEStat.Controls.Add(Me.ButGetSerialNumber)
        Me.TabEStat.Controls.Add(Me.TextSectionName)
        Me.TabEStat.Controls.Add(Me.TextPageName)
        Me.TabEStat.Controls.Add(Me.Label3)
        Me.TabEStat.Controls.Add(Me.Label2)
        Me.TabEStat.Controls.Add(Me.Label1)
        Me.TabEStat.Controls.Add(Me.Label35)
        Me.TabEStat.Controls.Add(Me.GroupBox7)
        Me.TabEStat.Controls.Add(Me.Label5)
        Me.TabEStat.Dock = CType(resources.GetObject("TabEStat.Dock"), System.Windows.Forms.DockStyle)
        Me.TabEStat.Enabled = CType(resources.GetObject("TabEStat.Enabled"), Boolean)
        Me.TabEStat.Font = CType(resources.GetObject("TabEStat.Font"), System.Drawing.Font)
        Me.TabEStat.ImageIndex = CType(resources.GetObject("TabEStat.ImageIndex"), Integer)
        Me.TabEStat.ImeMode = CType(resources.GetObject("TabEStat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabEStat.Location = CType(resources.GetObject("TabEStat.Location"), System.Drawing.Point)
        Me.TabEStat.Name = "TabEStat"
        Me.TabEStat.RightToLeft = CType(resources.GetObject("TabEStat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabEStat.Size = CType(resources.GetObject("TabEStat.Size"), System.Drawing.Size)
        Me.TabEStat.TabIndex = CType(resources.GetObject("TabEStat.TabIndex"), Integer)
        Me.TabEStat.Text = resources.GetString("TabEStat.Text")
        Me.TabEStat.ToolTipText = resources.GetString("TabEStat.ToolTipText")
        Me.TabEStat.Visible = CType(resources.GetObject("TabEStat.Visible"), Boolean)
        '
        'ButViewAccount
        '
        Me.ButViewAccount.AccessibleDescription = resources.GetString("ButViewAccount.AccessibleDescription")
        Me.ButViewAccount.AccessibleName = resources.GetString("ButViewAccount.AccessibleName")
        Me.ButViewAccount.Anchor = CType(resources.GetObject("ButViewAccount.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButViewAccount.BackgroundImage = CType(resources.GetObject("ButViewAccount.BackgroundImage"), System.Drawing.Image)
        Me.ButViewAccount.Dock = CType(resources.GetObject("ButViewAccount.Dock"), System.Windows.Forms.DockStyle)
        Me.ButViewAccount.Enabled = CType(resources.GetObject("ButViewAccount.Enabled"), Boolean)
        Me.ButViewAccount.FlatStyle = CType(resources.GetObject("ButViewAccount.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButViewAccount.Font = CType(resources.GetObject("ButViewAccount.Font"), System.Drawing.Font)
        Me.ButViewAccount.Image = CType(resources.GetObject("ButViewAccount.Image"), System.Drawing.Image)
        Me.ButViewAccount.ImageAlign = CType(resources.GetObject("ButViewAccount.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButViewAccount.ImageIndex = CType(resources.GetObject("ButViewAccount.ImageIndex"), Integer)
        Me.ButViewAccount.ImeMode = CType(resources.GetObject("ButViewAccount.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButViewAccount.Location = CType(resources.GetObject("ButViewAccount.Location"), System.Drawing.Point)
        Me.ButViewAccount.Name = "ButViewAccount"
        Me.ButViewAccount.RightToLeft = CType(resources.GetObject("ButViewAccount.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButViewAccount.Size = CType(resources.GetObject("ButViewAccount.Size"), System.Drawing.Size)
        Me.ButViewAccount.TabIndex = CType(resources.GetObject("ButViewAccount.TabIndex"), Integer)
        Me.ButViewAccount.Text = resources.GetString("ButViewAccount.Text")
        Me.ButViewAccount.TextAlign = CType(resources.GetObject("ButViewAccount.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButViewAccount.Visible = CType(resources.GetObject("ButViewAccount.Visible"), Boolean)
        '
        'TextWebSite
        '
        Me.TextWebSite.AccessibleDescription = resources.GetString("TextWebSite.AccessibleDescription")
        Me.TextWebSite.AccessibleName = resources.GetString("TextWebSite.AccessibleName")
        Me.TextWebSite.Anchor = CType(resources.GetObject("TextWebSite.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextWebSite.AutoSize = CType(resources.GetObject("TextWebSite.AutoSize"), Boolean)
        Me.TextWebSite.BackgroundImage = CType(resources.GetObject("TextWebSite.BackgroundImage"), System.Drawing.Image)
        Me.TextWebSite.Dock = CType(resources.GetObject("TextWebSite.Dock"), System.Windows.Forms.DockStyle)
        Me.TextWebSite.Enabled = CType(resources.GetObject("TextWebSite.Enabled"), Boolean)
        Me.TextWebSite.Font = CType(resources.GetObject("TextWebSite.Font"), System.Drawing.Font)
        Me.TextWebSite.ImeMode = CType(resources.GetObject("TextWebSite.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextWebSite.Location = CType(resources.GetObject("TextWebSite.Location"), System.Drawing.Point)
        Me.TextWebSite.MaxLength = CType(resources.GetObject("TextWebSite.MaxLength"), Integer)
        Me.TextWebSite.Multiline = CType(resources.GetObject("TextWebSite.Multiline"), Boolean)
        Me.TextWebSite.Name = "TextWebSite"
        Me.TextWebSite.PasswordChar = CType(resources.GetObject("TextWebSite.PasswordChar"), Char)
        Me.TextWebSite.ReadOnly = True
        Me.TextWebSite.RightToLeft = CType(resources.GetObject("TextWebSite.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextWebSite.ScrollBars = CType(resources.GetObject("TextWebSite.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextWebSite.Size = CType(resources.GetObject("TextWebSite.Size"), System.Drawing.Size)
        Me.TextWebSite.TabIndex = CType(resources.GetObject("TextWebSite.TabIndex"), Integer)
        Me.TextWebSite.Text = resources.GetString("TextWebSite.Text")
        Me.TextWebSite.TextAlign = CType(resources.GetObject("TextWebSite.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextWebSite.Visible = CType(resources.GetObject("TextWebSite.Visible"), Boolean)
        Me.TextWebSite.WordWrap = CType(resources.GetObject("TextWebSite.WordWrap"), Boolean)
        '
        'TextEmail
        '
        Me.TextEmail.AccessibleDescription = resources.GetString("TextEmail.AccessibleDescription")
        Me.TextEmail.AccessibleName = resources.GetString("TextEmail.AccessibleName")
        Me.TextEmail.Anchor = CType(resources.GetObject("TextEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextEmail.AutoSize = CType(resources.GetObject("TextEmail.AutoSize"), Boolean)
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
        Me.TextEmail.ReadOnly = True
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
        Me.TextPassword.AccessibleDescription = resources.GetString("TextPassword.AccessibleDescription")
        Me.TextPassword.AccessibleName = resources.GetString("TextPassword.AccessibleName")
        Me.TextPassword.Anchor = CType(resources.GetObject("TextPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextPassword.AutoSize = CType(resources.GetObject("TextPassword.AutoSize"), Boolean)
        Me.TextPassword.BackgroundImage = CType(resources.GetObject("TextPassword.BackgroundImage"), System.Drawing.Image)
        Me.TextPassword.Dock = CType(resources.GetObject("TextPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.TextPassword.Enabled = CType(resources.GetObject("TextPassword.Enabled"), Boolean)
        Me.TextPassword.Font = CType(resources.GetObject("TextPassword.Font"), System.Drawing.Font)
        Me.TextPassword.ImeMode = CType(resources.GetObject("TextPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextPassword.Location = CType(resources.GetObject("TextPassword.Location"), System.Drawing.Point)
        Me.TextPassword.MaxLength = CType(resources.GetObject("TextPassword.MaxLength"), Integer)
        Me.TextPassword.Multiline = CType(resources.GetObject("TextPassword.Multiline"), Boolean)
        Me.TextPassword.Name = "TextPassword"
        Me.TextPassword.PasswordChar = CType(resources.GetObject("TextPassword.PasswordChar"), Char)
        Me.TextPassword.ReadOnly = True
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
        Me.TextLogin.AccessibleDescription = resources.GetString("TextLogin.AccessibleDescription")
        Me.TextLogin.AccessibleName = resources.GetString("TextLogin.AccessibleName")
        Me.TextLogin.Anchor = CType(resources.GetObject("TextLogin.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextLogin.AutoSize = CType(resources.GetObject("TextLogin.AutoSize"), Boolean)
        Me.TextLogin.BackgroundImage = CType(resources.GetObject("TextLogin.BackgroundImage"), System.Drawing.Image)
        Me.TextLogin.Dock = CType(resources.GetObject("TextLogin.Dock"), System.Windows.Forms.DockStyle)
        Me.TextLogin.Enabled = CType(resources.GetObject("TextLogin.Enabled"), Boolean)
        Me.TextLogin.Font = CType(resources.GetObject("TextLogin.Font"), System.Drawing.Font)
        Me.TextLogin.ImeMode = CType(resources.GetObject("TextLogin.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextLogin.Location = CType(resources.GetObject("TextLogin.Location"), System.Drawing.Point)
        Me.TextLogin.MaxLength = CType(resources.GetObject("TextLogin.MaxLength"), Integer)
        Me.TextLogin.Multiline = CType(resources.GetObject("TextLogin.Multiline"), Boolean)
        Me.TextLogin.Name = "TextLogin"
        Me.TextLogin.PasswordChar = CType(resources.GetObject("TextLogin.PasswordChar"), Char)
        Me.TextLogin.ReadOnly = True
        Me.TextLogin.RightToLeft = CType(resources.GetObject("TextLogin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextLogin.ScrollBars = CType(resources.GetObject("TextLogin.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextLogin.Size = CType(resources.GetObject("TextLogin.Size"), System.Drawing.Size)
        Me.TextLogin.TabIndex = CType(resources.GetObject("TextLogin.TabIndex"), Integer)
        Me.TextLogin.Text = resources.GetString("TextLogin.Text")
        Me.TextLogin.TextAlign = CType(resources.GetObject("TextLogin.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextLogin.Visible = CType(resources.GetObject("TextLogin.Visible"), Boolean)
        Me.TextLogin.WordWrap = CType(resources.GetObject("TextLogin.WordWrap"), Boolean)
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
        'ComboSerialNumber
        '
        Me.ComboSerialNumber.AccessibleDescription = resources.GetString("ComboSerialNumber.AccessibleDescription")
        Me.ComboSerialNumber.AccessibleName = resources.GetString("ComboSerialNumber.AccessibleName")
        Me.ComboSerialNumber.Anchor = CType(resources.GetObject("ComboSerialNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboSerialNumber.BackgroundImage = CType(resources.GetObject("ComboSerialNumber.BackgroundImage"), System.Drawing.Image)
        Me.ComboSerialNumber.Dock = CType(resources.GetObject("ComboSerialNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboSerialNumber.Enabled = CType(resources.GetObject("ComboSerialNumber.Enabled"), Boolean)
        Me.ComboSerialNumber.Font = CType(resources.GetObject("ComboSerialNumber.Font"), System.Drawing.Font)
        Me.ComboSerialNumber.ImeMode = CType(resources.GetObject("ComboSerialNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboSerialNumber.IntegralHeight = CType(resources.GetObject("ComboSerialNumber.IntegralHeight"), Boolean)
        Me.ComboSerialNumber.ItemHeight = CType(resources.GetObject("ComboSerialNumber.ItemHeight"), Integer)
        Me.ComboSerialNumber.Location = CType(resources.GetObject("ComboSerialNumber.Location"), System.Drawing.Point)
        Me.ComboSerialNumber.MaxDropDownItems = CType(resources.GetObject("ComboSerialNumber.MaxDropDownItems"), Integer)
        Me.ComboSerialNumber.MaxLength = CType(resources.GetObject("ComboSerialNumber.MaxLength"), Integer)
        Me.ComboSerialNumber.Name = "ComboSerialNumber"
        Me.ComboSerialNumber.RightToLeft = CType(resources.GetObject("ComboSerialNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboSerialNumber.Size = CType(resources.GetObject("ComboSerialNumber.Size"), System.Drawing.Size)
        Me.ComboSerialNumber.TabIndex = CType(resources.GetObject("ComboSerialNumber.TabIndex"), Integer)
        Me.ComboSerialNumber.Text = resources.GetString("ComboSerialNumber.Text")
        Me.ComboSerialNumber.Visible = CType(resources.GetObject("ComboSerialNumber.Visible"), Boolean)
        '
        'ButAbout
        '
        Me.ButAbout.AccessibleDescription = resources.GetString("ButAbout.AccessibleDescription")
        Me.ButAbout.AccessibleName = resources.GetString("ButAbout.AccessibleName")
        Me.ButAbout.Anchor = CType(resources.GetObject("ButAbout.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButAbout.BackgroundImage = CType(resources.GetObject("ButAbout.BackgroundImage"), System.Drawing.Image)
        Me.ButAbout.Dock = CType(resources.GetObject("ButAbout.Dock"), System.Windows.Forms.DockStyle)
        Me.ButAbout.Enabled = CType(resources.GetObject("ButAbout.Enabled"), Boolean)
        Me.ButAbout.FlatStyle = CType(resources.GetObject("ButAbout.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButAbout.Font = CType(resources.GetObject("ButAbout.Font"), System.Drawing.Font)
        Me.ButAbout.Image = CType(resources.GetObject("ButAbout.Image"), System.Drawing.Image)
        Me.ButAbout.ImageAlign = CType(resources.GetObject("ButAbout.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButAbout.ImageIndex = CType(resources.GetObject("ButAbout.ImageIndex"), Integer)
        Me.ButAbout.ImeMode = CType(resources.GetObject("ButAbout.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButAbout.Location = CType(resources.GetObject("ButAbout.Location"), System.Drawing.Point)
        Me.ButAbout.Name = "ButAbout"
        Me.ButAbout.RightToLeft = CType(resources.GetObject("ButAbout.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButAbout.Size = CType(resources.GetObject("ButAbout.Size"), System.Drawing.Size)
        Me.ButAbout.TabIndex = CType(resources.GetObject("ButAbout.TabIndex"), Integer)
        Me.ButAbout.Text = resources.GetString("ButAbout.Text")
        Me.ButAbout.TextAlign = CType(resources.GetObject("ButAbout.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButAbout.Visible = CType(resources.GetObject("ButAbout.Visible"), Boolean)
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
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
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
        'ButGetSerialNumber
        '
        Me.ButGetSerialNumber.AccessibleDescription = resources.GetString("ButGetSerialNumber.AccessibleDescription")
        Me.ButGetSerialNumber.AccessibleName = resources.GetString("ButGetSerialNumber.AccessibleName")
        Me.ButGetSerialNumber.Anchor = CType(resources.GetObject("ButGetSerialNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButGetSerialNumber.BackgroundImage = CType(resources.GetObject("ButGetSerialNumber.BackgroundImage"), System.Drawing.Image)
        Me.ButGetSerialNumber.Dock = CType(resources.GetObject("ButGetSerialNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.ButGetSerialNumber.Enabled = CType(resources.GetObject("ButGetSerialNumber.Enabled"), Boolean)
        Me.ButGetSerialNumber.FlatStyle = CType(resources.GetObject("ButGetSerialNumber.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButGetSerialNumber.Font = CType(resources.GetObject("ButGetSerialNumber.Font"), System.Drawing.Font)
        Me.ButGetSerialNumber.Image = CType(resources.GetObject("ButGetSerialNumber.Image"), System.Drawing.Image)
        Me.ButGetSerialNumber.ImageAlign = CType(resources.GetObject("ButGetSerialNumber.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButGetSerialNumber.ImageIndex = CType(resources.GetObject("ButGetSerialNumber.ImageIndex"), Integer)
        Me.ButGetSerialNumber.ImeMode = CType(resources.GetObject("ButGetSerialNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButGetSerialNumber.Location = CType(resources.GetObject("ButGetSerialNumber.Location"), System.Drawing.Point)
        Me.ButGetSerialNumber.Name = "ButGetSerialNumber"
        Me.ButGetSerialNumber.RightToLeft = CType(resources.GetObject("ButGetSerialNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButGetSerialNumber.Size = CType(resources.GetObject("ButGetSerialNumber.Size"), System.Drawing.Size)
        Me.ButGetSerialNumber.TabIndex = CType(resources.GetObject("ButGetSerialNumber.TabIndex"), Integer)
        Me.ButGetSerialNumber.Text = resources.GetString("ButGetSerialNumber.Text")
        Me.ButGetSerialNumber.TextAlign = CType(resources.GetObject("ButGetSerialNumber.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButGetSerialNumber.Visible = CType(resources.GetObject("ButGetSerialNumber.Visible"), Boolean)
        '
        'TextSectionName
        '
        Me.TextSectionName.AccessibleDescription = resources.GetString("TextSectionName.AccessibleDescription")
        Me.TextSectionName.AccessibleName = resources.GetString("TextSectionName.AccessibleName")
        Me.TextSectionName.Anchor = CType(resources.GetObject("TextSectionName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSectionName.AutoSize = CType(resources.GetObject("TextSectionName.AutoSize"), Boolean)
        Me.TextSectionName.BackgroundImage = CType(resources.GetObject("TextSectionName.BackgroundImage"), System.Drawing.Image)
        Me.TextSectionName.Dock = CType(resources.GetObject("TextSectionName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSectionName.Enabled = CType(resources.GetObject("TextSectionName.Enabled"), Boolean)
        Me.TextSectionName.Font = CType(resources.GetObject("TextSectionName.Font"), System.Drawing.Font)
        Me.TextSectionName.ImeMode = CType(resources.GetObject("TextSectionName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSectionName.Location = CType(resources.GetObject("TextSectionName.Location"), System.Drawing.Point)
        Me.TextSectionName.MaxLength = CType(resources.GetObject("TextSectionName.MaxLength"), Integer)
        Me.TextSectionName.Multiline = CType(resources.GetObject("TextSectionName.Multiline"), Boolean)
        Me.TextSectionName.Name = "TextSectionName"
        Me.TextSectionName.PasswordChar = CType(resources.GetObject("TextSectionName.PasswordChar"), Char)
        Me.TextSectionName.RightToLeft = CType(resources.GetObject("TextSectionName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSectionName.ScrollBars = CType(resources.GetObject("TextSectionName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSectionName.Size = CType(resources.GetObject("TextSectionName.Size"), System.Drawing.Size)
        Me.TextSectionName.TabIndex = CType(resources.GetObject("TextSectionName.TabIndex"), Integer)
        Me.TextSectionName.Text = resources.GetString("TextSectionName.Text")
        Me.TextSectionName.TextAlign = CType(resources.GetObject("TextSectionName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSectionName.Visible = CType(resources.GetObject("TextSectionName.Visible"), Boolean)
        Me.TextSectionName.WordWrap = CType(resources.GetObject("TextSectionName.WordWrap"), Boolean)
        '
        'TextPageName
        '
        Me.TextPageName.AccessibleDescription = resources.GetString("TextPageName.AccessibleDescription")
        Me.TextPageName.AccessibleName = resources.GetString("TextPageName.AccessibleName")
        Me.TextPageName.Anchor = CType(resources.GetObject("TextPageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextPageName.AutoSize = CType(resources.GetObject("TextPageName.AutoSize"), Boolean)
        Me.TextPageName.BackgroundImage = CType(resources.GetObject("TextPageName.BackgroundImage"), System.Drawing.Image)
        Me.TextPageName.Dock = CType(resources.GetObject("TextPageName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextPageName.Enabled = CType(resources.GetObject("TextPageName.Enabled"), Boolean)
        Me.TextPageName.Font = CType(resources.GetObject("TextPageName.Font"), System.Drawing.Font)
        Me.TextPageName.ImeMode = CType(resources.GetObject("TextPageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextPageName.Location = CType(resources.GetObject("TextPageName.Location"), System.Drawing.Point)
        Me.TextPageName.MaxLength = CType(resources.GetObject("TextPageName.MaxLength"), Integer)
        Me.TextPageName.Multiline = CType(resources.GetObject("TextPageName.Multiline"), Boolean)
        Me.TextPageName.Name = "TextPageName"
        Me.TextPageName.PasswordChar = CType(resources.GetObject("TextPageName.PasswordChar"), Char)
        Me.TextPageName.RightToLeft = CType(resources.GetObject("TextPageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextPageName.ScrollBars = CType(resources.GetObject("TextPageName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextPageName.Size = CType(resources.GetObject("TextPageName.Size"), System.Drawing.Size)
        Me.TextPageName.TabIndex = CType(resources.GetObject("TextPageName.TabIndex"), Integer)
        Me.TextPageName.Text = resources.GetString("TextPageName.Text")
        Me.TextPageName.TextAlign = CType(resources.GetObject("TextPageName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextPageName.Visible = CType(resources.GetObject("TextPageName.Visible"), Boolean)
        Me.TextPageName.WordWrap = CType(resources.GetObject("TextPageName.WordWrap"), Boolean)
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
        'Label35
        '
        Me.Label35.AccessibleDescription = resources.GetString("Label35.AccessibleDescription")
        Me.Label35.AccessibleName = resources.GetString("Label35.AccessibleName")
        Me.Label35.Anchor = CType(resources.GetObject("Label35.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = CType(resources.GetObject("Label35.AutoSize"), Boolean)
        Me.Label35.Dock = CType(resources.GetObject("Label35.Dock"), System.Windows.Forms.DockStyle)
        Me.Label35.Enabled = CType(resources.GetObject("Label35.Enabled"), Boolean)
        Me.Label35.Font = CType(resources.GetObject("Label35.Font"), System.Drawing.Font)
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.ImageAlign = CType(resources.GetObject("Label35.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label35.ImageIndex = CType(resources.GetObject("Label35.ImageIndex"), Integer)
        Me.Label35.ImeMode = CType(resources.GetObject("Label35.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label35.Location = CType(resources.GetObject("Label35.Location"), System.Drawing.Point)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = CType(resources.GetObject("Label35.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label35.Size = CType(resources.GetObject("Label35.Size"), System.Drawing.Size)
        Me.Label35.TabIndex = CType(resources.GetObject("Label35.TabIndex"), Integer)
        Me.Label35.Text = resources.GetString("Label35.Text")
        Me.Label35.TextAlign = CType(resources.GetObject("Label35.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label35.Visible = CType(resources.GetObject("Label35.Visible"), Boolean)
        '
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = resources.GetString("GroupBox7.AccessibleDescription")
        Me.GroupBox7.AccessibleName = resources.GetString("GroupBox7.AccessibleName")
        Me.GroupBox7.Anchor = CType(resources.GetObject("GroupBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Dock = CType(resources.GetObject("GroupBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox7.Enabled = CType(resources.GetObject("GroupBox7.Enabled"), Boolean)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Font = CType(resources.GetObject("GroupBox7.Font"), System.Drawing.Font)
        Me.GroupBox7.ImeMode = CType(resources.GetObject("GroupBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox7.Location = CType(resources.GetObject("GroupBox7.Location"), System.Drawing.Point)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = CType(resources.GetObject("GroupBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox7.Size = CType(resources.GetObject("GroupBox7.Size"), System.Drawing.Size)
        Me.GroupBox7.TabIndex = CType(resources.GetObject("GroupBox7.TabIndex"), Integer)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = resources.GetString("GroupBox7.Text")
        Me.GroupBox7.Visible = CType(resources.GetObject("GroupBox7.Visible"), Boolean)
        '
        'GroupBox8
        '
        Me.GroupBox8.AccessibleDescription = resources.GetString("GroupBox8.AccessibleDescription")
        Me.GroupBox8.AccessibleName = resources.GetString("GroupBox8.AccessibleName")
        Me.GroupBox8.Anchor = CType(resources.GetObject("GroupBox8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackgroundImage = CType(resources.GetObject("GroupBox8.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox8.Dock = CType(resources.GetObject("GroupBox8.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox8.Enabled = CType(resources.GetObject("GroupBox8.Enabled"), Boolean)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox8.Font = CType(resources.GetObject("GroupBox8.Font"), System.Drawing.Font)
        Me.GroupBox8.ImeMode = CType(resources.GetObject("GroupBox8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox8.Location = CType(resources.GetObject("GroupBox8.Location"), System.Drawing.Point)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = CType(resources.GetObject("GroupBox8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox8.Size = CType(resources.GetObject("GroupBox8.Size"), System.Drawing.Size)
        Me.GroupBox8.TabIndex = CType(resources.GetObject("GroupBox8.TabIndex"), Integer)
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = resources.GetString("GroupBox8.Text")
        Me.GroupBox8.Visible = CType(resources.GetObject("GroupBox8.Visible"), Boolean)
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
        'TabGeneral
        '
        Me.TabGeneral.AccessibleDescription = resources.GetString("TabGeneral.AccessibleDescription")
        Me.TabGeneral.AccessibleName = resources.GetString("TabGeneral.AccessibleName")
        Me.TabGeneral.Anchor = CType(resources.GetObject("TabGeneral.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabGeneral.AutoScroll = CType(resources.GetObject("TabGeneral.AutoScroll"), Boolean)
        Me.TabGeneral.AutoScrollMargin = CType(resources.GetObject("TabGeneral.AutoScrollMargin"), System.Drawing.Size)
        Me.TabGeneral.AutoScrollMinSize = CType(resources.GetObject("TabGeneral.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabGeneral.BackgroundImage = CType(resources.GetObject("TabGeneral.BackgroundImage"), System.Drawing.Image)
        Me.TabGeneral.Controls.Add(Me.LmTabGeneral1)
        Me.TabGeneral.Dock = CType(resources.GetObject("TabGeneral.Dock"), System.Windows.Forms.DockStyle)
        Me.TabGeneral.Enabled = CType(resources.GetObject("TabGeneral.Enabled"), Boolean)
        Me.TabGeneral.Font = CType(resources.GetObject("TabGeneral.Font"), System.Drawing.Font)
        Me.TabGeneral.ImageIndex = CType(resources.GetObject("TabGeneral.ImageIndex"), Integer)
        Me.TabGeneral.ImeMode = CType(resources.GetObject("TabGeneral.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabGeneral.Location = CType(resources.GetObject("TabGeneral.Location"), System.Drawing.Point)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.RightToLeft = CType(resources.GetObject("TabGeneral.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabGeneral.Size = CType(resources.GetObject("TabGeneral.Size"), System.Drawing.Size)
        Me.TabGeneral.TabIndex = CType(resources.GetObject("TabGeneral.TabIndex"), Integer)
        Me.TabGeneral.Text = resources.GetString("TabGeneral.Text")
        Me.TabGeneral.ToolTipText = resources.GetString("TabGeneral.ToolTipText")
        Me.TabGeneral.Visible = CType(resources.GetObject("TabGeneral.Visible"), Boolean)
        '
        'LmTabGeneral1
        '
        Me.LmTabGeneral1.AccessibleDescription = resources.GetString("LmTabGeneral1.AccessibleDescription")
        Me.LmTabGeneral1.AccessibleName = resources.GetString("LmTabGeneral1.AccessibleName")
        Me.LmTabGeneral1.Anchor = CType(resources.GetObject("LmTabGeneral1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabGeneral1.AutoScroll = CType(resources.GetObject("LmTabGeneral1.AutoScroll"), Boolean)
        Me.LmTabGeneral1.AutoScrollMargin = CType(resources.GetObject("LmTabGeneral1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabGeneral1.AutoScrollMinSize = CType(resources.GetObject("LmTabGeneral1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabGeneral1.BackgroundImage = CType(resources.GetObject("LmTabGeneral1.BackgroundImage"), System.Drawing.Image)
        Me.LmTabGeneral1.Dock = CType(resources.GetObject("LmTabGeneral1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabGeneral1.Enabled = CType(resources.GetObject("LmTabGeneral1.Enabled"), Boolean)
        Me.LmTabGeneral1.Font = CType(resources.GetObject("LmTabGeneral1.Font"), System.Drawing.Font)
        Me.LmTabGeneral1.ImeMode = CType(resources.GetObject("LmTabGeneral1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabGeneral1.Location = CType(resources.GetObject("LmTabGeneral1.Location"), System.Drawing.Point)
        Me.LmTabGeneral1.Name = "LmTabGeneral1"
        Me.LmTabGeneral1.RightToLeft = CType(resources.GetObject("LmTabGeneral1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabGeneral1.Size = CType(resources.GetObject("LmTabGeneral1.Size"), System.Drawing.Size)
        Me.LmTabGeneral1.TabIndex = CType(resources.GetObject("LmTabGeneral1.TabIndex"), Integer)
        Me.LmTabGeneral1.Visible = CType(resources.GetObject("LmTabGeneral1.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'FormEStat
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "FormEStat"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabEStat.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
