Partial Public Class FormAnim
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormAnim))
        Me.ToolTipManager = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabAnim = New System.Windows.Forms.TabPage
        Me.radAnimationVideo = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDownloadTime = New System.Windows.Forms.Label
        Me.lblSizeWithCompression = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.panPreview = New System.Windows.Forms.Panel
        Me.txtImagesRate = New System.Windows.Forms.TextBox
        Me.LabelRate = New System.Windows.Forms.Label
        Me.chkLoop = New System.Windows.Forms.CheckBox
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        Me.chkControlBar = New System.Windows.Forms.CheckBox
        Me.radAnimSeries = New System.Windows.Forms.RadioButton
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.butStop = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butPlay = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.lblSize = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.panAnimSeries = New System.Windows.Forms.Panel
        Me.butMoveDown = New System.Windows.Forms.Button
        Me.butMoveUp = New System.Windows.Forms.Button
        Me.butDelImage = New System.Windows.Forms.Button
        Me.butAddImage = New System.Windows.Forms.Button
        Me.lbImages = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.panAnimationVideo = New System.Windows.Forms.Panel
        Me.LabelTechnologie = New System.Windows.Forms.Label
        Me.RadioQuickTime = New System.Windows.Forms.RadioButton
        Me.RadioMicrosoft = New System.Windows.Forms.RadioButton
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabLink0 = New System.Windows.Forms.TabPage
        Me.LmTabBranchClick = New MellaRex.LMTabBranch
        Me.TabLink1 = New System.Windows.Forms.TabPage
        Me.lblNloops2 = New System.Windows.Forms.Label
        Me.txtNLoop = New System.Windows.Forms.TextBox
        Me.lblNloops1 = New System.Windows.Forms.Label
        Me.LmTabBranchTerminate = New MellaRex.LMTabBranch
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabAnim.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.panAnimSeries.SuspendLayout()
        Me.panAnimationVideo.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabLink0.SuspendLayout()
        Me.TabLink1.SuspendLayout()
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
        Me.ToolTipManager.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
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
        Me.ToolTipManager.SetToolTip(Me.ButHelp, resources.GetString("ButHelp.ToolTip"))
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
        Me.ToolTipManager.SetToolTip(Me.ButOk, resources.GetString("ButOk.ToolTip"))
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
        Me.ToolTipManager.SetToolTip(Me.ButCancel, resources.GetString("ButCancel.ToolTip"))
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
        Me.TabControl1.Controls.Add(Me.TabAnim)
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
        Me.ToolTipManager.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabAnim
        '
        Me.TabAnim.AccessibleDescription = resources.GetString("TabAnim.AccessibleDescription")
        Me.TabAnim.AccessibleName = resources.GetString("TabAnim.AccessibleName")
        Me.TabAnim.Anchor = CType(resources.GetObject("TabAnim.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabAnim.AutoScroll = CType(resources.GetObject("TabAnim.AutoScroll"), Boolean)
        Me.TabAnim.AutoScrollMargin = CType(resources.GetObject("TabAnim.AutoScrollMargin"), System.Drawing.Size)
        Me.TabAnim.AutoScrollMinSize = CType(resources.GetObject("TabAnim.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabAnim.BackgroundImage = CType(resources.GetObject("TabAnim.BackgroundImage"), System.Drawing.Image)
        Me.TabAnim.Controls.Add(Me.radAnimationVideo)
        Me.TabAnim.Controls.Add(Me.Label3)
        Me.TabAnim.Controls.Add(Me.lblDownloadTime)
        Me.TabAnim.Controls.Add(Me.lblSizeWithCompression)
        Me.TabAnim.Controls.Add(Me.Label10)
        Me.TabAnim.Controls.Add(Me.Label9)
        Me.TabAnim.Controls.Add(Me.chkPreview)
        Me.TabAnim.Controls.Add(Me.panPreview)
        Me.TabAnim.Controls.Add(Me.txtImagesRate)
        Me.TabAnim.Controls.Add(Me.LabelRate)
        Me.TabAnim.Controls.Add(Me.chkLoop)
        Me.TabAnim.Controls.Add(Me.chkAutoStart)
        Me.TabAnim.Controls.Add(Me.chkControlBar)
        Me.TabAnim.Controls.Add(Me.radAnimSeries)
        Me.TabAnim.Controls.Add(Me.Label16)
        Me.TabAnim.Controls.Add(Me.Label35)
        Me.TabAnim.Controls.Add(Me.butStop)
        Me.TabAnim.Controls.Add(Me.butPlay)
        Me.TabAnim.Controls.Add(Me.Label40)
        Me.TabAnim.Controls.Add(Me.GroupBox13)
        Me.TabAnim.Controls.Add(Me.GroupBox12)
        Me.TabAnim.Controls.Add(Me.GroupBox7)
        Me.TabAnim.Controls.Add(Me.lblSize)
        Me.TabAnim.Controls.Add(Me.Label4)
        Me.TabAnim.Controls.Add(Me.panAnimSeries)
        Me.TabAnim.Controls.Add(Me.panAnimationVideo)
        Me.TabAnim.Dock = CType(resources.GetObject("TabAnim.Dock"), System.Windows.Forms.DockStyle)
        Me.TabAnim.Enabled = CType(resources.GetObject("TabAnim.Enabled"), Boolean)
        Me.TabAnim.Font = CType(resources.GetObject("TabAnim.Font"), System.Drawing.Font)
        Me.TabAnim.ImageIndex = CType(resources.GetObject("TabAnim.ImageIndex"), Integer)
        Me.TabAnim.ImeMode = CType(resources.GetObject("TabAnim.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabAnim.Location = CType(resources.GetObject("TabAnim.Location"), System.Drawing.Point)
        Me.TabAnim.Name = "TabAnim"
        Me.TabAnim.RightToLeft = CType(resources.GetObject("TabAnim.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabAnim.Size = CType(resources.GetObject("TabAnim.Size"), System.Drawing.Size)
        Me.TabAnim.TabIndex = CType(resources.GetObject("TabAnim.TabIndex"), Integer)
        Me.TabAnim.Text = resources.GetString("TabAnim.Text")
        Me.ToolTipManager.SetToolTip(Me.TabAnim, resources.GetString("TabAnim.ToolTip"))
        Me.TabAnim.ToolTipText = resources.GetString("TabAnim.ToolTipText")
        Me.TabAnim.Visible = CType(resources.GetObject("TabAnim.Visible"), Boolean)
        '
        'radAnimationVideo
        '
        Me.radAnimationVideo.AccessibleDescription = resources.GetString("radAnimationVideo.AccessibleDescription")
        Me.radAnimationVideo.AccessibleName = resources.GetString("radAnimationVideo.AccessibleName")
        Me.radAnimationVideo.Anchor = CType(resources.GetObject("radAnimationVideo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radAnimationVideo.Appearance = CType(resources.GetObject("radAnimationVideo.Appearance"), System.Windows.Forms.Appearance)
        Me.radAnimationVideo.BackgroundImage = CType(resources.GetObject("radAnimationVideo.BackgroundImage"), System.Drawing.Image)
        Me.radAnimationVideo.CheckAlign = CType(resources.GetObject("radAnimationVideo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radAnimationVideo.Checked = True
        Me.radAnimationVideo.Dock = CType(resources.GetObject("radAnimationVideo.Dock"), System.Windows.Forms.DockStyle)
        Me.radAnimationVideo.Enabled = CType(resources.GetObject("radAnimationVideo.Enabled"), Boolean)
        Me.radAnimationVideo.FlatStyle = CType(resources.GetObject("radAnimationVideo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radAnimationVideo.Font = CType(resources.GetObject("radAnimationVideo.Font"), System.Drawing.Font)
        Me.radAnimationVideo.Image = CType(resources.GetObject("radAnimationVideo.Image"), System.Drawing.Image)
        Me.radAnimationVideo.ImageAlign = CType(resources.GetObject("radAnimationVideo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radAnimationVideo.ImageIndex = CType(resources.GetObject("radAnimationVideo.ImageIndex"), Integer)
        Me.radAnimationVideo.ImeMode = CType(resources.GetObject("radAnimationVideo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radAnimationVideo.Location = CType(resources.GetObject("radAnimationVideo.Location"), System.Drawing.Point)
        Me.radAnimationVideo.Name = "radAnimationVideo"
        Me.radAnimationVideo.RightToLeft = CType(resources.GetObject("radAnimationVideo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radAnimationVideo.Size = CType(resources.GetObject("radAnimationVideo.Size"), System.Drawing.Size)
        Me.radAnimationVideo.TabIndex = CType(resources.GetObject("radAnimationVideo.TabIndex"), Integer)
        Me.radAnimationVideo.TabStop = True
        Me.radAnimationVideo.Text = resources.GetString("radAnimationVideo.Text")
        Me.radAnimationVideo.TextAlign = CType(resources.GetObject("radAnimationVideo.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.radAnimationVideo, resources.GetString("radAnimationVideo.ToolTip"))
        Me.radAnimationVideo.Visible = CType(resources.GetObject("radAnimationVideo.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'lblDownloadTime
        '
        Me.lblDownloadTime.AccessibleDescription = resources.GetString("lblDownloadTime.AccessibleDescription")
        Me.lblDownloadTime.AccessibleName = resources.GetString("lblDownloadTime.AccessibleName")
        Me.lblDownloadTime.Anchor = CType(resources.GetObject("lblDownloadTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblDownloadTime.AutoSize = CType(resources.GetObject("lblDownloadTime.AutoSize"), Boolean)
        Me.lblDownloadTime.Dock = CType(resources.GetObject("lblDownloadTime.Dock"), System.Windows.Forms.DockStyle)
        Me.lblDownloadTime.Enabled = CType(resources.GetObject("lblDownloadTime.Enabled"), Boolean)
        Me.lblDownloadTime.Font = CType(resources.GetObject("lblDownloadTime.Font"), System.Drawing.Font)
        Me.lblDownloadTime.Image = CType(resources.GetObject("lblDownloadTime.Image"), System.Drawing.Image)
        Me.lblDownloadTime.ImageAlign = CType(resources.GetObject("lblDownloadTime.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblDownloadTime.ImageIndex = CType(resources.GetObject("lblDownloadTime.ImageIndex"), Integer)
        Me.lblDownloadTime.ImeMode = CType(resources.GetObject("lblDownloadTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblDownloadTime.Location = CType(resources.GetObject("lblDownloadTime.Location"), System.Drawing.Point)
        Me.lblDownloadTime.Name = "lblDownloadTime"
        Me.lblDownloadTime.RightToLeft = CType(resources.GetObject("lblDownloadTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblDownloadTime.Size = CType(resources.GetObject("lblDownloadTime.Size"), System.Drawing.Size)
        Me.lblDownloadTime.TabIndex = CType(resources.GetObject("lblDownloadTime.TabIndex"), Integer)
        Me.lblDownloadTime.Text = resources.GetString("lblDownloadTime.Text")
        Me.lblDownloadTime.TextAlign = CType(resources.GetObject("lblDownloadTime.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.lblDownloadTime, resources.GetString("lblDownloadTime.ToolTip"))
        Me.lblDownloadTime.Visible = CType(resources.GetObject("lblDownloadTime.Visible"), Boolean)
        '
        'lblSizeWithCompression
        '
        Me.lblSizeWithCompression.AccessibleDescription = resources.GetString("lblSizeWithCompression.AccessibleDescription")
        Me.lblSizeWithCompression.AccessibleName = resources.GetString("lblSizeWithCompression.AccessibleName")
        Me.lblSizeWithCompression.Anchor = CType(resources.GetObject("lblSizeWithCompression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSizeWithCompression.AutoSize = CType(resources.GetObject("lblSizeWithCompression.AutoSize"), Boolean)
        Me.lblSizeWithCompression.Dock = CType(resources.GetObject("lblSizeWithCompression.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSizeWithCompression.Enabled = CType(resources.GetObject("lblSizeWithCompression.Enabled"), Boolean)
        Me.lblSizeWithCompression.Font = CType(resources.GetObject("lblSizeWithCompression.Font"), System.Drawing.Font)
        Me.lblSizeWithCompression.Image = CType(resources.GetObject("lblSizeWithCompression.Image"), System.Drawing.Image)
        Me.lblSizeWithCompression.ImageAlign = CType(resources.GetObject("lblSizeWithCompression.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSizeWithCompression.ImageIndex = CType(resources.GetObject("lblSizeWithCompression.ImageIndex"), Integer)
        Me.lblSizeWithCompression.ImeMode = CType(resources.GetObject("lblSizeWithCompression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSizeWithCompression.Location = CType(resources.GetObject("lblSizeWithCompression.Location"), System.Drawing.Point)
        Me.lblSizeWithCompression.Name = "lblSizeWithCompression"
        Me.lblSizeWithCompression.RightToLeft = CType(resources.GetObject("lblSizeWithCompression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSizeWithCompression.Size = CType(resources.GetObject("lblSizeWithCompression.Size"), System.Drawing.Size)
        Me.lblSizeWithCompression.TabIndex = CType(resources.GetObject("lblSizeWithCompression.TabIndex"), Integer)
        Me.lblSizeWithCompression.Text = resources.GetString("lblSizeWithCompression.Text")
        Me.lblSizeWithCompression.TextAlign = CType(resources.GetObject("lblSizeWithCompression.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.lblSizeWithCompression, resources.GetString("lblSizeWithCompression.ToolTip"))
        Me.lblSizeWithCompression.Visible = CType(resources.GetObject("lblSizeWithCompression.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.chkPreview, resources.GetString("chkPreview.ToolTip"))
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
        Me.panPreview.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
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
        Me.ToolTipManager.SetToolTip(Me.panPreview, resources.GetString("panPreview.ToolTip"))
        Me.panPreview.Visible = CType(resources.GetObject("panPreview.Visible"), Boolean)
        '
        'txtImagesRate
        '
        Me.txtImagesRate.AccessibleDescription = resources.GetString("txtImagesRate.AccessibleDescription")
        Me.txtImagesRate.AccessibleName = resources.GetString("txtImagesRate.AccessibleName")
        Me.txtImagesRate.Anchor = CType(resources.GetObject("txtImagesRate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtImagesRate.AutoSize = CType(resources.GetObject("txtImagesRate.AutoSize"), Boolean)
        Me.txtImagesRate.BackgroundImage = CType(resources.GetObject("txtImagesRate.BackgroundImage"), System.Drawing.Image)
        Me.txtImagesRate.Dock = CType(resources.GetObject("txtImagesRate.Dock"), System.Windows.Forms.DockStyle)
        Me.txtImagesRate.Enabled = CType(resources.GetObject("txtImagesRate.Enabled"), Boolean)
        Me.txtImagesRate.Font = CType(resources.GetObject("txtImagesRate.Font"), System.Drawing.Font)
        Me.txtImagesRate.ImeMode = CType(resources.GetObject("txtImagesRate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtImagesRate.Location = CType(resources.GetObject("txtImagesRate.Location"), System.Drawing.Point)
        Me.txtImagesRate.MaxLength = CType(resources.GetObject("txtImagesRate.MaxLength"), Integer)
        Me.txtImagesRate.Multiline = CType(resources.GetObject("txtImagesRate.Multiline"), Boolean)
        Me.txtImagesRate.Name = "txtImagesRate"
        Me.txtImagesRate.PasswordChar = CType(resources.GetObject("txtImagesRate.PasswordChar"), Char)
        Me.txtImagesRate.RightToLeft = CType(resources.GetObject("txtImagesRate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtImagesRate.ScrollBars = CType(resources.GetObject("txtImagesRate.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtImagesRate.Size = CType(resources.GetObject("txtImagesRate.Size"), System.Drawing.Size)
        Me.txtImagesRate.TabIndex = CType(resources.GetObject("txtImagesRate.TabIndex"), Integer)
        Me.txtImagesRate.Text = resources.GetString("txtImagesRate.Text")
        Me.txtImagesRate.TextAlign = CType(resources.GetObject("txtImagesRate.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTipManager.SetToolTip(Me.txtImagesRate, resources.GetString("txtImagesRate.ToolTip"))
        Me.txtImagesRate.Visible = CType(resources.GetObject("txtImagesRate.Visible"), Boolean)
        Me.txtImagesRate.WordWrap = CType(resources.GetObject("txtImagesRate.WordWrap"), Boolean)
        '
        'LabelRate
        '
        Me.LabelRate.AccessibleDescription = resources.GetString("LabelRate.AccessibleDescription")
        Me.LabelRate.AccessibleName = resources.GetString("LabelRate.AccessibleName")
        Me.LabelRate.Anchor = CType(resources.GetObject("LabelRate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelRate.AutoSize = CType(resources.GetObject("LabelRate.AutoSize"), Boolean)
        Me.LabelRate.Dock = CType(resources.GetObject("LabelRate.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelRate.Enabled = CType(resources.GetObject("LabelRate.Enabled"), Boolean)
        Me.LabelRate.Font = CType(resources.GetObject("LabelRate.Font"), System.Drawing.Font)
        Me.LabelRate.Image = CType(resources.GetObject("LabelRate.Image"), System.Drawing.Image)
        Me.LabelRate.ImageAlign = CType(resources.GetObject("LabelRate.ImageAlign"), System.Drawing.ContentAlignment)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
