Option Strict Off
Option Explicit On
Partial Public Class FormButton
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormButton))
		Me.TabControlGlobal = New System.Windows.Forms.TabControl
		Me.TabBouton = New System.Windows.Forms.TabPage
		Me.rad2D = New System.Windows.Forms.RadioButton
		Me.rad3D = New System.Windows.Forms.RadioButton
		Me.btnSelFromLib = New System.Windows.Forms.Button
		Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
		Me.Label17 = New System.Windows.Forms.Label
		Me.Label16 = New System.Windows.Forms.Label
		Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine
		Me.radInvisible = New System.Windows.Forms.RadioButton
		Me.radImage = New System.Windows.Forms.RadioButton
		Me.PanelSettings = New System.Windows.Forms.Panel
		Me.chk2state = New System.Windows.Forms.CheckBox
		Me.Label19 = New System.Windows.Forms.Label
		Me.TabControl = New System.Windows.Forms.TabControl
		Me.TabRaised = New System.Windows.Forms.TabPage
		Me.LmTextPosRaised = New LMUtilRes6.LMTextPos
		Me.txtRaised = New System.Windows.Forms.TextBox
		Me.radEngravedRaised = New System.Windows.Forms.RadioButton
		Me.radEmbossedRaised = New System.Windows.Forms.RadioButton
		Me.radNoneRaised = New System.Windows.Forms.RadioButton
		Me.ButLabelRaisedFont = New System.Windows.Forms.Button
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.PanelBackPreviewRaised = New System.Windows.Forms.Panel
		Me.PanelPreviewRaised = New System.Windows.Forms.Panel
		Me.LabelPreview = New System.Windows.Forms.Label
		Me.PanelBitmapRaised = New System.Windows.Forms.Panel
		Me.UCBitmapRaised = New UCImage
		Me.Panel2DRaised = New System.Windows.Forms.Panel
		Me.UC2DRaised = New UC2D
		Me.TabPressed = New System.Windows.Forms.TabPage
		Me.PanelBackPreviewPressed = New System.Windows.Forms.Panel
		Me.PanelPreviewPressed = New System.Windows.Forms.Panel
		Me.Label11 = New System.Windows.Forms.Label
		Me.PressPanTxtRaisedText = New System.Windows.Forms.Panel
		Me.txtPressed = New System.Windows.Forms.TextBox
		Me.Label30 = New System.Windows.Forms.Label
		Me.PressCheckUseRaisedText = New System.Windows.Forms.CheckBox
		Me.PressCheckUseRaisedTextSettings = New System.Windows.Forms.CheckBox
		Me.PressPanTxtRaisedSetting = New System.Windows.Forms.Panel
		Me.LmTextPosPressed = New LMUtilRes6.LMTextPos
		Me.radEmbossedPressed = New System.Windows.Forms.RadioButton
		Me.radNonePressed = New System.Windows.Forms.RadioButton
		Me.ButLabelPressedFont = New System.Windows.Forms.Button
		Me.Label31 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label28 = New System.Windows.Forms.Label
		Me.radEngravedPressed = New System.Windows.Forms.RadioButton
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label39 = New System.Windows.Forms.Label
		Me.txtTopPressed = New System.Windows.Forms.TextBox
		Me.txtLeftPressed = New System.Windows.Forms.TextBox
		Me.Label37 = New System.Windows.Forms.Label
		Me.Panel2DPressed = New System.Windows.Forms.Panel
		Me.PressCheckUseRaisedColorSettings = New System.Windows.Forms.CheckBox
		Me.UC2DPressed = New UC2D
		Me.PanelBitmapPressed = New System.Windows.Forms.Panel
		Me.UCBitmapPressed = New UCImage
		Me.TabOver = New System.Windows.Forms.TabPage
		Me.Label9 = New System.Windows.Forms.Label
		Me.PanelBackPreviewOver = New System.Windows.Forms.Panel
		Me.PanelPreviewOver = New System.Windows.Forms.Panel
		Me.Label12 = New System.Windows.Forms.Label
		Me.OverPanTxtRaisedText = New System.Windows.Forms.Panel
		Me.txtOver = New System.Windows.Forms.TextBox
		Me.Label2 = New System.Windows.Forms.Label
		Me.OverCheckUseRaisedText = New System.Windows.Forms.CheckBox
		Me.OverCheckUseRaisedTextSettings = New System.Windows.Forms.CheckBox
		Me.OverPanTxtRaisedSetting = New System.Windows.Forms.Panel
		Me.LmTextPosOver = New LMUtilRes6.LMTextPos
		Me.radEmbossedOver = New System.Windows.Forms.RadioButton
		Me.radNoneOver = New System.Windows.Forms.RadioButton
		Me.ButLabelOverFont = New System.Windows.Forms.Button
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.radEngravedOver = New System.Windows.Forms.RadioButton
		Me.Label8 = New System.Windows.Forms.Label
		Me.txtTopOver = New System.Windows.Forms.TextBox
		Me.txtLeftOver = New System.Windows.Forms.TextBox
		Me.Label10 = New System.Windows.Forms.Label
		Me.Panel2DOver = New System.Windows.Forms.Panel
		Me.OverCheckUseRaisedColorSettings = New System.Windows.Forms.CheckBox
		Me.UC2DOver = New UC2D
		Me.PanelBitmapOver = New System.Windows.Forms.Panel
		Me.UCBitmapOver = New UCImage
		Me.TabOldMask = New System.Windows.Forms.TabPage
		Me.PanelMask = New System.Windows.Forms.Panel
		Me.butDelMask = New System.Windows.Forms.Button
		Me.butFNSelMask = New System.Windows.Forms.Button
		Me.txtFNmask = New LMUtilRes6.LMPathBox
		Me.Label13 = New System.Windows.Forms.Label
		Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
		Me.chkDownPos = New System.Windows.Forms.CheckBox
		Me.butConfigure = New System.Windows.Forms.Button
		Me.TabGeneral = New System.Windows.Forms.TabPage
		Me.lmObjTabGeneral = New MellaRex.LMTabGeneral
		Me.TabAction = New System.Windows.Forms.TabPage
		Me.LmTabAction = New MellaRex.LMTabAction
		Me.TabLink = New System.Windows.Forms.TabPage
		Me.TabControlLink = New System.Windows.Forms.TabControl
		Me.TabLink0 = New System.Windows.Forms.TabPage
		Me.chkShowPressed = New System.Windows.Forms.CheckBox
		Me.lmTabBranchPressed = New MellaRex.LMTabBranch
		Me.TabLink1 = New System.Windows.Forms.TabPage
		Me.lmTabBranchRaised = New MellaRex.LMTabBranch
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.ButHelp = New System.Windows.Forms.Button
		Me.ButOk = New System.Windows.Forms.Button
		Me.ButCancel = New System.Windows.Forms.Button
		Me.ToolTipManager = New System.Windows.Forms.ToolTip(Me.components)
		Me.TabControlGlobal.SuspendLayout()
		Me.TabBouton.SuspendLayout()
		Me.PanelSettings.SuspendLayout()
		Me.TabControl.SuspendLayout()
		Me.TabRaised.SuspendLayout()
		Me.PanelBackPreviewRaised.SuspendLayout()
		Me.PanelBitmapRaised.SuspendLayout()
		Me.Panel2DRaised.SuspendLayout()
		Me.TabPressed.SuspendLayout()
		Me.PanelBackPreviewPressed.SuspendLayout()
		Me.PressPanTxtRaisedText.SuspendLayout()
		Me.PressPanTxtRaisedSetting.SuspendLayout()
		Me.Panel2DPressed.SuspendLayout()
		Me.PanelBitmapPressed.SuspendLayout()
		Me.TabOver.SuspendLayout()
		Me.PanelBackPreviewOver.SuspendLayout()
		Me.OverPanTxtRaisedText.SuspendLayout()
		Me.OverPanTxtRaisedSetting.SuspendLayout()
		Me.Panel2DOver.SuspendLayout()
		Me.PanelBitmapOver.SuspendLayout()
		Me.TabOldMask.SuspendLayout()
		Me.PanelMask.SuspendLayout()
		Me.TabGeneral.SuspendLayout()
		Me.TabAction.SuspendLayout()
		Me.TabLink.SuspendLayout()
		Me.TabControlLink.SuspendLayout()
		Me.TabLink0.SuspendLayout()
		Me.TabLink1.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'TabControlGlobal
		'
		Me.TabControlGlobal.AccessibleDescription = resources.GetString("TabControlGlobal.AccessibleDescription")
		Me.TabControlGlobal.AccessibleName = resources.GetString("TabControlGlobal.AccessibleName")
		Me.TabControlGlobal.Alignment = CType(resources.GetObject("TabControlGlobal.Alignment"), System.Windows.Forms.TabAlignment)
		Me.TabControlGlobal.Anchor = CType(resources.GetObject("TabControlGlobal.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TabControlGlobal.Appearance = CType(resources.GetObject("TabControlGlobal.Appearance"), System.Windows.Forms.TabAppearance)
		Me.TabControlGlobal.BackgroundImage = CType(resources.GetObject("TabControlGlobal.BackgroundImage"), System.Drawing.Image)
		Me.TabControlGlobal.Controls.Add(Me.TabBouton)
		Me.TabControlGlobal.Controls.Add(Me.TabGeneral)
		Me.TabControlGlobal.Controls.Add(Me.TabAction)
		Me.TabControlGlobal.Controls.Add(Me.TabLink)
		Me.TabControlGlobal.Cursor = System.Windows.Forms.Cursors.Default
		Me.TabControlGlobal.Dock = CType(resources.GetObject("TabControlGlobal.Dock"), System.Windows.Forms.DockStyle)
		Me.TabControlGlobal.Enabled = CType(resources.GetObject("TabControlGlobal.Enabled"), Boolean)
		Me.TabControlGlobal.Font = CType(resources.GetObject("TabControlGlobal.Font"), System.Drawing.Font)
		Me.TabControlGlobal.ImeMode = CType(resources.GetObject("TabControlGlobal.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TabControlGlobal.ItemSize = CType(resources.GetObject("TabControlGlobal.ItemSize"), System.Drawing.Size)
		Me.TabControlGlobal.Location = CType(resources.GetObject("TabControlGlobal.Location"), System.Drawing.Point)
		Me.TabControlGlobal.Name = "TabControlGlobal"
		Me.TabControlGlobal.Padding = CType(resources.GetObject("TabControlGlobal.Padding"), System.Drawing.Point)
		Me.TabControlGlobal.RightToLeft = CType(resources.GetObject("TabControlGlobal.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TabControlGlobal.SelectedIndex = 0
		Me.TabControlGlobal.ShowToolTips = CType(resources.GetObject("TabControlGlobal.ShowToolTips"), Boolean)
		Me.TabControlGlobal.Size = CType(resources.GetObject("TabControlGlobal.Size"), System.Drawing.Size)
		Me.TabControlGlobal.TabIndex = CType(resources.GetObject("TabControlGlobal.TabIndex"), Integer)
		Me.TabControlGlobal.Text = resources.GetString("TabControlGlobal.Text")
		Me.ToolTipManager.SetToolTip(Me.TabControlGlobal, resources.GetString("TabControlGlobal.ToolTip"))
		Me.TabControlGlobal.Visible = CType(resources.GetObject("TabControlGlobal.Visible"), Boolean)
		'
		'TabBouton
		'
		Me.TabBouton.AccessibleDescription = resources.GetString("TabBouton.AccessibleDescription")
		Me.TabBouton.AccessibleName = resources.GetString("TabBouton.AccessibleName")
		Me.TabBouton.Anchor = CType(resources.GetObject("TabBouton.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TabBouton.AutoScroll = CType(resources.GetObject("TabBouton.AutoScroll"), Boolean)
		Me.TabBouton.AutoScrollMargin = CType(resources.GetObject("TabBouton.AutoScrollMargin"), System.Drawing.Size)
		Me.TabBouton.AutoScrollMinSize = CType(resources.GetObject("TabBouton.AutoScrollMinSize"), System.Drawing.Size)
		Me.TabBouton.BackgroundImage = CType(resources.GetObject("TabBouton.BackgroundImage"), System.Drawing.Image)
		Me.TabBouton.Controls.Add(Me.rad2D)
		Me.TabBouton.Controls.Add(Me.rad3D)
		Me.TabBouton.Controls.Add(Me.btnSelFromLib)
		Me.TabBouton.Controls.Add(Me.Label17)
		Me.TabBouton.Controls.Add(Me.Label16)
		Me.TabBouton.Controls.Add(Me.LmShadowLine4)
		Me.TabBouton.Controls.Add(Me.radInvisible)
		Me.TabBouton.Controls.Add(Me.radImage)
		Me.TabBouton.Controls.Add(Me.PanelSettings)
		Me.TabBouton.Dock = CType(resources.GetObject("TabBouton.Dock"), System.Windows.Forms.DockStyle)
		Me.TabBouton.Enabled = CType(resources.GetObject("TabBouton.Enabled"), Boolean)
		Me.TabBouton.Font = CType(resources.GetObject("TabBouton.Font"), System.Drawing.Font)
		Me.TabBouton.ImageIndex = CType(resources.GetObject("TabBouton.ImageIndex"), Integer)
		Me.TabBouton.ImeMode = CType(resources.GetObject("TabBouton.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TabBouton.Location = CType(resources.GetObject("TabBouton.Location"), System.Drawing.Point)
		Me.TabBouton.Name = "TabBouton"
		Me.TabBouton.RightToLeft = CType(resources.GetObject("TabBouton.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TabBouton.Size = CType(resources.GetObject("TabBouton.Size"), System.Drawing.Size)
		Me.TabBouton.TabIndex = CType(resources.GetObject("TabBouton.TabIndex"), Integer)
		Me.TabBouton.Text = resources.GetString("TabBouton.Text")
		Me.ToolTipManager.SetToolTip(Me.TabBouton, resources.GetString("TabBouton.ToolTip"))
		Me.TabBouton.ToolTipText = resources.GetString("TabBouton.ToolTipText")
		Me.TabBouton.Visible = CType(resources.GetObject("TabBouton.Visible"), Boolean)
		'
		'rad2D
		'
		Me.rad2D.AccessibleDescription = resources.GetString("rad2D.AccessibleDescription")
		Me.rad2D.AccessibleName = resources.GetString("rad2D.AccessibleName")
		Me.rad2D.Anchor = CType(resources.GetObject("rad2D.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.rad2D.Appearance = CType(resources.GetObject("rad2D.Appearance"), System.Windows.Forms.Appearance)
		Me.rad2D.BackgroundImage = CType(resources.GetObject("rad2D.BackgroundImage"), System.Drawing.Image)
		Me.rad2D.CheckAlign = CType(resources.GetObject("rad2D.CheckAlign"), System.Drawing.ContentAlignment)
		Me.rad2D.Checked = True
		Me.rad2D.Dock = CType(resources.GetObject("rad2D.Dock"), System.Windows.Forms.DockStyle)
		Me.rad2D.Enabled = CType(resources.GetObject("rad2D.Enabled"), Boolean)
		Me.rad2D.FlatStyle = CType(resources.GetObject("rad2D.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.rad2D.Font = CType(resources.GetObject("rad2D.Font"), System.Drawing.Font)
		Me.rad2D.Image = CType(resources.GetObject("rad2D.Image"), System.Drawing.Image)
		Me.rad2D.ImageAlign = CType(resources.GetObject("rad2D.ImageAlign"), System.Drawing.ContentAlignment)
		Me.rad2D.ImageIndex = CType(resources.GetObject("rad2D.ImageIndex"), Integer)
		Me.rad2D.ImeMode = CType(resources.GetObject("rad2D.ImeMode"), System.Windows.Forms.ImeMode)
		Me.rad2D.Location = CType(resources.GetObject("rad2D.Location"), System.Drawing.Point)
		Me.rad2D.Name = "rad2D"
		Me.rad2D.RightToLeft = CType(resources.GetObject("rad2D.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.rad2D.Size = CType(resources.GetObject("rad2D.Size"), System.Drawing.Size)
		Me.rad2D.TabIndex = CType(resources.GetObject("rad2D.TabIndex"), Integer)
		Me.rad2D.TabStop = True
		Me.rad2D.Text = resources.GetString("rad2D.Text")
		Me.rad2D.TextAlign = CType(resources.GetObject("rad2D.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.rad2D, resources.GetString("rad2D.ToolTip"))
		Me.rad2D.Visible = CType(resources.GetObject("rad2D.Visible"), Boolean)
		'
		'rad3D
		'
		Me.rad3D.AccessibleDescription = resources.GetString("rad3D.AccessibleDescription")
		Me.rad3D.AccessibleName = resources.GetString("rad3D.AccessibleName")
		Me.rad3D.Anchor = CType(resources.GetObject("rad3D.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.rad3D.Appearance = CType(resources.GetObject("rad3D.Appearance"), System.Windows.Forms.Appearance)
		Me.rad3D.BackgroundImage = CType(resources.GetObject("rad3D.BackgroundImage"), System.Drawing.Image)
		Me.rad3D.CheckAlign = CType(resources.GetObject("rad3D.CheckAlign"), System.Drawing.ContentAlignment)
		Me.rad3D.Dock = CType(resources.GetObject("rad3D.Dock"), System.Windows.Forms.DockStyle)
		Me.rad3D.Enabled = CType(resources.GetObject("rad3D.Enabled"), Boolean)
		Me.rad3D.FlatStyle = CType(resources.GetObject("rad3D.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.rad3D.Font = CType(resources.GetObject("rad3D.Font"), System.Drawing.Font)
		Me.rad3D.Image = CType(resources.GetObject("rad3D.Image"), System.Drawing.Image)
		Me.rad3D.ImageAlign = CType(resources.GetObject("rad3D.ImageAlign"), System.Drawing.ContentAlignment)
		Me.rad3D.ImageIndex = CType(resources.GetObject("rad3D.ImageIndex"), Integer)
		Me.rad3D.ImeMode = CType(resources.GetObject("rad3D.ImeMode"), System.Windows.Forms.ImeMode)
		Me.rad3D.Location = CType(resources.GetObject("rad3D.Location"), System.Drawing.Point)
		Me.rad3D.Name = "rad3D"
		Me.rad3D.RightToLeft = CType(resources.GetObject("rad3D.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.rad3D.Size = CType(resources.GetObject("rad3D.Size"), System.Drawing.Size)
		Me.rad3D.TabIndex = CType(resources.GetObject("rad3D.TabIndex"), Integer)
		Me.rad3D.Text = resources.GetString("rad3D.Text")
		Me.rad3D.TextAlign = CType(resources.GetObject("rad3D.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.rad3D, resources.GetString("rad3D.ToolTip"))
		Me.rad3D.Visible = CType(resources.GetObject("rad3D.Visible"), Boolean)
		'
		'btnSelFromLib
		'
		Me.btnSelFromLib.AccessibleDescription = resources.GetString("btnSelFromLib.AccessibleDescription")
		Me.btnSelFromLib.AccessibleName = resources.GetString("btnSelFromLib.AccessibleName")
		Me.btnSelFromLib.Anchor = CType(resources.GetObject("btnSelFromLib.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.btnSelFromLib.BackgroundImage = CType(resources.GetObject("btnSelFromLib.BackgroundImage"), System.Drawing.Image)
		Me.btnSelFromLib.Dock = CType(resources.GetObject("btnSelFromLib.Dock"), System.Windows.Forms.DockStyle)
		Me.btnSelFromLib.Enabled = CType(resources.GetObject("btnSelFromLib.Enabled"), Boolean)
		Me.btnSelFromLib.FlatStyle = CType(resources.GetObject("btnSelFromLib.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.btnSelFromLib.Font = CType(resources.GetObject("btnSelFromLib.Font"), System.Drawing.Font)
		Me.btnSelFromLib.Image = CType(resources.GetObject("btnSelFromLib.Image"), System.Drawing.Image)
		Me.btnSelFromLib.ImageAlign = CType(resources.GetObject("btnSelFromLib.ImageAlign"), System.Drawing.ContentAlignment)
		Me.btnSelFromLib.ImageIndex = CType(resources.GetObject("btnSelFromLib.ImageIndex"), Integer)
		Me.btnSelFromLib.ImageList = Me.ImageUtilList
		Me.btnSelFromLib.ImeMode = CType(resources.GetObject("btnSelFromLib.ImeMode"), System.Windows.Forms.ImeMode)
		Me.btnSelFromLib.Location = CType(resources.GetObject("btnSelFromLib.Location"), System.Drawing.Point)
		Me.btnSelFromLib.Name = "btnSelFromLib"
		Me.btnSelFromLib.RightToLeft = CType(resources.GetObject("btnSelFromLib.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.btnSelFromLib.Size = CType(resources.GetObject("btnSelFromLib.Size"), System.Drawing.Size)
		Me.btnSelFromLib.TabIndex = CType(resources.GetObject("btnSelFromLib.TabIndex"), Integer)
		Me.btnSelFromLib.Text = resources.GetString("btnSelFromLib.Text")
		Me.btnSelFromLib.TextAlign = CType(resources.GetObject("btnSelFromLib.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.btnSelFromLib, resources.GetString("btnSelFromLib.ToolTip"))
		Me.btnSelFromLib.Visible = CType(resources.GetObject("btnSelFromLib.Visible"), Boolean)
		'
		'ImageUtilList
		'
		Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
		Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
		Me.ToolTipManager.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
		Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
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
		Me.ToolTipManager.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
		Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
		'
		'LmShadowLine4
		'
		Me.LmShadowLine4.AccessibleDescription = resources.GetString("LmShadowLine4.AccessibleDescription")
		Me.LmShadowLine4.AccessibleName = resources.GetString("LmShadowLine4.AccessibleName")
		Me.LmShadowLine4.Anchor = CType(resources.GetObject("LmShadowLine4.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.LmShadowLine4.AutoScroll = CType(resources.GetObject("LmShadowLine4.AutoScroll"), Boolean)
		Me.LmShadowLine4.AutoScrollMargin = CType(resources.GetObject("LmShadowLine4.AutoScrollMargin"), System.Drawing.Size)
		Me.LmShadowLine4.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine4.AutoScrollMinSize"), System.Drawing.Size)
		Me.LmShadowLine4.BackgroundImage = CType(resources.GetObject("LmShadowLine4.BackgroundImage"), System.Drawing.Image)
		Me.LmShadowLine4.Dock = CType(resources.GetObject("LmShadowLine4.Dock"), System.Windows.Forms.DockStyle)
		Me.LmShadowLine4.Enabled = CType(resources.GetObject("LmShadowLine4.Enabled"), Boolean)
		Me.LmShadowLine4.Font = CType(resources.GetObject("LmShadowLine4.Font"), System.Drawing.Font)
		Me.LmShadowLine4.ImeMode = CType(resources.GetObject("LmShadowLine4.ImeMode"), System.Windows.Forms.ImeMode)
		Me.LmShadowLine4.Location = CType(resources.GetObject("LmShadowLine4.Location"), System.Drawing.Point)
		Me.LmShadowLine4.Name = "LmShadowLine4"
		Me.LmShadowLine4.RightToLeft = CType(resources.GetObject("LmShadowLine4.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.LmShadowLine4.Size = CType(resources.GetObject("LmShadowLine4.Size"), System.Drawing.Size)
		Me.LmShadowLine4.TabIndex = CType(resources.GetObject("LmShadowLine4.TabIndex"), Integer)
		Me.ToolTipManager.SetToolTip(Me.LmShadowLine4, resources.GetString("LmShadowLine4.ToolTip"))
		Me.LmShadowLine4.Visible = CType(resources.GetObject("LmShadowLine4.Visible"), Boolean)
		'
		'radInvisible
		'
		Me.radInvisible.AccessibleDescription = resources.GetString("radInvisible.AccessibleDescription")
		Me.radInvisible.AccessibleName = resources.GetString("radInvisible.AccessibleName")
		Me.radInvisible.Anchor = CType(resources.GetObject("radInvisible.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.radInvisible.Appearance = CType(resources.GetObject("radInvisible.Appearance"), System.Windows.Forms.Appearance)
		Me.radInvisible.BackgroundImage = CType(resources.GetObject("radInvisible.BackgroundImage"), System.Drawing.Image)
		Me.radInvisible.CheckAlign = CType(resources.GetObject("radInvisible.CheckAlign"), System.Drawing.ContentAlignment)
		Me.radInvisible.Dock = CType(resources.GetObject("radInvisible.Dock"), System.Windows.Forms.DockStyle)
		Me.radInvisible.Enabled = CType(resources.GetObject("radInvisible.Enabled"), Boolean)
		Me.radInvisible.FlatStyle = CType(resources.GetObject("radInvisible.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.radInvisible.Font = CType(resources.GetObject("radInvisible.Font"), System.Drawing.Font)
		Me.radInvisible.Image = CType(resources.GetObject("radInvisible.Image"), System.Drawing.Image)
		Me.radInvisible.ImageAlign = CType(resources.GetObject("radInvisible.ImageAlign"), System.Drawing.ContentAlignment)
		Me.radInvisible.ImageIndex = CType(resources.GetObject("radInvisible.ImageIndex"), Integer)
		Me.radInvisible.ImeMode = CType(resources.GetObject("radInvisible.ImeMode"), System.Windows.Forms.ImeMode)
		Me.radInvisible.Location = CType(resources.GetObject("radInvisible.Location"), System.Drawing.Point)
		Me.radInvisible.Name = "radInvisible"
		Me.radInvisible.RightToLeft = CType(resources.GetObject("radInvisible.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.radInvisible.Size = CType(resources.GetObject("radInvisible.Size"), System.Drawing.Size)
		Me.radInvisible.TabIndex = CType(resources.GetObject("radInvisible.TabIndex"), Integer)
		Me.radInvisible.Text = resources.GetString("radInvisible.Text")
		Me.radInvisible.TextAlign = CType(resources.GetObject("radInvisible.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.radInvisible, resources.GetString("radInvisible.ToolTip"))
		Me.radInvisible.Visible = CType(resources.GetObject("radInvisible.Visible"), Boolean)
		'
		'radImage
		'
		Me.radImage.AccessibleDescription = resources.GetString("radImage.AccessibleDescription")
		Me.radImage.AccessibleName = resources.GetString("radImage.AccessibleName")
		Me.radImage.Anchor = CType(resources.GetObject("radImage.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.radImage.Appearance = CType(resources.GetObject("radImage.Appearance"), System.Windows.Forms.Appearance)
		Me.radImage.BackgroundImage = CType(resources.GetObject("radImage.BackgroundImage"), System.Drawing.Image)
		Me.radImage.CheckAlign = CType(resources.GetObject("radImage.CheckAlign"), System.Drawing.ContentAlignment)
		Me.radImage.Dock = CType(resources.GetObject("radImage.Dock"), System.Windows.Forms.DockStyle)
		Me.radImage.Enabled = CType(resources.GetObject("radImage.Enabled"), Boolean)
		Me.radImage.FlatStyle = CType(resources.GetObject("radImage.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.radImage.Font = CType(resources.GetObject("radImage.Font"), System.Drawing.Font)
		Me.radImage.Image = CType(resources.GetObject("radImage.Image"), System.Drawing.Image)
		Me.radImage.ImageAlign = CType(resources.GetObject("radImage.ImageAlign"), System.Drawing.ContentAlignment)
		Me.radImage.ImageIndex = CType(resources.GetObject("radImage.ImageIndex"), Integer)
		Me.radImage.ImeMode = CType(resources.GetObject("radImage.ImeMode"), System.Windows.Forms.ImeMode)
		Me.radImage.Location = CType(resources.GetObject("radImage.Location"), System.Drawing.Point)
		Me.radImage.Name = "radImage"
		Me.radImage.RightToLeft = CType(resources.GetObject("radImage.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.radImage.Size = CType(resources.GetObject("radImage.Size"), System.Drawing.Size)
		Me.radImage.TabIndex = CType(resources.GetObject("radImage.TabIndex"), Integer)
		Me.radImage.Text = resources.GetString("radImage.Text")
		Me.radImage.TextAlign = CType(resources.GetObject("radImage.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.radImage, resources.GetString("radImage.ToolTip"))
		Me.radImage.Visible = CType(resources.GetObject("radImage.Visible"), Boolean)
		'
		'PanelSettings
		'
		Me.PanelSettings.AccessibleDescription = resources.GetString("PanelSettings.AccessibleDescription")
		Me.PanelSettings.AccessibleName = resources.GetString("PanelSettings.AccessibleName")
		Me.PanelSettings.Anchor = CType(resources.GetObject("PanelSettings.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.PanelSettings.AutoScroll = CType(resources.GetObject("PanelSettings.AutoScroll"), Boolean)
		Me.PanelSettings.AutoScrollMargin = CType(resources.GetObject("PanelSettings.AutoScrollMargin"), System.Drawing.Size)
		Me.PanelSettings.AutoScrollMinSize = CType(resources.GetObject("PanelSettings.AutoScrollMinSize"), System.Drawing.Size)
		Me.PanelSettings.BackgroundImage = CType(resources.GetObject("PanelSettings.BackgroundImage"), System.Drawing.Image)
		Me.PanelSettings.Controls.Add(Me.chk2state)
		Me.PanelSettings.Controls.Add(Me.Label19)
		Me.PanelSettings.Controls.Add(Me.TabControl)
		Me.PanelSettings.Controls.Add(Me.LmShadowLine6)
		Me.PanelSettings.Controls.Add(Me.chkDownPos)
		Me.PanelSettings.Controls.Add(Me.butConfigure)
		Me.PanelSettings.Dock = CType(resources.GetObject("PanelSettings.Dock"), System.Windows.Forms.DockStyle)
		Me.PanelSettings.Enabled = CType(resources.GetObject("PanelSettings.Enabled"), Boolean)
		Me.PanelSettings.Font = CType(resources.GetObject("PanelSettings.Font"), System.Drawing.Font)
		Me.PanelSettings.ImeMode = CType(resources.GetObject("PanelSettings.ImeMode"), System.Windows.Forms.ImeMode)
		Me.PanelSettings.Location = CType(resources.GetObject("PanelSettings.Location"), System.Drawing.Point)
		Me.PanelSettings.Name = "PanelSettings"
		Me.PanelSettings.RightToLeft = CType(resources.GetObject("PanelSettings.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.PanelSettings.Size = CType(resources.GetObject("PanelSettings.Size"), System.Drawing.Size)
		Me.PanelSettings.TabIndex = CType(resources.GetObject("PanelSettings.TabIndex"), Integer)
		Me.PanelSettings.Text = resources.GetString("PanelSettings.Text")
		Me.ToolTipManager.SetToolTip(Me.PanelSettings, resources.GetString("PanelSettings.ToolTip"))
		Me.PanelSettings.Visible = CType(resources.GetObject("PanelSettings.Visible"), Boolean)
		'
		'chk2state
		'
		Me.chk2state.AccessibleDescription = resources.GetString("chk2state.AccessibleDescription")
		Me.chk2state.AccessibleName = resources.GetString("chk2state.AccessibleName")
		Me.chk2state.Anchor = CType(resources.GetObject("chk2state.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.chk2state.Appearance = CType(resources.GetObject("chk2state.Appearance"), System.Windows.Forms.Appearance)
		Me.chk2state.BackgroundImage = CType(resources.GetObject("chk2state.BackgroundImage"), System.Drawing.Image)
		Me.chk2state.CheckAlign = CType(resources.GetObject("chk2state.CheckAlign"), System.Drawing.ContentAlignment)
		Me.chk2state.Dock = CType(resources.GetObject("chk2state.Dock"), System.Windows.Forms.DockStyle)
		Me.chk2state.Enabled = CType(resources.GetObject("chk2state.Enabled"), Boolean)
		Me.chk2state.FlatStyle = CType(resources.GetObject("chk2state.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.chk2state.Font = CType(resources.GetObject("chk2state.Font"), System.Drawing.Font)
		Me.chk2state.Image = CType(resources.GetObject("chk2state.Image"), System.Drawing.Image)
		Me.chk2state.ImageAlign = CType(resources.GetObject("chk2state.ImageAlign"), System.Drawing.ContentAlignment)
		Me.chk2state.ImageIndex = CType(resources.GetObject("chk2state.ImageIndex"), Integer)
		Me.chk2state.ImeMode = CType(resources.GetObject("chk2state.ImeMode"), System.Windows.Forms.ImeMode)
		Me.chk2state.Location = CType(resources.GetObject("chk2state.Location"), System.Drawing.Point)
		Me.chk2state.Name = "chk2state"
		Me.chk2state.RightToLeft = CType(resources.GetObject("chk2state.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.chk2state.Size = CType(resources.GetObject("chk2state.Size"), System.Drawing.Size)
		Me.chk2state.TabIndex = CType(resources.GetObject("chk2state.TabIndex"), Integer)
		Me.chk2state.Text = resources.GetString("chk2state.Text")
		Me.chk2state.TextAlign = CType(resources.GetObject("chk2state.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.chk2state, resources.GetString("chk2state.ToolTip"))
		Me.chk2state.Visible = CType(resources.GetObject("chk2state.Visible"), Boolean)
		'
		'Label19
		'
		Me.Label19.AccessibleDescription = resources.GetString("Label19.AccessibleDescription")
		Me.Label19.AccessibleName = resources.GetString("Label19.AccessibleName")
		Me.Label19.Anchor = CType(resources.GetObject("Label19.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label19.AutoSize = CType(resources.GetObject("Label19.AutoSize"), Boolean)
		Me.Label19.Dock = CType(resources.GetObject("Label19.Dock"), System.Windows.Forms.DockStyle)
		Me.Label19.Enabled = CType(resources.GetObject("Label19.Enabled"), Boolean)
		Me.Label19.Font = CType(resources.GetObject("Label19.Font"), System.Drawing.Font)
		Me.Label19.Image = CType(resources.GetObject("Label19.Image"), System.Drawing.Image)
		Me.Label19.ImageAlign = CType(resources.GetObject("Label19.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label19.ImageIndex = CType(resources.GetObject("Label19.ImageIndex"), Integer)
		Me.Label19.ImeMode = CType(resources.GetObject("Label19.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label19.Location = CType(resources.GetObject("Label19.Location"), System.Drawing.Point)
		Me.Label19.Name = "Label19"
		Me.Label19.RightToLeft = CType(resources.GetObject("Label19.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label19.Size = CType(resources.GetObject("Label19.Size"), System.Drawing.Size)
		Me.Label19.TabIndex = CType(resources.GetObject("Label19.TabIndex"), Integer)
		Me.Label19.Text = resources.GetString("Label19.Text")
		Me.Label19.TextAlign = CType(resources.GetObject("Label19.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTipManager.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
		Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
		'
		'TabControl
		'
		Me.TabControl.AccessibleDescription = resources.GetString("TabControl.AccessibleDescription")
		Me.TabControl.AccessibleName = resources.GetString("TabControl.AccessibleName")
		Me.TabControl.Alignment = CType(resources.GetObject("TabControl.Alignment"), System.Windows.Forms.TabAlignment)
		Me.TabControl.Anchor = CType(resources.GetObject("TabControl.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TabControl.Appearance = CType(resources.GetObject("TabControl.Appearance"), System.Windows.Forms.TabAppearance)
		Me.TabControl.BackgroundImage = CType(resources.GetObject("TabControl.BackgroundImage"), System.Drawing.Image)
		Me.TabControl.Controls.Add(Me.TabRaised)
		Me.TabControl.Controls.Add(Me.TabPressed)
		Me.TabControl.Controls.Add(Me.TabOver)
		Me.TabControl.Controls.Add(Me.TabOldMask)
		Me.TabControl.Dock = CType(resources.GetObject("TabControl.Dock"), System.Windows.Forms.DockStyle)
		Me.TabControl.Enabled = CType(resources.GetObject("TabControl.Enabled"), Boolean)
		Me.TabControl.Font = CType(resources.GetObject("TabControl.Font"), System.Drawing.Font)
		Me.TabControl.ImeMode = CType(resources.GetObject("TabControl.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TabControl.ItemSize = CType(resources.GetObject("TabControl.ItemSize"), System.Drawing.Size)
		Me.TabControl.Location = CType(resources.GetObject("TabControl.Location"), System.Drawing.Point)
		Me.TabControl.Name = "TabControl"
		Me.TabControl.Padding = CType(resources.GetObject("TabControl.Padding"), System.Drawing.Point)
		Me.TabControl.RightToLeft = CType(resources.GetObject("TabControl.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TabControl.SelectedIndex = 0
		Me.TabControl.ShowToolTips = CType(resources.GetObject("TabControl.ShowToolTips"), Boolean)
		Me.TabControl.Size = CType(resources.GetObject("TabControl.Size"), System.Drawing.Size)
		Me.TabControl.TabIndex = CType(resources.GetObject("TabControl.TabIndex"), Integer)
		Me.TabControl.Text = resources.GetString("TabControl.Text")
		Me.ToolTipManager.SetToolTip(Me.TabControl, resources.GetString("TabControl.ToolTip"))
		Me.TabControl.Visible = CType(resources.GetObject("TabControl.Visible"), Boolean)
		'
		'TabRaised
		'
		Me.TabRaised.AccessibleDescription = resources.GetString("TabRaised.AccessibleDescription")
		Me.TabRaised.AccessibleName = resources.GetString("TabRaised.AccessibleName")
		Call Me.InitializeComponentPart2()
		Call Me.InitializeComponentPart3()
		Call Me.InitializeComponentPart4()
		Call Me.InitializeComponentPart5()
		Call Me.InitializeComponentPart6()
		Call Me.InitializeComponentPart7()

	End Sub
#End Region
End Class
