<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormMetaGenerator
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextKeyWords As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextAuthor As System.Windows.Forms.TextBox
    Friend WithEvents TextLanguage As System.Windows.Forms.TextBox
    Friend WithEvents TextCreationDate As System.Windows.Forms.TextBox
    Friend WithEvents txtCharset As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMetaGenerator))
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextKeyWords = New System.Windows.Forms.TextBox
        Me.TextDescription = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextAuthor = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextLanguage = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextCreationDate = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtCharset = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'butOK
        '
        Me.butOK.AccessibleDescription = resources.GetString("butOK.AccessibleDescription")
        Me.butOK.AccessibleName = resources.GetString("butOK.AccessibleName")
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.Dock = CType(resources.GetObject("butOK.Dock"), System.Windows.Forms.DockStyle)
        Me.butOK.Enabled = CType(resources.GetObject("butOK.Enabled"), Boolean)
        Me.butOK.FlatStyle = CType(resources.GetObject("butOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOK.Font = CType(resources.GetObject("butOK.Font"), System.Drawing.Font)
        Me.butOK.Image = CType(resources.GetObject("butOK.Image"), System.Drawing.Image)
        Me.butOK.ImageAlign = CType(resources.GetObject("butOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOK.ImageIndex = CType(resources.GetObject("butOK.ImageIndex"), Integer)
        Me.butOK.ImeMode = CType(resources.GetObject("butOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOK.Location = CType(resources.GetObject("butOK.Location"), System.Drawing.Point)
        Me.butOK.Name = "butOK"
        Me.butOK.RightToLeft = CType(resources.GetObject("butOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOK.Size = CType(resources.GetObject("butOK.Size"), System.Drawing.Size)
        Me.butOK.TabIndex = CType(resources.GetObject("butOK.TabIndex"), Integer)
        Me.butOK.Text = resources.GetString("butOK.Text")
        Me.butOK.TextAlign = CType(resources.GetObject("butOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = resources.GetString("butCancel.AccessibleDescription")
        Me.butCancel.AccessibleName = resources.GetString("butCancel.AccessibleName")
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CType(resources.GetObject("butCancel.Enabled"), Boolean)
        Me.butCancel.FlatStyle = CType(resources.GetObject("butCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCancel.Font = CType(resources.GetObject("butCancel.Font"), System.Drawing.Font)
        Me.butCancel.Image = CType(resources.GetObject("butCancel.Image"), System.Drawing.Image)
        Me.butCancel.ImageAlign = CType(resources.GetObject("butCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.ImageIndex = CType(resources.GetObject("butCancel.ImageIndex"), Integer)
        Me.butCancel.ImeMode = CType(resources.GetObject("butCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCancel.Location = CType(resources.GetObject("butCancel.Location"), System.Drawing.Point)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.RightToLeft = CType(resources.GetObject("butCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCancel.Size = CType(resources.GetObject("butCancel.Size"), System.Drawing.Size)
        Me.butCancel.TabIndex = CType(resources.GetObject("butCancel.TabIndex"), Integer)
        Me.butCancel.Text = resources.GetString("butCancel.Text")
        Me.butCancel.TextAlign = CType(resources.GetObject("butCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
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
        'TextKeyWords
        '
        Me.TextKeyWords.AccessibleDescription = resources.GetString("TextKeyWords.AccessibleDescription")
        Me.TextKeyWords.AccessibleName = resources.GetString("TextKeyWords.AccessibleName")
        Me.TextKeyWords.Anchor = CType(resources.GetObject("TextKeyWords.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextKeyWords.AutoSize = CType(resources.GetObject("TextKeyWords.AutoSize"), Boolean)
        Me.TextKeyWords.BackgroundImage = CType(resources.GetObject("TextKeyWords.BackgroundImage"), System.Drawing.Image)
        Me.TextKeyWords.Dock = CType(resources.GetObject("TextKeyWords.Dock"), System.Windows.Forms.DockStyle)
        Me.TextKeyWords.Enabled = CType(resources.GetObject("TextKeyWords.Enabled"), Boolean)
        Me.TextKeyWords.Font = CType(resources.GetObject("TextKeyWords.Font"), System.Drawing.Font)
        Me.TextKeyWords.ImeMode = CType(resources.GetObject("TextKeyWords.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextKeyWords.Location = CType(resources.GetObject("TextKeyWords.Location"), System.Drawing.Point)
        Me.TextKeyWords.MaxLength = CType(resources.GetObject("TextKeyWords.MaxLength"), Integer)
        Me.TextKeyWords.Multiline = CType(resources.GetObject("TextKeyWords.Multiline"), Boolean)
        Me.TextKeyWords.Name = "TextKeyWords"
        Me.TextKeyWords.PasswordChar = CType(resources.GetObject("TextKeyWords.PasswordChar"), Char)
        Me.TextKeyWords.RightToLeft = CType(resources.GetObject("TextKeyWords.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextKeyWords.ScrollBars = CType(resources.GetObject("TextKeyWords.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextKeyWords.Size = CType(resources.GetObject("TextKeyWords.Size"), System.Drawing.Size)
        Me.TextKeyWords.TabIndex = CType(resources.GetObject("TextKeyWords.TabIndex"), Integer)
        Me.TextKeyWords.Text = resources.GetString("TextKeyWords.Text")
        Me.TextKeyWords.TextAlign = CType(resources.GetObject("TextKeyWords.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextKeyWords.Visible = CType(resources.GetObject("TextKeyWords.Visible"), Boolean)
        Me.TextKeyWords.WordWrap = CType(resources.GetObject("TextKeyWords.WordWrap"), Boolean)
        '
        'TextDescription
        '
        Me.TextDescription.AccessibleDescription = resources.GetString("TextDescription.AccessibleDescription")
        Me.TextDescription.AccessibleName = resources.GetString("TextDescription.AccessibleName")
        Me.TextDescription.Anchor = CType(resources.GetObject("TextDescription.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextDescription.AutoSize = CType(resources.GetObject("TextDescription.AutoSize"), Boolean)
        Me.TextDescription.BackgroundImage = CType(resources.GetObject("TextDescription.BackgroundImage"), System.Drawing.Image)
        Me.TextDescription.Dock = CType(resources.GetObject("TextDescription.Dock"), System.Windows.Forms.DockStyle)
        Me.TextDescription.Enabled = CType(resources.GetObject("TextDescription.Enabled"), Boolean)
        Me.TextDescription.Font = CType(resources.GetObject("TextDescription.Font"), System.Drawing.Font)
        Me.TextDescription.ImeMode = CType(resources.GetObject("TextDescription.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextDescription.Location = CType(resources.GetObject("TextDescription.Location"), System.Drawing.Point)
        Me.TextDescription.MaxLength = CType(resources.GetObject("TextDescription.MaxLength"), Integer)
        Me.TextDescription.Multiline = CType(resources.GetObject("TextDescription.Multiline"), Boolean)
        Me.TextDescription.Name = "TextDescription"
        Me.TextDescription.PasswordChar = CType(resources.GetObject("TextDescription.PasswordChar"), Char)
        Me.TextDescription.RightToLeft = CType(resources.GetObject("TextDescription.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextDescription.ScrollBars = CType(resources.GetObject("TextDescription.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextDescription.Size = CType(resources.GetObject("TextDescription.Size"), System.Drawing.Size)
        Me.TextDescription.TabIndex = CType(resources.GetObject("TextDescription.TabIndex"), Integer)
        Me.TextDescription.Text = resources.GetString("TextDescription.Text")
        Me.TextDescription.TextAlign = CType(resources.GetObject("TextDescription.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextDescription.Visible = CType(resources.GetObject("TextDescription.Visible"), Boolean)
        Me.TextDescription.WordWrap = CType(resources.GetObject("TextDescription.WordWrap"), Boolean)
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
        'TextAuthor
        '
        Me.TextAuthor.AccessibleDescription = resources.GetString("TextAuthor.AccessibleDescription")
        Me.TextAuthor.AccessibleName = resources.GetString("TextAuthor.AccessibleName")
        Me.TextAuthor.Anchor = CType(resources.GetObject("TextAuthor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAuthor.AutoSize = CType(resources.GetObject("TextAuthor.AutoSize"), Boolean)
        Me.TextAuthor.BackgroundImage = CType(resources.GetObject("TextAuthor.BackgroundImage"), System.Drawing.Image)
        Me.TextAuthor.Dock = CType(resources.GetObject("TextAuthor.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAuthor.Enabled = CType(resources.GetObject("TextAuthor.Enabled"), Boolean)
        Me.TextAuthor.Font = CType(resources.GetObject("TextAuthor.Font"), System.Drawing.Font)
        Me.TextAuthor.ImeMode = CType(resources.GetObject("TextAuthor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAuthor.Location = CType(resources.GetObject("TextAuthor.Location"), System.Drawing.Point)
        Me.TextAuthor.MaxLength = CType(resources.GetObject("TextAuthor.MaxLength"), Integer)
        Me.TextAuthor.Multiline = CType(resources.GetObject("TextAuthor.Multiline"), Boolean)
        Me.TextAuthor.Name = "TextAuthor"
        Me.TextAuthor.PasswordChar = CType(resources.GetObject("TextAuthor.PasswordChar"), Char)
        Me.TextAuthor.RightToLeft = CType(resources.GetObject("TextAuthor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAuthor.ScrollBars = CType(resources.GetObject("TextAuthor.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAuthor.Size = CType(resources.GetObject("TextAuthor.Size"), System.Drawing.Size)
        Me.TextAuthor.TabIndex = CType(resources.GetObject("TextAuthor.TabIndex"), Integer)
        Me.TextAuthor.Text = resources.GetString("TextAuthor.Text")
        Me.TextAuthor.TextAlign = CType(resources.GetObject("TextAuthor.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAuthor.Visible = CType(resources.GetObject("TextAuthor.Visible"), Boolean)
        Me.TextAuthor.WordWrap = CType(resources.GetObject("TextAuthor.WordWrap"), Boolean)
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
        'TextLanguage
        '
        Me.TextLanguage.AccessibleDescription = resources.GetString("TextLanguage.AccessibleDescription")
        Me.TextLanguage.AccessibleName = resources.GetString("TextLanguage.AccessibleName")
        Me.TextLanguage.Anchor = CType(resources.GetObject("TextLanguage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextLanguage.AutoSize = CType(resources.GetObject("TextLanguage.AutoSize"), Boolean)
        Me.TextLanguage.BackgroundImage = CType(resources.GetObject("TextLanguage.BackgroundImage"), System.Drawing.Image)
        Me.TextLanguage.Dock = CType(resources.GetObject("TextLanguage.Dock"), System.Windows.Forms.DockStyle)
        Me.TextLanguage.Enabled = CType(resources.GetObject("TextLanguage.Enabled"), Boolean)
        Me.TextLanguage.Font = CType(resources.GetObject("TextLanguage.Font"), System.Drawing.Font)
        Me.TextLanguage.ImeMode = CType(resources.GetObject("TextLanguage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextLanguage.Location = CType(resources.GetObject("TextLanguage.Location"), System.Drawing.Point)
        Me.TextLanguage.MaxLength = CType(resources.GetObject("TextLanguage.MaxLength"), Integer)
        Me.TextLanguage.Multiline = CType(resources.GetObject("TextLanguage.Multiline"), Boolean)
        Me.TextLanguage.Name = "TextLanguage"
        Me.TextLanguage.PasswordChar = CType(resources.GetObject("TextLanguage.PasswordChar"), Char)
        Me.TextLanguage.RightToLeft = CType(resources.GetObject("TextLanguage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextLanguage.ScrollBars = CType(resources.GetObject("TextLanguage.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextLanguage.Size = CType(resources.GetObject("TextLanguage.Size"), System.Drawing.Size)
        Me.TextLanguage.TabIndex = CType(resources.GetObject("TextLanguage.TabIndex"), Integer)
        Me.TextLanguage.Text = resources.GetString("TextLanguage.Text")
        Me.TextLanguage.TextAlign = CType(resources.GetObject("TextLanguage.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextLanguage.Visible = CType(resources.GetObject("TextLanguage.Visible"), Boolean)
        Me.TextLanguage.WordWrap = CType(resources.GetObject("TextLanguage.WordWrap"), Boolean)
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
        'TextCreationDate
        '
        Me.TextCreationDate.AccessibleDescription = resources.GetString("TextCreationDate.AccessibleDescription")
        Me.TextCreationDate.AccessibleName = resources.GetString("TextCreationDate.AccessibleName")
        Me.TextCreationDate.Anchor = CType(resources.GetObject("TextCreationDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextCreationDate.AutoSize = CType(resources.GetObject("TextCreationDate.AutoSize"), Boolean)
        Me.TextCreationDate.BackgroundImage = CType(resources.GetObject("TextCreationDate.BackgroundImage"), System.Drawing.Image)
        Me.TextCreationDate.Dock = CType(resources.GetObject("TextCreationDate.Dock"), System.Windows.Forms.DockStyle)
        Me.TextCreationDate.Enabled = CType(resources.GetObject("TextCreationDate.Enabled"), Boolean)
        Me.TextCreationDate.Font = CType(resources.GetObject("TextCreationDate.Font"), System.Drawing.Font)
        Me.TextCreationDate.ImeMode = CType(resources.GetObject("TextCreationDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextCreationDate.Location = CType(resources.GetObject("TextCreationDate.Location"), System.Drawing.Point)
        Me.TextCreationDate.MaxLength = CType(resources.GetObject("TextCreationDate.MaxLength"), Integer)
        Me.TextCreationDate.Multiline = CType(resources.GetObject("TextCreationDate.Multiline"), Boolean)
        Me.TextCreationDate.Name = "TextCreationDate"
        Me.TextCreationDate.PasswordChar = CType(resources.GetObject("TextCreationDate.PasswordChar"), Char)
        Me.TextCreationDate.RightToLeft = CType(resources.GetObject("TextCreationDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextCreationDate.ScrollBars = CType(resources.GetObject("TextCreationDate.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextCreationDate.Size = CType(resources.GetObject("TextCreationDate.Size"), System.Drawing.Size)
        Me.TextCreationDate.TabIndex = CType(resources.GetObject("TextCreationDate.TabIndex"), Integer)
        Me.TextCreationDate.Text = resources.GetString("TextCreationDate.Text")
        Me.TextCreationDate.TextAlign = CType(resources.GetObject("TextCreationDate.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextCreationDate.Visible = CType(resources.GetObject("TextCreationDate.Visible"), Boolean)
        Me.TextCreationDate.WordWrap = CType(resources.GetObject("TextCreationDate.WordWrap"), Boolean)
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
        'txtCharset
        '
        Me.txtCharset.AccessibleDescription = resources.GetString("txtCharset.AccessibleDescription")
        Me.txtCharset.AccessibleName = resources.GetString("txtCharset.AccessibleName")
        Me.txtCharset.Anchor = CType(resources.GetObject("txtCharset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCharset.AutoSize = CType(resources.GetObject("txtCharset.AutoSize"), Boolean)
        Me.txtCharset.BackgroundImage = CType(resources.GetObject("txtCharset.BackgroundImage"), System.Drawing.Image)
        Me.txtCharset.Dock = CType(resources.GetObject("txtCharset.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCharset.Enabled = CType(resources.GetObject("txtCharset.Enabled"), Boolean)
        Me.txtCharset.Font = CType(resources.GetObject("txtCharset.Font"), System.Drawing.Font)
        Me.txtCharset.ImeMode = CType(resources.GetObject("txtCharset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCharset.Location = CType(resources.GetObject("txtCharset.Location"), System.Drawing.Point)
        Me.txtCharset.MaxLength = CType(resources.GetObject("txtCharset.MaxLength"), Integer)
        Me.txtCharset.Multiline = CType(resources.GetObject("txtCharset.Multiline"), Boolean)
        Me.txtCharset.Name = "txtCharset"
        Me.txtCharset.PasswordChar = CType(resources.GetObject("txtCharset.PasswordChar"), Char)
        Me.txtCharset.RightToLeft = CType(resources.GetObject("txtCharset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCharset.ScrollBars = CType(resources.GetObject("txtCharset.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCharset.Size = CType(resources.GetObject("txtCharset.Size"), System.Drawing.Size)
        Me.txtCharset.TabIndex = CType(resources.GetObject("txtCharset.TabIndex"), Integer)
        Me.txtCharset.Text = resources.GetString("txtCharset.Text")
        Me.txtCharset.TextAlign = CType(resources.GetObject("txtCharset.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtCharset.Visible = CType(resources.GetObject("txtCharset.Visible"), Boolean)
        Me.txtCharset.WordWrap = CType(resources.GetObject("txtCharset.WordWrap"), Boolean)
        '
        'FormMetaGenerator
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.txtCharset)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextCreationDate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TextLanguage)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextAuthor)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextDescription)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextKeyWords)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butOK)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormMetaGenerator"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub
End Class
