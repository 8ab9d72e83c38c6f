#Region "Imports"

Imports LMUtilRes6
Imports MellaRex

#End Region

Partial Public Class FormTxtBranch
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTxtBranch))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New MellaRex.LMTabBranch
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.LmTabHyperTextProperties = New System.Windows.Forms.TabPage
        Me.PanelVLink = New System.Windows.Forms.Panel
        Me.PanelVLinkPreview = New System.Windows.Forms.Panel
        Me.PanelVLinkBKColor = New System.Windows.Forms.Panel
        Me.PanelVLinkColor = New System.Windows.Forms.Panel
        Me.ButVLinkBKColor = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.CheckVStrike = New System.Windows.Forms.CheckBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButVLinkColor = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckVTransBKColor = New System.Windows.Forms.CheckBox
        Me.CheckVUnderline = New System.Windows.Forms.CheckBox
        Me.PanelALink = New System.Windows.Forms.Panel
        Me.PanelALinkPreview = New System.Windows.Forms.Panel
        Me.PanelALinkBKColor = New System.Windows.Forms.Panel
        Me.PanelALinkColor = New System.Windows.Forms.Panel
        Me.ButALinkBKColor = New System.Windows.Forms.Button
        Me.CheckAUnderline = New System.Windows.Forms.CheckBox
        Me.CheckAStrike = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ButALinkColor = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckATransBKColor = New System.Windows.Forms.CheckBox
        Me.CheckALink = New System.Windows.Forms.CheckBox
        Me.CheckVLink = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.LmShadowLine5 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabLink.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.LmTabHyperTextProperties.SuspendLayout()
        Me.PanelVLink.SuspendLayout()
        Me.PanelALink.SuspendLayout()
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
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.ButHelp, resources.GetString("ButHelp.ToolTip"))
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'ButOk
        '
        Me.ButOk.AccessibleDescription = resources.GetString("ButOk.AccessibleDescription")
        Me.ButOk.AccessibleName = resources.GetString("ButOk.AccessibleName")
        Me.ButOk.Anchor = CType(resources.GetObject("ButOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOk.BackgroundImage = CType(resources.GetObject("ButOk.BackgroundImage"), System.Drawing.Image)
        Me.ButOk.DialogResult = System.Windows.Forms.DialogResult.OK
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
        Me.ToolTip1.SetToolTip(Me.ButOk, resources.GetString("ButOk.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.ButCancel, resources.GetString("ButCancel.ToolTip"))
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
        Me.TabControl1.Controls.Add(Me.TabLink)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.LmTabHyperTextProperties)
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
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabLink
        '
        Me.TabLink.AccessibleDescription = resources.GetString("TabLink.AccessibleDescription")
        Me.TabLink.AccessibleName = resources.GetString("TabLink.AccessibleName")
        Me.TabLink.Anchor = CType(resources.GetObject("TabLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabLink.AutoScroll = CType(resources.GetObject("TabLink.AutoScroll"), Boolean)
        Me.TabLink.AutoScrollMargin = CType(resources.GetObject("TabLink.AutoScrollMargin"), System.Drawing.Size)
        Me.TabLink.AutoScrollMinSize = CType(resources.GetObject("TabLink.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabLink.BackgroundImage = CType(resources.GetObject("TabLink.BackgroundImage"), System.Drawing.Image)
        Me.TabLink.Controls.Add(Me.LmTabBranch1)
        Me.TabLink.Dock = CType(resources.GetObject("TabLink.Dock"), System.Windows.Forms.DockStyle)
        Me.TabLink.Enabled = CType(resources.GetObject("TabLink.Enabled"), Boolean)
        Me.TabLink.Font = CType(resources.GetObject("TabLink.Font"), System.Drawing.Font)
        Me.TabLink.ImageIndex = CType(resources.GetObject("TabLink.ImageIndex"), Integer)
        Me.TabLink.ImeMode = CType(resources.GetObject("TabLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabLink.Location = CType(resources.GetObject("TabLink.Location"), System.Drawing.Point)
        Me.TabLink.Name = "TabLink"
        Me.TabLink.RightToLeft = CType(resources.GetObject("TabLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabLink.Size = CType(resources.GetObject("TabLink.Size"), System.Drawing.Size)
        Me.TabLink.TabIndex = CType(resources.GetObject("TabLink.TabIndex"), Integer)
        Me.TabLink.Text = resources.GetString("TabLink.Text")
        Me.ToolTip1.SetToolTip(Me.TabLink, resources.GetString("TabLink.ToolTip"))
        Me.TabLink.ToolTipText = resources.GetString("TabLink.ToolTipText")
        Me.TabLink.Visible = CType(resources.GetObject("TabLink.Visible"), Boolean)
        '
        'LmTabBranch1
        '
        Me.LmTabBranch1.AccessibleDescription = resources.GetString("LmTabBranch1.AccessibleDescription")
        Me.LmTabBranch1.AccessibleName = resources.GetString("LmTabBranch1.AccessibleName")
        Me.LmTabBranch1.Anchor = CType(resources.GetObject("LmTabBranch1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabBranch1.AutoScroll = CType(resources.GetObject("LmTabBranch1.AutoScroll"), Boolean)
        Me.LmTabBranch1.AutoScrollMargin = CType(resources.GetObject("LmTabBranch1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabBranch1.AutoScrollMinSize = CType(resources.GetObject("LmTabBranch1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabBranch1.BackgroundImage = CType(resources.GetObject("LmTabBranch1.BackgroundImage"), System.Drawing.Image)
        Me.LmTabBranch1.Dock = CType(resources.GetObject("LmTabBranch1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabBranch1.Enabled = CType(resources.GetObject("LmTabBranch1.Enabled"), Boolean)
        Me.LmTabBranch1.Font = CType(resources.GetObject("LmTabBranch1.Font"), System.Drawing.Font)
        Me.LmTabBranch1.ImeMode = CType(resources.GetObject("LmTabBranch1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabBranch1.Location = CType(resources.GetObject("LmTabBranch1.Location"), System.Drawing.Point)
        Me.LmTabBranch1.Name = "LmTabBranch1"
        Me.LmTabBranch1.RightToLeft = CType(resources.GetObject("LmTabBranch1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabBranch1.Size = CType(resources.GetObject("LmTabBranch1.Size"), System.Drawing.Size)
        Me.LmTabBranch1.TabIndex = CType(resources.GetObject("LmTabBranch1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmTabBranch1, resources.GetString("LmTabBranch1.ToolTip"))
        Me.LmTabBranch1.Visible = CType(resources.GetObject("LmTabBranch1.Visible"), Boolean)
        '
        'TabAction
        '
        Me.TabAction.AccessibleDescription = resources.GetString("TabAction.AccessibleDescription")
        Me.TabAction.AccessibleName = resources.GetString("TabAction.AccessibleName")
        Me.TabAction.Anchor = CType(resources.GetObject("TabAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabAction.AutoScroll = CType(resources.GetObject("TabAction.AutoScroll"), Boolean)
        Me.TabAction.AutoScrollMargin = CType(resources.GetObject("TabAction.AutoScrollMargin"), System.Drawing.Size)
        Me.TabAction.AutoScrollMinSize = CType(resources.GetObject("TabAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabAction.BackgroundImage = CType(resources.GetObject("TabAction.BackgroundImage"), System.Drawing.Image)
        Me.TabAction.Controls.Add(Me.LmTabAction)
        Me.TabAction.Dock = CType(resources.GetObject("TabAction.Dock"), System.Windows.Forms.DockStyle)
        Me.TabAction.Enabled = CType(resources.GetObject("TabAction.Enabled"), Boolean)
        Me.TabAction.Font = CType(resources.GetObject("TabAction.Font"), System.Drawing.Font)
        Me.TabAction.ImageIndex = CType(resources.GetObject("TabAction.ImageIndex"), Integer)
        Me.TabAction.ImeMode = CType(resources.GetObject("TabAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabAction.Location = CType(resources.GetObject("TabAction.Location"), System.Drawing.Point)
        Me.TabAction.Name = "TabAction"
        Me.TabAction.RightToLeft = CType(resources.GetObject("TabAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabAction.Size = CType(resources.GetObject("TabAction.Size"), System.Drawing.Size)
        Me.TabAction.TabIndex = CType(resources.GetObject("TabAction.TabIndex"), Integer)
        Me.TabAction.Text = resources.GetString("TabAction.Text")
        Me.ToolTip1.SetToolTip(Me.TabAction, resources.GetString("TabAction.ToolTip"))
        Me.TabAction.ToolTipText = resources.GetString("TabAction.ToolTipText")
        Me.TabAction.Visible = CType(resources.GetObject("TabAction.Visible"), Boolean)
        '
        'LmTabAction
        '
        Me.LmTabAction.AccessibleDescription = resources.GetString("LmTabAction.AccessibleDescription")
        Me.LmTabAction.AccessibleName = resources.GetString("LmTabAction.AccessibleName")
        Me.LmTabAction.Anchor = CType(resources.GetObject("LmTabAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabAction.AutoScroll = CType(resources.GetObject("LmTabAction.AutoScroll"), Boolean)
        Me.LmTabAction.AutoScrollMargin = CType(resources.GetObject("LmTabAction.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabAction.AutoScrollMinSize = CType(resources.GetObject("LmTabAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabAction.BackgroundImage = CType(resources.GetObject("LmTabAction.BackgroundImage"), System.Drawing.Image)
        Me.LmTabAction.Dock = CType(resources.GetObject("LmTabAction.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabAction.Enabled = CType(resources.GetObject("LmTabAction.Enabled"), Boolean)
        Me.LmTabAction.Font = CType(resources.GetObject("LmTabAction.Font"), System.Drawing.Font)
        Me.LmTabAction.ImeMode = CType(resources.GetObject("LmTabAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabAction.Location = CType(resources.GetObject("LmTabAction.Location"), System.Drawing.Point)
        Me.LmTabAction.Name = "LmTabAction"
        Me.LmTabAction.RightToLeft = CType(resources.GetObject("LmTabAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabAction.Size = CType(resources.GetObject("LmTabAction.Size"), System.Drawing.Size)
        Me.LmTabAction.TabIndex = CType(resources.GetObject("LmTabAction.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmTabAction, resources.GetString("LmTabAction.ToolTip"))
        Me.LmTabAction.Visible = CType(resources.GetObject("LmTabAction.Visible"), Boolean)
        '
        'LmTabHyperTextProperties
        '
        Me.LmTabHyperTextProperties.AccessibleDescription = resources.GetString("LmTabHyperTextProperties.AccessibleDescription")
        Me.LmTabHyperTextProperties.AccessibleName = resources.GetString("LmTabHyperTextProperties.AccessibleName")
        Me.LmTabHyperTextProperties.Anchor = CType(resources.GetObject("LmTabHyperTextProperties.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabHyperTextProperties.AutoScroll = CType(resources.GetObject("LmTabHyperTextProperties.AutoScroll"), Boolean)
        Me.LmTabHyperTextProperties.AutoScrollMargin = CType(resources.GetObject("LmTabHyperTextProperties.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabHyperTextProperties.AutoScrollMinSize = CType(resources.GetObject("LmTabHyperTextProperties.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabHyperTextProperties.BackgroundImage = CType(resources.GetObject("LmTabHyperTextProperties.BackgroundImage"), System.Drawing.Image)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelVLink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.PanelALink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.CheckALink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.CheckVLink)
        Me.LmTabHyperTextProperties.Controls.Add(Me.Label1)
        Me.LmTabHyperTextProperties.Controls.Add(Me.Label9)
        Me.LmTabHyperTextProperties.Controls.Add(Me.LmShadowLine5)
        Me.LmTabHyperTextProperties.Controls.Add(Me.LmShadowLine1)
        Me.LmTabHyperTextProperties.Dock = CType(resources.GetObject("LmTabHyperTextProperties.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabHyperTextProperties.Enabled = CType(resources.GetObject("LmTabHyperTextProperties.Enabled"), Boolean)
        Me.LmTabHyperTextProperties.Font = CType(resources.GetObject("LmTabHyperTextProperties.Font"), System.Drawing.Font)
        Me.LmTabHyperTextProperties.ImageIndex = CType(resources.GetObject("LmTabHyperTextProperties.ImageIndex"), Integer)
        Me.LmTabHyperTextProperties.ImeMode = CType(resources.GetObject("LmTabHyperTextProperties.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabHyperTextProperties.Location = CType(resources.GetObject("LmTabHyperTextProperties.Location"), System.Drawing.Point)
        Me.LmTabHyperTextProperties.Name = "LmTabHyperTextProperties"
        Me.LmTabHyperTextProperties.RightToLeft = CType(resources.GetObject("LmTabHyperTextProperties.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabHyperTextProperties.Size = CType(resources.GetObject("LmTabHyperTextProperties.Size"), System.Drawing.Size)
        Me.LmTabHyperTextProperties.TabIndex = CType(resources.GetObject("LmTabHyperTextProperties.TabIndex"), Integer)
        Me.LmTabHyperTextProperties.Text = resources.GetString("LmTabHyperTextProperties.Text")
        Me.ToolTip1.SetToolTip(Me.LmTabHyperTextProperties, resources.GetString("LmTabHyperTextProperties.ToolTip"))
        Me.LmTabHyperTextProperties.ToolTipText = resources.GetString("LmTabHyperTextProperties.ToolTipText")
        Me.LmTabHyperTextProperties.Visible = CType(resources.GetObject("LmTabHyperTextProperties.Visible"), Boolean)
        '
        'PanelVLink
        '
        Me.PanelVLink.AccessibleDescription = resources.GetString("PanelVLink.AccessibleDescription")
        Me.PanelVLink.AccessibleName = resources.GetString("PanelVLink.AccessibleName")
        Me.PanelVLink.Anchor = CType(resources.GetObject("PanelVLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelVLink.AutoScroll = CType(resources.GetObject("PanelVLink.AutoScroll"), Boolean)
        Me.PanelVLink.AutoScrollMargin = CType(resources.GetObject("PanelVLink.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelVLink.AutoScrollMinSize = CType(resources.GetObject("PanelVLink.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelVLink.BackgroundImage = CType(resources.GetObject("PanelVLink.BackgroundImage"), System.Drawing.Image)
        Me.PanelVLink.Controls.Add(Me.PanelVLinkPreview)
        Me.PanelVLink.Controls.Add(Me.PanelVLinkBKColor)
        Me.PanelVLink.Controls.Add(Me.PanelVLinkColor)
        Me.PanelVLink.Controls.Add(Me.ButVLinkBKColor)
        Me.PanelVLink.Controls.Add(Me.CheckVStrike)
        Me.PanelVLink.Controls.Add(Me.Label12)
        Me.PanelVLink.Controls.Add(Me.ButVLinkColor)
        Me.PanelVLink.Controls.Add(Me.Label13)
        Me.PanelVLink.Controls.Add(Me.CheckVTransBKColor)
        Me.PanelVLink.Controls.Add(Me.CheckVUnderline)
        Me.PanelVLink.Dock = CType(resources.GetObject("PanelVLink.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelVLink.Enabled = CType(resources.GetObject("PanelVLink.Enabled"), Boolean)
        Me.PanelVLink.Font = CType(resources.GetObject("PanelVLink.Font"), System.Drawing.Font)
        Me.PanelVLink.ImeMode = CType(resources.GetObject("PanelVLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelVLink.Location = CType(resources.GetObject("PanelVLink.Location"), System.Drawing.Point)
        Me.PanelVLink.Name = "PanelVLink"
        Me.PanelVLink.RightToLeft = CType(resources.GetObject("PanelVLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelVLink.Size = CType(resources.GetObject("PanelVLink.Size"), System.Drawing.Size)
        Me.PanelVLink.TabIndex = CType(resources.GetObject("PanelVLink.TabIndex"), Integer)
        Me.PanelVLink.Text = resources.GetString("PanelVLink.Text")
        Me.ToolTip1.SetToolTip(Me.PanelVLink, resources.GetString("PanelVLink.ToolTip"))
        Me.PanelVLink.Visible = CType(resources.GetObject("PanelVLink.Visible"), Boolean)
        '
        'PanelVLinkPreview
        '
        Me.PanelVLinkPreview.AccessibleDescription = resources.GetString("PanelVLinkPreview.AccessibleDescription")
        Me.PanelVLinkPreview.AccessibleName = resources.GetString("PanelVLinkPreview.AccessibleName")
        Me.PanelVLinkPreview.Anchor = CType(resources.GetObject("PanelVLinkPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelVLinkPreview.AutoScroll = CType(resources.GetObject("PanelVLinkPreview.AutoScroll"), Boolean)
        Me.PanelVLinkPreview.AutoScrollMargin = CType(resources.GetObject("PanelVLinkPreview.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelVLinkPreview.AutoScrollMinSize = CType(resources.GetObject("PanelVLinkPreview.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelVLinkPreview.BackgroundImage = CType(resources.GetObject("PanelVLinkPreview.BackgroundImage"), System.Drawing.Image)
        Me.PanelVLinkPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVLinkPreview.Dock = CType(resources.GetObject("PanelVLinkPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelVLinkPreview.Enabled = CType(resources.GetObject("PanelVLinkPreview.Enabled"), Boolean)
        Me.PanelVLinkPreview.Font = CType(resources.GetObject("PanelVLinkPreview.Font"), System.Drawing.Font)
        Me.PanelVLinkPreview.ImeMode = CType(resources.GetObject("PanelVLinkPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelVLinkPreview.Location = CType(resources.GetObject("PanelVLinkPreview.Location"), System.Drawing.Point)
        Me.PanelVLinkPreview.Name = "PanelVLinkPreview"
        Me.PanelVLinkPreview.RightToLeft = CType(resources.GetObject("PanelVLinkPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelVLinkPreview.Size = CType(resources.GetObject("PanelVLinkPreview.Size"), System.Drawing.Size)
        Me.PanelVLinkPreview.TabIndex = CType(resources.GetObject("PanelVLinkPreview.TabIndex"), Integer)
        Me.PanelVLinkPreview.Text = resources.GetString("PanelVLinkPreview.Text")
        Me.ToolTip1.SetToolTip(Me.PanelVLinkPreview, resources.GetString("PanelVLinkPreview.ToolTip"))
        Me.PanelVLinkPreview.Visible = CType(resources.GetObject("PanelVLinkPreview.Visible"), Boolean)
        '
        'PanelVLinkBKColor
        '
        Me.PanelVLinkBKColor.AccessibleDescription = resources.GetString("PanelVLinkBKColor.AccessibleDescription")
        Me.PanelVLinkBKColor.AccessibleName = resources.GetString("PanelVLinkBKColor.AccessibleName")
        Me.PanelVLinkBKColor.Anchor = CType(resources.GetObject("PanelVLinkBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelVLinkBKColor.AutoScroll = CType(resources.GetObject("PanelVLinkBKColor.AutoScroll"), Boolean)
        Me.PanelVLinkBKColor.AutoScrollMargin = CType(resources.GetObject("PanelVLinkBKColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelVLinkBKColor.AutoScrollMinSize = CType(resources.GetObject("PanelVLinkBKColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelVLinkBKColor.BackgroundImage = CType(resources.GetObject("PanelVLinkBKColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelVLinkBKColor.Dock = CType(resources.GetObject("PanelVLinkBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelVLinkBKColor.Enabled = CType(resources.GetObject("PanelVLinkBKColor.Enabled"), Boolean)
        Me.PanelVLinkBKColor.Font = CType(resources.GetObject("PanelVLinkBKColor.Font"), System.Drawing.Font)
        Me.PanelVLinkBKColor.ImeMode = CType(resources.GetObject("PanelVLinkBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelVLinkBKColor.Location = CType(resources.GetObject("PanelVLinkBKColor.Location"), System.Drawing.Point)
        Me.PanelVLinkBKColor.Name = "PanelVLinkBKColor"
        Me.PanelVLinkBKColor.RightToLeft = CType(resources.GetObject("PanelVLinkBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelVLinkBKColor.Size = CType(resources.GetObject("PanelVLinkBKColor.Size"), System.Drawing.Size)
        Me.PanelVLinkBKColor.TabIndex = CType(resources.GetObject("PanelVLinkBKColor.TabIndex"), Integer)
        Me.PanelVLinkBKColor.Text = resources.GetString("PanelVLinkBKColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelVLinkBKColor, resources.GetString("PanelVLinkBKColor.ToolTip"))
        Me.PanelVLinkBKColor.Visible = CType(resources.GetObject("PanelVLinkBKColor.Visible"), Boolean)
        '
        'PanelVLinkColor
        '
        Me.PanelVLinkColor.AccessibleDescription = resources.GetString("PanelVLinkColor.AccessibleDescription")
        Me.PanelVLinkColor.AccessibleName = resources.GetString("PanelVLinkColor.AccessibleName")
        Me.PanelVLinkColor.Anchor = CType(resources.GetObject("PanelVLinkColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelVLinkColor.AutoScroll = CType(resources.GetObject("PanelVLinkColor.AutoScroll"), Boolean)
        Me.PanelVLinkColor.AutoScrollMargin = CType(resources.GetObject("PanelVLinkColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelVLinkColor.AutoScrollMinSize = CType(resources.GetObject("PanelVLinkColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelVLinkColor.BackgroundImage = CType(resources.GetObject("PanelVLinkColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelVLinkColor.Dock = CType(resources.GetObject("PanelVLinkColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelVLinkColor.Enabled = CType(resources.GetObject("PanelVLinkColor.Enabled"), Boolean)
        Me.PanelVLinkColor.Font = CType(resources.GetObject("PanelVLinkColor.Font"), System.Drawing.Font)
        Me.PanelVLinkColor.ImeMode = CType(resources.GetObject("PanelVLinkColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelVLinkColor.Location = CType(resources.GetObject("PanelVLinkColor.Location"), System.Drawing.Point)
        Me.PanelVLinkColor.Name = "PanelVLinkColor"
        Me.PanelVLinkColor.RightToLeft = CType(resources.GetObject("PanelVLinkColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelVLinkColor.Size = CType(resources.GetObject("PanelVLinkColor.Size"), System.Drawing.Size)
        Me.PanelVLinkColor.TabIndex = CType(resources.GetObject("PanelVLinkColor.TabIndex"), Integer)
        Me.PanelVLinkColor.Text = resources.GetString("PanelVLinkColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelVLinkColor, resources.GetString("PanelVLinkColor.ToolTip"))
        Me.PanelVLinkColor.Visible = CType(resources.GetObject("PanelVLinkColor.Visible"), Boolean)
        '
        'ButVLinkBKColor
        '
        Me.ButVLinkBKColor.AccessibleDescription = resources.GetString("ButVLinkBKColor.AccessibleDescription")
        Me.ButVLinkBKColor.AccessibleName = resources.GetString("ButVLinkBKColor.AccessibleName")
        Me.ButVLinkBKColor.Anchor = CType(resources.GetObject("ButVLinkBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButVLinkBKColor.BackgroundImage = CType(resources.GetObject("ButVLinkBKColor.BackgroundImage"), System.Drawing.Image)
        Me.ButVLinkBKColor.Dock = CType(resources.GetObject("ButVLinkBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButVLinkBKColor.Enabled = CType(resources.GetObject("ButVLinkBKColor.Enabled"), Boolean)
        Me.ButVLinkBKColor.FlatStyle = CType(resources.GetObject("ButVLinkBKColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButVLinkBKColor.Font = CType(resources.GetObject("ButVLinkBKColor.Font"), System.Drawing.Font)
        Me.ButVLinkBKColor.Image = CType(resources.GetObject("ButVLinkBKColor.Image"), System.Drawing.Image)
        Me.ButVLinkBKColor.ImageAlign = CType(resources.GetObject("ButVLinkBKColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButVLinkBKColor.ImageIndex = CType(resources.GetObject("ButVLinkBKColor.ImageIndex"), Integer)
        Me.ButVLinkBKColor.ImageList = Me.ImageUtilList
        Me.ButVLinkBKColor.ImeMode = CType(resources.GetObject("ButVLinkBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButVLinkBKColor.Location = CType(resources.GetObject("ButVLinkBKColor.Location"), System.Drawing.Point)
        Me.ButVLinkBKColor.Name = "ButVLinkBKColor"
        Me.ButVLinkBKColor.RightToLeft = CType(resources.GetObject("ButVLinkBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButVLinkBKColor.Size = CType(resources.GetObject("ButVLinkBKColor.Size"), System.Drawing.Size)
        Me.ButVLinkBKColor.TabIndex = CType(resources.GetObject("ButVLinkBKColor.TabIndex"), Integer)
        Me.ButVLinkBKColor.Text = resources.GetString("ButVLinkBKColor.Text")
        Me.ButVLinkBKColor.TextAlign = CType(resources.GetObject("ButVLinkBKColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButVLinkBKColor, resources.GetString("ButVLinkBKColor.ToolTip"))
        Me.ButVLinkBKColor.Visible = CType(resources.GetObject("ButVLinkBKColor.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'CheckVStrike
        '
        Me.CheckVStrike.AccessibleDescription = resources.GetString("CheckVStrike.AccessibleDescription")
        Me.CheckVStrike.AccessibleName = resources.GetString("CheckVStrike.AccessibleName")
        Me.CheckVStrike.Anchor = CType(resources.GetObject("CheckVStrike.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckVStrike.Appearance = CType(resources.GetObject("CheckVStrike.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckVStrike.BackgroundImage = CType(resources.GetObject("CheckVStrike.BackgroundImage"), System.Drawing.Image)
        Me.CheckVStrike.CheckAlign = CType(resources.GetObject("CheckVStrike.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckVStrike.Dock = CType(resources.GetObject("CheckVStrike.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckVStrike.Enabled = CType(resources.GetObject("CheckVStrike.Enabled"), Boolean)
        Me.CheckVStrike.FlatStyle = CType(resources.GetObject("CheckVStrike.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckVStrike.Font = CType(resources.GetObject("CheckVStrike.Font"), System.Drawing.Font)
        Me.CheckVStrike.Image = CType(resources.GetObject("CheckVStrike.Image"), System.Drawing.Image)
        Me.CheckVStrike.ImageAlign = CType(resources.GetObject("CheckVStrike.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckVStrike.ImageIndex = CType(resources.GetObject("CheckVStrike.ImageIndex"), Integer)
        Me.CheckVStrike.ImeMode = CType(resources.GetObject("CheckVStrike.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckVStrike.Location = CType(resources.GetObject("CheckVStrike.Location"), System.Drawing.Point)
        Me.CheckVStrike.Name = "CheckVStrike"
        Me.CheckVStrike.RightToLeft = CType(resources.GetObject("CheckVStrike.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckVStrike.Size = CType(resources.GetObject("CheckVStrike.Size"), System.Drawing.Size)
        Me.CheckVStrike.TabIndex = CType(resources.GetObject("CheckVStrike.TabIndex"), Integer)
        Me.CheckVStrike.Text = resources.GetString("CheckVStrike.Text")
        Me.CheckVStrike.TextAlign = CType(resources.GetObject("CheckVStrike.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckVStrike, resources.GetString("CheckVStrike.ToolTip"))
        Me.CheckVStrike.Visible = CType(resources.GetObject("CheckVStrike.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'ButVLinkColor
        '
        Me.ButVLinkColor.AccessibleDescription = resources.GetString("ButVLinkColor.AccessibleDescription")
        Me.ButVLinkColor.AccessibleName = resources.GetString("ButVLinkColor.AccessibleName")
        Me.ButVLinkColor.Anchor = CType(resources.GetObject("ButVLinkColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButVLinkColor.BackgroundImage = CType(resources.GetObject("ButVLinkColor.BackgroundImage"), System.Drawing.Image)
        Me.ButVLinkColor.Dock = CType(resources.GetObject("ButVLinkColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButVLinkColor.Enabled = CType(resources.GetObject("ButVLinkColor.Enabled"), Boolean)
        Me.ButVLinkColor.FlatStyle = CType(resources.GetObject("ButVLinkColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButVLinkColor.Font = CType(resources.GetObject("ButVLinkColor.Font"), System.Drawing.Font)
        Me.ButVLinkColor.Image = CType(resources.GetObject("ButVLinkColor.Image"), System.Drawing.Image)
        Me.ButVLinkColor.ImageAlign = CType(resources.GetObject("ButVLinkColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButVLinkColor.ImageIndex = CType(resources.GetObject("ButVLinkColor.ImageIndex"), Integer)
        Me.ButVLinkColor.ImageList = Me.ImageUtilList
        Me.ButVLinkColor.ImeMode = CType(resources.GetObject("ButVLinkColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButVLinkColor.Location = CType(resources.GetObject("ButVLinkColor.Location"), System.Drawing.Point)
        Me.ButVLinkColor.Name = "ButVLinkColor"
        Me.ButVLinkColor.RightToLeft = CType(resources.GetObject("ButVLinkColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButVLinkColor.Size = CType(resources.GetObject("ButVLinkColor.Size"), System.Drawing.Size)
        Me.ButVLinkColor.TabIndex = CType(resources.GetObject("ButVLinkColor.TabIndex"), Integer)
        Me.ButVLinkColor.Text = resources.GetString("ButVLinkColor.Text")
        Me.ButVLinkColor.TextAlign = CType(resources.GetObject("ButVLinkColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButVLinkColor, resources.GetString("ButVLinkColor.ToolTip"))
        Me.ButVLinkColor.Visible = CType(resources.GetObject("ButVLinkColor.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'CheckVTransBKColor
        '
        Me.CheckVTransBKColor.AccessibleDescription = resources.GetString("CheckVTransBKColor.AccessibleDescription")
        Me.CheckVTransBKColor.AccessibleName = resources.GetString("CheckVTransBKColor.AccessibleName")
        Me.CheckVTransBKColor.Anchor = CType(resources.GetObject("CheckVTransBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckVTransBKColor.Appearance = CType(resources.GetObject("CheckVTransBKColor.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckVTransBKColor.BackgroundImage = CType(resources.GetObject("CheckVTransBKColor.BackgroundImage"), System.Drawing.Image)
        Me.CheckVTransBKColor.CheckAlign = CType(resources.GetObject("CheckVTransBKColor.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckVTransBKColor.Dock = CType(resources.GetObject("CheckVTransBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckVTransBKColor.Enabled = CType(resources.GetObject("CheckVTransBKColor.Enabled"), Boolean)
        Me.CheckVTransBKColor.FlatStyle = CType(resources.GetObject("CheckVTransBKColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckVTransBKColor.Font = CType(resources.GetObject("CheckVTransBKColor.Font"), System.Drawing.Font)
        Me.CheckVTransBKColor.Image = CType(resources.GetObject("CheckVTransBKColor.Image"), System.Drawing.Image)
        Me.CheckVTransBKColor.ImageAlign = CType(resources.GetObject("CheckVTransBKColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckVTransBKColor.ImageIndex = CType(resources.GetObject("CheckVTransBKColor.ImageIndex"), Integer)
        Me.CheckVTransBKColor.ImeMode = CType(resources.GetObject("CheckVTransBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckVTransBKColor.Location = CType(resources.GetObject("CheckVTransBKColor.Location"), System.Drawing.Point)
        Me.CheckVTransBKColor.Name = "CheckVTransBKColor"
        Me.CheckVTransBKColor.RightToLeft = CType(resources.GetObject("CheckVTransBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckVTransBKColor.Size = CType(resources.GetObject("CheckVTransBKColor.Size"), System.Drawing.Size)
        Me.CheckVTransBKColor.TabIndex = CType(resources.GetObject("CheckVTransBKColor.TabIndex"), Integer)
        Me.CheckVTransBKColor.Text = resources.GetString("CheckVTransBKColor.Text")
        Me.CheckVTransBKColor.TextAlign = CType(resources.GetObject("CheckVTransBKColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckVTransBKColor, resources.GetString("CheckVTransBKColor.ToolTip"))
        Me.CheckVTransBKColor.Visible = CType(resources.GetObject("CheckVTransBKColor.Visible"), Boolean)
        '
        'CheckVUnderline
        '
        Me.CheckVUnderline.AccessibleDescription = resources.GetString("CheckVUnderline.AccessibleDescription")
        Me.CheckVUnderline.AccessibleName = resources.GetString("CheckVUnderline.AccessibleName")
        Me.CheckVUnderline.Anchor = CType(resources.GetObject("CheckVUnderline.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckVUnderline.Appearance = CType(resources.GetObject("CheckVUnderline.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckVUnderline.BackgroundImage = CType(resources.GetObject("CheckVUnderline.BackgroundImage"), System.Drawing.Image)
        Me.CheckVUnderline.CheckAlign = CType(resources.GetObject("CheckVUnderline.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckVUnderline.Dock = CType(resources.GetObject("CheckVUnderline.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckVUnderline.Enabled = CType(resources.GetObject("CheckVUnderline.Enabled"), Boolean)
        Me.CheckVUnderline.FlatStyle = CType(resources.GetObject("CheckVUnderline.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckVUnderline.Font = CType(resources.GetObject("CheckVUnderline.Font"), System.Drawing.Font)
        Me.CheckVUnderline.Image = CType(resources.GetObject("CheckVUnderline.Image"), System.Drawing.Image)
        Me.CheckVUnderline.ImageAlign = CType(resources.GetObject("CheckVUnderline.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckVUnderline.ImageIndex = CType(resources.GetObject("CheckVUnderline.ImageIndex"), Integer)
        Me.CheckVUnderline.ImeMode = CType(resources.GetObject("CheckVUnderline.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckVUnderline.Location = CType(resources.GetObject("CheckVUnderline.Location"), System.Drawing.Point)
        Me.CheckVUnderline.Name = "CheckVUnderline"
        Me.CheckVUnderline.RightToLeft = CType(resources.GetObject("CheckVUnderline.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckVUnderline.Size = CType(resources.GetObject("CheckVUnderline.Size"), System.Drawing.Size)
        Me.CheckVUnderline.TabIndex = CType(resources.GetObject("CheckVUnderline.TabIndex"), Integer)
        Me.CheckVUnderline.Text = resources.GetString("CheckVUnderline.Text")
        Me.CheckVUnderline.TextAlign = CType(resources.GetObject("CheckVUnderline.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckVUnderline, resources.GetString("CheckVUnderline.ToolTip"))
        Me.CheckVUnderline.Visible = CType(resources.GetObject("CheckVUnderline.Visible"), Boolean)
        '
        'PanelALink
        '
        Me.PanelALink.AccessibleDescription = resources.GetString("PanelALink.AccessibleDescription")
        Me.PanelALink.AccessibleName = resources.GetString("PanelALink.AccessibleName")
        Me.PanelALink.Anchor = CType(resources.GetObject("PanelALink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelALink.AutoScroll = CType(resources.GetObject("PanelALink.AutoScroll"), Boolean)
        Me.PanelALink.AutoScrollMargin = CType(resources.GetObject("PanelALink.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelALink.AutoScrollMinSize = CType(resources.GetObject("PanelALink.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelALink.BackgroundImage = CType(resources.GetObject("PanelALink.BackgroundImage"), System.Drawing.Image)
        Me.PanelALink.Controls.Add(Me.PanelALinkPreview)
        Me.PanelALink.Controls.Add(Me.PanelALinkBKColor)
        Me.PanelALink.Controls.Add(Me.PanelALinkColor)
        Me.PanelALink.Controls.Add(Me.ButALinkBKColor)
        Me.PanelALink.Controls.Add(Me.CheckAUnderline)
        Me.PanelALink.Controls.Add(Me.CheckAStrike)
        Me.PanelALink.Controls.Add(Me.Label11)
        Me.PanelALink.Controls.Add(Me.ButALinkColor)
        Me.PanelALink.Controls.Add(Me.Label10)
        Me.PanelALink.Controls.Add(Me.CheckATransBKColor)
        Me.PanelALink.Dock = CType(resources.GetObject("PanelALink.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelALink.Enabled = CType(resources.GetObject("PanelALink.Enabled"), Boolean)
        Me.PanelALink.Font = CType(resources.GetObject("PanelALink.Font"), System.Drawing.Font)
        Me.PanelALink.ImeMode = CType(resources.GetObject("PanelALink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelALink.Location = CType(resources.GetObject("PanelALink.Location"), System.Drawing.Point)
        Me.PanelALink.Name = "PanelALink"
        Me.PanelALink.RightToLeft = CType(resources.GetObject("PanelALink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelALink.Size = CType(resources.GetObject("PanelALink.Size"), System.Drawing.Size)
        Me.PanelALink.TabIndex = CType(resources.GetObject("PanelALink.TabIndex"), Integer)
        Me.PanelALink.Text = resources.GetString("PanelALink.Text")
        Me.ToolTip1.SetToolTip(Me.PanelALink, resources.GetString("PanelALink.ToolTip"))
        Me.PanelALink.Visible = CType(resources.GetObject("PanelALink.Visible"), Boolean)
        '
        'PanelALinkPreview
        '
        Me.PanelALinkPreview.AccessibleDescription = resources.GetString("PanelALinkPreview.AccessibleDescription")
        Me.PanelALinkPreview.AccessibleName = resources.GetString("PanelALinkPreview.AccessibleName")
        Me.PanelALinkPreview.Anchor = CType(resources.GetObject("PanelALinkPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelALinkPreview.AutoScroll = CType(resources.GetObject("PanelALinkPreview.AutoScroll"), Boolean)
        Me.PanelALinkPreview.AutoScrollMargin = CType(resources.GetObject("PanelALinkPreview.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelALinkPreview.AutoScrollMinSize = CType(resources.GetObject("PanelALinkPreview.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelALinkPreview.BackgroundImage = CType(resources.GetObject("PanelALinkPreview.BackgroundImage"), System.Drawing.Image)
        Me.PanelALinkPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelALinkPreview.Dock = CType(resources.GetObject("PanelALinkPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelALinkPreview.Enabled = CType(resources.GetObject("PanelALinkPreview.Enabled"), Boolean)
        Me.PanelALinkPreview.Font = CType(resources.GetObject("PanelALinkPreview.Font"), System.Drawing.Font)
        Me.PanelALinkPreview.ImeMode = CType(resources.GetObject("PanelALinkPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelALinkPreview.Location = CType(resources.GetObject("PanelALinkPreview.Location"), System.Drawing.Point)
        Me.PanelALinkPreview.Name = "PanelALinkPreview"
        Me.PanelALinkPreview.RightToLeft = CType(resources.GetObject("PanelALinkPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelALinkPreview.Size = CType(resources.GetObject("PanelALinkPreview.Size"), System.Drawing.Size)
        Me.PanelALinkPreview.TabIndex = CType(resources.GetObject("PanelALinkPreview.TabIndex"), Integer)
        Me.PanelALinkPreview.Text = resources.GetString("PanelALinkPreview.Text")
        Me.ToolTip1.SetToolTip(Me.PanelALinkPreview, resources.GetString("PanelALinkPreview.ToolTip"))
        Me.PanelALinkPreview.Visible = CType(resources.GetObject("PanelALinkPreview.Visible"), Boolean)
        '
        'PanelALinkBKColor
        '
        Me.PanelALinkBKColor.AccessibleDescription = resources.GetString("PanelALinkBKColor.AccessibleDescription")
        Me.PanelALinkBKColor.AccessibleName = resources.GetString("PanelALinkBKColor.AccessibleName")
        Me.PanelALinkBKColor.Anchor = CType(resources.GetObject("PanelALinkBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelALinkBKColor.AutoScroll = CType(resources.GetObject("PanelALinkBKColor.AutoScroll"), Boolean)
        Me.PanelALinkBKColor.AutoScrollMargin = CType(resources.GetObject("PanelALinkBKColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelALinkBKColor.AutoScrollMinSize = CType(resources.GetObject("PanelALinkBKColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelALinkBKColor.BackgroundImage = CType(resources.GetObject("PanelALinkBKColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelALinkBKColor.Dock = CType(resources.GetObject("PanelALinkBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelALinkBKColor.Enabled = CType(resources.GetObject("PanelALinkBKColor.Enabled"), Boolean)
        Me.PanelALinkBKColor.Font = CType(resources.GetObject("PanelALinkBKColor.Font"), System.Drawing.Font)
        Me.PanelALinkBKColor.ImeMode = CType(resources.GetObject("PanelALinkBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelALinkBKColor.Location = CType(resources.GetObject("PanelALinkBKColor.Location"), System.Drawing.Point)
        Me.PanelALinkBKColor.Name = "PanelALinkBKColor"
        Me.PanelALinkBKColor.RightToLeft = CType(resources.GetObject("PanelALinkBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelALinkBKColor.Size = CType(resources.GetObject("PanelALinkBKColor.Size"), System.Drawing.Size)
        Me.PanelALinkBKColor.TabIndex = CType(resources.GetObject("PanelALinkBKColor.TabIndex"), Integer)
        Me.PanelALinkBKColor.Text = resources.GetString("PanelALinkBKColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelALinkBKColor, resources.GetString("PanelALinkBKColor.ToolTip"))
        Me.PanelALinkBKColor.Visible = CType(resources.GetObject("PanelALinkBKColor.Visible"), Boolean)
        '
        'PanelALinkColor
        '
        Me.PanelALinkColor.AccessibleDescription = resources.GetString("PanelALinkColor.AccessibleDescription")
        Me.PanelALinkColor.AccessibleName = resources.GetString("PanelALinkColor.AccessibleName")
        Me.PanelALinkColor.Anchor = CType(resources.GetObject("PanelALinkColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelALinkColor.AutoScroll = CType(resources.GetObject("PanelALinkColor.AutoScroll"), Boolean)
        Me.PanelALinkColor.AutoScrollMargin = CType(resources.GetObject("PanelALinkColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelALinkColor.AutoScrollMinSize = CType(resources.GetObject("PanelALinkColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelALinkColor.BackgroundImage = CType(resources.GetObject("PanelALinkColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelALinkColor.Dock = CType(resources.GetObject("PanelALinkColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelALinkColor.Enabled = CType(resources.GetObject("PanelALinkColor.Enabled"), Boolean)
        Me.PanelALinkColor.Font = CType(resources.GetObject("PanelALinkColor.Font"), System.Drawing.Font)
        Me.PanelALinkColor.ImeMode = CType(resources.GetObject("PanelALinkColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelALinkColor.Location = CType(resources.GetObject("PanelALinkColor.Location"), System.Drawing.Point)
        Me.PanelALinkColor.Name = "PanelALinkColor"
        Me.PanelALinkColor.RightToLeft = CType(resources.GetObject("PanelALinkColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelALinkColor.Size = CType(resources.GetObject("PanelALinkColor.Size"), System.Drawing.Size)
        Me.PanelALinkColor.TabIndex = CType(resources.GetObject("PanelALinkColor.TabIndex"), Integer)
        Me.PanelALinkColor.Text = resources.GetString("PanelALinkColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelALinkColor, resources.GetString("PanelALinkColor.ToolTip"))
        Me.PanelALinkColor.Visible = CType(resources.GetObject("PanelALinkColor.Visible"), Boolean)
        '
        'ButALinkBKColor
        '
        Me.ButALinkBKColor.AccessibleDescription = resources.GetString("ButALinkBKColor.AccessibleDescription")
        Me.ButALinkBKColor.AccessibleName = resources.GetString("ButALinkBKColor.AccessibleName")
        Me.ButALinkBKColor.Anchor = CType(resources.GetObject("ButALinkBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButALinkBKColor.BackgroundImage = CType(resources.GetObject("ButALinkBKColor.BackgroundImage"), System.Drawing.Image)
        Me.ButALinkBKColor.Dock = CType(resources.GetObject("ButALinkBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButALinkBKColor.Enabled = CType(resources.GetObject("ButALinkBKColor.Enabled"), Boolean)
        Me.ButALinkBKColor.FlatStyle = CType(resources.GetObject("ButALinkBKColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButALinkBKColor.Font = CType(resources.GetObject("ButALinkBKColor.Font"), System.Drawing.Font)
        Me.ButALinkBKColor.Image = CType(resources.GetObject("ButALinkBKColor.Image"), System.Drawing.Image)
        Me.ButALinkBKColor.ImageAlign = CType(resources.GetObject("ButALinkBKColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButALinkBKColor.ImageIndex = CType(resources.GetObject("ButALinkBKColor.ImageIndex"), Integer)
        Me.ButALinkBKColor.ImageList = Me.ImageUtilList
        Me.ButALinkBKColor.ImeMode = CType(resources.GetObject("ButALinkBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButALinkBKColor.Location = CType(resources.GetObject("ButALinkBKColor.Location"), System.Drawing.Point)
        Me.ButALinkBKColor.Name = "ButALinkBKColor"
        Me.ButALinkBKColor.RightToLeft = CType(resources.GetObject("ButALinkBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButALinkBKColor.Size = CType(resources.GetObject("ButALinkBKColor.Size"), System.Drawing.Size)
        Me.ButALinkBKColor.TabIndex = CType(resources.GetObject("ButALinkBKColor.TabIndex"), Integer)
        Me.ButALinkBKColor.Text = resources.GetString("ButALinkBKColor.Text")
        Me.ButALinkBKColor.TextAlign = CType(resources.GetObject("ButALinkBKColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButALinkBKColor, resources.GetString("ButALinkBKColor.ToolTip"))
        Me.ButALinkBKColor.Visible = CType(resources.GetObject("ButALinkBKColor.Visible"), Boolean)
        '
        'CheckAUnderline
        '
        Me.CheckAUnderline.AccessibleDescription = resources.GetString("CheckAUnderline.AccessibleDescription")
        Me.CheckAUnderline.AccessibleName = resources.GetString("CheckAUnderline.AccessibleName")
        Me.CheckAUnderline.Anchor = CType(resources.GetObject("CheckAUnderline.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckAUnderline.Appearance = CType(resources.GetObject("CheckAUnderline.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckAUnderline.BackgroundImage = CType(resources.GetObject("CheckAUnderline.BackgroundImage"), System.Drawing.Image)
        Me.CheckAUnderline.CheckAlign = CType(resources.GetObject("CheckAUnderline.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckAUnderline.Dock = CType(resources.GetObject("CheckAUnderline.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckAUnderline.Enabled = CType(resources.GetObject("CheckAUnderline.Enabled"), Boolean)
        Me.CheckAUnderline.FlatStyle = CType(resources.GetObject("CheckAUnderline.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckAUnderline.Font = CType(resources.GetObject("CheckAUnderline.Font"), System.Drawing.Font)
        Me.CheckAUnderline.Image = CType(resources.GetObject("CheckAUnderline.Image"), System.Drawing.Image)
        Me.CheckAUnderline.ImageAlign = CType(resources.GetObject("CheckAUnderline.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckAUnderline.ImageIndex = CType(resources.GetObject("CheckAUnderline.ImageIndex"), Integer)
        Me.CheckAUnderline.ImeMode = CType(resources.GetObject("CheckAUnderline.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckAUnderline.Location = CType(resources.GetObject("CheckAUnderline.Location"), System.Drawing.Point)
        Me.CheckAUnderline.Name = "CheckAUnderline"
        Me.CheckAUnderline.RightToLeft = CType(resources.GetObject("CheckAUnderline.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckAUnderline.Size = CType(resources.GetObject("CheckAUnderline.Size"), System.Drawing.Size)
        Me.CheckAUnderline.TabIndex = CType(resources.GetObject("CheckAUnderline.TabIndex"), Integer)
        Me.CheckAUnderline.Text = resources.GetString("CheckAUnderline.Text")
        Me.CheckAUnderline.TextAlign = CType(resources.GetObject("CheckAUnderline.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckAUnderline, resources.GetString("CheckAUnderline.ToolTip"))
        Me.CheckAUnderline.Visible = CType(resources.GetObject("CheckAUnderline.Visible"), Boolean)
        '
        'CheckAStrike
        '
        Me.CheckAStrike.AccessibleDescription = resources.GetString("CheckAStrike.AccessibleDescription")
        Me.CheckAStrike.AccessibleName = resources.GetString("CheckAStrike.AccessibleName")
        Me.CheckAStrike.Anchor = CType(resources.GetObject("CheckAStrike.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckAStrike.Appearance = CType(resources.GetObject("CheckAStrike.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckAStrike.BackgroundImage = CType(resources.GetObject("CheckAStrike.BackgroundImage"), System.Drawing.Image)
        Me.CheckAStrike.CheckAlign = CType(resources.GetObject("CheckAStrike.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckAStrike.Dock = CType(resources.GetObject("CheckAStrike.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckAStrike.Enabled = CType(resources.GetObject("CheckAStrike.Enabled"), Boolean)
        Me.CheckAStrike.FlatStyle = CType(resources.GetObject("CheckAStrike.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckAStrike.Font = CType(resources.GetObject("CheckAStrike.Font"), System.Drawing.Font)
        Me.CheckAStrike.Image = CType(resources.GetObject("CheckAStrike.Image"), System.Drawing.Image)
        Me.CheckAStrike.ImageAlign = CType(resources.GetObject("CheckAStrike.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckAStrike.ImageIndex = CType(resources.GetObject("CheckAStrike.ImageIndex"), Integer)
        Me.CheckAStrike.ImeMode = CType(resources.GetObject("CheckAStrike.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckAStrike.Location = CType(resources.GetObject("CheckAStrike.Location"), System.Drawing.Point)
        Me.CheckAStrike.Name = "CheckAStrike"
        Me.CheckAStrike.RightToLeft = CType(resources.GetObject("CheckAStrike.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckAStrike.Size = CType(resources.GetObject("CheckAStrike.Size"), System.Drawing.Size)
        Me.CheckAStrike.TabIndex = CType(resources.GetObject("CheckAStrike.TabIndex"), Integer)
        Me.CheckAStrike.Text = resources.GetString("CheckAStrike.Text")
        Me.CheckAStrike.TextAlign = CType(resources.GetObject("CheckAStrike.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckAStrike, resources.GetString("CheckAStrike.ToolTip"))
        Me.CheckAStrike.Visible = CType(resources.GetObject("CheckAStrike.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'ButALinkColor
        '
        Me.ButALinkColor.AccessibleDescription = resources.GetString("ButALinkColor.AccessibleDescription")
        Me.ButALinkColor.AccessibleName = resources.GetString("ButALinkColor.AccessibleName")
        Me.ButALinkColor.Anchor = CType(resources.GetObject("ButALinkColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButALinkColor.BackgroundImage = CType(resources.GetObject("ButALinkColor.BackgroundImage"), System.Drawing.Image)
        Me.ButALinkColor.Dock = CType(resources.GetObject("ButALinkColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButALinkColor.Enabled = CType(resources.GetObject("ButALinkColor.Enabled"), Boolean)
        Me.ButALinkColor.FlatStyle = CType(resources.GetObject("ButALinkColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButALinkColor.Font = CType(resources.GetObject("ButALinkColor.Font"), System.Drawing.Font)
        Me.ButALinkColor.Image = CType(resources.GetObject("ButALinkColor.Image"), System.Drawing.Image)
        Me.ButALinkColor.ImageAlign = CType(resources.GetObject("ButALinkColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButALinkColor.ImageIndex = CType(resources.GetObject("ButALinkColor.ImageIndex"), Integer)
        Me.ButALinkColor.ImageList = Me.ImageUtilList
        Me.ButALinkColor.ImeMode = CType(resources.GetObject("ButALinkColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButALinkColor.Location = CType(resources.GetObject("ButALinkColor.Location"), System.Drawing.Point)
        Me.ButALinkColor.Name = "ButALinkColor"
        Me.ButALinkColor.RightToLeft = CType(resources.GetObject("ButALinkColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButALinkColor.Size = CType(resources.GetObject("ButALinkColor.Size"), System.Drawing.Size)
        Me.ButALinkColor.TabIndex = CType(resources.GetObject("ButALinkColor.TabIndex"), Integer)
        Me.ButALinkColor.Text = resources.GetString("ButALinkColor.Text")
        Me.ButALinkColor.TextAlign = CType(resources.GetObject("ButALinkColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButALinkColor, resources.GetString("ButALinkColor.ToolTip"))
        Me.ButALinkColor.Visible = CType(resources.GetObject("ButALinkColor.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'CheckATransBKColor
        '
        Me.CheckATransBKColor.AccessibleDescription = resources.GetString("CheckATransBKColor.AccessibleDescription")
        Me.CheckATransBKColor.AccessibleName = resources.GetString("CheckATransBKColor.AccessibleName")
        Me.CheckATransBKColor.Anchor = CType(resources.GetObject("CheckATransBKColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckATransBKColor.Appearance = CType(resources.GetObject("CheckATransBKColor.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckATransBKColor.BackgroundImage = CType(resources.GetObject("CheckATransBKColor.BackgroundImage"), System.Drawing.Image)
        Me.CheckATransBKColor.CheckAlign = CType(resources.GetObject("CheckATransBKColor.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckATransBKColor.Dock = CType(resources.GetObject("CheckATransBKColor.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckATransBKColor.Enabled = CType(resources.GetObject("CheckATransBKColor.Enabled"), Boolean)
        Me.CheckATransBKColor.FlatStyle = CType(resources.GetObject("CheckATransBKColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckATransBKColor.Font = CType(resources.GetObject("CheckATransBKColor.Font"), System.Drawing.Font)
        Me.CheckATransBKColor.Image = CType(resources.GetObject("CheckATransBKColor.Image"), System.Drawing.Image)
        Me.CheckATransBKColor.ImageAlign = CType(resources.GetObject("CheckATransBKColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckATransBKColor.ImageIndex = CType(resources.GetObject("CheckATransBKColor.ImageIndex"), Integer)
        Me.CheckATransBKColor.ImeMode = CType(resources.GetObject("CheckATransBKColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckATransBKColor.Location = CType(resources.GetObject("CheckATransBKColor.Location"), System.Drawing.Point)
        Me.CheckATransBKColor.Name = "CheckATransBKColor"
        Me.CheckATransBKColor.RightToLeft = CType(resources.GetObject("CheckATransBKColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckATransBKColor.Size = CType(resources.GetObject("CheckATransBKColor.Size"), System.Drawing.Size)
        Me.CheckATransBKColor.TabIndex = CType(resources.GetObject("CheckATransBKColor.TabIndex"), Integer)
        Me.CheckATransBKColor.Text = resources.GetString("CheckATransBKColor.Text")
        Me.CheckATransBKColor.TextAlign = CType(resources.GetObject("CheckATransBKColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckATransBKColor, resources.GetString("CheckATransBKColor.ToolTip"))
        Me.CheckATransBKColor.Visible = CType(resources.GetObject("CheckATransBKColor.Visible"), Boolean)
        '
        'CheckALink
        '
        Me.CheckALink.AccessibleDescription = resources.GetString("CheckALink.AccessibleDescription")
        Me.CheckALink.AccessibleName = resources.GetString("CheckALink.AccessibleName")
        Me.CheckALink.Anchor = CType(resources.GetObject("CheckALink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckALink.Appearance = CType(resources.GetObject("CheckALink.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckALink.BackgroundImage = CType(resources.GetObject("CheckALink.BackgroundImage"), System.Drawing.Image)
        Me.CheckALink.CheckAlign = CType(resources.GetObject("CheckALink.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckALink.Dock = CType(resources.GetObject("CheckALink.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckALink.Enabled = CType(resources.GetObject("CheckALink.Enabled"), Boolean)
        Me.CheckALink.FlatStyle = CType(resources.GetObject("CheckALink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckALink.Font = CType(resources.GetObject("CheckALink.Font"), System.Drawing.Font)
        Me.CheckALink.Image = CType(resources.GetObject("CheckALink.Image"), System.Drawing.Image)
        Me.CheckALink.ImageAlign = CType(resources.GetObject("CheckALink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckALink.ImageIndex = CType(resources.GetObject("CheckALink.ImageIndex"), Integer)
        Me.CheckALink.ImeMode = CType(resources.GetObject("CheckALink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckALink.Location = CType(resources.GetObject("CheckALink.Location"), System.Drawing.Point)
        Me.CheckALink.Name = "CheckALink"
        Me.CheckALink.RightToLeft = CType(resources.GetObject("CheckALink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckALink.Size = CType(resources.GetObject("CheckALink.Size"), System.Drawing.Size)
        Me.CheckALink.TabIndex = CType(resources.GetObject("CheckALink.TabIndex"), Integer)
        Me.CheckALink.Text = resources.GetString("CheckALink.Text")
        Me.CheckALink.TextAlign = CType(resources.GetObject("CheckALink.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckALink, resources.GetString("CheckALink.ToolTip"))
        Me.CheckALink.Visible = CType(resources.GetObject("CheckALink.Visible"), Boolean)
        '
        'CheckVLink
        '
        Me.CheckVLink.AccessibleDescription = resources.GetString("CheckVLink.AccessibleDescription")
        Me.CheckVLink.AccessibleName = resources.GetString("CheckVLink.AccessibleName")
        Me.CheckVLink.Anchor = CType(resources.GetObject("CheckVLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckVLink.Appearance = CType(resources.GetObject("CheckVLink.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckVLink.BackgroundImage = CType(resources.GetObject("CheckVLink.BackgroundImage"), System.Drawing.Image)
        Me.CheckVLink.CheckAlign = CType(resources.GetObject("CheckVLink.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckVLink.Dock = CType(resources.GetObject("CheckVLink.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckVLink.Enabled = CType(resources.GetObject("CheckVLink.Enabled"), Boolean)
        Me.CheckVLink.FlatStyle = CType(resources.GetObject("CheckVLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckVLink.Font = CType(resources.GetObject("CheckVLink.Font"), System.Drawing.Font)
        Me.CheckVLink.Image = CType(resources.GetObject("CheckVLink.Image"), System.Drawing.Image)
        Me.CheckVLink.ImageAlign = CType(resources.GetObject("CheckVLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckVLink.ImageIndex = CType(resources.GetObject("CheckVLink.ImageIndex"), Integer)
        Me.CheckVLink.ImeMode = CType(resources.GetObject("CheckVLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckVLink.Location = CType(resources.GetObject("CheckVLink.Location"), System.Drawing.Point)
        Me.CheckVLink.Name = "CheckVLink"
        Me.CheckVLink.RightToLeft = CType(resources.GetObject("CheckVLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckVLink.Size = CType(resources.GetObject("CheckVLink.Size"), System.Drawing.Size)
        Me.CheckVLink.TabIndex = CType(resources.GetObject("CheckVLink.TabIndex"), Integer)
        Me.CheckVLink.Text = resources.GetString("CheckVLink.Text")
        Me.CheckVLink.TextAlign = CType(resources.GetObject("CheckVLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckVLink, resources.GetString("CheckVLink.ToolTip"))
        Me.CheckVLink.Visible = CType(resources.GetObject("CheckVLink.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'LmShadowLine5
        '
        Me.LmShadowLine5.AccessibleDescription = resources.GetString("LmShadowLine5.AccessibleDescription")
        Me.LmShadowLine5.AccessibleName = resources.GetString("LmShadowLine5.AccessibleName")
        Me.LmShadowLine5.Anchor = CType(resources.GetObject("LmShadowLine5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine5.AutoScroll = CType(resources.GetObject("LmShadowLine5.AutoScroll"), Boolean)
        Me.LmShadowLine5.AutoScrollMargin = CType(resources.GetObject("LmShadowLine5.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine5.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine5.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine5.BackgroundImage = CType(resources.GetObject("LmShadowLine5.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine5.Dock = CType(resources.GetObject("LmShadowLine5.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine5.Enabled = CType(resources.GetObject("LmShadowLine5.Enabled"), Boolean)
        Me.LmShadowLine5.Font = CType(resources.GetObject("LmShadowLine5.Font"), System.Drawing.Font)
        Me.LmShadowLine5.ImeMode = CType(resources.GetObject("LmShadowLine5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine5.Location = CType(resources.GetObject("LmShadowLine5.Location"), System.Drawing.Point)
        Me.LmShadowLine5.Name = "LmShadowLine5"
        Me.LmShadowLine5.RightToLeft = CType(resources.GetObject("LmShadowLine5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine5.Size = CType(resources.GetObject("LmShadowLine5.Size"), System.Drawing.Size)
        Me.LmShadowLine5.TabIndex = CType(resources.GetObject("LmShadowLine5.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine5, resources.GetString("LmShadowLine5.ToolTip"))
        Me.LmShadowLine5.Visible = CType(resources.GetObject("LmShadowLine5.Visible"), Boolean)
        '
        'LmShadowLine1
        '
        Me.LmShadowLine1.AccessibleDescription = resources.GetString("LmShadowLine1.AccessibleDescription")
        Me.LmShadowLine1.AccessibleName = resources.GetString("LmShadowLine1.AccessibleName")
        Me.LmShadowLine1.Anchor = CType(resources.GetObject("LmShadowLine1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine1.AutoScroll = CType(resources.GetObject("LmShadowLine1.AutoScroll"), Boolean)
        Me.LmShadowLine1.AutoScrollMargin = CType(resources.GetObject("LmShadowLine1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine1.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine1.BackgroundImage = CType(resources.GetObject("LmShadowLine1.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine1.Dock = CType(resources.GetObject("LmShadowLine1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine1.Enabled = CType(resources.GetObject("LmShadowLine1.Enabled"), Boolean)
        Me.LmShadowLine1.Font = CType(resources.GetObject("LmShadowLine1.Font"), System.Drawing.Font)
        Me.LmShadowLine1.ImeMode = CType(resources.GetObject("LmShadowLine1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine1.Location = CType(resources.GetObject("LmShadowLine1.Location"), System.Drawing.Point)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.RightToLeft = CType(resources.GetObject("LmShadowLine1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine1.Size = CType(resources.GetObject("LmShadowLine1.Size"), System.Drawing.Size)
        Me.LmShadowLine1.TabIndex = CType(resources.GetObject("LmShadowLine1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine1, resources.GetString("LmShadowLine1.ToolTip"))
        Me.LmShadowLine1.Visible = CType(resources.GetObject("LmShadowLine1.Visible"), Boolean)
        '
        'FormTxtBranch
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
        Me.Name = "FormTxtBranch"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.LmTabHyperTextProperties.ResumeLayout(False)
        Me.PanelVLink.ResumeLayout(False)
        Me.PanelALink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
