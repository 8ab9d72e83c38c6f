Partial Public Class FormPage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormPage))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.PanelGrpBkFile = New System.Windows.Forms.Panel
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label8 = New System.Windows.Forms.Label
        Me.UcLibColorCombo2 = New MellaRex.UCLibColorCombo
        Me.butMask = New System.Windows.Forms.Button
        Me.UcLibColorCombo1 = New MellaRex.UCLibColorCombo
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.LmBackgroundFile = New LMUtilRes6.LMPathBox
        Me.PanelGrpColor = New System.Windows.Forms.Panel
        Me.ButColor = New System.Windows.Forms.Button
        Me.PanelColor = New System.Windows.Forms.Panel
        Me.RadioBkFilename = New System.Windows.Forms.RadioButton
        Me.RadioColor = New System.Windows.Forms.RadioButton
        Me.MainPanelPassword = New System.Windows.Forms.Panel
        Me.PanelPassword = New System.Windows.Forms.Panel
        Me.txtPageError = New LMUtilRes6.LMPathBox
        Me.butDelLink = New System.Windows.Forms.Button
        Me.butExistingPage = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextSessionTime = New System.Windows.Forms.TextBox
        Me.TextPassword = New System.Windows.Forms.TextBox
        Me.TextLogin = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckPassword = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.chkBlockRightClick = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextTitle = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.TabBranch = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.LmTabBranch1 = New MellaRex.LMTabBranch
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.TabMeta = New System.Windows.Forms.TabPage
        Me.chkUseProject = New System.Windows.Forms.CheckBox
        Me.txtMetaTags = New System.Windows.Forms.TextBox
        Me.ButMetaGenerator = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.PanelGrpBkFile.SuspendLayout()
        Me.PanelGrpColor.SuspendLayout()
        Me.MainPanelPassword.SuspendLayout()
        Me.PanelPassword.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabBranch.SuspendLayout()
        Me.TabMeta.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabPage)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabBranch)
        Me.TabControl1.Controls.Add(Me.TabMeta)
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
        'TabPage
        '
        Me.TabPage.AccessibleDescription = resources.GetString("TabPage.AccessibleDescription")
        Me.TabPage.AccessibleName = resources.GetString("TabPage.AccessibleName")
        Me.TabPage.Anchor = CType(resources.GetObject("TabPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage.AutoScroll = CType(resources.GetObject("TabPage.AutoScroll"), Boolean)
        Me.TabPage.AutoScrollMargin = CType(resources.GetObject("TabPage.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage.AutoScrollMinSize = CType(resources.GetObject("TabPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage.BackgroundImage = CType(resources.GetObject("TabPage.BackgroundImage"), System.Drawing.Image)
        Me.TabPage.Controls.Add(Me.Panel3)
        Me.TabPage.Controls.Add(Me.MainPanelPassword)
        Me.TabPage.Controls.Add(Me.chkBlockRightClick)
        Me.TabPage.Controls.Add(Me.Label3)
        Me.TabPage.Controls.Add(Me.TextTitle)
        Me.TabPage.Controls.Add(Me.Label2)
        Me.TabPage.Controls.Add(Me.txtFilename)
        Me.TabPage.Controls.Add(Me.Label35)
        Me.TabPage.Controls.Add(Me.Label1)
        Me.TabPage.Controls.Add(Me.GroupBox7)
        Me.TabPage.Dock = CType(resources.GetObject("TabPage.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage.Enabled = CType(resources.GetObject("TabPage.Enabled"), Boolean)
        Me.TabPage.Font = CType(resources.GetObject("TabPage.Font"), System.Drawing.Font)
        Me.TabPage.ImageIndex = CType(resources.GetObject("TabPage.ImageIndex"), Integer)
        Me.TabPage.ImeMode = CType(resources.GetObject("TabPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage.Location = CType(resources.GetObject("TabPage.Location"), System.Drawing.Point)
        Me.TabPage.Name = "TabPage"
        Me.TabPage.RightToLeft = CType(resources.GetObject("TabPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage.Size = CType(resources.GetObject("TabPage.Size"), System.Drawing.Size)
        Me.TabPage.TabIndex = CType(resources.GetObject("TabPage.TabIndex"), Integer)
        Me.TabPage.Text = resources.GetString("TabPage.Text")
        Me.ToolTip1.SetToolTip(Me.TabPage, resources.GetString("TabPage.ToolTip"))
        Me.TabPage.ToolTipText = resources.GetString("TabPage.ToolTipText")
        Me.TabPage.Visible = CType(resources.GetObject("TabPage.Visible"), Boolean)
        '
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.PanelGrpBkFile)
        Me.Panel3.Controls.Add(Me.PanelGrpColor)
        Me.Panel3.Controls.Add(Me.RadioBkFilename)
        Me.Panel3.Controls.Add(Me.RadioColor)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'PanelGrpBkFile
        '
        Me.PanelGrpBkFile.AccessibleDescription = resources.GetString("PanelGrpBkFile.AccessibleDescription")
        Me.PanelGrpBkFile.AccessibleName = resources.GetString("PanelGrpBkFile.AccessibleName")
        Me.PanelGrpBkFile.Anchor = CType(resources.GetObject("PanelGrpBkFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelGrpBkFile.AutoScroll = CType(resources.GetObject("PanelGrpBkFile.AutoScroll"), Boolean)
        Me.PanelGrpBkFile.AutoScrollMargin = CType(resources.GetObject("PanelGrpBkFile.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelGrpBkFile.AutoScrollMinSize = CType(resources.GetObject("PanelGrpBkFile.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelGrpBkFile.BackgroundImage = CType(resources.GetObject("PanelGrpBkFile.BackgroundImage"), System.Drawing.Image)
        Me.PanelGrpBkFile.Controls.Add(Me.butFNSelUp)
        Me.PanelGrpBkFile.Controls.Add(Me.Label8)
        Me.PanelGrpBkFile.Controls.Add(Me.UcLibColorCombo2)
        Me.PanelGrpBkFile.Controls.Add(Me.butMask)
        Me.PanelGrpBkFile.Controls.Add(Me.UcLibColorCombo1)
        Me.PanelGrpBkFile.Controls.Add(Me.btnSelFromLib)
        Me.PanelGrpBkFile.Controls.Add(Me.LmBackgroundFile)
        Me.PanelGrpBkFile.Dock = CType(resources.GetObject("PanelGrpBkFile.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelGrpBkFile.Enabled = CType(resources.GetObject("PanelGrpBkFile.Enabled"), Boolean)
        Me.PanelGrpBkFile.Font = CType(resources.GetObject("PanelGrpBkFile.Font"), System.Drawing.Font)
        Me.PanelGrpBkFile.ImeMode = CType(resources.GetObject("PanelGrpBkFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelGrpBkFile.Location = CType(resources.GetObject("PanelGrpBkFile.Location"), System.Drawing.Point)
        Me.PanelGrpBkFile.Name = "PanelGrpBkFile"
        Me.PanelGrpBkFile.RightToLeft = CType(resources.GetObject("PanelGrpBkFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelGrpBkFile.Size = CType(resources.GetObject("PanelGrpBkFile.Size"), System.Drawing.Size)
        Me.PanelGrpBkFile.TabIndex = CType(resources.GetObject("PanelGrpBkFile.TabIndex"), Integer)
        Me.PanelGrpBkFile.Text = resources.GetString("PanelGrpBkFile.Text")
        Me.ToolTip1.SetToolTip(Me.PanelGrpBkFile, resources.GetString("PanelGrpBkFile.ToolTip"))
        Me.PanelGrpBkFile.Visible = CType(resources.GetObject("PanelGrpBkFile.Visible"), Boolean)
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
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'UcLibColorCombo2
        '
        Me.UcLibColorCombo2.AccessibleDescription = resources.GetString("UcLibColorCombo2.AccessibleDescription")
        Me.UcLibColorCombo2.AccessibleName = resources.GetString("UcLibColorCombo2.AccessibleName")
        Me.UcLibColorCombo2.Anchor = CType(resources.GetObject("UcLibColorCombo2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcLibColorCombo2.AutoScroll = CType(resources.GetObject("UcLibColorCombo2.AutoScroll"), Boolean)
        Me.UcLibColorCombo2.AutoScrollMargin = CType(resources.GetObject("UcLibColorCombo2.AutoScrollMargin"), System.Drawing.Size)
        Me.UcLibColorCombo2.AutoScrollMinSize = CType(resources.GetObject("UcLibColorCombo2.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcLibColorCombo2.BackgroundImage = CType(resources.GetObject("UcLibColorCombo2.BackgroundImage"), System.Drawing.Image)
        Me.UcLibColorCombo2.ComboOffsetX = 64
        Me.UcLibColorCombo2.Couleur = "GlobalColor1"
        Me.UcLibColorCombo2.Dock = CType(resources.GetObject("UcLibColorCombo2.Dock"), System.Windows.Forms.DockStyle)
        Me.UcLibColorCombo2.Enabled = CType(resources.GetObject("UcLibColorCombo2.Enabled"), Boolean)
        Me.UcLibColorCombo2.Font = CType(resources.GetObject("UcLibColorCombo2.Font"), System.Drawing.Font)
        Me.UcLibColorCombo2.HideTrans = True
        Me.UcLibColorCombo2.ImeMode = CType(resources.GetObject("UcLibColorCombo2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcLibColorCombo2.LabelOffsetX = 8
        Me.UcLibColorCombo2.LabelText = resources.GetString("UcLibColorCombo2.LabelText")
        Me.UcLibColorCombo2.Location = CType(resources.GetObject("UcLibColorCombo2.Location"), System.Drawing.Point)
        Me.UcLibColorCombo2.Name = "UcLibColorCombo2"
        Me.UcLibColorCombo2.RightToLeft = CType(resources.GetObject("UcLibColorCombo2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcLibColorCombo2.Size = CType(resources.GetObject("UcLibColorCombo2.Size"), System.Drawing.Size)
        Me.UcLibColorCombo2.TabIndex = CType(resources.GetObject("UcLibColorCombo2.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.UcLibColorCombo2, resources.GetString("UcLibColorCombo2.ToolTip"))
        Me.UcLibColorCombo2.TransText = resources.GetString("UcLibColorCombo2.TransText")
        Me.UcLibColorCombo2.Visible = CType(resources.GetObject("UcLibColorCombo2.Visible"), Boolean)
        '
        'butMask
        '
        Me.butMask.AccessibleDescription = resources.GetString("butMask.AccessibleDescription")
        Me.butMask.AccessibleName = resources.GetString("butMask.AccessibleName")
        Me.butMask.Anchor = CType(resources.GetObject("butMask.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butMask.BackgroundImage = CType(resources.GetObject("butMask.BackgroundImage"), System.Drawing.Image)
        Me.butMask.Dock = CType(resources.GetObject("butMask.Dock"), System.Windows.Forms.DockStyle)
        Me.butMask.Enabled = CType(resources.GetObject("butMask.Enabled"), Boolean)
        Me.butMask.FlatStyle = CType(resources.GetObject("butMask.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butMask.Font = CType(resources.GetObject("butMask.Font"), System.Drawing.Font)
        Me.butMask.Image = CType(resources.GetObject("butMask.Image"), System.Drawing.Image)
        Me.butMask.ImageAlign = CType(resources.GetObject("butMask.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butMask.ImageIndex = CType(resources.GetObject("butMask.ImageIndex"), Integer)
        Me.butMask.ImageList = Me.ImageUtilList
        Me.butMask.ImeMode = CType(resources.GetObject("butMask.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butMask.Location = CType(resources.GetObject("butMask.Location"), System.Drawing.Point)
        Me.butMask.Name = "butMask"
        Me.butMask.RightToLeft = CType(resources.GetObject("butMask.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butMask.Size = CType(resources.GetObject("butMask.Size"), System.Drawing.Size)
        Me.butMask.TabIndex = CType(resources.GetObject("butMask.TabIndex"), Integer)
        Me.butMask.Text = resources.GetString("butMask.Text")
        Me.butMask.TextAlign = CType(resources.GetObject("butMask.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butMask, resources.GetString("butMask.ToolTip"))
        Me.butMask.Visible = CType(resources.GetObject("butMask.Visible"), Boolean)
        '
        'UcLibColorCombo1
        '
        Me.UcLibColorCombo1.AccessibleDescription = resources.GetString("UcLibColorCombo1.AccessibleDescription")
        Me.UcLibColorCombo1.AccessibleName = resources.GetString("UcLibColorCombo1.AccessibleName")
        Me.UcLibColorCombo1.Anchor = CType(resources.GetObject("UcLibColorCombo1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcLibColorCombo1.AutoScroll = CType(resources.GetObject("UcLibColorCombo1.AutoScroll"), Boolean)
        Me.UcLibColorCombo1.AutoScrollMargin = CType(resources.GetObject("UcLibColorCombo1.AutoScrollMargin"), System.Drawing.Size)
        Me.UcLibColorCombo1.AutoScrollMinSize = CType(resources.GetObject("UcLibColorCombo1.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcLibColorCombo1.BackgroundImage = CType(resources.GetObject("UcLibColorCombo1.BackgroundImage"), System.Drawing.Image)
        Me.UcLibColorCombo1.ComboOffsetX = 64
        Me.UcLibColorCombo1.Couleur = "GlobalColor1"
        Me.UcLibColorCombo1.Dock = CType(resources.GetObject("UcLibColorCombo1.Dock"), System.Windows.Forms.DockStyle)
        Me.UcLibColorCombo1.Enabled = CType(resources.GetObject("UcLibColorCombo1.Enabled"), Boolean)
        Me.UcLibColorCombo1.Font = CType(resources.GetObject("UcLibColorCombo1.Font"), System.Drawing.Font)
        Me.UcLibColorCombo1.HideTrans = True
        Me.UcLibColorCombo1.ImeMode = CType(resources.GetObject("UcLibColorCombo1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcLibColorCombo1.LabelOffsetX = 8
        Me.UcLibColorCombo1.LabelText = resources.GetString("UcLibColorCombo1.LabelText")
        Me.UcLibColorCombo1.Location = CType(resources.GetObject("UcLibColorCombo1.Location"), System.Drawing.Point)
        Me.UcLibColorCombo1.Name = "UcLibColorCombo1"
        Me.UcLibColorCombo1.RightToLeft = CType(resources.GetObject("UcLibColorCombo1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcLibColorCombo1.Size = CType(resources.GetObject("UcLibColorCombo1.Size"), System.Drawing.Size)
        Me.UcLibColorCombo1.TabIndex = CType(resources.GetObject("UcLibColorCombo1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.UcLibColorCombo1, resources.GetString("UcLibColorCombo1.ToolTip"))
        Me.UcLibColorCombo1.TransText = resources.GetString("UcLibColorCombo1.TransText")
        Me.UcLibColorCombo1.Visible = CType(resources.GetObject("UcLibColorCombo1.Visible"), Boolean)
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
        'LmBackgroundFile
        '
        Me.LmBackgroundFile.AccessibleDescription = resources.GetString("LmBackgroundFile.AccessibleDescription")
        Me.LmBackgroundFile.AccessibleName = resources.GetString("LmBackgroundFile.AccessibleName")
        Me.LmBackgroundFile.Anchor = CType(resources.GetObject("LmBackgroundFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmBackgroundFile.AutoScroll = CType(resources.GetObject("LmBackgroundFile.AutoScroll"), Boolean)
        Me.LmBackgroundFile.AutoScrollMargin = CType(resources.GetObject("LmBackgroundFile.AutoScrollMargin"), System.Drawing.Size)
        Me.LmBackgroundFile.AutoScrollMinSize = CType(resources.GetObject("LmBackgroundFile.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmBackgroundFile.BackgroundImage = CType(resources.GetObject("LmBackgroundFile.BackgroundImage"), System.Drawing.Image)
        Me.LmBackgroundFile.Dock = CType(resources.GetObject("LmBackgroundFile.Dock"), System.Windows.Forms.DockStyle)
        Me.LmBackgroundFile.Enabled = CType(resources.GetObject("LmBackgroundFile.Enabled"), Boolean)
        Me.LmBackgroundFile.Font = CType(resources.GetObject("LmBackgroundFile.Font"), System.Drawing.Font)
        Me.LmBackgroundFile.ImeMode = CType(resources.GetObject("LmBackgroundFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmBackgroundFile.Location = CType(resources.GetObject("LmBackgroundFile.Location"), System.Drawing.Point)
        Me.LmBackgroundFile.Name = "LmBackgroundFile"
        Me.LmBackgroundFile.RightToLeft = CType(resources.GetObject("LmBackgroundFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmBackgroundFile.Size = CType(resources.GetObject("LmBackgroundFile.Size"), System.Drawing.Size)
        Me.LmBackgroundFile.TabIndex = CType(resources.GetObject("LmBackgroundFile.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmBackgroundFile, resources.GetString("LmBackgroundFile.ToolTip"))
        Me.LmBackgroundFile.Visible = CType(resources.GetObject("LmBackgroundFile.Visible"), Boolean)
        '
        'PanelGrpColor
        '
        Me.PanelGrpColor.AccessibleDescription = resources.GetString("PanelGrpColor.AccessibleDescription")
        Me.PanelGrpColor.AccessibleName = resources.GetString("PanelGrpColor.AccessibleName")
        Me.PanelGrpColor.Anchor = CType(resources.GetObject("PanelGrpColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelGrpColor.AutoScroll = CType(resources.GetObject("PanelGrpColor.AutoScroll"), Boolean)
        Me.PanelGrpColor.AutoScrollMargin = CType(resources.GetObject("PanelGrpColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelGrpColor.AutoScrollMinSize = CType(resources.GetObject("PanelGrpColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelGrpColor.BackgroundImage = CType(resources.GetObject("PanelGrpColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelGrpColor.Controls.Add(Me.ButColor)
        Me.PanelGrpColor.Controls.Add(Me.PanelColor)
        Me.PanelGrpColor.Dock = CType(resources.GetObject("PanelGrpColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelGrpColor.Enabled = CType(resources.GetObject("PanelGrpColor.Enabled"), Boolean)
        Me.PanelGrpColor.Font = CType(resources.GetObject("PanelGrpColor.Font"), System.Drawing.Font)
        Me.PanelGrpColor.ImeMode = CType(resources.GetObject("PanelGrpColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelGrpColor.Location = CType(resources.GetObject("PanelGrpColor.Location"), System.Drawing.Point)
        Me.PanelGrpColor.Name = "PanelGrpColor"
        Me.PanelGrpColor.RightToLeft = CType(resources.GetObject("PanelGrpColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelGrpColor.Size = CType(resources.GetObject("PanelGrpColor.Size"), System.Drawing.Size)
        Me.PanelGrpColor.TabIndex = CType(resources.GetObject("PanelGrpColor.TabIndex"), Integer)
        Me.PanelGrpColor.Text = resources.GetString("PanelGrpColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelGrpColor, resources.GetString("PanelGrpColor.ToolTip"))
        Me.PanelGrpColor.Visible = CType(resources.GetObject("PanelGrpColor.Visible"), Boolean)
        '
        'ButColor
        '
        Me.ButColor.AccessibleDescription = resources.GetString("ButColor.AccessibleDescription")
        Me.ButColor.AccessibleName = resources.GetString("ButColor.AccessibleName")
        Me.ButColor.Anchor = CType(resources.GetObject("ButColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButColor.BackgroundImage = CType(resources.GetObject("ButColor.BackgroundImage"), System.Drawing.Image)
        Me.ButColor.Dock = CType(resources.GetObject("ButColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButColor.Enabled = CType(resources.GetObject("ButColor.Enabled"), Boolean)
        Me.ButColor.FlatStyle = CType(resources.GetObject("ButColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButColor.Font = CType(resources.GetObject("ButColor.Font"), System.Drawing.Font)
        Me.ButColor.Image = CType(resources.GetObject("ButColor.Image"), System.Drawing.Image)
        Me.ButColor.ImageAlign = CType(resources.GetObject("ButColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButColor.ImageIndex = CType(resources.GetObject("ButColor.ImageIndex"), Integer)
        Me.ButColor.ImageList = Me.ImageUtilList
        Me.ButColor.ImeMode = CType(resources.GetObject("ButColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButColor.Location = CType(resources.GetObject("ButColor.Location"), System.Drawing.Point)
        Me.ButColor.Name = "ButColor"
        Me.ButColor.RightToLeft = CType(resources.GetObject("ButColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButColor.Size = CType(resources.GetObject("ButColor.Size"), System.Drawing.Size)
        Me.ButColor.TabIndex = CType(resources.GetObject("ButColor.TabIndex"), Integer)
        Me.ButColor.Text = resources.GetString("ButColor.Text")
        Me.ButColor.TextAlign = CType(resources.GetObject("ButColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButColor, resources.GetString("ButColor.ToolTip"))
        Me.ButColor.Visible = CType(resources.GetObject("ButColor.Visible"), Boolean)
        '
        'PanelColor
        '
        Me.PanelColor.AccessibleDescription = resources.GetString("PanelColor.AccessibleDescription")
        Me.PanelColor.AccessibleName = resources.GetString("PanelColor.AccessibleName")
        Me.PanelColor.Anchor = CType(resources.GetObject("PanelColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelColor.AutoScroll = CType(resources.GetObject("PanelColor.AutoScroll"), Boolean)
        Me.PanelColor.AutoScrollMargin = CType(resources.GetObject("PanelColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelColor.AutoScrollMinSize = CType(resources.GetObject("PanelColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelColor.BackgroundImage = CType(resources.GetObject("PanelColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelColor.Dock = CType(resources.GetObject("PanelColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelColor.Enabled = CType(resources.GetObject("PanelColor.Enabled"), Boolean)
        Me.PanelColor.Font = CType(resources.GetObject("PanelColor.Font"), System.Drawing.Font)
        Me.PanelColor.ImeMode = CType(resources.GetObject("PanelColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelColor.Location = CType(resources.GetObject("PanelColor.Location"), System.Drawing.Point)
        Me.PanelColor.Name = "PanelColor"
        Me.PanelColor.RightToLeft = CType(resources.GetObject("PanelColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelColor.Size = CType(resources.GetObject("PanelColor.Size"), System.Drawing.Size)
        Me.PanelColor.TabIndex = CType(resources.GetObject("PanelColor.TabIndex"), Integer)
        Me.PanelColor.Text = resources.GetString("PanelColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelColor, resources.GetString("PanelColor.ToolTip"))
        Me.PanelColor.Visible = CType(resources.GetObject("PanelColor.Visible"), Boolean)
        '
        'RadioBkFilename
        '
        Me.RadioBkFilename.AccessibleDescription = resources.GetString("RadioBkFilename.AccessibleDescription")
        Me.RadioBkFilename.AccessibleName = resources.GetString("RadioBkFilename.AccessibleName")
        Me.RadioBkFilename.Anchor = CType(resources.GetObject("RadioBkFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioBkFilename.Appearance = CType(resources.GetObject("RadioBkFilename.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioBkFilename.BackgroundImage = CType(resources.GetObject("RadioBkFilename.BackgroundImage"), System.Drawing.Image)
        Me.RadioBkFilename.CheckAlign = CType(resources.GetObject("RadioBkFilename.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioBkFilename.Dock = CType(resources.GetObject("RadioBkFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioBkFilename.Enabled = CType(resources.GetObject("RadioBkFilename.Enabled"), Boolean)
        Me.RadioBkFilename.FlatStyle = CType(resources.GetObject("RadioBkFilename.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioBkFilename.Font = CType(resources.GetObject("RadioBkFilename.Font"), System.Drawing.Font)
        Me.RadioBkFilename.Image = CType(resources.GetObject("RadioBkFilename.Image"), System.Drawing.Image)
        Me.RadioBkFilename.ImageAlign = CType(resources.GetObject("RadioBkFilename.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioBkFilename.ImageIndex = CType(resources.GetObject("RadioBkFilename.ImageIndex"), Integer)
        Me.RadioBkFilename.ImeMode = CType(resources.GetObject("RadioBkFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioBkFilename.Location = CType(resources.GetObject("RadioBkFilename.Location"), System.Drawing.Point)
        Me.RadioBkFilename.Name = "RadioBkFilename"
        Me.RadioBkFilename.RightToLeft = CType(resources.GetObject("RadioBkFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioBkFilename.Size = CType(resources.GetObject("RadioBkFilename.Size"), System.Drawing.Size)
        Me.RadioBkFilename.TabIndex = CType(resources.GetObject("RadioBkFilename.TabIndex"), Integer)
        Me.RadioBkFilename.Text = resources.GetString("RadioBkFilename.Text")
        Me.RadioBkFilename.TextAlign = CType(resources.GetObject("RadioBkFilename.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioBkFilename, resources.GetString("RadioBkFilename.ToolTip"))
        Me.RadioBkFilename.Visible = CType(resources.GetObject("RadioBkFilename.Visible"), Boolean)
        '
        'RadioColor
        '
        Me.RadioColor.AccessibleDescription = resources.GetString("RadioColor.AccessibleDescription")
        Me.RadioColor.AccessibleName = resources.GetString("RadioColor.AccessibleName")
        Me.RadioColor.Anchor = CType(resources.GetObject("RadioColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioColor.Appearance = CType(resources.GetObject("RadioColor.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioColor.BackgroundImage = CType(resources.GetObject("RadioColor.BackgroundImage"), System.Drawing.Image)
        Me.RadioColor.CheckAlign = CType(resources.GetObject("RadioColor.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioColor.Dock = CType(resources.GetObject("RadioColor.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioColor.Enabled = CType(resources.GetObject("RadioColor.Enabled"), Boolean)
        Me.RadioColor.FlatStyle = CType(resources.GetObject("RadioColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioColor.Font = CType(resources.GetObject("RadioColor.Font"), System.Drawing.Font)
        Me.RadioColor.Image = CType(resources.GetObject("RadioColor.Image"), System.Drawing.Image)
        Me.RadioColor.ImageAlign = CType(resources.GetObject("RadioColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioColor.ImageIndex = CType(resources.GetObject("RadioColor.ImageIndex"), Integer)
        Me.RadioColor.ImeMode = CType(resources.GetObject("RadioColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioColor.Location = CType(resources.GetObject("RadioColor.Location"), System.Drawing.Point)
        Me.RadioColor.Name = "RadioColor"
        Me.RadioColor.RightToLeft = CType(resources.GetObject("RadioColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioColor.Size = CType(resources.GetObject("RadioColor.Size"), System.Drawing.Size)
        Me.RadioColor.TabIndex = CType(resources.GetObject("RadioColor.TabIndex"), Integer)
        Me.RadioColor.Text = resources.GetString("RadioColor.Text")
        Me.RadioColor.TextAlign = CType(resources.GetObject("RadioColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioColor, resources.GetString("RadioColor.ToolTip"))
        Me.RadioColor.Visible = CType(resources.GetObject("RadioColor.Visible"), Boolean)
        '
        'MainPanelPassword
        '
        Me.MainPanelPassword.AccessibleDescription = resources.GetString("MainPanelPassword.AccessibleDescription")
        Me.MainPanelPassword.AccessibleName = resources.GetString("MainPanelPassword.AccessibleName")
        Me.MainPanelPassword.Anchor = CType(resources.GetObject("MainPanelPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.MainPanelPassword.AutoScroll = CType(resources.GetObject("MainPanelPassword.AutoScroll"), Boolean)
        Me.MainPanelPassword.AutoScrollMargin = CType(resources.GetObject("MainPanelPassword.AutoScrollMargin"), System.Drawing.Size)
        Me.MainPanelPassword.AutoScrollMinSize = CType(resources.GetObject("MainPanelPassword.AutoScrollMinSize"), System.Drawing.Size)
        Me.MainPanelPassword.BackgroundImage = CType(resources.GetObject("MainPanelPassword.BackgroundImage"), System.Drawing.Image)
        Me.MainPanelPassword.Controls.Add(Me.PanelPassword)
        Me.MainPanelPassword.Controls.Add(Me.CheckPassword)
        Me.MainPanelPassword.Controls.Add(Me.Label14)
        Me.MainPanelPassword.Controls.Add(Me.Label9)
        Me.MainPanelPassword.Dock = CType(resources.GetObject("MainPanelPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.MainPanelPassword.Enabled = CType(resources.GetObject("MainPanelPassword.Enabled"), Boolean)
        Me.MainPanelPassword.Font = CType(resources.GetObject("MainPanelPassword.Font"), System.Drawing.Font)
        Me.MainPanelPassword.ImeMode = CType(resources.GetObject("MainPanelPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.MainPanelPassword.Location = CType(resources.GetObject("MainPanelPassword.Location"), System.Drawing.Point)
        Me.MainPanelPassword.Name = "MainPanelPassword"
        Me.MainPanelPassword.RightToLeft = CType(resources.GetObject("MainPanelPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.MainPanelPassword.Size = CType(resources.GetObject("MainPanelPassword.Size"), System.Drawing.Size)
        Me.MainPanelPassword.TabIndex = CType(resources.GetObject("MainPanelPassword.TabIndex"), Integer)
        Me.MainPanelPassword.Text = resources.GetString("MainPanelPassword.Text")
        Me.ToolTip1.SetToolTip(Me.MainPanelPassword, resources.GetString("MainPanelPassword.ToolTip"))
        Me.MainPanelPassword.Visible = CType(resources.GetObject("MainPanelPassword.Visible"), Boolean)
        '
        'PanelPassword
        '
        Me.PanelPassword.AccessibleDescription = resources.GetString("PanelPassword.AccessibleDescription")
        Me.PanelPassword.AccessibleName = resources.GetString("PanelPassword.AccessibleName")
        Me.PanelPassword.Anchor = CType(resources.GetObject("PanelPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelPassword.AutoScroll = CType(resources.GetObject("PanelPassword.AutoScroll"), Boolean)
        Me.PanelPassword.AutoScrollMargin = CType(resources.GetObject("PanelPassword.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelPassword.AutoScrollMinSize = CType(resources.GetObject("PanelPassword.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelPassword.BackgroundImage = CType(resources.GetObject("PanelPassword.BackgroundImage"), System.Drawing.Image)
        Me.PanelPassword.Controls.Add(Me.txtPageError)
        Me.PanelPassword.Controls.Add(Me.butDelLink)
        Me.PanelPassword.Controls.Add(Me.butExistingPage)
        Me.PanelPassword.Controls.Add(Me.Label17)
        Me.PanelPassword.Controls.Add(Me.Label13)
        Me.PanelPassword.Controls.Add(Me.TextSessionTime)
        Me.PanelPassword.Controls.Add(Me.TextPassword)
        Me.PanelPassword.Controls.Add(Me.TextLogin)
        Me.PanelPassword.Controls.Add(Me.Label12)
        Me.PanelPassword.Controls.Add(Me.Label11)
        Me.PanelPassword.Controls.Add(Me.Label10)
        Me.PanelPassword.Dock = CType(resources.GetObject("PanelPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelPassword.Enabled = CType(resources.GetObject("PanelPassword.Enabled"), Boolean)
        Me.PanelPassword.Font = CType(resources.GetObject("PanelPassword.Font"), System.Drawing.Font)
        Me.PanelPassword.ImeMode = CType(resources.GetObject("PanelPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelPassword.Location = CType(resources.GetObject("PanelPassword.Location"), System.Drawing.Point)
        Me.PanelPassword.Name = "PanelPassword"
        Me.PanelPassword.RightToLeft = CType(resources.GetObject("PanelPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelPassword.Size = CType(resources.GetObject("PanelPassword.Size"), System.Drawing.Size)
        Me.PanelPassword.TabIndex = CType(resources.GetObject("PanelPassword.TabIndex"), Integer)
        Me.PanelPassword.Text = resources.GetString("PanelPassword.Text")
        Me.ToolTip1.SetToolTip(Me.PanelPassword, resources.GetString("PanelPassword.ToolTip"))
        Me.PanelPassword.Visible = CType(resources.GetObject("PanelPassword.Visible"), Boolean)
        '
        'txtPageError
        '
        Me.txtPageError.AccessibleDescription = resources.GetString("txtPageError.AccessibleDescription")
        Me.txtPageError.AccessibleName = resources.GetString("txtPageError.AccessibleName")
        Me.txtPageError.Anchor = CType(resources.GetObject("txtPageError.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPageError.AutoScroll = CType(resources.GetObject("txtPageError.AutoScroll"), Boolean)
        Me.txtPageError.AutoScrollMargin = CType(resources.GetObject("txtPageError.AutoScrollMargin"), System.Drawing.Size)
        Me.txtPageError.AutoScrollMinSize = CType(resources.GetObject("txtPageError.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtPageError.BackgroundImage = CType(resources.GetObject("txtPageError.BackgroundImage"), System.Drawing.Image)
        Me.txtPageError.Dock = CType(resources.GetObject("txtPageError.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPageError.Enabled = CType(resources.GetObject("txtPageError.Enabled"), Boolean)
        Me.txtPageError.Font = CType(resources.GetObject("txtPageError.Font"), System.Drawing.Font)
        Me.txtPageError.ImeMode = CType(resources.GetObject("txtPageError.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPageError.Location = CType(resources.GetObject("txtPageError.Location"), System.Drawing.Point)
        Me.txtPageError.Name = "txtPageError"
        Me.txtPageError.RightToLeft = CType(resources.GetObject("txtPageError.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPageError.Size = CType(resources.GetObject("txtPageError.Size"), System.Drawing.Size)
        Me.txtPageError.TabIndex = CType(resources.GetObject("txtPageError.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtPageError, resources.GetString("txtPageError.ToolTip"))
        Me.txtPageError.Visible = CType(resources.GetObject("txtPageError.Visible"), Boolean)
        '
        'butDelLink
        '
        Me.butDelLink.AccessibleDescription = resources.GetString("butDelLink.AccessibleDescription")
        Me.butDelLink.AccessibleName = resources.GetString("butDelLink.AccessibleName")
        Me.butDelLink.Anchor = CType(resources.GetObject("butDelLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelLink.BackgroundImage = CType(resources.GetObject("butDelLink.BackgroundImage"), System.Drawing.Image)
        Me.butDelLink.Dock = CType(resources.GetObject("butDelLink.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelLink.Enabled = CType(resources.GetObject("butDelLink.Enabled"), Boolean)
        Me.butDelLink.FlatStyle = CType(resources.GetObject("butDelLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelLink.Font = CType(resources.GetObject("butDelLink.Font"), System.Drawing.Font)
        Me.butDelLink.Image = CType(resources.GetObject("butDelLink.Image"), System.Drawing.Image)
        Me.butDelLink.ImageAlign = CType(resources.GetObject("butDelLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelLink.ImageIndex = CType(resources.GetObject("butDelLink.ImageIndex"), Integer)
        Me.butDelLink.ImageList = Me.ImageUtilList
        Me.butDelLink.ImeMode = CType(resources.GetObject("butDelLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelLink.Location = CType(resources.GetObject("butDelLink.Location"), System.Drawing.Point)
        Me.butDelLink.Name = "butDelLink"
        Me.butDelLink.RightToLeft = CType(resources.GetObject("butDelLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelLink.Size = CType(resources.GetObject("butDelLink.Size"), System.Drawing.Size)
        Me.butDelLink.TabIndex = CType(resources.GetObject("butDelLink.TabIndex"), Integer)
        Me.butDelLink.Text = resources.GetString("butDelLink.Text")
        Me.butDelLink.TextAlign = CType(resources.GetObject("butDelLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butDelLink, resources.GetString("butDelLink.ToolTip"))
        Me.butDelLink.Visible = CType(resources.GetObject("butDelLink.Visible"), Boolean)
        '
        'butExistingPage
        '
        Me.butExistingPage.AccessibleDescription = resources.GetString("butExistingPage.AccessibleDescription")
        Me.butExistingPage.AccessibleName = resources.GetString("butExistingPage.AccessibleName")
        Me.butExistingPage.Anchor = CType(resources.GetObject("butExistingPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butExistingPage.BackgroundImage = CType(resources.GetObject("butExistingPage.BackgroundImage"), System.Drawing.Image)
        Me.butExistingPage.Dock = CType(resources.GetObject("butExistingPage.Dock"), System.Windows.Forms.DockStyle)
        Me.butExistingPage.Enabled = CType(resources.GetObject("butExistingPage.Enabled"), Boolean)
        Me.butExistingPage.FlatStyle = CType(resources.GetObject("butExistingPage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butExistingPage.Font = CType(resources.GetObject("butExistingPage.Font"), System.Drawing.Font)
        Me.butExistingPage.Image = CType(resources.GetObject("butExistingPage.Image"), System.Drawing.Image)
        Me.butExistingPage.ImageAlign = CType(resources.GetObject("butExistingPage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butExistingPage.ImageIndex = CType(resources.GetObject("butExistingPage.ImageIndex"), Integer)
        Me.butExistingPage.ImageList = Me.ImageUtilList
        Me.butExistingPage.ImeMode = CType(resources.GetObject("butExistingPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butExistingPage.Location = CType(resources.GetObject("butExistingPage.Location"), System.Drawing.Point)
        Me.butExistingPage.Name = "butExistingPage"
        Me.butExistingPage.RightToLeft = CType(resources.GetObject("butExistingPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butExistingPage.Size = CType(resources.GetObject("butExistingPage.Size"), System.Drawing.Size)
        Me.butExistingPage.TabIndex = CType(resources.GetObject("butExistingPage.TabIndex"), Integer)
        Me.butExistingPage.Text = resources.GetString("butExistingPage.Text")
        Me.butExistingPage.TextAlign = CType(resources.GetObject("butExistingPage.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butExistingPage, resources.GetString("butExistingPage.ToolTip"))
        Me.butExistingPage.Visible = CType(resources.GetObject("butExistingPage.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        Me.Label17.Visible = CType(resources.GetObject("Label17.Visible"), Boolean)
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
        'TextSessionTime
        '
        Me.TextSessionTime.AccessibleDescription = resources.GetString("TextSessionTime.AccessibleDescription")
        Me.TextSessionTime.AccessibleName = resources.GetString("TextSessionTime.AccessibleName")
        Me.TextSessionTime.Anchor = CType(resources.GetObject("TextSessionTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSessionTime.AutoSize = CType(resources.GetObject("TextSessionTime.AutoSize"), Boolean)
        Me.TextSessionTime.BackgroundImage = CType(resources.GetObject("TextSessionTime.BackgroundImage"), System.Drawing.Image)
        Me.TextSessionTime.Dock = CType(resources.GetObject("TextSessionTime.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSessionTime.Enabled = CType(resources.GetObject("TextSessionTime.Enabled"), Boolean)
        Me.TextSessionTime.Font = CType(resources.GetObject("TextSessionTime.Font"), System.Drawing.Font)
        Me.TextSessionTime.ImeMode = CType(resources.GetObject("TextSessionTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSessionTime.Location = CType(resources.GetObject("TextSessionTime.Location"), System.Drawing.Point)
        Me.TextSessionTime.MaxLength = CType(resources.GetObject("TextSessionTime.MaxLength"), Integer)
        Me.TextSessionTime.Multiline = CType(resources.GetObject("TextSessionTime.Multiline"), Boolean)
        Me.TextSessionTime.Name = "TextSessionTime"
        Me.TextSessionTime.PasswordChar = CType(resources.GetObject("TextSessionTime.PasswordChar"), Char)
        Me.TextSessionTime.RightToLeft = CType(resources.GetObject("TextSessionTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSessionTime.ScrollBars = CType(resources.GetObject("TextSessionTime.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSessionTime.Size = CType(resources.GetObject("TextSessionTime.Size"), System.Drawing.Size)
        Me.TextSessionTime.TabIndex = CType(resources.GetObject("TextSessionTime.TabIndex"), Integer)
        Me.TextSessionTime.Text = resources.GetString("TextSessionTime.Text")
        Me.TextSessionTime.TextAlign = CType(resources.GetObject("TextSessionTime.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextSessionTime, resources.GetString("TextSessionTime.ToolTip"))
        Me.TextSessionTime.Visible = CType(resources.GetObject("TextSessionTime.Visible"), Boolean)
        Me.TextSessionTime.WordWrap = CType(resources.GetObject("TextSessionTime.WordWrap"), Boolean)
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
        Me.TextPassword.RightToLeft = CType(resources.GetObject("TextPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextPassword.ScrollBars = CType(resources.GetObject("TextPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextPassword.Size = CType(resources.GetObject("TextPassword.Size"), System.Drawing.Size)
        Me.TextPassword.TabIndex = CType(resources.GetObject("TextPassword.TabIndex"), Integer)
        Me.TextPassword.Text = resources.GetString("TextPassword.Text")
        Me.TextPassword.TextAlign = CType(resources.GetObject("TextPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextPassword, resources.GetString("TextPassword.ToolTip"))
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
        Me.TextLogin.RightToLeft = CType(resources.GetObject("TextLogin.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextLogin.ScrollBars = CType(resources.GetObject("TextLogin.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextLogin.Size = CType(resources.GetObject("TextLogin.Size"), System.Drawing.Size)
        Me.TextLogin.TabIndex = CType(resources.GetObject("TextLogin.TabIndex"), Integer)
        Me.TextLogin.Text = resources.GetString("TextLogin.Text")
        Me.TextLogin.TextAlign = CType(resources.GetObject("TextLogin.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextLogin, resources.GetString("TextLogin.ToolTip"))
        Me.TextLogin.Visible = CType(resources.GetObject("TextLogin.Visible"), Boolean)
        Me.TextLogin.WordWrap = CType(resources.GetObject("TextLogin.WordWrap"), Boolean)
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
        'CheckPassword
        '
        Me.CheckPassword.AccessibleDescription = resources.GetString("CheckPassword.AccessibleDescription")
        Me.CheckPassword.AccessibleName = resources.GetString("CheckPassword.AccessibleName")
        Me.CheckPassword.Anchor = CType(resources.GetObject("CheckPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckPassword.Appearance = CType(resources.GetObject("CheckPassword.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckPassword.BackgroundImage = CType(resources.GetObject("CheckPassword.BackgroundImage"), System.Drawing.Image)
        Me.CheckPassword.CheckAlign = CType(resources.GetObject("CheckPassword.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckPassword.Dock = CType(resources.GetObject("CheckPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckPassword.Enabled = CType(resources.GetObject("CheckPassword.Enabled"), Boolean)
        Me.CheckPassword.FlatStyle = CType(resources.GetObject("CheckPassword.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckPassword.Font = CType(resources.GetObject("CheckPassword.Font"), System.Drawing.Font)
        Me.CheckPassword.Image = CType(resources.GetObject("CheckPassword.Image"), System.Drawing.Image)
        Me.CheckPassword.ImageAlign = CType(resources.GetObject("CheckPassword.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckPassword.ImageIndex = CType(resources.GetObject("CheckPassword.ImageIndex"), Integer)
        Me.CheckPassword.ImeMode = CType(resources.GetObject("CheckPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckPassword.Location = CType(resources.GetObject("CheckPassword.Location"), System.Drawing.Point)
        Me.CheckPassword.Name = "CheckPassword"
        Me.CheckPassword.RightToLeft = CType(resources.GetObject("CheckPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckPassword.Size = CType(resources.GetObject("CheckPassword.Size"), System.Drawing.Size)
        Me.CheckPassword.TabIndex = CType(resources.GetObject("CheckPassword.TabIndex"), Integer)
        Me.CheckPassword.Text = resources.GetString("CheckPassword.Text")
        Me.CheckPassword.TextAlign = CType(resources.GetObject("CheckPassword.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckPassword, resources.GetString("CheckPassword.ToolTip"))
        Me.CheckPassword.Visible = CType(resources.GetObject("CheckPassword.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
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
        'chkBlockRightClick
        '
        Me.chkBlockRightClick.AccessibleDescription = resources.GetString("chkBlockRightClick.AccessibleDescription")
        Me.chkBlockRightClick.AccessibleName = resources.GetString("chkBlockRightClick.AccessibleName")
        Me.chkBlockRightClick.Anchor = CType(resources.GetObject("chkBlockRightClick.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkBlockRightClick.Appearance = CType(resources.GetObject("chkBlockRightClick.Appearance"), System.Windows.Forms.Appearance)
        Me.chkBlockRightClick.BackgroundImage = CType(resources.GetObject("chkBlockRightClick.BackgroundImage"), System.Drawing.Image)
        Me.chkBlockRightClick.CheckAlign = CType(resources.GetObject("chkBlockRightClick.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkBlockRightClick.Dock = CType(resources.GetObject("chkBlockRightClick.Dock"), System.Windows.Forms.DockStyle)
        Me.chkBlockRightClick.Enabled = CType(resources.GetObject("chkBlockRightClick.Enabled"), Boolean)
        Me.chkBlockRightClick.FlatStyle = CType(resources.GetObject("chkBlockRightClick.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkBlockRightClick.Font = CType(resources.GetObject("chkBlockRightClick.Font"), System.Drawing.Font)
        Me.chkBlockRightClick.Image = CType(resources.GetObject("chkBlockRightClick.Image"), System.Drawing.Image)
        Me.chkBlockRightClick.ImageAlign = CType(resources.GetObject("chkBlockRightClick.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkBlockRightClick.ImageIndex = CType(resources.GetObject("chkBlockRightClick.ImageIndex"), Integer)
        Me.chkBlockRightClick.ImeMode = CType(resources.GetObject("chkBlockRightClick.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkBlockRightClick.Location = CType(resources.GetObject("chkBlockRightClick.Location"), System.Drawing.Point)
        Me.chkBlockRightClick.Name = "chkBlockRightClick"
        Me.chkBlockRightClick.RightToLeft = CType(resources.GetObject("chkBlockRightClick.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkBlockRightClick.Size = CType(resources.GetObject("chkBlockRightClick.Size"), System.Drawing.Size)
        Me.chkBlockRightClick.TabIndex = CType(resources.GetObject("chkBlockRightClick.TabIndex"), Integer)
        Me.chkBlockRightClick.Text = resources.GetString("chkBlockRightClick.Text")
        Me.chkBlockRightClick.TextAlign = CType(resources.GetObject("chkBlockRightClick.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkBlockRightClick, resources.GetString("chkBlockRightClick.ToolTip"))
        Me.chkBlockRightClick.Visible = CType(resources.GetObject("chkBlockRightClick.Visible"), Boolean)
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
        'TextTitle
        '
        Me.TextTitle.AccessibleDescription = resources.GetString("TextTitle.AccessibleDescription")
        Me.TextTitle.AccessibleName = resources.GetString("TextTitle.AccessibleName")
        Me.TextTitle.Anchor = CType(resources.GetObject("TextTitle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextTitle.AutoSize = CType(resources.GetObject("TextTitle.AutoSize"), Boolean)
        Me.TextTitle.BackgroundImage = CType(resources.GetObject("TextTitle.BackgroundImage"), System.Drawing.Image)
        Me.TextTitle.Dock = CType(resources.GetObject("TextTitle.Dock"), System.Windows.Forms.DockStyle)
        Me.TextTitle.Enabled = CType(resources.GetObject("TextTitle.Enabled"), Boolean)
        Me.TextTitle.Font = CType(resources.GetObject("TextTitle.Font"), System.Drawing.Font)
        Me.TextTitle.ImeMode = CType(resources.GetObject("TextTitle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextTitle.Location = CType(resources.GetObject("TextTitle.Location"), System.Drawing.Point)
        Me.TextTitle.MaxLength = CType(resources.GetObject("TextTitle.MaxLength"), Integer)
        Me.TextTitle.Multiline = CType(resources.GetObject("TextTitle.Multiline"), Boolean)
        Me.TextTitle.Name = "TextTitle"
        Me.TextTitle.PasswordChar = CType(resources.GetObject("TextTitle.PasswordChar"), Char)
        Me.TextTitle.RightToLeft = CType(resources.GetObject("TextTitle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextTitle.ScrollBars = CType(resources.GetObject("TextTitle.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextTitle.Size = CType(resources.GetObject("TextTitle.Size"), System.Drawing.Size)
        Me.TextTitle.TabIndex = CType(resources.GetObject("TextTitle.TabIndex"), Integer)
        Me.TextTitle.Text = resources.GetString("TextTitle.Text")
        Me.TextTitle.TextAlign = CType(resources.GetObject("TextTitle.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextTitle, resources.GetString("TextTitle.ToolTip"))
        Me.TextTitle.Visible = CType(resources.GetObject("TextTitle.Visible"), Boolean)
        Me.TextTitle.WordWrap = CType(resources.GetObject("TextTitle.WordWrap"), Boolean)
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
        'TabBranch
        '
        Me.TabBranch.AccessibleDescription = resources.GetString("TabBranch.AccessibleDescription")
        Me.TabBranch.AccessibleName = resources.GetString("TabBranch.AccessibleName")
        Me.TabBranch.Anchor = CType(resources.GetObject("TabBranch.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabBranch.AutoScroll = CType(resources.GetObject("TabBranch.AutoScroll"), Boolean)
        Me.TabBranch.AutoScrollMargin = CType(resources.GetObject("TabBranch.AutoScrollMargin"), System.Drawing.Size)
        Me.TabBranch.AutoScrollMinSize = CType(resources.GetObject("TabBranch.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabBranch.BackgroundImage = CType(resources.GetObject("TabBranch.BackgroundImage"), System.Drawing.Image)
        Me.TabBranch.Controls.Add(Me.Label7)
        Me.TabBranch.Controls.Add(Me.LmTabBranch1)
        Me.TabBranch.Controls.Add(Me.LmShadowLine1)
        Me.TabBranch.Dock = CType(resources.GetObject("TabBranch.Dock"), System.Windows.Forms.DockStyle)
        Me.TabBranch.Enabled = CType(resources.GetObject("TabBranch.Enabled"), Boolean)
        Me.TabBranch.Font = CType(resources.GetObject("TabBranch.Font"), System.Drawing.Font)
        Me.TabBranch.ImageIndex = CType(resources.GetObject("TabBranch.ImageIndex"), Integer)
        Me.TabBranch.ImeMode = CType(resources.GetObject("TabBranch.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabBranch.Location = CType(resources.GetObject("TabBranch.Location"), System.Drawing.Point)
        Me.TabBranch.Name = "TabBranch"
        Me.TabBranch.RightToLeft = CType(resources.GetObject("TabBranch.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabBranch.Size = CType(resources.GetObject("TabBranch.Size"), System.Drawing.Size)
        Me.TabBranch.TabIndex = CType(resources.GetObject("TabBranch.TabIndex"), Integer)
        Me.TabBranch.Text = resources.GetString("TabBranch.Text")
        Me.ToolTip1.SetToolTip(Me.TabBranch, resources.GetString("TabBranch.ToolTip"))
        Me.TabBranch.ToolTipText = resources.GetString("TabBranch.ToolTipText")
        Me.TabBranch.Visible = CType(resources.GetObject("TabBranch.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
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
        'TabMeta
        '
        Me.TabMeta.AccessibleDescription = resources.GetString("TabMeta.AccessibleDescription")
        Me.TabMeta.AccessibleName = resources.GetString("TabMeta.AccessibleName")
        Me.TabMeta.Anchor = CType(resources.GetObject("TabMeta.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabMeta.AutoScroll = CType(resources.GetObject("TabMeta.AutoScroll"), Boolean)
        Me.TabMeta.AutoScrollMargin = CType(resources.GetObject("TabMeta.AutoScrollMargin"), System.Drawing.Size)
        Me.TabMeta.AutoScrollMinSize = CType(resources.GetObject("TabMeta.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabMeta.BackgroundImage = CType(resources.GetObject("TabMeta.BackgroundImage"), System.Drawing.Image)
        Me.TabMeta.Controls.Add(Me.chkUseProject)
        Me.TabMeta.Controls.Add(Me.txtMetaTags)
        Me.TabMeta.Controls.Add(Me.ButMetaGenerator)
        Me.TabMeta.Controls.Add(Me.Label16)
        Me.TabMeta.Dock = CType(resources.GetObject("TabMeta.Dock"), System.Windows.Forms.DockStyle)
        Me.TabMeta.Enabled = CType(resources.GetObject("TabMeta.Enabled"), Boolean)
        Me.TabMeta.Font = CType(resources.GetObject("TabMeta.Font"), System.Drawing.Font)
        Me.TabMeta.ImageIndex = CType(resources.GetObject("TabMeta.ImageIndex"), Integer)
        Me.TabMeta.ImeMode = CType(resources.GetObject("TabMeta.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabMeta.Location = CType(resources.GetObject("TabMeta.Location"), System.Drawing.Point)
        Me.TabMeta.Name = "TabMeta"
        Me.TabMeta.RightToLeft = CType(resources.GetObject("TabMeta.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabMeta.Size = CType(resources.GetObject("TabMeta.Size"), System.Drawing.Size)
        Me.TabMeta.TabIndex = CType(resources.GetObject("TabMeta.TabIndex"), Integer)
        Me.TabMeta.Text = resources.GetString("TabMeta.Text")
        Me.ToolTip1.SetToolTip(Me.TabMeta, resources.GetString("TabMeta.ToolTip"))
        Me.TabMeta.ToolTipText = resources.GetString("TabMeta.ToolTipText")
        Me.TabMeta.Visible = CType(resources.GetObject("TabMeta.Visible"), Boolean)
        '
        'chkUseProject
        '
        Me.chkUseProject.AccessibleDescription = resources.GetString("chkUseProject.AccessibleDescription")
        Me.chkUseProject.AccessibleName = resources.GetString("chkUseProject.AccessibleName")
        Me.chkUseProject.Anchor = CType(resources.GetObject("chkUseProject.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkUseProject.Appearance = CType(resources.GetObject("chkUseProject.Appearance"), System.Windows.Forms.Appearance)
        Me.chkUseProject.BackgroundImage = CType(resources.GetObject("chkUseProject.BackgroundImage"), System.Drawing.Image)
        Me.chkUseProject.CheckAlign = CType(resources.GetObject("chkUseProject.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkUseProject.Dock = CType(resources.GetObject("chkUseProject.Dock"), System.Windows.Forms.DockStyle)
        Me.chkUseProject.Enabled = CType(resources.GetObject("chkUseProject.Enabled"), Boolean)
        Me.chkUseProject.FlatStyle = CType(resources.GetObject("chkUseProject.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkUseProject.Font = CType(resources.GetObject("chkUseProject.Font"), System.Drawing.Font)
        Me.chkUseProject.Image = CType(resources.GetObject("chkUseProject.Image"), System.Drawing.Image)
        Me.chkUseProject.ImageAlign = CType(resources.GetObject("chkUseProject.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkUseProject.ImageIndex = CType(resources.GetObject("chkUseProject.ImageIndex"), Integer)
        Me.chkUseProject.ImeMode = CType(resources.GetObject("chkUseProject.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkUseProject.Location = CType(resources.GetObject("chkUseProject.Location"), System.Drawing.Point)
        Me.chkUseProject.Name = "chkUseProject"
        Me.chkUseProject.RightToLeft = CType(resources.GetObject("chkUseProject.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkUseProject.Size = CType(resources.GetObject("chkUseProject.Size"), System.Drawing.Size)
        Me.chkUseProject.TabIndex = CType(resources.GetObject("chkUseProject.TabIndex"), Integer)
        Me.chkUseProject.Text = resources.GetString("chkUseProject.Text")
        Me.chkUseProject.TextAlign = CType(resources.GetObject("chkUseProject.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkUseProject, resources.GetString("chkUseProject.ToolTip"))
        Me.chkUseProject.Visible = CType(resources.GetObject("chkUseProject.Visible"), Boolean)
        '
        'txtMetaTags
        '
        Me.txtMetaTags.AccessibleDescription = resources.GetString("txtMetaTags.AccessibleDescription")
        Me.txtMetaTags.AccessibleName = resources.GetString("txtMetaTags.AccessibleName")
        Me.txtMetaTags.Anchor = CType(resources.GetObject("txtMetaTags.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMetaTags.AutoSize = CType(resources.GetObject("txtMetaTags.AutoSize"), Boolean)
        Me.txtMetaTags.BackgroundImage = CType(resources.GetObject("txtMetaTags.BackgroundImage"), System.Drawing.Image)
        Me.txtMetaTags.Dock = CType(resources.GetObject("txtMetaTags.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMetaTags.Enabled = CType(resources.GetObject("txtMetaTags.Enabled"), Boolean)
        Me.txtMetaTags.Font = CType(resources.GetObject("txtMetaTags.Font"), System.Drawing.Font)
        Me.txtMetaTags.ImeMode = CType(resources.GetObject("txtMetaTags.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMetaTags.Location = CType(resources.GetObject("txtMetaTags.Location"), System.Drawing.Point)
        Me.txtMetaTags.MaxLength = CType(resources.GetObject("txtMetaTags.MaxLength"), Integer)
        Me.txtMetaTags.Multiline = CType(resources.GetObject("txtMetaTags.Multiline"), Boolean)
        Me.txtMetaTags.Name = "txtMetaTags"
        Me.txtMetaTags.PasswordChar = CType(resources.GetObject("txtMetaTags.PasswordChar"), Char)
        Me.txtMetaTags.RightToLeft = CType(resources.GetObject("txtMetaTags.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMetaTags.ScrollBars = CType(resources.GetObject("txtMetaTags.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMetaTags.Size = CType(resources.GetObject("txtMetaTags.Size"), System.Drawing.Size)
        Me.txtMetaTags.TabIndex = CType(resources.GetObject("txtMetaTags.TabIndex"), Integer)
        Me.txtMetaTags.Text = resources.GetString("txtMetaTags.Text")
        Me.txtMetaTags.TextAlign = CType(resources.GetObject("txtMetaTags.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMetaTags, resources.GetString("txtMetaTags.ToolTip"))
        Me.txtMetaTags.Visible = CType(resources.GetObject("txtMetaTags.Visible"), Boolean)
        Me.txtMetaTags.WordWrap = CType(resources.GetObject("txtMetaTags.WordWrap"), Boolean)
        '
        'ButMetaGenerator
        '
        Me.ButMetaGenerator.AccessibleDescription = resources.GetString("ButMetaGenerator.AccessibleDescription")
        Me.ButMetaGenerator.AccessibleName = resources.GetString("ButMetaGenerator.AccessibleName")
        Me.ButMetaGenerator.Anchor = CType(resources.GetObject("ButMetaGenerator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButMetaGenerator.BackgroundImage = CType(resources.GetObject("ButMetaGenerator.BackgroundImage"), System.Drawing.Image)
        Me.ButMetaGenerator.Dock = CType(resources.GetObject("ButMetaGenerator.Dock"), System.Windows.Forms.DockStyle)
        Me.ButMetaGenerator.Enabled = CType(resources.GetObject("ButMetaGenerator.Enabled"), Boolean)
        Me.ButMetaGenerator.FlatStyle = CType(resources.GetObject("ButMetaGenerator.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButMetaGenerator.Font = CType(resources.GetObject("ButMetaGenerator.Font"), System.Drawing.Font)
        Me.ButMetaGenerator.Image = CType(resources.GetObject("ButMetaGenerator.Image"), System.Drawing.Image)
        Me.ButMetaGenerator.ImageAlign = CType(resources.GetObject("ButMetaGenerator.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButMetaGenerator.ImageIndex = CType(resources.GetObject("ButMetaGenerator.ImageIndex"), Integer)
        Me.ButMetaGenerator.ImeMode = CType(resources.GetObject("ButMetaGenerator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButMetaGenerator.Location = CType(resources.GetObject("ButMetaGenerator.Location"), System.Drawing.Point)
        Me.ButMetaGenerator.Name = "ButMetaGenerator"
        Me.ButMetaGenerator.RightToLeft = CType(resources.GetObject("ButMetaGenerator.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButMetaGenerator.Size = CType(resources.GetObject("ButMetaGenerator.Size"), System.Drawing.Size)
        Me.ButMetaGenerator.TabIndex = CType(resources.GetObject("ButMetaGenerator.TabIndex"), Integer)
        Me.ButMetaGenerator.Text = resources.GetString("ButMetaGenerator.Text")
        Me.ButMetaGenerator.TextAlign = CType(resources.GetObject("ButMetaGenerator.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButMetaGenerator, resources.GetString("ButMetaGenerator.ToolTip"))
        Me.ButMetaGenerator.Visible = CType(resources.GetObject("ButMetaGenerator.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'FormPage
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
        Me.Name = "FormPage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.PanelGrpBkFile.ResumeLayout(False)
        Me.PanelGrpColor.ResumeLayout(False)
        Me.MainPanelPassword.ResumeLayout(False)
        Me.PanelPassword.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabBranch.ResumeLayout(False)
        Me.TabMeta.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
