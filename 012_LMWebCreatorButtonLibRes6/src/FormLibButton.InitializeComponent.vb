Option Strict Off
Option Explicit On

Imports System.Windows.Forms
Partial Public Class FormLibButton
	Inherits System.Windows.Forms.Form
#Region " Codice generato da Progettazione Windows Form "
	
	'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
	'Può essere modificata in Progettazione Windows Form.  Non modificarla mediante l'editor del codice.
	<Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormLibButton))
        Me.Label2 = New System.Windows.Forms.Label
        Me.cboStdTexture = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboStdHeight = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboStdSize = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboStdShape = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.panStandard = New System.Windows.Forms.Panel
        Me.TabStdControl = New System.Windows.Forms.TabControl
        Me.TabStdRaise = New System.Windows.Forms.TabPage
        Me.UcButLibStdRaised = New LMWebCreatorButtonLibRes6.UCButLibStandard
        Me.TabStdPress = New System.Windows.Forms.TabPage
        Me.UcButLibStdPressed = New LMWebCreatorButtonLibRes6.UCButLibStandard
        Me.TabStdOver = New System.Windows.Forms.TabPage
        Me.UcButLibStdRollOver = New LMWebCreatorButtonLibRes6.UCButLibStandard
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.panPictogram = New System.Windows.Forms.Panel
        Me.cboPictoTexture = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboPictoHeight = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.cboPictoShape = New System.Windows.Forms.ComboBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TabPictControl = New System.Windows.Forms.TabControl
        Me.TabPictRaise = New System.Windows.Forms.TabPage
        Me.UcButLibPictoRaised = New LMWebCreatorButtonLibRes6.UCButLibPicto
        Me.TabPictPress = New System.Windows.Forms.TabPage
        Me.UcButLibPictoPressed = New LMWebCreatorButtonLibRes6.UCButLibPicto
        Me.TabPictOver = New System.Windows.Forms.TabPage
        Me.UcButLibPictoRollOver = New LMWebCreatorButtonLibRes6.UCButLibPicto
        Me.radStandard = New System.Windows.Forms.RadioButton
        Me.radPicto = New System.Windows.Forms.RadioButton
        Me.butHelp = New System.Windows.Forms.Button
        Me.panStandard.SuspendLayout()
        Me.TabStdControl.SuspendLayout()
        Me.TabStdRaise.SuspendLayout()
        Me.TabStdPress.SuspendLayout()
        Me.TabStdOver.SuspendLayout()
        Me.panPictogram.SuspendLayout()
        Me.TabPictControl.SuspendLayout()
        Me.TabPictRaise.SuspendLayout()
        Me.TabPictPress.SuspendLayout()
        Me.TabPictOver.SuspendLayout()
        Me.SuspendLayout()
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
        'cboStdTexture
        '
        Me.cboStdTexture.AccessibleDescription = resources.GetString("cboStdTexture.AccessibleDescription")
        Me.cboStdTexture.AccessibleName = resources.GetString("cboStdTexture.AccessibleName")
        Me.cboStdTexture.Anchor = CType(resources.GetObject("cboStdTexture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStdTexture.BackgroundImage = CType(resources.GetObject("cboStdTexture.BackgroundImage"), System.Drawing.Image)
        Me.cboStdTexture.Dock = CType(resources.GetObject("cboStdTexture.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStdTexture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStdTexture.Enabled = CType(resources.GetObject("cboStdTexture.Enabled"), Boolean)
        Me.cboStdTexture.Font = CType(resources.GetObject("cboStdTexture.Font"), System.Drawing.Font)
        Me.cboStdTexture.ImeMode = CType(resources.GetObject("cboStdTexture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStdTexture.IntegralHeight = CType(resources.GetObject("cboStdTexture.IntegralHeight"), Boolean)
        Me.cboStdTexture.ItemHeight = CType(resources.GetObject("cboStdTexture.ItemHeight"), Integer)
        Me.cboStdTexture.Items.AddRange(New Object() {resources.GetString("cboStdTexture.Items"), resources.GetString("cboStdTexture.Items1"), resources.GetString("cboStdTexture.Items2"), resources.GetString("cboStdTexture.Items3"), resources.GetString("cboStdTexture.Items4")})
        Me.cboStdTexture.Location = CType(resources.GetObject("cboStdTexture.Location"), System.Drawing.Point)
        Me.cboStdTexture.MaxDropDownItems = CType(resources.GetObject("cboStdTexture.MaxDropDownItems"), Integer)
        Me.cboStdTexture.MaxLength = CType(resources.GetObject("cboStdTexture.MaxLength"), Integer)
        Me.cboStdTexture.Name = "cboStdTexture"
        Me.cboStdTexture.RightToLeft = CType(resources.GetObject("cboStdTexture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStdTexture.Size = CType(resources.GetObject("cboStdTexture.Size"), System.Drawing.Size)
        Me.cboStdTexture.TabIndex = CType(resources.GetObject("cboStdTexture.TabIndex"), Integer)
        Me.cboStdTexture.Text = resources.GetString("cboStdTexture.Text")
        Me.cboStdTexture.Visible = CType(resources.GetObject("cboStdTexture.Visible"), Boolean)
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
        'cboStdHeight
        '
        Me.cboStdHeight.AccessibleDescription = resources.GetString("cboStdHeight.AccessibleDescription")
        Me.cboStdHeight.AccessibleName = resources.GetString("cboStdHeight.AccessibleName")
        Me.cboStdHeight.Anchor = CType(resources.GetObject("cboStdHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStdHeight.BackgroundImage = CType(resources.GetObject("cboStdHeight.BackgroundImage"), System.Drawing.Image)
        Me.cboStdHeight.Dock = CType(resources.GetObject("cboStdHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStdHeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStdHeight.Enabled = CType(resources.GetObject("cboStdHeight.Enabled"), Boolean)
        Me.cboStdHeight.Font = CType(resources.GetObject("cboStdHeight.Font"), System.Drawing.Font)
        Me.cboStdHeight.ImeMode = CType(resources.GetObject("cboStdHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStdHeight.IntegralHeight = CType(resources.GetObject("cboStdHeight.IntegralHeight"), Boolean)
        Me.cboStdHeight.ItemHeight = CType(resources.GetObject("cboStdHeight.ItemHeight"), Integer)
        Me.cboStdHeight.Items.AddRange(New Object() {resources.GetString("cboStdHeight.Items"), resources.GetString("cboStdHeight.Items1")})
        Me.cboStdHeight.Location = CType(resources.GetObject("cboStdHeight.Location"), System.Drawing.Point)
        Me.cboStdHeight.MaxDropDownItems = CType(resources.GetObject("cboStdHeight.MaxDropDownItems"), Integer)
        Me.cboStdHeight.MaxLength = CType(resources.GetObject("cboStdHeight.MaxLength"), Integer)
        Me.cboStdHeight.Name = "cboStdHeight"
        Me.cboStdHeight.RightToLeft = CType(resources.GetObject("cboStdHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStdHeight.Size = CType(resources.GetObject("cboStdHeight.Size"), System.Drawing.Size)
        Me.cboStdHeight.TabIndex = CType(resources.GetObject("cboStdHeight.TabIndex"), Integer)
        Me.cboStdHeight.Text = resources.GetString("cboStdHeight.Text")
        Me.cboStdHeight.Visible = CType(resources.GetObject("cboStdHeight.Visible"), Boolean)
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
        'cboStdSize
        '
        Me.cboStdSize.AccessibleDescription = resources.GetString("cboStdSize.AccessibleDescription")
        Me.cboStdSize.AccessibleName = resources.GetString("cboStdSize.AccessibleName")
        Me.cboStdSize.Anchor = CType(resources.GetObject("cboStdSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStdSize.BackgroundImage = CType(resources.GetObject("cboStdSize.BackgroundImage"), System.Drawing.Image)
        Me.cboStdSize.Dock = CType(resources.GetObject("cboStdSize.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStdSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStdSize.Enabled = CType(resources.GetObject("cboStdSize.Enabled"), Boolean)
        Me.cboStdSize.Font = CType(resources.GetObject("cboStdSize.Font"), System.Drawing.Font)
        Me.cboStdSize.ImeMode = CType(resources.GetObject("cboStdSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStdSize.IntegralHeight = CType(resources.GetObject("cboStdSize.IntegralHeight"), Boolean)
        Me.cboStdSize.ItemHeight = CType(resources.GetObject("cboStdSize.ItemHeight"), Integer)
        Me.cboStdSize.Items.AddRange(New Object() {resources.GetString("cboStdSize.Items"), resources.GetString("cboStdSize.Items1"), resources.GetString("cboStdSize.Items2")})
        Me.cboStdSize.Location = CType(resources.GetObject("cboStdSize.Location"), System.Drawing.Point)
        Me.cboStdSize.MaxDropDownItems = CType(resources.GetObject("cboStdSize.MaxDropDownItems"), Integer)
        Me.cboStdSize.MaxLength = CType(resources.GetObject("cboStdSize.MaxLength"), Integer)
        Me.cboStdSize.Name = "cboStdSize"
        Me.cboStdSize.RightToLeft = CType(resources.GetObject("cboStdSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStdSize.Size = CType(resources.GetObject("cboStdSize.Size"), System.Drawing.Size)
        Me.cboStdSize.TabIndex = CType(resources.GetObject("cboStdSize.TabIndex"), Integer)
        Me.cboStdSize.Text = resources.GetString("cboStdSize.Text")
        Me.cboStdSize.Visible = CType(resources.GetObject("cboStdSize.Visible"), Boolean)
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
        'cboStdShape
        '
        Me.cboStdShape.AccessibleDescription = resources.GetString("cboStdShape.AccessibleDescription")
        Me.cboStdShape.AccessibleName = resources.GetString("cboStdShape.AccessibleName")
        Me.cboStdShape.Anchor = CType(resources.GetObject("cboStdShape.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStdShape.BackgroundImage = CType(resources.GetObject("cboStdShape.BackgroundImage"), System.Drawing.Image)
        Me.cboStdShape.Dock = CType(resources.GetObject("cboStdShape.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStdShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStdShape.Enabled = CType(resources.GetObject("cboStdShape.Enabled"), Boolean)
        Me.cboStdShape.Font = CType(resources.GetObject("cboStdShape.Font"), System.Drawing.Font)
        Me.cboStdShape.ImeMode = CType(resources.GetObject("cboStdShape.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStdShape.IntegralHeight = CType(resources.GetObject("cboStdShape.IntegralHeight"), Boolean)
        Me.cboStdShape.ItemHeight = CType(resources.GetObject("cboStdShape.ItemHeight"), Integer)
        Me.cboStdShape.Items.AddRange(New Object() {resources.GetString("cboStdShape.Items"), resources.GetString("cboStdShape.Items1"), resources.GetString("cboStdShape.Items2"), resources.GetString("cboStdShape.Items3"), resources.GetString("cboStdShape.Items4"), resources.GetString("cboStdShape.Items5")})
        Me.cboStdShape.Location = CType(resources.GetObject("cboStdShape.Location"), System.Drawing.Point)
        Me.cboStdShape.MaxDropDownItems = CType(resources.GetObject("cboStdShape.MaxDropDownItems"), Integer)
        Me.cboStdShape.MaxLength = CType(resources.GetObject("cboStdShape.MaxLength"), Integer)
        Me.cboStdShape.Name = "cboStdShape"
        Me.cboStdShape.RightToLeft = CType(resources.GetObject("cboStdShape.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStdShape.Size = CType(resources.GetObject("cboStdShape.Size"), System.Drawing.Size)
        Me.cboStdShape.TabIndex = CType(resources.GetObject("cboStdShape.TabIndex"), Integer)
        Me.cboStdShape.Text = resources.GetString("cboStdShape.Text")
        Me.cboStdShape.Visible = CType(resources.GetObject("cboStdShape.Visible"), Boolean)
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
        'panStandard
        '
        Me.panStandard.AccessibleDescription = resources.GetString("panStandard.AccessibleDescription")
        Me.panStandard.AccessibleName = resources.GetString("panStandard.AccessibleName")
        Me.panStandard.Anchor = CType(resources.GetObject("panStandard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panStandard.AutoScroll = CType(resources.GetObject("panStandard.AutoScroll"), Boolean)
        Me.panStandard.AutoScrollMargin = CType(resources.GetObject("panStandard.AutoScrollMargin"), System.Drawing.Size)
        Me.panStandard.AutoScrollMinSize = CType(resources.GetObject("panStandard.AutoScrollMinSize"), System.Drawing.Size)
        Me.panStandard.BackgroundImage = CType(resources.GetObject("panStandard.BackgroundImage"), System.Drawing.Image)
        Me.panStandard.Controls.Add(Me.cboStdHeight)
        Me.panStandard.Controls.Add(Me.Label5)
        Me.panStandard.Controls.Add(Me.cboStdSize)
        Me.panStandard.Controls.Add(Me.Label4)
        Me.panStandard.Controls.Add(Me.cboStdShape)
        Me.panStandard.Controls.Add(Me.Label3)
        Me.panStandard.Controls.Add(Me.cboStdTexture)
        Me.panStandard.Controls.Add(Me.Label8)
        Me.panStandard.Controls.Add(Me.TabStdControl)
        Me.panStandard.Dock = CType(resources.GetObject("panStandard.Dock"), System.Windows.Forms.DockStyle)
        Me.panStandard.Enabled = CType(resources.GetObject("panStandard.Enabled"), Boolean)
        Me.panStandard.Font = CType(resources.GetObject("panStandard.Font"), System.Drawing.Font)
        Me.panStandard.ImeMode = CType(resources.GetObject("panStandard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panStandard.Location = CType(resources.GetObject("panStandard.Location"), System.Drawing.Point)
        Me.panStandard.Name = "panStandard"
        Me.panStandard.RightToLeft = CType(resources.GetObject("panStandard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panStandard.Size = CType(resources.GetObject("panStandard.Size"), System.Drawing.Size)
        Me.panStandard.TabIndex = CType(resources.GetObject("panStandard.TabIndex"), Integer)
        Me.panStandard.Text = resources.GetString("panStandard.Text")
        Me.panStandard.Visible = CType(resources.GetObject("panStandard.Visible"), Boolean)
        '
        'TabStdControl
        '
        Me.TabStdControl.AccessibleDescription = resources.GetString("TabStdControl.AccessibleDescription")
        Me.TabStdControl.AccessibleName = resources.GetString("TabStdControl.AccessibleName")
        Me.TabStdControl.Alignment = CType(resources.GetObject("TabStdControl.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabStdControl.Anchor = CType(resources.GetObject("TabStdControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabStdControl.Appearance = CType(resources.GetObject("TabStdControl.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabStdControl.BackgroundImage = CType(resources.GetObject("TabStdControl.BackgroundImage"), System.Drawing.Image)
        Me.TabStdControl.Controls.Add(Me.TabStdRaise)
        Me.TabStdControl.Controls.Add(Me.TabStdPress)
        Me.TabStdControl.Controls.Add(Me.TabStdOver)
        Me.TabStdControl.Dock = CType(resources.GetObject("TabStdControl.Dock"), System.Windows.Forms.DockStyle)
        Me.TabStdControl.Enabled = CType(resources.GetObject("TabStdControl.Enabled"), Boolean)
        Me.TabStdControl.Font = CType(resources.GetObject("TabStdControl.Font"), System.Drawing.Font)
        Me.TabStdControl.ImeMode = CType(resources.GetObject("TabStdControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabStdControl.ItemSize = CType(resources.GetObject("TabStdControl.ItemSize"), System.Drawing.Size)
        Me.TabStdControl.Location = CType(resources.GetObject("TabStdControl.Location"), System.Drawing.Point)
        Me.TabStdControl.Name = "TabStdControl"
        Me.TabStdControl.Padding = CType(resources.GetObject("TabStdControl.Padding"), System.Drawing.Point)
        Me.TabStdControl.RightToLeft = CType(resources.GetObject("TabStdControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabStdControl.SelectedIndex = 0
        Me.TabStdControl.ShowToolTips = CType(resources.GetObject("TabStdControl.ShowToolTips"), Boolean)
        Me.TabStdControl.Size = CType(resources.GetObject("TabStdControl.Size"), System.Drawing.Size)
        Me.TabStdControl.TabIndex = CType(resources.GetObject("TabStdControl.TabIndex"), Integer)
        Me.TabStdControl.Text = resources.GetString("TabStdControl.Text")
        Me.TabStdControl.Visible = CType(resources.GetObject("TabStdControl.Visible"), Boolean)
        '
        'TabStdRaise
        '
        Me.TabStdRaise.AccessibleDescription = resources.GetString("TabStdRaise.AccessibleDescription")
        Me.TabStdRaise.AccessibleName = resources.GetString("TabStdRaise.AccessibleName")
        Me.TabStdRaise.Anchor = CType(resources.GetObject("TabStdRaise.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabStdRaise.AutoScroll = CType(resources.GetObject("TabStdRaise.AutoScroll"), Boolean)
        Me.TabStdRaise.AutoScrollMargin = CType(resources.GetObject("TabStdRaise.AutoScrollMargin"), System.Drawing.Size)
        Me.TabStdRaise.AutoScrollMinSize = CType(resources.GetObject("TabStdRaise.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabStdRaise.BackgroundImage = CType(resources.GetObject("TabStdRaise.BackgroundImage"), System.Drawing.Image)
        Me.TabStdRaise.Controls.Add(Me.UcButLibStdRaised)
        Me.TabStdRaise.Dock = CType(resources.GetObject("TabStdRaise.Dock"), System.Windows.Forms.DockStyle)
        Me.TabStdRaise.Enabled = CType(resources.GetObject("TabStdRaise.Enabled"), Boolean)
        Me.TabStdRaise.Font = CType(resources.GetObject("TabStdRaise.Font"), System.Drawing.Font)
        Me.TabStdRaise.ImageIndex = CType(resources.GetObject("TabStdRaise.ImageIndex"), Integer)
        Me.TabStdRaise.ImeMode = CType(resources.GetObject("TabStdRaise.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabStdRaise.Location = CType(resources.GetObject("TabStdRaise.Location"), System.Drawing.Point)
        Me.TabStdRaise.Name = "TabStdRaise"
        Me.TabStdRaise.RightToLeft = CType(resources.GetObject("TabStdRaise.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabStdRaise.Size = CType(resources.GetObject("TabStdRaise.Size"), System.Drawing.Size)
        Me.TabStdRaise.TabIndex = CType(resources.GetObject("TabStdRaise.TabIndex"), Integer)
        Me.TabStdRaise.Text = resources.GetString("TabStdRaise.Text")
        Me.TabStdRaise.ToolTipText = resources.GetString("TabStdRaise.ToolTipText")
        Me.TabStdRaise.Visible = CType(resources.GetObject("TabStdRaise.Visible"), Boolean)
        '
        'UcButLibStdRaised
        '
        Me.UcButLibStdRaised.AccessibleDescription = resources.GetString("UcButLibStdRaised.AccessibleDescription")
        Me.UcButLibStdRaised.AccessibleName = resources.GetString("UcButLibStdRaised.AccessibleName")
        Me.UcButLibStdRaised.Anchor = CType(resources.GetObject("UcButLibStdRaised.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibStdRaised.AutoScroll = CType(resources.GetObject("UcButLibStdRaised.AutoScroll"), Boolean)
        Me.UcButLibStdRaised.AutoScrollMargin = CType(resources.GetObject("UcButLibStdRaised.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibStdRaised.AutoScrollMinSize = CType(resources.GetObject("UcButLibStdRaised.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibStdRaised.BackgroundImage = CType(resources.GetObject("UcButLibStdRaised.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibStdRaised.Dock = CType(resources.GetObject("UcButLibStdRaised.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibStdRaised.Enabled = CType(resources.GetObject("UcButLibStdRaised.Enabled"), Boolean)
        Me.UcButLibStdRaised.Font = CType(resources.GetObject("UcButLibStdRaised.Font"), System.Drawing.Font)
        Me.UcButLibStdRaised.ImeMode = CType(resources.GetObject("UcButLibStdRaised.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibStdRaised.Location = CType(resources.GetObject("UcButLibStdRaised.Location"), System.Drawing.Point)
        Me.UcButLibStdRaised.Name = "UcButLibStdRaised"
        Me.UcButLibStdRaised.PrimaryColor = "B4B4B4"
        Me.UcButLibStdRaised.RightToLeft = CType(resources.GetObject("UcButLibStdRaised.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibStdRaised.Size = CType(resources.GetObject("UcButLibStdRaised.Size"), System.Drawing.Size)
        Me.UcButLibStdRaised.TabIndex = CType(resources.GetObject("UcButLibStdRaised.TabIndex"), Integer)
        Me.UcButLibStdRaised.Visible = CType(resources.GetObject("UcButLibStdRaised.Visible"), Boolean)
        '
        'TabStdPress
        '
        Me.TabStdPress.AccessibleDescription = resources.GetString("TabStdPress.AccessibleDescription")
        Me.TabStdPress.AccessibleName = resources.GetString("TabStdPress.AccessibleName")
        Me.TabStdPress.Anchor = CType(resources.GetObject("TabStdPress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabStdPress.AutoScroll = CType(resources.GetObject("TabStdPress.AutoScroll"), Boolean)
        Me.TabStdPress.AutoScrollMargin = CType(resources.GetObject("TabStdPress.AutoScrollMargin"), System.Drawing.Size)
        Me.TabStdPress.AutoScrollMinSize = CType(resources.GetObject("TabStdPress.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabStdPress.BackgroundImage = CType(resources.GetObject("TabStdPress.BackgroundImage"), System.Drawing.Image)
        Me.TabStdPress.Controls.Add(Me.UcButLibStdPressed)
        Me.TabStdPress.Dock = CType(resources.GetObject("TabStdPress.Dock"), System.Windows.Forms.DockStyle)
        Me.TabStdPress.Enabled = CType(resources.GetObject("TabStdPress.Enabled"), Boolean)
        Me.TabStdPress.Font = CType(resources.GetObject("TabStdPress.Font"), System.Drawing.Font)
        Me.TabStdPress.ImageIndex = CType(resources.GetObject("TabStdPress.ImageIndex"), Integer)
        Me.TabStdPress.ImeMode = CType(resources.GetObject("TabStdPress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabStdPress.Location = CType(resources.GetObject("TabStdPress.Location"), System.Drawing.Point)
        Me.TabStdPress.Name = "TabStdPress"
        Me.TabStdPress.RightToLeft = CType(resources.GetObject("TabStdPress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabStdPress.Size = CType(resources.GetObject("TabStdPress.Size"), System.Drawing.Size)
        Me.TabStdPress.TabIndex = CType(resources.GetObject("TabStdPress.TabIndex"), Integer)
        Me.TabStdPress.Text = resources.GetString("TabStdPress.Text")
        Me.TabStdPress.ToolTipText = resources.GetString("TabStdPress.ToolTipText")
        Me.TabStdPress.Visible = CType(resources.GetObject("TabStdPress.Visible"), Boolean)
        '
        'UcButLibStdPressed
        '
        Me.UcButLibStdPressed.AccessibleDescription = resources.GetString("UcButLibStdPressed.AccessibleDescription")
        Me.UcButLibStdPressed.AccessibleName = resources.GetString("UcButLibStdPressed.AccessibleName")
        Me.UcButLibStdPressed.Anchor = CType(resources.GetObject("UcButLibStdPressed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibStdPressed.AutoScroll = CType(resources.GetObject("UcButLibStdPressed.AutoScroll"), Boolean)
        Me.UcButLibStdPressed.AutoScrollMargin = CType(resources.GetObject("UcButLibStdPressed.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibStdPressed.AutoScrollMinSize = CType(resources.GetObject("UcButLibStdPressed.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibStdPressed.BackgroundImage = CType(resources.GetObject("UcButLibStdPressed.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibStdPressed.Dock = CType(resources.GetObject("UcButLibStdPressed.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibStdPressed.Enabled = CType(resources.GetObject("UcButLibStdPressed.Enabled"), Boolean)
        Me.UcButLibStdPressed.Font = CType(resources.GetObject("UcButLibStdPressed.Font"), System.Drawing.Font)
        Me.UcButLibStdPressed.ImeMode = CType(resources.GetObject("UcButLibStdPressed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibStdPressed.Location = CType(resources.GetObject("UcButLibStdPressed.Location"), System.Drawing.Point)
        Me.UcButLibStdPressed.Name = "UcButLibStdPressed"
        Me.UcButLibStdPressed.PrimaryColor = "B4B4B4"
        Me.UcButLibStdPressed.RightToLeft = CType(resources.GetObject("UcButLibStdPressed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibStdPressed.Size = CType(resources.GetObject("UcButLibStdPressed.Size"), System.Drawing.Size)
        Me.UcButLibStdPressed.TabIndex = CType(resources.GetObject("UcButLibStdPressed.TabIndex"), Integer)
        Me.UcButLibStdPressed.Visible = CType(resources.GetObject("UcButLibStdPressed.Visible"), Boolean)
        '
        'TabStdOver
        '
        Me.TabStdOver.AccessibleDescription = resources.GetString("TabStdOver.AccessibleDescription")
        Me.TabStdOver.AccessibleName = resources.GetString("TabStdOver.AccessibleName")
        Me.TabStdOver.Anchor = CType(resources.GetObject("TabStdOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabStdOver.AutoScroll = CType(resources.GetObject("TabStdOver.AutoScroll"), Boolean)
        Me.TabStdOver.AutoScrollMargin = CType(resources.GetObject("TabStdOver.AutoScrollMargin"), System.Drawing.Size)
        Me.TabStdOver.AutoScrollMinSize = CType(resources.GetObject("TabStdOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabStdOver.BackgroundImage = CType(resources.GetObject("TabStdOver.BackgroundImage"), System.Drawing.Image)
        Me.TabStdOver.Controls.Add(Me.UcButLibStdRollOver)
        Me.TabStdOver.Dock = CType(resources.GetObject("TabStdOver.Dock"), System.Windows.Forms.DockStyle)
        Me.TabStdOver.Enabled = CType(resources.GetObject("TabStdOver.Enabled"), Boolean)
        Me.TabStdOver.Font = CType(resources.GetObject("TabStdOver.Font"), System.Drawing.Font)
        Me.TabStdOver.ImageIndex = CType(resources.GetObject("TabStdOver.ImageIndex"), Integer)
        Me.TabStdOver.ImeMode = CType(resources.GetObject("TabStdOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabStdOver.Location = CType(resources.GetObject("TabStdOver.Location"), System.Drawing.Point)
        Me.TabStdOver.Name = "TabStdOver"
        Me.TabStdOver.RightToLeft = CType(resources.GetObject("TabStdOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabStdOver.Size = CType(resources.GetObject("TabStdOver.Size"), System.Drawing.Size)
        Me.TabStdOver.TabIndex = CType(resources.GetObject("TabStdOver.TabIndex"), Integer)
        Me.TabStdOver.Text = resources.GetString("TabStdOver.Text")
        Me.TabStdOver.ToolTipText = resources.GetString("TabStdOver.ToolTipText")
        Me.TabStdOver.Visible = CType(resources.GetObject("TabStdOver.Visible"), Boolean)
        '
        'UcButLibStdRollOver
        '
        Me.UcButLibStdRollOver.AccessibleDescription = resources.GetString("UcButLibStdRollOver.AccessibleDescription")
        Me.UcButLibStdRollOver.AccessibleName = resources.GetString("UcButLibStdRollOver.AccessibleName")
        Me.UcButLibStdRollOver.Anchor = CType(resources.GetObject("UcButLibStdRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibStdRollOver.AutoScroll = CType(resources.GetObject("UcButLibStdRollOver.AutoScroll"), Boolean)
        Me.UcButLibStdRollOver.AutoScrollMargin = CType(resources.GetObject("UcButLibStdRollOver.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibStdRollOver.AutoScrollMinSize = CType(resources.GetObject("UcButLibStdRollOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibStdRollOver.BackgroundImage = CType(resources.GetObject("UcButLibStdRollOver.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibStdRollOver.Dock = CType(resources.GetObject("UcButLibStdRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibStdRollOver.Enabled = CType(resources.GetObject("UcButLibStdRollOver.Enabled"), Boolean)
        Me.UcButLibStdRollOver.Font = CType(resources.GetObject("UcButLibStdRollOver.Font"), System.Drawing.Font)
        Me.UcButLibStdRollOver.ImeMode = CType(resources.GetObject("UcButLibStdRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibStdRollOver.Location = CType(resources.GetObject("UcButLibStdRollOver.Location"), System.Drawing.Point)
        Me.UcButLibStdRollOver.Name = "UcButLibStdRollOver"
        Me.UcButLibStdRollOver.PrimaryColor = "B4B4B4"
        Me.UcButLibStdRollOver.RightToLeft = CType(resources.GetObject("UcButLibStdRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibStdRollOver.Size = CType(resources.GetObject("UcButLibStdRollOver.Size"), System.Drawing.Size)
        Me.UcButLibStdRollOver.TabIndex = CType(resources.GetObject("UcButLibStdRollOver.TabIndex"), Integer)
        Me.UcButLibStdRollOver.Visible = CType(resources.GetObject("UcButLibStdRollOver.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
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
        'panPictogram
        '
        Me.panPictogram.AccessibleDescription = resources.GetString("panPictogram.AccessibleDescription")
        Me.panPictogram.AccessibleName = resources.GetString("panPictogram.AccessibleName")
        Me.panPictogram.Anchor = CType(resources.GetObject("panPictogram.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panPictogram.AutoScroll = CType(resources.GetObject("panPictogram.AutoScroll"), Boolean)
        Me.panPictogram.AutoScrollMargin = CType(resources.GetObject("panPictogram.AutoScrollMargin"), System.Drawing.Size)
        Me.panPictogram.AutoScrollMinSize = CType(resources.GetObject("panPictogram.AutoScrollMinSize"), System.Drawing.Size)
        Me.panPictogram.BackgroundImage = CType(resources.GetObject("panPictogram.BackgroundImage"), System.Drawing.Image)
        Me.panPictogram.Controls.Add(Me.cboPictoTexture)
        Me.panPictogram.Controls.Add(Me.Label9)
        Me.panPictogram.Controls.Add(Me.cboPictoHeight)
        Me.panPictogram.Controls.Add(Me.Label34)
        Me.panPictogram.Controls.Add(Me.cboPictoShape)
        Me.panPictogram.Controls.Add(Me.Label35)
        Me.panPictogram.Controls.Add(Me.TabPictControl)
        Me.panPictogram.Dock = CType(resources.GetObject("panPictogram.Dock"), System.Windows.Forms.DockStyle)
        Me.panPictogram.Enabled = CType(resources.GetObject("panPictogram.Enabled"), Boolean)
        Me.panPictogram.Font = CType(resources.GetObject("panPictogram.Font"), System.Drawing.Font)
        Me.panPictogram.ImeMode = CType(resources.GetObject("panPictogram.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panPictogram.Location = CType(resources.GetObject("panPictogram.Location"), System.Drawing.Point)
        Me.panPictogram.Name = "panPictogram"
        Me.panPictogram.RightToLeft = CType(resources.GetObject("panPictogram.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panPictogram.Size = CType(resources.GetObject("panPictogram.Size"), System.Drawing.Size)
        Me.panPictogram.TabIndex = CType(resources.GetObject("panPictogram.TabIndex"), Integer)
        Me.panPictogram.Text = resources.GetString("panPictogram.Text")
        Me.panPictogram.Visible = CType(resources.GetObject("panPictogram.Visible"), Boolean)
        '
        'cboPictoTexture
        '
        Me.cboPictoTexture.AccessibleDescription = resources.GetString("cboPictoTexture.AccessibleDescription")
        Me.cboPictoTexture.AccessibleName = resources.GetString("cboPictoTexture.AccessibleName")
        Me.cboPictoTexture.Anchor = CType(resources.GetObject("cboPictoTexture.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboPictoTexture.BackgroundImage = CType(resources.GetObject("cboPictoTexture.BackgroundImage"), System.Drawing.Image)
        Me.cboPictoTexture.Dock = CType(resources.GetObject("cboPictoTexture.Dock"), System.Windows.Forms.DockStyle)
        Me.cboPictoTexture.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPictoTexture.Enabled = CType(resources.GetObject("cboPictoTexture.Enabled"), Boolean)
        Me.cboPictoTexture.Font = CType(resources.GetObject("cboPictoTexture.Font"), System.Drawing.Font)
        Me.cboPictoTexture.ImeMode = CType(resources.GetObject("cboPictoTexture.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboPictoTexture.IntegralHeight = CType(resources.GetObject("cboPictoTexture.IntegralHeight"), Boolean)
        Me.cboPictoTexture.ItemHeight = CType(resources.GetObject("cboPictoTexture.ItemHeight"), Integer)
        Me.cboPictoTexture.Items.AddRange(New Object() {resources.GetString("cboPictoTexture.Items"), resources.GetString("cboPictoTexture.Items1"), resources.GetString("cboPictoTexture.Items2"), resources.GetString("cboPictoTexture.Items3"), resources.GetString("cboPictoTexture.Items4")})
        Me.cboPictoTexture.Location = CType(resources.GetObject("cboPictoTexture.Location"), System.Drawing.Point)
        Me.cboPictoTexture.MaxDropDownItems = CType(resources.GetObject("cboPictoTexture.MaxDropDownItems"), Integer)
        Me.cboPictoTexture.MaxLength = CType(resources.GetObject("cboPictoTexture.MaxLength"), Integer)
        Me.cboPictoTexture.Name = "cboPictoTexture"
        Me.cboPictoTexture.RightToLeft = CType(resources.GetObject("cboPictoTexture.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboPictoTexture.Size = CType(resources.GetObject("cboPictoTexture.Size"), System.Drawing.Size)
        Me.cboPictoTexture.TabIndex = CType(resources.GetObject("cboPictoTexture.TabIndex"), Integer)
        Me.cboPictoTexture.Text = resources.GetString("cboPictoTexture.Text")
        Me.cboPictoTexture.Visible = CType(resources.GetObject("cboPictoTexture.Visible"), Boolean)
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
        'cboPictoHeight
        '
        Me.cboPictoHeight.AccessibleDescription = resources.GetString("cboPictoHeight.AccessibleDescription")
        Me.cboPictoHeight.AccessibleName = resources.GetString("cboPictoHeight.AccessibleName")
        Me.cboPictoHeight.Anchor = CType(resources.GetObject("cboPictoHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboPictoHeight.BackgroundImage = CType(resources.GetObject("cboPictoHeight.BackgroundImage"), System.Drawing.Image)
        Me.cboPictoHeight.Dock = CType(resources.GetObject("cboPictoHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.cboPictoHeight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPictoHeight.Enabled = CType(resources.GetObject("cboPictoHeight.Enabled"), Boolean)
        Me.cboPictoHeight.Font = CType(resources.GetObject("cboPictoHeight.Font"), System.Drawing.Font)
        Me.cboPictoHeight.ImeMode = CType(resources.GetObject("cboPictoHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboPictoHeight.IntegralHeight = CType(resources.GetObject("cboPictoHeight.IntegralHeight"), Boolean)
        Me.cboPictoHeight.ItemHeight = CType(resources.GetObject("cboPictoHeight.ItemHeight"), Integer)
        Me.cboPictoHeight.Items.AddRange(New Object() {resources.GetString("cboPictoHeight.Items"), resources.GetString("cboPictoHeight.Items1")})
        Me.cboPictoHeight.Location = CType(resources.GetObject("cboPictoHeight.Location"), System.Drawing.Point)
        Me.cboPictoHeight.MaxDropDownItems = CType(resources.GetObject("cboPictoHeight.MaxDropDownItems"), Integer)
        Me.cboPictoHeight.MaxLength = CType(resources.GetObject("cboPictoHeight.MaxLength"), Integer)
        Me.cboPictoHeight.Name = "cboPictoHeight"
        Me.cboPictoHeight.RightToLeft = CType(resources.GetObject("cboPictoHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboPictoHeight.Size = CType(resources.GetObject("cboPictoHeight.Size"), System.Drawing.Size)
        Me.cboPictoHeight.TabIndex = CType(resources.GetObject("cboPictoHeight.TabIndex"), Integer)
        Me.cboPictoHeight.Text = resources.GetString("cboPictoHeight.Text")
        Me.cboPictoHeight.Visible = CType(resources.GetObject("cboPictoHeight.Visible"), Boolean)
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = resources.GetString("Label34.AccessibleDescription")
        Me.Label34.AccessibleName = resources.GetString("Label34.AccessibleName")
        Me.Label34.Anchor = CType(resources.GetObject("Label34.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = CType(resources.GetObject("Label34.AutoSize"), Boolean)
        Me.Label34.Dock = CType(resources.GetObject("Label34.Dock"), System.Windows.Forms.DockStyle)
        Me.Label34.Enabled = CType(resources.GetObject("Label34.Enabled"), Boolean)
        Me.Label34.Font = CType(resources.GetObject("Label34.Font"), System.Drawing.Font)
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.ImageAlign = CType(resources.GetObject("Label34.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label34.ImageIndex = CType(resources.GetObject("Label34.ImageIndex"), Integer)
        Me.Label34.ImeMode = CType(resources.GetObject("Label34.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label34.Location = CType(resources.GetObject("Label34.Location"), System.Drawing.Point)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = CType(resources.GetObject("Label34.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label34.Size = CType(resources.GetObject("Label34.Size"), System.Drawing.Size)
        Me.Label34.TabIndex = CType(resources.GetObject("Label34.TabIndex"), Integer)
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = CType(resources.GetObject("Label34.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label34.Visible = CType(resources.GetObject("Label34.Visible"), Boolean)
        '
        'cboPictoShape
        '
        Me.cboPictoShape.AccessibleDescription = resources.GetString("cboPictoShape.AccessibleDescription")
        Me.cboPictoShape.AccessibleName = resources.GetString("cboPictoShape.AccessibleName")
        Me.cboPictoShape.Anchor = CType(resources.GetObject("cboPictoShape.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboPictoShape.BackgroundImage = CType(resources.GetObject("cboPictoShape.BackgroundImage"), System.Drawing.Image)
        Me.cboPictoShape.Dock = CType(resources.GetObject("cboPictoShape.Dock"), System.Windows.Forms.DockStyle)
        Me.cboPictoShape.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPictoShape.Enabled = CType(resources.GetObject("cboPictoShape.Enabled"), Boolean)
        Me.cboPictoShape.Font = CType(resources.GetObject("cboPictoShape.Font"), System.Drawing.Font)
        Me.cboPictoShape.ImeMode = CType(resources.GetObject("cboPictoShape.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboPictoShape.IntegralHeight = CType(resources.GetObject("cboPictoShape.IntegralHeight"), Boolean)
        Me.cboPictoShape.ItemHeight = CType(resources.GetObject("cboPictoShape.ItemHeight"), Integer)
        Me.cboPictoShape.Items.AddRange(New Object() {resources.GetString("cboPictoShape.Items"), resources.GetString("cboPictoShape.Items1")})
        Me.cboPictoShape.Location = CType(resources.GetObject("cboPictoShape.Location"), System.Drawing.Point)
        Me.cboPictoShape.MaxDropDownItems = CType(resources.GetObject("cboPictoShape.MaxDropDownItems"), Integer)
        Me.cboPictoShape.MaxLength = CType(resources.GetObject("cboPictoShape.MaxLength"), Integer)
        Me.cboPictoShape.Name = "cboPictoShape"
        Me.cboPictoShape.RightToLeft = CType(resources.GetObject("cboPictoShape.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboPictoShape.Size = CType(resources.GetObject("cboPictoShape.Size"), System.Drawing.Size)
        Me.cboPictoShape.TabIndex = CType(resources.GetObject("cboPictoShape.TabIndex"), Integer)
        Me.cboPictoShape.Text = resources.GetString("cboPictoShape.Text")
        Me.cboPictoShape.Visible = CType(resources.GetObject("cboPictoShape.Visible"), Boolean)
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
        'TabPictControl
        '
        Me.TabPictControl.AccessibleDescription = resources.GetString("TabPictControl.AccessibleDescription")
        Me.TabPictControl.AccessibleName = resources.GetString("TabPictControl.AccessibleName")
        Me.TabPictControl.Alignment = CType(resources.GetObject("TabPictControl.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabPictControl.Anchor = CType(resources.GetObject("TabPictControl.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPictControl.Appearance = CType(resources.GetObject("TabPictControl.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabPictControl.BackgroundImage = CType(resources.GetObject("TabPictControl.BackgroundImage"), System.Drawing.Image)
        Me.TabPictControl.Controls.Add(Me.TabPictRaise)
        Me.TabPictControl.Controls.Add(Me.TabPictPress)
        Me.TabPictControl.Controls.Add(Me.TabPictOver)
        Me.TabPictControl.Dock = CType(resources.GetObject("TabPictControl.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPictControl.Enabled = CType(resources.GetObject("TabPictControl.Enabled"), Boolean)
        Me.TabPictControl.Font = CType(resources.GetObject("TabPictControl.Font"), System.Drawing.Font)
        Me.TabPictControl.ImeMode = CType(resources.GetObject("TabPictControl.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPictControl.ItemSize = CType(resources.GetObject("TabPictControl.ItemSize"), System.Drawing.Size)
        Me.TabPictControl.Location = CType(resources.GetObject("TabPictControl.Location"), System.Drawing.Point)
        Me.TabPictControl.Name = "TabPictControl"
        Me.TabPictControl.Padding = CType(resources.GetObject("TabPictControl.Padding"), System.Drawing.Point)
        Me.TabPictControl.RightToLeft = CType(resources.GetObject("TabPictControl.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPictControl.SelectedIndex = 0
        Me.TabPictControl.ShowToolTips = CType(resources.GetObject("TabPictControl.ShowToolTips"), Boolean)
        Me.TabPictControl.Size = CType(resources.GetObject("TabPictControl.Size"), System.Drawing.Size)
        Me.TabPictControl.TabIndex = CType(resources.GetObject("TabPictControl.TabIndex"), Integer)
        Me.TabPictControl.Text = resources.GetString("TabPictControl.Text")
        Me.TabPictControl.Visible = CType(resources.GetObject("TabPictControl.Visible"), Boolean)
        '
        'TabPictRaise
        '
        Me.TabPictRaise.AccessibleDescription = resources.GetString("TabPictRaise.AccessibleDescription")
        Me.TabPictRaise.AccessibleName = resources.GetString("TabPictRaise.AccessibleName")
        Me.TabPictRaise.Anchor = CType(resources.GetObject("TabPictRaise.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPictRaise.AutoScroll = CType(resources.GetObject("TabPictRaise.AutoScroll"), Boolean)
        Me.TabPictRaise.AutoScrollMargin = CType(resources.GetObject("TabPictRaise.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPictRaise.AutoScrollMinSize = CType(resources.GetObject("TabPictRaise.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPictRaise.BackgroundImage = CType(resources.GetObject("TabPictRaise.BackgroundImage"), System.Drawing.Image)
        Me.TabPictRaise.Controls.Add(Me.UcButLibPictoRaised)
        Me.TabPictRaise.Dock = CType(resources.GetObject("TabPictRaise.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPictRaise.Enabled = CType(resources.GetObject("TabPictRaise.Enabled"), Boolean)
        Me.TabPictRaise.Font = CType(resources.GetObject("TabPictRaise.Font"), System.Drawing.Font)
        Me.TabPictRaise.ImageIndex = CType(resources.GetObject("TabPictRaise.ImageIndex"), Integer)
        Me.TabPictRaise.ImeMode = CType(resources.GetObject("TabPictRaise.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPictRaise.Location = CType(resources.GetObject("TabPictRaise.Location"), System.Drawing.Point)
        Me.TabPictRaise.Name = "TabPictRaise"
        Me.TabPictRaise.RightToLeft = CType(resources.GetObject("TabPictRaise.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPictRaise.Size = CType(resources.GetObject("TabPictRaise.Size"), System.Drawing.Size)
        Me.TabPictRaise.TabIndex = CType(resources.GetObject("TabPictRaise.TabIndex"), Integer)
        Me.TabPictRaise.Text = resources.GetString("TabPictRaise.Text")
        Me.TabPictRaise.ToolTipText = resources.GetString("TabPictRaise.ToolTipText")
        Me.TabPictRaise.Visible = CType(resources.GetObject("TabPictRaise.Visible"), Boolean)
        '
        'UcButLibPictoRaised
        '
        Me.UcButLibPictoRaised.AccessibleDescription = resources.GetString("UcButLibPictoRaised.AccessibleDescription")
        Me.UcButLibPictoRaised.AccessibleName = resources.GetString("UcButLibPictoRaised.AccessibleName")
        Me.UcButLibPictoRaised.Anchor = CType(resources.GetObject("UcButLibPictoRaised.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibPictoRaised.AutoScroll = CType(resources.GetObject("UcButLibPictoRaised.AutoScroll"), Boolean)
        Me.UcButLibPictoRaised.AutoScrollMargin = CType(resources.GetObject("UcButLibPictoRaised.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibPictoRaised.AutoScrollMinSize = CType(resources.GetObject("UcButLibPictoRaised.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibPictoRaised.BackgroundImage = CType(resources.GetObject("UcButLibPictoRaised.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibPictoRaised.Dock = CType(resources.GetObject("UcButLibPictoRaised.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibPictoRaised.Enabled = CType(resources.GetObject("UcButLibPictoRaised.Enabled"), Boolean)
        Me.UcButLibPictoRaised.Font = CType(resources.GetObject("UcButLibPictoRaised.Font"), System.Drawing.Font)
        Me.UcButLibPictoRaised.ImeMode = CType(resources.GetObject("UcButLibPictoRaised.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibPictoRaised.Location = CType(resources.GetObject("UcButLibPictoRaised.Location"), System.Drawing.Point)
        Me.UcButLibPictoRaised.Name = "UcButLibPictoRaised"
        Me.UcButLibPictoRaised.PrimaryColor = "B4B4B4"
        Me.UcButLibPictoRaised.RightToLeft = CType(resources.GetObject("UcButLibPictoRaised.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibPictoRaised.Size = CType(resources.GetObject("UcButLibPictoRaised.Size"), System.Drawing.Size)
        Me.UcButLibPictoRaised.TabIndex = CType(resources.GetObject("UcButLibPictoRaised.TabIndex"), Integer)
        Me.UcButLibPictoRaised.Visible = CType(resources.GetObject("UcButLibPictoRaised.Visible"), Boolean)
        '
        'TabPictPress
        '
        Me.TabPictPress.AccessibleDescription = resources.GetString("TabPictPress.AccessibleDescription")
        Me.TabPictPress.AccessibleName = resources.GetString("TabPictPress.AccessibleName")
        Me.TabPictPress.Anchor = CType(resources.GetObject("TabPictPress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPictPress.AutoScroll = CType(resources.GetObject("TabPictPress.AutoScroll"), Boolean)
        Me.TabPictPress.AutoScrollMargin = CType(resources.GetObject("TabPictPress.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPictPress.AutoScrollMinSize = CType(resources.GetObject("TabPictPress.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPictPress.BackgroundImage = CType(resources.GetObject("TabPictPress.BackgroundImage"), System.Drawing.Image)
        Me.TabPictPress.Controls.Add(Me.UcButLibPictoPressed)
        Me.TabPictPress.Dock = CType(resources.GetObject("TabPictPress.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPictPress.Enabled = CType(resources.GetObject("TabPictPress.Enabled"), Boolean)
        Me.TabPictPress.Font = CType(resources.GetObject("TabPictPress.Font"), System.Drawing.Font)
        Me.TabPictPress.ImageIndex = CType(resources.GetObject("TabPictPress.ImageIndex"), Integer)
        Me.TabPictPress.ImeMode = CType(resources.GetObject("TabPictPress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPictPress.Location = CType(resources.GetObject("TabPictPress.Location"), System.Drawing.Point)
        Me.TabPictPress.Name = "TabPictPress"
        Me.TabPictPress.RightToLeft = CType(resources.GetObject("TabPictPress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPictPress.Size = CType(resources.GetObject("TabPictPress.Size"), System.Drawing.Size)
        Me.TabPictPress.TabIndex = CType(resources.GetObject("TabPictPress.TabIndex"), Integer)
        Me.TabPictPress.Text = resources.GetString("TabPictPress.Text")
        Me.TabPictPress.ToolTipText = resources.GetString("TabPictPress.ToolTipText")
        Me.TabPictPress.Visible = CType(resources.GetObject("TabPictPress.Visible"), Boolean)
        '
        'UcButLibPictoPressed
        '
        Me.UcButLibPictoPressed.AccessibleDescription = resources.GetString("UcButLibPictoPressed.AccessibleDescription")
        Me.UcButLibPictoPressed.AccessibleName = resources.GetString("UcButLibPictoPressed.AccessibleName")
        Me.UcButLibPictoPressed.Anchor = CType(resources.GetObject("UcButLibPictoPressed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibPictoPressed.AutoScroll = CType(resources.GetObject("UcButLibPictoPressed.AutoScroll"), Boolean)
        Me.UcButLibPictoPressed.AutoScrollMargin = CType(resources.GetObject("UcButLibPictoPressed.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibPictoPressed.AutoScrollMinSize = CType(resources.GetObject("UcButLibPictoPressed.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibPictoPressed.BackgroundImage = CType(resources.GetObject("UcButLibPictoPressed.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibPictoPressed.Dock = CType(resources.GetObject("UcButLibPictoPressed.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibPictoPressed.Enabled = CType(resources.GetObject("UcButLibPictoPressed.Enabled"), Boolean)
        Me.UcButLibPictoPressed.Font = CType(resources.GetObject("UcButLibPictoPressed.Font"), System.Drawing.Font)
        Me.UcButLibPictoPressed.ImeMode = CType(resources.GetObject("UcButLibPictoPressed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibPictoPressed.Location = CType(resources.GetObject("UcButLibPictoPressed.Location"), System.Drawing.Point)
        Me.UcButLibPictoPressed.Name = "UcButLibPictoPressed"
        Me.UcButLibPictoPressed.PrimaryColor = "B4B4B4"
        Me.UcButLibPictoPressed.RightToLeft = CType(resources.GetObject("UcButLibPictoPressed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibPictoPressed.Size = CType(resources.GetObject("UcButLibPictoPressed.Size"), System.Drawing.Size)
        Me.UcButLibPictoPressed.TabIndex = CType(resources.GetObject("UcButLibPictoPressed.TabIndex"), Integer)
        Me.UcButLibPictoPressed.Visible = CType(resources.GetObject("UcButLibPictoPressed.Visible"), Boolean)
        '
        'TabPictOver
        '
        Me.TabPictOver.AccessibleDescription = resources.GetString("TabPictOver.AccessibleDescription")
        Me.TabPictOver.AccessibleName = resources.GetString("TabPictOver.AccessibleName")
        Me.TabPictOver.Anchor = CType(resources.GetObject("TabPictOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPictOver.AutoScroll = CType(resources.GetObject("TabPictOver.AutoScroll"), Boolean)
        Me.TabPictOver.AutoScrollMargin = CType(resources.GetObject("TabPictOver.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPictOver.AutoScrollMinSize = CType(resources.GetObject("TabPictOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPictOver.BackgroundImage = CType(resources.GetObject("TabPictOver.BackgroundImage"), System.Drawing.Image)
        Me.TabPictOver.Controls.Add(Me.UcButLibPictoRollOver)
        Me.TabPictOver.Dock = CType(resources.GetObject("TabPictOver.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPictOver.Enabled = CType(resources.GetObject("TabPictOver.Enabled"), Boolean)
        Me.TabPictOver.Font = CType(resources.GetObject("TabPictOver.Font"), System.Drawing.Font)
        Me.TabPictOver.ImageIndex = CType(resources.GetObject("TabPictOver.ImageIndex"), Integer)
        Me.TabPictOver.ImeMode = CType(resources.GetObject("TabPictOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPictOver.Location = CType(resources.GetObject("TabPictOver.Location"), System.Drawing.Point)
        Me.TabPictOver.Name = "TabPictOver"
        Me.TabPictOver.RightToLeft = CType(resources.GetObject("TabPictOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPictOver.Size = CType(resources.GetObject("TabPictOver.Size"), System.Drawing.Size)
        Me.TabPictOver.TabIndex = CType(resources.GetObject("TabPictOver.TabIndex"), Integer)
        Me.TabPictOver.Text = resources.GetString("TabPictOver.Text")
        Me.TabPictOver.ToolTipText = resources.GetString("TabPictOver.ToolTipText")
        Me.TabPictOver.Visible = CType(resources.GetObject("TabPictOver.Visible"), Boolean)
        '
        'UcButLibPictoRollOver
        '
        Me.UcButLibPictoRollOver.AccessibleDescription = resources.GetString("UcButLibPictoRollOver.AccessibleDescription")
        Me.UcButLibPictoRollOver.AccessibleName = resources.GetString("UcButLibPictoRollOver.AccessibleName")
        Me.UcButLibPictoRollOver.Anchor = CType(resources.GetObject("UcButLibPictoRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcButLibPictoRollOver.AutoScroll = CType(resources.GetObject("UcButLibPictoRollOver.AutoScroll"), Boolean)
        Me.UcButLibPictoRollOver.AutoScrollMargin = CType(resources.GetObject("UcButLibPictoRollOver.AutoScrollMargin"), System.Drawing.Size)
        Me.UcButLibPictoRollOver.AutoScrollMinSize = CType(resources.GetObject("UcButLibPictoRollOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcButLibPictoRollOver.BackgroundImage = CType(resources.GetObject("UcButLibPictoRollOver.BackgroundImage"), System.Drawing.Image)
        Me.UcButLibPictoRollOver.Dock = CType(resources.GetObject("UcButLibPictoRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.UcButLibPictoRollOver.Enabled = CType(resources.GetObject("UcButLibPictoRollOver.Enabled"), Boolean)
        Me.UcButLibPictoRollOver.Font = CType(resources.GetObject("UcButLibPictoRollOver.Font"), System.Drawing.Font)
        Me.UcButLibPictoRollOver.ImeMode = CType(resources.GetObject("UcButLibPictoRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcButLibPictoRollOver.Location = CType(resources.GetObject("UcButLibPictoRollOver.Location"), System.Drawing.Point)
        Me.UcButLibPictoRollOver.Name = "UcButLibPictoRollOver"
        Me.UcButLibPictoRollOver.PrimaryColor = "B4B4B4"
        Me.UcButLibPictoRollOver.RightToLeft = CType(resources.GetObject("UcButLibPictoRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcButLibPictoRollOver.Size = CType(resources.GetObject("UcButLibPictoRollOver.Size"), System.Drawing.Size)
        Me.UcButLibPictoRollOver.TabIndex = CType(resources.GetObject("UcButLibPictoRollOver.TabIndex"), Integer)
        Me.UcButLibPictoRollOver.Visible = CType(resources.GetObject("UcButLibPictoRollOver.Visible"), Boolean)
        '
        'radStandard
        '
        Me.radStandard.AccessibleDescription = resources.GetString("radStandard.AccessibleDescription")
        Me.radStandard.AccessibleName = resources.GetString("radStandard.AccessibleName")
        Me.radStandard.Anchor = CType(resources.GetObject("radStandard.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radStandard.Appearance = CType(resources.GetObject("radStandard.Appearance"), System.Windows.Forms.Appearance)
        Me.radStandard.BackgroundImage = CType(resources.GetObject("radStandard.BackgroundImage"), System.Drawing.Image)
        Me.radStandard.CheckAlign = CType(resources.GetObject("radStandard.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radStandard.Checked = True
        Me.radStandard.Dock = CType(resources.GetObject("radStandard.Dock"), System.Windows.Forms.DockStyle)
        Me.radStandard.Enabled = CType(resources.GetObject("radStandard.Enabled"), Boolean)
        Me.radStandard.FlatStyle = CType(resources.GetObject("radStandard.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radStandard.Font = CType(resources.GetObject("radStandard.Font"), System.Drawing.Font)
        Me.radStandard.Image = CType(resources.GetObject("radStandard.Image"), System.Drawing.Image)
        Me.radStandard.ImageAlign = CType(resources.GetObject("radStandard.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radStandard.ImageIndex = CType(resources.GetObject("radStandard.ImageIndex"), Integer)
        Me.radStandard.ImeMode = CType(resources.GetObject("radStandard.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radStandard.Location = CType(resources.GetObject("radStandard.Location"), System.Drawing.Point)
        Me.radStandard.Name = "radStandard"
        Me.radStandard.RightToLeft = CType(resources.GetObject("radStandard.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radStandard.Size = CType(resources.GetObject("radStandard.Size"), System.Drawing.Size)
        Me.radStandard.TabIndex = CType(resources.GetObject("radStandard.TabIndex"), Integer)
        Me.radStandard.TabStop = True
        Me.radStandard.Text = resources.GetString("radStandard.Text")
        Me.radStandard.TextAlign = CType(resources.GetObject("radStandard.TextAlign"), System.Drawing.ContentAlignment)
        Me.radStandard.Visible = CType(resources.GetObject("radStandard.Visible"), Boolean)
        '
        'radPicto
        '
        Me.radPicto.AccessibleDescription = resources.GetString("radPicto.AccessibleDescription")
        Me.radPicto.AccessibleName = resources.GetString("radPicto.AccessibleName")
        Me.radPicto.Anchor = CType(resources.GetObject("radPicto.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radPicto.Appearance = CType(resources.GetObject("radPicto.Appearance"), System.Windows.Forms.Appearance)
        Me.radPicto.BackgroundImage = CType(resources.GetObject("radPicto.BackgroundImage"), System.Drawing.Image)
        Me.radPicto.CheckAlign = CType(resources.GetObject("radPicto.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radPicto.Dock = CType(resources.GetObject("radPicto.Dock"), System.Windows.Forms.DockStyle)
        Me.radPicto.Enabled = CType(resources.GetObject("radPicto.Enabled"), Boolean)
        Me.radPicto.FlatStyle = CType(resources.GetObject("radPicto.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radPicto.Font = CType(resources.GetObject("radPicto.Font"), System.Drawing.Font)
        Me.radPicto.Image = CType(resources.GetObject("radPicto.Image"), System.Drawing.Image)
        Me.radPicto.ImageAlign = CType(resources.GetObject("radPicto.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radPicto.ImageIndex = CType(resources.GetObject("radPicto.ImageIndex"), Integer)
        Me.radPicto.ImeMode = CType(resources.GetObject("radPicto.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radPicto.Location = CType(resources.GetObject("radPicto.Location"), System.Drawing.Point)
        Me.radPicto.Name = "radPicto"
        Me.radPicto.RightToLeft = CType(resources.GetObject("radPicto.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radPicto.Size = CType(resources.GetObject("radPicto.Size"), System.Drawing.Size)
        Me.radPicto.TabIndex = CType(resources.GetObject("radPicto.TabIndex"), Integer)
        Me.radPicto.Text = resources.GetString("radPicto.Text")
        Me.radPicto.TextAlign = CType(resources.GetObject("radPicto.TextAlign"), System.Drawing.ContentAlignment)
        Me.radPicto.Visible = CType(resources.GetObject("radPicto.Visible"), Boolean)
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
        'FormLibButton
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
        Me.Controls.Add(Me.radStandard)
        Me.Controls.Add(Me.radPicto)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.panPictogram)
        Me.Controls.Add(Me.panStandard)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormLibButton"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.panStandard.ResumeLayout(False)
        Me.TabStdControl.ResumeLayout(False)
        Me.TabStdRaise.ResumeLayout(False)
        Me.TabStdPress.ResumeLayout(False)
        Me.TabStdOver.ResumeLayout(False)
        Me.panPictogram.ResumeLayout(False)
        Me.TabPictControl.ResumeLayout(False)
        Me.TabPictRaise.ResumeLayout(False)
        Me.TabPictPress.ResumeLayout(False)
        Me.TabPictOver.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
