#Region "Imports"


Imports LMUtilRes6
Imports LMHypFlashWRP6

#End Region

Partial Public Class FormFlash
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFlash))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabFlash = New System.Windows.Forms.TabPage
        Me.butStop = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butPlay = New System.Windows.Forms.Button
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.panPreview = New System.Windows.Forms.Panel
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblSize = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.PanelSetting = New System.Windows.Forms.Panel
        Me.ComboScale = New System.Windows.Forms.ComboBox
        Me.ComboQuality = New System.Windows.Forms.ComboBox
        Me.ComboWMode = New System.Windows.Forms.ComboBox
        Me.butColFond = New System.Windows.Forms.Button
        Me.PanelBgColorSample = New System.Windows.Forms.Panel
        Me.chkBackground = New System.Windows.Forms.CheckBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkLoop = New System.Windows.Forms.CheckBox
        Me.chkControlBar = New System.Windows.Forms.CheckBox
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New MellaRex.LMTabBranch
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabFlash.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.PanelSetting.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabFlash)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabLink)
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
        'TabFlash
        '
        Me.TabFlash.AccessibleDescription = resources.GetString("TabFlash.AccessibleDescription")
        Me.TabFlash.AccessibleName = resources.GetString("TabFlash.AccessibleName")
        Me.TabFlash.Anchor = CType(resources.GetObject("TabFlash.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabFlash.AutoScroll = CType(resources.GetObject("TabFlash.AutoScroll"), Boolean)
        Me.TabFlash.AutoScrollMargin = CType(resources.GetObject("TabFlash.AutoScrollMargin"), System.Drawing.Size)
        Me.TabFlash.AutoScrollMinSize = CType(resources.GetObject("TabFlash.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabFlash.BackgroundImage = CType(resources.GetObject("TabFlash.BackgroundImage"), System.Drawing.Image)
        Me.TabFlash.Controls.Add(Me.butStop)
        Me.TabFlash.Controls.Add(Me.butPlay)
        Me.TabFlash.Controls.Add(Me.chkPreview)
        Me.TabFlash.Controls.Add(Me.panPreview)
        Me.TabFlash.Controls.Add(Me.lblTime)
        Me.TabFlash.Controls.Add(Me.lblSize)
        Me.TabFlash.Controls.Add(Me.txtFilename)
        Me.TabFlash.Controls.Add(Me.Label35)
        Me.TabFlash.Controls.Add(Me.Label10)
        Me.TabFlash.Controls.Add(Me.Label6)
        Me.TabFlash.Controls.Add(Me.Label40)
        Me.TabFlash.Controls.Add(Me.GroupBox13)
        Me.TabFlash.Controls.Add(Me.btnSelFromLib)
        Me.TabFlash.Controls.Add(Me.butFNSelUp)
        Me.TabFlash.Controls.Add(Me.Label1)
        Me.TabFlash.Controls.Add(Me.GroupBox7)
        Me.TabFlash.Controls.Add(Me.PanelSetting)
        Me.TabFlash.Dock = CType(resources.GetObject("TabFlash.Dock"), System.Windows.Forms.DockStyle)
        Me.TabFlash.Enabled = CType(resources.GetObject("TabFlash.Enabled"), Boolean)
        Me.TabFlash.Font = CType(resources.GetObject("TabFlash.Font"), System.Drawing.Font)
        Me.TabFlash.ImageIndex = CType(resources.GetObject("TabFlash.ImageIndex"), Integer)
        Me.TabFlash.ImeMode = CType(resources.GetObject("TabFlash.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabFlash.Location = CType(resources.GetObject("TabFlash.Location"), System.Drawing.Point)
        Me.TabFlash.Name = "TabFlash"
        Me.TabFlash.RightToLeft = CType(resources.GetObject("TabFlash.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabFlash.Size = CType(resources.GetObject("TabFlash.Size"), System.Drawing.Size)
        Me.TabFlash.TabIndex = CType(resources.GetObject("TabFlash.TabIndex"), Integer)
        Me.TabFlash.Text = resources.GetString("TabFlash.Text")
        Me.ToolTip1.SetToolTip(Me.TabFlash, resources.GetString("TabFlash.ToolTip"))
        Me.TabFlash.ToolTipText = resources.GetString("TabFlash.ToolTipText")
        Me.TabFlash.Visible = CType(resources.GetObject("TabFlash.Visible"), Boolean)
        '
        'butStop
        '
        Me.butStop.AccessibleDescription = resources.GetString("butStop.AccessibleDescription")
        Me.butStop.AccessibleName = resources.GetString("butStop.AccessibleName")
        Me.butStop.Anchor = CType(resources.GetObject("butStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butStop.BackgroundImage = CType(resources.GetObject("butStop.BackgroundImage"), System.Drawing.Image)
        Me.butStop.Dock = CType(resources.GetObject("butStop.Dock"), System.Windows.Forms.DockStyle)
        Me.butStop.Enabled = CType(resources.GetObject("butStop.Enabled"), Boolean)
        Me.butStop.FlatStyle = CType(resources.GetObject("butStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butStop.Font = CType(resources.GetObject("butStop.Font"), System.Drawing.Font)
        Me.butStop.Image = CType(resources.GetObject("butStop.Image"), System.Drawing.Image)
        Me.butStop.ImageAlign = CType(resources.GetObject("butStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butStop.ImageIndex = CType(resources.GetObject("butStop.ImageIndex"), Integer)
        Me.butStop.ImageList = Me.ImageUtilList
        Me.butStop.ImeMode = CType(resources.GetObject("butStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butStop.Location = CType(resources.GetObject("butStop.Location"), System.Drawing.Point)
        Me.butStop.Name = "butStop"
        Me.butStop.RightToLeft = CType(resources.GetObject("butStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butStop.Size = CType(resources.GetObject("butStop.Size"), System.Drawing.Size)
        Me.butStop.TabIndex = CType(resources.GetObject("butStop.TabIndex"), Integer)
        Me.butStop.Text = resources.GetString("butStop.Text")
        Me.butStop.TextAlign = CType(resources.GetObject("butStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butStop, resources.GetString("butStop.ToolTip"))
        Me.butStop.Visible = CType(resources.GetObject("butStop.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'butPlay
        '
        Me.butPlay.AccessibleDescription = resources.GetString("butPlay.AccessibleDescription")
        Me.butPlay.AccessibleName = resources.GetString("butPlay.AccessibleName")
        Me.butPlay.Anchor = CType(resources.GetObject("butPlay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butPlay.BackgroundImage = CType(resources.GetObject("butPlay.BackgroundImage"), System.Drawing.Image)
        Me.butPlay.Dock = CType(resources.GetObject("butPlay.Dock"), System.Windows.Forms.DockStyle)
        Me.butPlay.Enabled = CType(resources.GetObject("butPlay.Enabled"), Boolean)
        Me.butPlay.FlatStyle = CType(resources.GetObject("butPlay.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butPlay.Font = CType(resources.GetObject("butPlay.Font"), System.Drawing.Font)
        Me.butPlay.Image = CType(resources.GetObject("butPlay.Image"), System.Drawing.Image)
        Me.butPlay.ImageAlign = CType(resources.GetObject("butPlay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butPlay.ImageIndex = CType(resources.GetObject("butPlay.ImageIndex"), Integer)
        Me.butPlay.ImageList = Me.ImageUtilList
        Me.butPlay.ImeMode = CType(resources.GetObject("butPlay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butPlay.Location = CType(resources.GetObject("butPlay.Location"), System.Drawing.Point)
        Me.butPlay.Name = "butPlay"
        Me.butPlay.RightToLeft = CType(resources.GetObject("butPlay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butPlay.Size = CType(resources.GetObject("butPlay.Size"), System.Drawing.Size)
        Me.butPlay.TabIndex = CType(resources.GetObject("butPlay.TabIndex"), Integer)
        Me.butPlay.Text = resources.GetString("butPlay.Text")
        Me.butPlay.TextAlign = CType(resources.GetObject("butPlay.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butPlay, resources.GetString("butPlay.ToolTip"))
        Me.butPlay.Visible = CType(resources.GetObject("butPlay.Visible"), Boolean)
        '
        'chkPreview
        '
        Me.chkPreview.AccessibleDescription = resources.GetString("chkPreview.AccessibleDescription")
        Me.chkPreview.AccessibleName = resources.GetString("chkPreview.AccessibleName")
        Me.chkPreview.Anchor = CType(resources.GetObject("chkPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkPreview.Appearance = CType(resources.GetObject("chkPreview.Appearance"), System.Windows.Forms.Appearance)
        Me.chkPreview.BackgroundImage = CType(resources.GetObject("chkPreview.BackgroundImage"), System.Drawing.Image)
        Me.chkPreview.CheckAlign = CType(resources.GetObject("chkPreview.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkPreview.Checked = True
        Me.chkPreview.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPreview.Dock = CType(resources.GetObject("chkPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.chkPreview.Enabled = CType(resources.GetObject("chkPreview.Enabled"), Boolean)
        Me.chkPreview.FlatStyle = CType(resources.GetObject("chkPreview.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkPreview.Font = CType(resources.GetObject("chkPreview.Font"), System.Drawing.Font)
        Me.chkPreview.Image = CType(resources.GetObject("chkPreview.Image"), System.Drawing.Image)
        Me.chkPreview.ImageAlign = CType(resources.GetObject("chkPreview.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkPreview.ImageIndex = CType(resources.GetObject("chkPreview.ImageIndex"), Integer)
        Me.chkPreview.ImeMode = CType(resources.GetObject("chkPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkPreview.Location = CType(resources.GetObject("chkPreview.Location"), System.Drawing.Point)
        Me.chkPreview.Name = "chkPreview"
        Me.chkPreview.RightToLeft = CType(resources.GetObject("chkPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkPreview.Size = CType(resources.GetObject("chkPreview.Size"), System.Drawing.Size)
        Me.chkPreview.TabIndex = CType(resources.GetObject("chkPreview.TabIndex"), Integer)
        Me.chkPreview.Text = resources.GetString("chkPreview.Text")
        Me.chkPreview.TextAlign = CType(resources.GetObject("chkPreview.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkPreview, resources.GetString("chkPreview.ToolTip"))
        Me.chkPreview.Visible = CType(resources.GetObject("chkPreview.Visible"), Boolean)
        '
        'panPreview
        '
        Me.panPreview.AccessibleDescription = resources.GetString("panPreview.AccessibleDescription")
        Me.panPreview.AccessibleName = resources.GetString("panPreview.AccessibleName")
        Me.panPreview.Anchor = CType(resources.GetObject("panPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panPreview.AutoScroll = CType(resources.GetObject("panPreview.AutoScroll"), Boolean)
        Me.panPreview.AutoScrollMargin = CType(resources.GetObject("panPreview.AutoScrollMargin"), System.Drawing.Size)
        Me.panPreview.AutoScrollMinSize = CType(resources.GetObject("panPreview.AutoScrollMinSize"), System.Drawing.Size)
        Me.panPreview.BackgroundImage = CType(resources.GetObject("panPreview.BackgroundImage"), System.Drawing.Image)
        Me.panPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panPreview.Dock = CType(resources.GetObject("panPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.panPreview.Enabled = CType(resources.GetObject("panPreview.Enabled"), Boolean)
        Me.panPreview.Font = CType(resources.GetObject("panPreview.Font"), System.Drawing.Font)
        Me.panPreview.ImeMode = CType(resources.GetObject("panPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panPreview.Location = CType(resources.GetObject("panPreview.Location"), System.Drawing.Point)
        Me.panPreview.Name = "panPreview"
        Me.panPreview.RightToLeft = CType(resources.GetObject("panPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panPreview.Size = CType(resources.GetObject("panPreview.Size"), System.Drawing.Size)
        Me.panPreview.TabIndex = CType(resources.GetObject("panPreview.TabIndex"), Integer)
        Me.panPreview.Text = resources.GetString("panPreview.Text")
        Me.ToolTip1.SetToolTip(Me.panPreview, resources.GetString("panPreview.ToolTip"))
        Me.panPreview.Visible = CType(resources.GetObject("panPreview.Visible"), Boolean)
        '
        'lblTime
        '
        Me.lblTime.AccessibleDescription = resources.GetString("lblTime.AccessibleDescription")
        Me.lblTime.AccessibleName = resources.GetString("lblTime.AccessibleName")
        Me.lblTime.Anchor = CType(resources.GetObject("lblTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTime.AutoSize = CType(resources.GetObject("lblTime.AutoSize"), Boolean)
        Me.lblTime.Dock = CType(resources.GetObject("lblTime.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTime.Enabled = CType(resources.GetObject("lblTime.Enabled"), Boolean)
        Me.lblTime.Font = CType(resources.GetObject("lblTime.Font"), System.Drawing.Font)
        Me.lblTime.Image = CType(resources.GetObject("lblTime.Image"), System.Drawing.Image)
        Me.lblTime.ImageAlign = CType(resources.GetObject("lblTime.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTime.ImageIndex = CType(resources.GetObject("lblTime.ImageIndex"), Integer)
        Me.lblTime.ImeMode = CType(resources.GetObject("lblTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTime.Location = CType(resources.GetObject("lblTime.Location"), System.Drawing.Point)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.RightToLeft = CType(resources.GetObject("lblTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTime.Size = CType(resources.GetObject("lblTime.Size"), System.Drawing.Size)
        Me.lblTime.TabIndex = CType(resources.GetObject("lblTime.TabIndex"), Integer)
        Me.lblTime.Text = resources.GetString("lblTime.Text")
        Me.lblTime.TextAlign = CType(resources.GetObject("lblTime.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTime, resources.GetString("lblTime.ToolTip"))
        Me.lblTime.Visible = CType(resources.GetObject("lblTime.Visible"), Boolean)
        '
        'lblSize
        '
        Me.lblSize.AccessibleDescription = resources.GetString("lblSize.AccessibleDescription")
        Me.lblSize.AccessibleName = resources.GetString("lblSize.AccessibleName")
        Me.lblSize.Anchor = CType(resources.GetObject("lblSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSize.AutoSize = CType(resources.GetObject("lblSize.AutoSize"), Boolean)
        Me.lblSize.Dock = CType(resources.GetObject("lblSize.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSize.Enabled = CType(resources.GetObject("lblSize.Enabled"), Boolean)
        Me.lblSize.Font = CType(resources.GetObject("lblSize.Font"), System.Drawing.Font)
        Me.lblSize.Image = CType(resources.GetObject("lblSize.Image"), System.Drawing.Image)
        Me.lblSize.ImageAlign = CType(resources.GetObject("lblSize.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSize.ImageIndex = CType(resources.GetObject("lblSize.ImageIndex"), Integer)
        Me.lblSize.ImeMode = CType(resources.GetObject("lblSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSize.Location = CType(resources.GetObject("lblSize.Location"), System.Drawing.Point)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.RightToLeft = CType(resources.GetObject("lblSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSize.Size = CType(resources.GetObject("lblSize.Size"), System.Drawing.Size)
        Me.lblSize.TabIndex = CType(resources.GetObject("lblSize.TabIndex"), Integer)
        Me.lblSize.Text = resources.GetString("lblSize.Text")
        Me.lblSize.TextAlign = CType(resources.GetObject("lblSize.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblSize, resources.GetString("lblSize.ToolTip"))
        Me.lblSize.Visible = CType(resources.GetObject("lblSize.Visible"), Boolean)
        '
        'txtFilename
        '
        Me.txtFilename.AccessibleDescription = resources.GetString("txtFilename.AccessibleDescription")
        Me.txtFilename.AccessibleName = resources.GetString("txtFilename.AccessibleName")
        Me.txtFilename.Anchor = CType(resources.GetObject("txtFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFilename.AutoScroll = CType(resources.GetObject("txtFilename.AutoScroll"), Boolean)
        Me.txtFilename.AutoScrollMargin = CType(resources.GetObject("txtFilename.AutoScrollMargin"), System.Drawing.Size)
        Me.txtFilename.AutoScrollMinSize = CType(resources.GetObject("txtFilename.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtFilename.BackgroundImage = CType(resources.GetObject("txtFilename.BackgroundImage"), System.Drawing.Image)
        Me.txtFilename.Dock = CType(resources.GetObject("txtFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFilename.Enabled = CType(resources.GetObject("txtFilename.Enabled"), Boolean)
        Me.txtFilename.Font = CType(resources.GetObject("txtFilename.Font"), System.Drawing.Font)
        Me.txtFilename.ImeMode = CType(resources.GetObject("txtFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFilename.Location = CType(resources.GetObject("txtFilename.Location"), System.Drawing.Point)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.RightToLeft = CType(resources.GetObject("txtFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFilename.Size = CType(resources.GetObject("txtFilename.Size"), System.Drawing.Size)
        Me.txtFilename.TabIndex = CType(resources.GetObject("txtFilename.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtFilename, resources.GetString("txtFilename.ToolTip"))
        Me.txtFilename.Visible = CType(resources.GetObject("txtFilename.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        Me.Label35.Visible = CType(resources.GetObject("Label35.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label40
        '
        Me.Label40.AccessibleDescription = resources.GetString("Label40.AccessibleDescription")
        Me.Label40.AccessibleName = resources.GetString("Label40.AccessibleName")
        Me.Label40.Anchor = CType(resources.GetObject("Label40.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = CType(resources.GetObject("Label40.AutoSize"), Boolean)
        Me.Label40.Dock = CType(resources.GetObject("Label40.Dock"), System.Windows.Forms.DockStyle)
        Me.Label40.Enabled = CType(resources.GetObject("Label40.Enabled"), Boolean)
        Me.Label40.Font = CType(resources.GetObject("Label40.Font"), System.Drawing.Font)
        Me.Label40.Image = CType(resources.GetObject("Label40.Image"), System.Drawing.Image)
        Me.Label40.ImageAlign = CType(resources.GetObject("Label40.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label40.ImageIndex = CType(resources.GetObject("Label40.ImageIndex"), Integer)
        Me.Label40.ImeMode = CType(resources.GetObject("Label40.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label40.Location = CType(resources.GetObject("Label40.Location"), System.Drawing.Point)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = CType(resources.GetObject("Label40.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label40.Size = CType(resources.GetObject("Label40.Size"), System.Drawing.Size)
        Me.Label40.TabIndex = CType(resources.GetObject("Label40.TabIndex"), Integer)
        Me.Label40.Text = resources.GetString("Label40.Text")
        Me.Label40.TextAlign = CType(resources.GetObject("Label40.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        Me.Label40.Visible = CType(resources.GetObject("Label40.Visible"), Boolean)
        '
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = resources.GetString("GroupBox13.AccessibleDescription")
        Me.GroupBox13.AccessibleName = resources.GetString("GroupBox13.AccessibleName")
        Me.GroupBox13.Anchor = CType(resources.GetObject("GroupBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackgroundImage = CType(resources.GetObject("GroupBox13.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox13.Controls.Add(Me.GroupBox5)
        Me.GroupBox13.Controls.Add(Me.GroupBox3)
        Me.GroupBox13.Controls.Add(Me.GroupBox1)
        Me.GroupBox13.Dock = CType(resources.GetObject("GroupBox13.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox13.Enabled = CType(resources.GetObject("GroupBox13.Enabled"), Boolean)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox13.Font = CType(resources.GetObject("GroupBox13.Font"), System.Drawing.Font)
        Me.GroupBox13.ImeMode = CType(resources.GetObject("GroupBox13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox13.Location = CType(resources.GetObject("GroupBox13.Location"), System.Drawing.Point)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = CType(resources.GetObject("GroupBox13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox13.Size = CType(resources.GetObject("GroupBox13.Size"), System.Drawing.Size)
        Me.GroupBox13.TabIndex = CType(resources.GetObject("GroupBox13.TabIndex"), Integer)
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = resources.GetString("GroupBox13.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        Me.GroupBox13.Visible = CType(resources.GetObject("GroupBox13.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = resources.GetString("GroupBox6.AccessibleDescription")
        Me.GroupBox6.AccessibleName = resources.GetString("GroupBox6.AccessibleName")
        Me.GroupBox6.Anchor = CType(resources.GetObject("GroupBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Dock = CType(resources.GetObject("GroupBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox6.Enabled = CType(resources.GetObject("GroupBox6.Enabled"), Boolean)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox6.Font = CType(resources.GetObject("GroupBox6.Font"), System.Drawing.Font)
        Me.GroupBox6.ImeMode = CType(resources.GetObject("GroupBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox6.Location = CType(resources.GetObject("GroupBox6.Location"), System.Drawing.Point)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = CType(resources.GetObject("GroupBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox6.Size = CType(resources.GetObject("GroupBox6.Size"), System.Drawing.Size)
        Me.GroupBox6.TabIndex = CType(resources.GetObject("GroupBox6.TabIndex"), Integer)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = resources.GetString("GroupBox6.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        Me.GroupBox6.Visible = CType(resources.GetObject("GroupBox6.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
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
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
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
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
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
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.btnSelFromLib, resources.GetString("btnSelFromLib.ToolTip"))
        Me.btnSelFromLib.Visible = CType(resources.GetObject("btnSelFromLib.Visible"), Boolean)
        '
        'butFNSelUp
        '
        Me.butFNSelUp.AccessibleDescription = resources.GetString("butFNSelUp.AccessibleDescription")
        Me.butFNSelUp.AccessibleName = resources.GetString("butFNSelUp.AccessibleName")
        Me.butFNSelUp.Anchor = CType(resources.GetObject("butFNSelUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFNSelUp.BackgroundImage = CType(resources.GetObject("butFNSelUp.BackgroundImage"), System.Drawing.Image)
        Me.butFNSelUp.Dock = CType(resources.GetObject("butFNSelUp.Dock"), System.Windows.Forms.DockStyle)
        Me.butFNSelUp.Enabled = CType(resources.GetObject("butFNSelUp.Enabled"), Boolean)
        Me.butFNSelUp.FlatStyle = CType(resources.GetObject("butFNSelUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFNSelUp.Font = CType(resources.GetObject("butFNSelUp.Font"), System.Drawing.Font)
        Me.butFNSelUp.Image = CType(resources.GetObject("butFNSelUp.Image"), System.Drawing.Image)
        Me.butFNSelUp.ImageAlign = CType(resources.GetObject("butFNSelUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFNSelUp.ImageIndex = CType(resources.GetObject("butFNSelUp.ImageIndex"), Integer)
        Me.butFNSelUp.ImageList = Me.ImageUtilList
        Me.butFNSelUp.ImeMode = CType(resources.GetObject("butFNSelUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFNSelUp.Location = CType(resources.GetObject("butFNSelUp.Location"), System.Drawing.Point)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.RightToLeft = CType(resources.GetObject("butFNSelUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFNSelUp.Size = CType(resources.GetObject("butFNSelUp.Size"), System.Drawing.Size)
        Me.butFNSelUp.TabIndex = CType(resources.GetObject("butFNSelUp.TabIndex"), Integer)
        Me.butFNSelUp.Text = resources.GetString("butFNSelUp.Text")
        Me.butFNSelUp.TextAlign = CType(resources.GetObject("butFNSelUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butFNSelUp, resources.GetString("butFNSelUp.ToolTip"))
        Me.butFNSelUp.Visible = CType(resources.GetObject("butFNSelUp.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        Me.GroupBox8.Visible = CType(resources.GetObject("GroupBox8.Visible"), Boolean)
        '
        'PanelSetting
        '
        Me.PanelSetting.AccessibleDescription = resources.GetString("PanelSetting.AccessibleDescription")
        Me.PanelSetting.AccessibleName = resources.GetString("PanelSetting.AccessibleName")
        Me.PanelSetting.Anchor = CType(resources.GetObject("PanelSetting.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelSetting.AutoScroll = CType(resources.GetObject("PanelSetting.AutoScroll"), Boolean)
        Me.PanelSetting.AutoScrollMargin = CType(resources.GetObject("PanelSetting.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelSetting.AutoScrollMinSize = CType(resources.GetObject("PanelSetting.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelSetting.BackgroundImage = CType(resources.GetObject("PanelSetting.BackgroundImage"), System.Drawing.Image)
        Me.PanelSetting.Controls.Add(Me.ComboScale)
        Me.PanelSetting.Controls.Add(Me.ComboQuality)
        Me.PanelSetting.Controls.Add(Me.ComboWMode)
        Me.PanelSetting.Controls.Add(Me.butColFond)
        Me.PanelSetting.Controls.Add(Me.PanelBgColorSample)
        Me.PanelSetting.Controls.Add(Me.chkBackground)
        Me.PanelSetting.Controls.Add(Me.Label18)
        Me.PanelSetting.Controls.Add(Me.Label5)
        Me.PanelSetting.Controls.Add(Me.Label3)
        Me.PanelSetting.Controls.Add(Me.Label2)
        Me.PanelSetting.Controls.Add(Me.chkLoop)
        Me.PanelSetting.Controls.Add(Me.chkControlBar)
        Me.PanelSetting.Controls.Add(Me.chkAutoStart)
        Me.PanelSetting.Dock = CType(resources.GetObject("PanelSetting.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelSetting.Enabled = CType(resources.GetObject("PanelSetting.Enabled"), Boolean)
        Me.PanelSetting.Font = CType(resources.GetObject("PanelSetting.Font"), System.Drawing.Font)
        Me.PanelSetting.ImeMode = CType(resources.GetObject("PanelSetting.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelSetting.Location = CType(resources.GetObject("PanelSetting.Location"), System.Drawing.Point)
        Me.PanelSetting.Name = "PanelSetting"
        Me.PanelSetting.RightToLeft = CType(resources.GetObject("PanelSetting.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelSetting.Size = CType(resources.GetObject("PanelSetting.Size"), System.Drawing.Size)
        Me.PanelSetting.TabIndex = CType(resources.GetObject("PanelSetting.TabIndex"), Integer)
        Me.PanelSetting.Text = resources.GetString("PanelSetting.Text")
        Me.ToolTip1.SetToolTip(Me.PanelSetting, resources.GetString("PanelSetting.ToolTip"))
        Me.PanelSetting.Visible = CType(resources.GetObject("PanelSetting.Visible"), Boolean)
        '
        'ComboScale
        '
        Me.ComboScale.AccessibleDescription = resources.GetString("ComboScale.AccessibleDescription")
        Me.ComboScale.AccessibleName = resources.GetString("ComboScale.AccessibleName")
        Me.ComboScale.Anchor = CType(resources.GetObject("ComboScale.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboScale.BackgroundImage = CType(resources.GetObject("ComboScale.BackgroundImage"), System.Drawing.Image)
        Me.ComboScale.Dock = CType(resources.GetObject("ComboScale.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboScale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboScale.Enabled = CType(resources.GetObject("ComboScale.Enabled"), Boolean)
        Me.ComboScale.Font = CType(resources.GetObject("ComboScale.Font"), System.Drawing.Font)
        Me.ComboScale.ImeMode = CType(resources.GetObject("ComboScale.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboScale.IntegralHeight = CType(resources.GetObject("ComboScale.IntegralHeight"), Boolean)
        Me.ComboScale.ItemHeight = CType(resources.GetObject("ComboScale.ItemHeight"), Integer)
        Me.ComboScale.Items.AddRange(New Object() {resources.GetString("ComboScale.Items"), resources.GetString("ComboScale.Items1"), resources.GetString("ComboScale.Items2"), resources.GetString("ComboScale.Items3")})
        Me.ComboScale.Location = CType(resources.GetObject("ComboScale.Location"), System.Drawing.Point)
        Me.ComboScale.MaxDropDownItems = CType(resources.GetObject("ComboScale.MaxDropDownItems"), Integer)
        Me.ComboScale.MaxLength = CType(resources.GetObject("ComboScale.MaxLength"), Integer)
        Me.ComboScale.Name = "ComboScale"
        Me.ComboScale.RightToLeft = CType(resources.GetObject("ComboScale.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboScale.Size = CType(resources.GetObject("ComboScale.Size"), System.Drawing.Size)
        Me.ComboScale.TabIndex = CType(resources.GetObject("ComboScale.TabIndex"), Integer)
        Me.ComboScale.Text = resources.GetString("ComboScale.Text")
        Me.ToolTip1.SetToolTip(Me.ComboScale, resources.GetString("ComboScale.ToolTip"))
        Me.ComboScale.Visible = CType(resources.GetObject("ComboScale.Visible"), Boolean)
        '
        'ComboQuality
        '
        Me.ComboQuality.AccessibleDescription = resources.GetString("ComboQuality.AccessibleDescription")
        Me.ComboQuality.AccessibleName = resources.GetString("ComboQuality.AccessibleName")
        Me.ComboQuality.Anchor = CType(resources.GetObject("ComboQuality.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboQuality.BackgroundImage = CType(resources.GetObject("ComboQuality.BackgroundImage"), System.Drawing.Image)
        Me.ComboQuality.Dock = CType(resources.GetObject("ComboQuality.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboQuality.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboQuality.Enabled = CType(resources.GetObject("ComboQuality.Enabled"), Boolean)
        Me.ComboQuality.Font = CType(resources.GetObject("ComboQuality.Font"), System.Drawing.Font)
        Me.ComboQuality.ImeMode = CType(resources.GetObject("ComboQuality.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboQuality.IntegralHeight = CType(resources.GetObject("ComboQuality.IntegralHeight"), Boolean)
        Me.ComboQuality.ItemHeight = CType(resources.GetObject("ComboQuality.ItemHeight"), Integer)
        Me.ComboQuality.Items.AddRange(New Object() {resources.GetString("ComboQuality.Items"), resources.GetString("ComboQuality.Items1"), resources.GetString("ComboQuality.Items2")})
        Me.ComboQuality.Location = CType(resources.GetObject("ComboQuality.Location"), System.Drawing.Point)
        Me.ComboQuality.MaxDropDownItems = CType(resources.GetObject("ComboQuality.MaxDropDownItems"), Integer)
        Me.ComboQuality.MaxLength = CType(resources.GetObject("ComboQuality.MaxLength"), Integer)
        Me.ComboQuality.Name = "ComboQuality"
        Me.ComboQuality.RightToLeft = CType(resources.GetObject("ComboQuality.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboQuality.Size = CType(resources.GetObject("ComboQuality.Size"), System.Drawing.Size)
        Me.ComboQuality.TabIndex = CType(resources.GetObject("ComboQuality.TabIndex"), Integer)
        Me.ComboQuality.Text = resources.GetString("ComboQuality.Text")
        Me.ToolTip1.SetToolTip(Me.ComboQuality, resources.GetString("ComboQuality.ToolTip"))
        Me.ComboQuality.Visible = CType(resources.GetObject("ComboQuality.Visible"), Boolean)
        '
        'ComboWMode
        '
        Me.ComboWMode.AccessibleDescription = resources.GetString("ComboWMode.AccessibleDescription")
        Me.ComboWMode.AccessibleName = resources.GetString("ComboWMode.AccessibleName")
        Me.ComboWMode.Anchor = CType(resources.GetObject("ComboWMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboWMode.BackgroundImage = CType(resources.GetObject("ComboWMode.BackgroundImage"), System.Drawing.Image)
        Me.ComboWMode.Dock = CType(resources.GetObject("ComboWMode.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboWMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboWMode.Enabled = CType(resources.GetObject("ComboWMode.Enabled"), Boolean)
        Me.ComboWMode.Font = CType(resources.GetObject("ComboWMode.Font"), System.Drawing.Font)
        Me.ComboWMode.ImeMode = CType(resources.GetObject("ComboWMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboWMode.IntegralHeight = CType(resources.GetObject("ComboWMode.IntegralHeight"), Boolean)
        Me.ComboWMode.ItemHeight = CType(resources.GetObject("ComboWMode.ItemHeight"), Integer)
        Me.ComboWMode.Items.AddRange(New Object() {resources.GetString("ComboWMode.Items"), resources.GetString("ComboWMode.Items1"), resources.GetString("ComboWMode.Items2")})
        Me.ComboWMode.Location = CType(resources.GetObject("ComboWMode.Location"), System.Drawing.Point)
        Me.ComboWMode.MaxDropDownItems = CType(resources.GetObject("ComboWMode.MaxDropDownItems"), Integer)
        Me.ComboWMode.MaxLength = CType(resources.GetObject("ComboWMode.MaxLength"), Integer)
        Me.ComboWMode.Name = "ComboWMode"
        Me.ComboWMode.RightToLeft = CType(resources.GetObject("ComboWMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboWMode.Size = CType(resources.GetObject("ComboWMode.Size"), System.Drawing.Size)
        Me.ComboWMode.TabIndex = CType(resources.GetObject("ComboWMode.TabIndex"), Integer)
        Me.ComboWMode.Text = resources.GetString("ComboWMode.Text")
        Me.ToolTip1.SetToolTip(Me.ComboWMode, resources.GetString("ComboWMode.ToolTip"))
        Me.ComboWMode.Visible = CType(resources.GetObject("ComboWMode.Visible"), Boolean)
        '
        'butColFond
        '
        Me.butColFond.AccessibleDescription = resources.GetString("butColFond.AccessibleDescription")
        Me.butColFond.AccessibleName = resources.GetString("butColFond.AccessibleName")
        Me.butColFond.Anchor = CType(resources.GetObject("butColFond.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butColFond.BackgroundImage = CType(resources.GetObject("butColFond.BackgroundImage"), System.Drawing.Image)
        Me.butColFond.Dock = CType(resources.GetObject("butColFond.Dock"), System.Windows.Forms.DockStyle)
        Me.butColFond.Enabled = CType(resources.GetObject("butColFond.Enabled"), Boolean)
        Me.butColFond.FlatStyle = CType(resources.GetObject("butColFond.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butColFond.Font = CType(resources.GetObject("butColFond.Font"), System.Drawing.Font)
        Me.butColFond.Image = CType(resources.GetObject("butColFond.Image"), System.Drawing.Image)
        Me.butColFond.ImageAlign = CType(resources.GetObject("butColFond.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butColFond.ImageIndex = CType(resources.GetObject("butColFond.ImageIndex"), Integer)
        Me.butColFond.ImageList = Me.ImageUtilList
        Me.butColFond.ImeMode = CType(resources.GetObject("butColFond.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butColFond.Location = CType(resources.GetObject("butColFond.Location"), System.Drawing.Point)
        Me.butColFond.Name = "butColFond"
        Me.butColFond.RightToLeft = CType(resources.GetObject("butColFond.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butColFond.Size = CType(resources.GetObject("butColFond.Size"), System.Drawing.Size)
        Me.butColFond.TabIndex = CType(resources.GetObject("butColFond.TabIndex"), Integer)
        Me.butColFond.Text = resources.GetString("butColFond.Text")
        Me.butColFond.TextAlign = CType(resources.GetObject("butColFond.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butColFond, resources.GetString("butColFond.ToolTip"))
        Me.butColFond.Visible = CType(resources.GetObject("butColFond.Visible"), Boolean)
        '
        'PanelBgColorSample
        '
        Me.PanelBgColorSample.AccessibleDescription = resources.GetString("PanelBgColorSample.AccessibleDescription")
        Me.PanelBgColorSample.AccessibleName = resources.GetString("PanelBgColorSample.AccessibleName")
        Me.PanelBgColorSample.Anchor = CType(resources.GetObject("PanelBgColorSample.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelBgColorSample.AutoScroll = CType(resources.GetObject("PanelBgColorSample.AutoScroll"), Boolean)
        Me.PanelBgColorSample.AutoScrollMargin = CType(resources.GetObject("PanelBgColorSample.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelBgColorSample.AutoScrollMinSize = CType(resources.GetObject("PanelBgColorSample.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelBgColorSample.BackColor = System.Drawing.SystemColors.Control
        Me.PanelBgColorSample.BackgroundImage = CType(resources.GetObject("PanelBgColorSample.BackgroundImage"), System.Drawing.Image)
        Me.PanelBgColorSample.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelBgColorSample.Dock = CType(resources.GetObject("PanelBgColorSample.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelBgColorSample.Enabled = CType(resources.GetObject("PanelBgColorSample.Enabled"), Boolean)
        Me.PanelBgColorSample.Font = CType(resources.GetObject("PanelBgColorSample.Font"), System.Drawing.Font)
        Me.PanelBgColorSample.ImeMode = CType(resources.GetObject("PanelBgColorSample.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelBgColorSample.Location = CType(resources.GetObject("PanelBgColorSample.Location"), System.Drawing.Point)
        Me.PanelBgColorSample.Name = "PanelBgColorSample"
        Me.PanelBgColorSample.RightToLeft = CType(resources.GetObject("PanelBgColorSample.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelBgColorSample.Size = CType(resources.GetObject("PanelBgColorSample.Size"), System.Drawing.Size)
        Me.PanelBgColorSample.TabIndex = CType(resources.GetObject("PanelBgColorSample.TabIndex"), Integer)
        Me.PanelBgColorSample.Text = resources.GetString("PanelBgColorSample.Text")
        Me.ToolTip1.SetToolTip(Me.PanelBgColorSample, resources.GetString("PanelBgColorSample.ToolTip"))
        Me.PanelBgColorSample.Visible = CType(resources.GetObject("PanelBgColorSample.Visible"), Boolean)
        '
        'chkBackground
        '
        Me.chkBackground.AccessibleDescription = resources.GetString("chkBackground.AccessibleDescription")
        Me.chkBackground.AccessibleName = resources.GetString("chkBackground.AccessibleName")
        Me.chkBackground.Anchor = CType(resources.GetObject("chkBackground.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkBackground.Appearance = CType(resources.GetObject("chkBackground.Appearance"), System.Windows.Forms.Appearance)
        Me.chkBackground.BackgroundImage = CType(resources.GetObject("chkBackground.BackgroundImage"), System.Drawing.Image)
        Me.chkBackground.CheckAlign = CType(resources.GetObject("chkBackground.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkBackground.Dock = CType(resources.GetObject("chkBackground.Dock"), System.Windows.Forms.DockStyle)
        Me.chkBackground.Enabled = CType(resources.GetObject("chkBackground.Enabled"), Boolean)
        Me.chkBackground.FlatStyle = CType(resources.GetObject("chkBackground.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkBackground.Font = CType(resources.GetObject("chkBackground.Font"), System.Drawing.Font)
        Me.chkBackground.Image = CType(resources.GetObject("chkBackground.Image"), System.Drawing.Image)
        Me.chkBackground.ImageAlign = CType(resources.GetObject("chkBackground.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkBackground.ImageIndex = CType(resources.GetObject("chkBackground.ImageIndex"), Integer)
        Me.chkBackground.ImeMode = CType(resources.GetObject("chkBackground.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkBackground.Location = CType(resources.GetObject("chkBackground.Location"), System.Drawing.Point)
        Me.chkBackground.Name = "chkBackground"
        Me.chkBackground.RightToLeft = CType(resources.GetObject("chkBackground.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkBackground.Size = CType(resources.GetObject("chkBackground.Size"), System.Drawing.Size)
        Me.chkBackground.TabIndex = CType(resources.GetObject("chkBackground.TabIndex"), Integer)
        Me.chkBackground.Text = resources.GetString("chkBackground.Text")
        Me.chkBackground.TextAlign = CType(resources.GetObject("chkBackground.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkBackground, resources.GetString("chkBackground.ToolTip"))
        Me.chkBackground.Visible = CType(resources.GetObject("chkBackground.Visible"), Boolean)
        '
        'Label18
        '
        Me.Label18.AccessibleDescription = resources.GetString("Label18.AccessibleDescription")
        Me.Label18.AccessibleName = resources.GetString("Label18.AccessibleName")
        Me.Label18.Anchor = CType(resources.GetObject("Label18.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = CType(resources.GetObject("Label18.AutoSize"), Boolean)
        Me.Label18.Dock = CType(resources.GetObject("Label18.Dock"), System.Windows.Forms.DockStyle)
        Me.Label18.Enabled = CType(resources.GetObject("Label18.Enabled"), Boolean)
        Me.Label18.Font = CType(resources.GetObject("Label18.Font"), System.Drawing.Font)
        Me.Label18.Image = CType(resources.GetObject("Label18.Image"), System.Drawing.Image)
        Me.Label18.ImageAlign = CType(resources.GetObject("Label18.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label18.ImageIndex = CType(resources.GetObject("Label18.ImageIndex"), Integer)
        Me.Label18.ImeMode = CType(resources.GetObject("Label18.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label18.Location = CType(resources.GetObject("Label18.Location"), System.Drawing.Point)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = CType(resources.GetObject("Label18.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label18.Size = CType(resources.GetObject("Label18.Size"), System.Drawing.Size)
        Me.Label18.TabIndex = CType(resources.GetObject("Label18.TabIndex"), Integer)
        Me.Label18.Text = resources.GetString("Label18.Text")
        Me.Label18.TextAlign = CType(resources.GetObject("Label18.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label18, resources.GetString("Label18.ToolTip"))
        Me.Label18.Visible = CType(resources.GetObject("Label18.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'chkLoop
        '
        Me.chkLoop.AccessibleDescription = resources.GetString("chkLoop.AccessibleDescription")
        Me.chkLoop.AccessibleName = resources.GetString("chkLoop.AccessibleName")
        Me.chkLoop.Anchor = CType(resources.GetObject("chkLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkLoop.Appearance = CType(resources.GetObject("chkLoop.Appearance"), System.Windows.Forms.Appearance)
        Me.chkLoop.BackgroundImage = CType(resources.GetObject("chkLoop.BackgroundImage"), System.Drawing.Image)
        Me.chkLoop.CheckAlign = CType(resources.GetObject("chkLoop.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.Dock = CType(resources.GetObject("chkLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.chkLoop.Enabled = CType(resources.GetObject("chkLoop.Enabled"), Boolean)
        Me.chkLoop.FlatStyle = CType(resources.GetObject("chkLoop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkLoop.Font = CType(resources.GetObject("chkLoop.Font"), System.Drawing.Font)
        Me.chkLoop.Image = CType(resources.GetObject("chkLoop.Image"), System.Drawing.Image)
        Me.chkLoop.ImageAlign = CType(resources.GetObject("chkLoop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.ImageIndex = CType(resources.GetObject("chkLoop.ImageIndex"), Integer)
        Me.chkLoop.ImeMode = CType(resources.GetObject("chkLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkLoop.Location = CType(resources.GetObject("chkLoop.Location"), System.Drawing.Point)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.RightToLeft = CType(resources.GetObject("chkLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkLoop.Size = CType(resources.GetObject("chkLoop.Size"), System.Drawing.Size)
        Me.chkLoop.TabIndex = CType(resources.GetObject("chkLoop.TabIndex"), Integer)
        Me.chkLoop.Text = resources.GetString("chkLoop.Text")
        Me.chkLoop.TextAlign = CType(resources.GetObject("chkLoop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkLoop, resources.GetString("chkLoop.ToolTip"))
        Me.chkLoop.Visible = CType(resources.GetObject("chkLoop.Visible"), Boolean)
        '
        'chkControlBar
        '
        Me.chkControlBar.AccessibleDescription = resources.GetString("chkControlBar.AccessibleDescription")
        Me.chkControlBar.AccessibleName = resources.GetString("chkControlBar.AccessibleName")
        Me.chkControlBar.Anchor = CType(resources.GetObject("chkControlBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkControlBar.Appearance = CType(resources.GetObject("chkControlBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkControlBar.BackgroundImage = CType(resources.GetObject("chkControlBar.BackgroundImage"), System.Drawing.Image)
        Me.chkControlBar.CheckAlign = CType(resources.GetObject("chkControlBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkControlBar.Dock = CType(resources.GetObject("chkControlBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkControlBar.Enabled = CType(resources.GetObject("chkControlBar.Enabled"), Boolean)
        Me.chkControlBar.FlatStyle = CType(resources.GetObject("chkControlBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkControlBar.Font = CType(resources.GetObject("chkControlBar.Font"), System.Drawing.Font)
        Me.chkControlBar.Image = CType(resources.GetObject("chkControlBar.Image"), System.Drawing.Image)
        Me.chkControlBar.ImageAlign = CType(resources.GetObject("chkControlBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkControlBar.ImageIndex = CType(resources.GetObject("chkControlBar.ImageIndex"), Integer)
        Me.chkControlBar.ImeMode = CType(resources.GetObject("chkControlBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkControlBar.Location = CType(resources.GetObject("chkControlBar.Location"), System.Drawing.Point)
        Me.chkControlBar.Name = "chkControlBar"
        Me.chkControlBar.RightToLeft = CType(resources.GetObject("chkControlBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkControlBar.Size = CType(resources.GetObject("chkControlBar.Size"), System.Drawing.Size)
        Me.chkControlBar.TabIndex = CType(resources.GetObject("chkControlBar.TabIndex"), Integer)
        Me.chkControlBar.Text = resources.GetString("chkControlBar.Text")
        Me.chkControlBar.TextAlign = CType(resources.GetObject("chkControlBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkControlBar, resources.GetString("chkControlBar.ToolTip"))
        Me.chkControlBar.Visible = CType(resources.GetObject("chkControlBar.Visible"), Boolean)
        '
        'chkAutoStart
        '
        Me.chkAutoStart.AccessibleDescription = resources.GetString("chkAutoStart.AccessibleDescription")
        Me.chkAutoStart.AccessibleName = resources.GetString("chkAutoStart.AccessibleName")
        Me.chkAutoStart.Anchor = CType(resources.GetObject("chkAutoStart.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkAutoStart.Appearance = CType(resources.GetObject("chkAutoStart.Appearance"), System.Windows.Forms.Appearance)
        Me.chkAutoStart.BackgroundImage = CType(resources.GetObject("chkAutoStart.BackgroundImage"), System.Drawing.Image)
        Me.chkAutoStart.CheckAlign = CType(resources.GetObject("chkAutoStart.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkAutoStart.Dock = CType(resources.GetObject("chkAutoStart.Dock"), System.Windows.Forms.DockStyle)
        Me.chkAutoStart.Enabled = CType(resources.GetObject("chkAutoStart.Enabled"), Boolean)
        Me.chkAutoStart.FlatStyle = CType(resources.GetObject("chkAutoStart.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkAutoStart.Font = CType(resources.GetObject("chkAutoStart.Font"), System.Drawing.Font)
        Me.chkAutoStart.Image = CType(resources.GetObject("chkAutoStart.Image"), System.Drawing.Image)
        Me.chkAutoStart.ImageAlign = CType(resources.GetObject("chkAutoStart.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkAutoStart.ImageIndex = CType(resources.GetObject("chkAutoStart.ImageIndex"), Integer)
        Me.chkAutoStart.ImeMode = CType(resources.GetObject("chkAutoStart.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkAutoStart.Location = CType(resources.GetObject("chkAutoStart.Location"), System.Drawing.Point)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.RightToLeft = CType(resources.GetObject("chkAutoStart.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkAutoStart.Size = CType(resources.GetObject("chkAutoStart.Size"), System.Drawing.Size)
        Me.chkAutoStart.TabIndex = CType(resources.GetObject("chkAutoStart.TabIndex"), Integer)
        Me.chkAutoStart.Text = resources.GetString("chkAutoStart.Text")
        Me.chkAutoStart.TextAlign = CType(resources.GetObject("chkAutoStart.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkAutoStart, resources.GetString("chkAutoStart.ToolTip"))
        Me.chkAutoStart.Visible = CType(resources.GetObject("chkAutoStart.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.TabGeneral, resources.GetString("TabGeneral.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.LmTabGeneral1, resources.GetString("LmTabGeneral1.ToolTip"))
        Me.LmTabGeneral1.Visible = CType(resources.GetObject("LmTabGeneral1.Visible"), Boolean)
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
        'FormFlash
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
        Me.Name = "FormFlash"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabFlash.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.PanelSetting.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
