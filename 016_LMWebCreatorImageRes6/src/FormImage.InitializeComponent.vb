Imports LMUtilCOM6
Imports MellaRex
Imports LMHypKernelWRP6
Imports LMHypImageWRP6
Imports System.Windows.Forms
Imports LMUtilRes6


Partial Public Class FormImage
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormImage))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabImage = New System.Windows.Forms.TabPage
        Me.UcLibColorCombo2 = New MellaRex.UCLibColorCombo
        Me.UcLibColorCombo1 = New MellaRex.UCLibColorCombo
        Me.butMask = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.lblSize = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblDownloadTime = New System.Windows.Forms.Label
        Me.lblSizeWithCompression = New System.Windows.Forms.Label
        Me.lblHeight = New System.Windows.Forms.Label
        Me.lblWidth = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.butConfigure = New System.Windows.Forms.Button
        Me.chkKeepAspect = New System.Windows.Forms.CheckBox
        Me.chkPreview = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.lblNcolors = New System.Windows.Forms.Label
        Me.PanelCompression = New System.Windows.Forms.Panel
        Me.txtCompression = New System.Windows.Forms.TextBox
        Me.lblComp1 = New System.Windows.Forms.Label
        Me.radDefineComp = New System.Windows.Forms.RadioButton
        Me.radPreference = New System.Windows.Forms.RadioButton
        Me.lblComp2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.LmTabBranch1 = New MellaRex.LMTabBranch
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabImage.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.PanelCompression.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabImage)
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
        'TabImage
        '
        Me.TabImage.AccessibleDescription = resources.GetString("TabImage.AccessibleDescription")
        Me.TabImage.AccessibleName = resources.GetString("TabImage.AccessibleName")
        Me.TabImage.Anchor = CType(resources.GetObject("TabImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabImage.AutoScroll = CType(resources.GetObject("TabImage.AutoScroll"), Boolean)
        Me.TabImage.AutoScrollMargin = CType(resources.GetObject("TabImage.AutoScrollMargin"), System.Drawing.Size)
        Me.TabImage.AutoScrollMinSize = CType(resources.GetObject("TabImage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabImage.BackgroundImage = CType(resources.GetObject("TabImage.BackgroundImage"), System.Drawing.Image)
        Me.TabImage.Controls.Add(Me.UcLibColorCombo2)
        Me.TabImage.Controls.Add(Me.UcLibColorCombo1)
        Me.TabImage.Controls.Add(Me.butMask)
        Me.TabImage.Controls.Add(Me.lblSize)
        Me.TabImage.Controls.Add(Me.Label4)
        Me.TabImage.Controls.Add(Me.lblDownloadTime)
        Me.TabImage.Controls.Add(Me.lblSizeWithCompression)
        Me.TabImage.Controls.Add(Me.lblHeight)
        Me.TabImage.Controls.Add(Me.lblWidth)
        Me.TabImage.Controls.Add(Me.txtFilename)
        Me.TabImage.Controls.Add(Me.Label11)
        Me.TabImage.Controls.Add(Me.butConfigure)
        Me.TabImage.Controls.Add(Me.chkKeepAspect)
        Me.TabImage.Controls.Add(Me.chkPreview)
        Me.TabImage.Controls.Add(Me.Label10)
        Me.TabImage.Controls.Add(Me.Label9)
        Me.TabImage.Controls.Add(Me.Label8)
        Me.TabImage.Controls.Add(Me.Label7)
        Me.TabImage.Controls.Add(Me.Label6)
        Me.TabImage.Controls.Add(Me.Label40)
        Me.TabImage.Controls.Add(Me.Panel2)
        Me.TabImage.Controls.Add(Me.btnSelFromLib)
        Me.TabImage.Controls.Add(Me.butFNSelUp)
        Me.TabImage.Controls.Add(Me.lblNcolors)
        Me.TabImage.Controls.Add(Me.PanelCompression)
        Me.TabImage.Controls.Add(Me.Label1)
        Me.TabImage.Controls.Add(Me.Label2)
        Me.TabImage.Controls.Add(Me.GroupBox13)
        Me.TabImage.Controls.Add(Me.GroupBox2)
        Me.TabImage.Controls.Add(Me.GroupBox5)
        Me.TabImage.Dock = CType(resources.GetObject("TabImage.Dock"), System.Windows.Forms.DockStyle)
        Me.TabImage.Enabled = CType(resources.GetObject("TabImage.Enabled"), Boolean)
        Me.TabImage.Font = CType(resources.GetObject("TabImage.Font"), System.Drawing.Font)
        Me.TabImage.ImageIndex = CType(resources.GetObject("TabImage.ImageIndex"), Integer)
        Me.TabImage.ImeMode = CType(resources.GetObject("TabImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabImage.Location = CType(resources.GetObject("TabImage.Location"), System.Drawing.Point)
        Me.TabImage.Name = "TabImage"
        Me.TabImage.RightToLeft = CType(resources.GetObject("TabImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabImage.Size = CType(resources.GetObject("TabImage.Size"), System.Drawing.Size)
        Me.TabImage.TabIndex = CType(resources.GetObject("TabImage.TabIndex"), Integer)
        Me.TabImage.Text = resources.GetString("TabImage.Text")
        Me.ToolTip1.SetToolTip(Me.TabImage, resources.GetString("TabImage.ToolTip"))
        Me.TabImage.ToolTipText = resources.GetString("TabImage.ToolTipText")
        Me.TabImage.Visible = CType(resources.GetObject("TabImage.Visible"), Boolean)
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
        Me.UcLibColorCombo2.HideTrans = False
        Me.UcLibColorCombo2.ImeMode = CType(resources.GetObject("UcLibColorCombo2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcLibColorCombo2.LabelOffsetX = 0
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
        Me.UcLibColorCombo1.HideTrans = False
        Me.UcLibColorCombo1.ImeMode = CType(resources.GetObject("UcLibColorCombo1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcLibColorCombo1.LabelOffsetX = 0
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
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.lblDownloadTime, resources.GetString("lblDownloadTime.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.lblSizeWithCompression, resources.GetString("lblSizeWithCompression.ToolTip"))
        Me.lblSizeWithCompression.Visible = CType(resources.GetObject("lblSizeWithCompression.Visible"), Boolean)
        '
        'lblHeight
        '
        Me.lblHeight.AccessibleDescription = resources.GetString("lblHeight.AccessibleDescription")
        Me.lblHeight.AccessibleName = resources.GetString("lblHeight.AccessibleName")
        Me.lblHeight.Anchor = CType(resources.GetObject("lblHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHeight.AutoSize = CType(resources.GetObject("lblHeight.AutoSize"), Boolean)
        Me.lblHeight.Dock = CType(resources.GetObject("lblHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHeight.Enabled = CType(resources.GetObject("lblHeight.Enabled"), Boolean)
        Me.lblHeight.Font = CType(resources.GetObject("lblHeight.Font"), System.Drawing.Font)
        Me.lblHeight.Image = CType(resources.GetObject("lblHeight.Image"), System.Drawing.Image)
        Me.lblHeight.ImageAlign = CType(resources.GetObject("lblHeight.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHeight.ImageIndex = CType(resources.GetObject("lblHeight.ImageIndex"), Integer)
        Me.lblHeight.ImeMode = CType(resources.GetObject("lblHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHeight.Location = CType(resources.GetObject("lblHeight.Location"), System.Drawing.Point)
        Me.lblHeight.Name = "lblHeight"
        Me.lblHeight.RightToLeft = CType(resources.GetObject("lblHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHeight.Size = CType(resources.GetObject("lblHeight.Size"), System.Drawing.Size)
        Me.lblHeight.TabIndex = CType(resources.GetObject("lblHeight.TabIndex"), Integer)
        Me.lblHeight.Text = resources.GetString("lblHeight.Text")
        Me.lblHeight.TextAlign = CType(resources.GetObject("lblHeight.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblHeight, resources.GetString("lblHeight.ToolTip"))
        Me.lblHeight.Visible = CType(resources.GetObject("lblHeight.Visible"), Boolean)
        '
        'lblWidth
        '
        Me.lblWidth.AccessibleDescription = resources.GetString("lblWidth.AccessibleDescription")
        Me.lblWidth.AccessibleName = resources.GetString("lblWidth.AccessibleName")
        Me.lblWidth.Anchor = CType(resources.GetObject("lblWidth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblWidth.AutoSize = CType(resources.GetObject("lblWidth.AutoSize"), Boolean)
        Me.lblWidth.Dock = CType(resources.GetObject("lblWidth.Dock"), System.Windows.Forms.DockStyle)
        Me.lblWidth.Enabled = CType(resources.GetObject("lblWidth.Enabled"), Boolean)
        Me.lblWidth.Font = CType(resources.GetObject("lblWidth.Font"), System.Drawing.Font)
        Me.lblWidth.Image = CType(resources.GetObject("lblWidth.Image"), System.Drawing.Image)
        Me.lblWidth.ImageAlign = CType(resources.GetObject("lblWidth.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblWidth.ImageIndex = CType(resources.GetObject("lblWidth.ImageIndex"), Integer)
        Me.lblWidth.ImeMode = CType(resources.GetObject("lblWidth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblWidth.Location = CType(resources.GetObject("lblWidth.Location"), System.Drawing.Point)
        Me.lblWidth.Name = "lblWidth"
        Me.lblWidth.RightToLeft = CType(resources.GetObject("lblWidth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblWidth.Size = CType(resources.GetObject("lblWidth.Size"), System.Drawing.Size)
        Me.lblWidth.TabIndex = CType(resources.GetObject("lblWidth.TabIndex"), Integer)
        Me.lblWidth.Text = resources.GetString("lblWidth.Text")
        Me.lblWidth.TextAlign = CType(resources.GetObject("lblWidth.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblWidth, resources.GetString("lblWidth.ToolTip"))
        Me.lblWidth.Visible = CType(resources.GetObject("lblWidth.Visible"), Boolean)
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
        'butConfigure
        '
        Me.butConfigure.AccessibleDescription = resources.GetString("butConfigure.AccessibleDescription")
        Me.butConfigure.AccessibleName = resources.GetString("butConfigure.AccessibleName")
        Me.butConfigure.Anchor = CType(resources.GetObject("butConfigure.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConfigure.BackgroundImage = CType(resources.GetObject("butConfigure.BackgroundImage"), System.Drawing.Image)
        Me.butConfigure.Dock = CType(resources.GetObject("butConfigure.Dock"), System.Windows.Forms.DockStyle)
        Me.butConfigure.Enabled = CType(resources.GetObject("butConfigure.Enabled"), Boolean)
        Me.butConfigure.FlatStyle = CType(resources.GetObject("butConfigure.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butConfigure.Font = CType(resources.GetObject("butConfigure.Font"), System.Drawing.Font)
        Me.butConfigure.Image = CType(resources.GetObject("butConfigure.Image"), System.Drawing.Image)
        Me.butConfigure.ImageAlign = CType(resources.GetObject("butConfigure.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butConfigure.ImageIndex = CType(resources.GetObject("butConfigure.ImageIndex"), Integer)
        Me.butConfigure.ImeMode = CType(resources.GetObject("butConfigure.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConfigure.Location = CType(resources.GetObject("butConfigure.Location"), System.Drawing.Point)
        Me.butConfigure.Name = "butConfigure"
        Me.butConfigure.RightToLeft = CType(resources.GetObject("butConfigure.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConfigure.Size = CType(resources.GetObject("butConfigure.Size"), System.Drawing.Size)
        Me.butConfigure.TabIndex = CType(resources.GetObject("butConfigure.TabIndex"), Integer)
        Me.butConfigure.Text = resources.GetString("butConfigure.Text")
        Me.butConfigure.TextAlign = CType(resources.GetObject("butConfigure.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butConfigure, resources.GetString("butConfigure.ToolTip"))
        Me.butConfigure.Visible = CType(resources.GetObject("butConfigure.Visible"), Boolean)
        '
        'chkKeepAspect
        '
        Me.chkKeepAspect.AccessibleDescription = resources.GetString("chkKeepAspect.AccessibleDescription")
        Me.chkKeepAspect.AccessibleName = resources.GetString("chkKeepAspect.AccessibleName")
        Me.chkKeepAspect.Anchor = CType(resources.GetObject("chkKeepAspect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkKeepAspect.Appearance = CType(resources.GetObject("chkKeepAspect.Appearance"), System.Windows.Forms.Appearance)
        Me.chkKeepAspect.BackgroundImage = CType(resources.GetObject("chkKeepAspect.BackgroundImage"), System.Drawing.Image)
        Me.chkKeepAspect.CheckAlign = CType(resources.GetObject("chkKeepAspect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkKeepAspect.Checked = True
        Me.chkKeepAspect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKeepAspect.Dock = CType(resources.GetObject("chkKeepAspect.Dock"), System.Windows.Forms.DockStyle)
        Me.chkKeepAspect.Enabled = CType(resources.GetObject("chkKeepAspect.Enabled"), Boolean)
        Me.chkKeepAspect.FlatStyle = CType(resources.GetObject("chkKeepAspect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkKeepAspect.Font = CType(resources.GetObject("chkKeepAspect.Font"), System.Drawing.Font)
        Me.chkKeepAspect.Image = CType(resources.GetObject("chkKeepAspect.Image"), System.Drawing.Image)
        Me.chkKeepAspect.ImageAlign = CType(resources.GetObject("chkKeepAspect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkKeepAspect.ImageIndex = CType(resources.GetObject("chkKeepAspect.ImageIndex"), Integer)
        Me.chkKeepAspect.ImeMode = CType(resources.GetObject("chkKeepAspect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkKeepAspect.Location = CType(resources.GetObject("chkKeepAspect.Location"), System.Drawing.Point)
        Me.chkKeepAspect.Name = "chkKeepAspect"
        Me.chkKeepAspect.RightToLeft = CType(resources.GetObject("chkKeepAspect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkKeepAspect.Size = CType(resources.GetObject("chkKeepAspect.Size"), System.Drawing.Size)
        Me.chkKeepAspect.TabIndex = CType(resources.GetObject("chkKeepAspect.TabIndex"), Integer)
        Me.chkKeepAspect.Text = resources.GetString("chkKeepAspect.Text")
        Me.chkKeepAspect.TextAlign = CType(resources.GetObject("chkKeepAspect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkKeepAspect, resources.GetString("chkKeepAspect.ToolTip"))
        Me.chkKeepAspect.Visible = CType(resources.GetObject("chkKeepAspect.Visible"), Boolean)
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
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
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
        'lblNcolors
        '
        Me.lblNcolors.AccessibleDescription = resources.GetString("lblNcolors.AccessibleDescription")
        Me.lblNcolors.AccessibleName = resources.GetString("lblNcolors.AccessibleName")
        Me.lblNcolors.Anchor = CType(resources.GetObject("lblNcolors.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNcolors.AutoSize = CType(resources.GetObject("lblNcolors.AutoSize"), Boolean)
        Me.lblNcolors.Dock = CType(resources.GetObject("lblNcolors.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNcolors.Enabled = CType(resources.GetObject("lblNcolors.Enabled"), Boolean)
        Me.lblNcolors.Font = CType(resources.GetObject("lblNcolors.Font"), System.Drawing.Font)
        Me.lblNcolors.Image = CType(resources.GetObject("lblNcolors.Image"), System.Drawing.Image)
        Me.lblNcolors.ImageAlign = CType(resources.GetObject("lblNcolors.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNcolors.ImageIndex = CType(resources.GetObject("lblNcolors.ImageIndex"), Integer)
        Me.lblNcolors.ImeMode = CType(resources.GetObject("lblNcolors.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNcolors.Location = CType(resources.GetObject("lblNcolors.Location"), System.Drawing.Point)
        Me.lblNcolors.Name = "lblNcolors"
        Me.lblNcolors.RightToLeft = CType(resources.GetObject("lblNcolors.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNcolors.Size = CType(resources.GetObject("lblNcolors.Size"), System.Drawing.Size)
        Me.lblNcolors.TabIndex = CType(resources.GetObject("lblNcolors.TabIndex"), Integer)
        Me.lblNcolors.Text = resources.GetString("lblNcolors.Text")
        Me.lblNcolors.TextAlign = CType(resources.GetObject("lblNcolors.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblNcolors, resources.GetString("lblNcolors.ToolTip"))
        Me.lblNcolors.Visible = CType(resources.GetObject("lblNcolors.Visible"), Boolean)
        '
        'PanelCompression
        '
        Me.PanelCompression.AccessibleDescription = resources.GetString("PanelCompression.AccessibleDescription")
        Me.PanelCompression.AccessibleName = resources.GetString("PanelCompression.AccessibleName")
        Me.PanelCompression.Anchor = CType(resources.GetObject("PanelCompression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelCompression.AutoScroll = CType(resources.GetObject("PanelCompression.AutoScroll"), Boolean)
        Me.PanelCompression.AutoScrollMargin = CType(resources.GetObject("PanelCompression.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelCompression.AutoScrollMinSize = CType(resources.GetObject("PanelCompression.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelCompression.BackgroundImage = CType(resources.GetObject("PanelCompression.BackgroundImage"), System.Drawing.Image)
        Me.PanelCompression.Controls.Add(Me.txtCompression)
        Me.PanelCompression.Controls.Add(Me.lblComp1)
        Me.PanelCompression.Controls.Add(Me.radDefineComp)
        Me.PanelCompression.Controls.Add(Me.radPreference)
        Me.PanelCompression.Controls.Add(Me.lblComp2)
        Me.PanelCompression.Dock = CType(resources.GetObject("PanelCompression.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelCompression.Enabled = CType(resources.GetObject("PanelCompression.Enabled"), Boolean)
        Me.PanelCompression.Font = CType(resources.GetObject("PanelCompression.Font"), System.Drawing.Font)
        Me.PanelCompression.ImeMode = CType(resources.GetObject("PanelCompression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelCompression.Location = CType(resources.GetObject("PanelCompression.Location"), System.Drawing.Point)
        Me.PanelCompression.Name = "PanelCompression"
        Me.PanelCompression.RightToLeft = CType(resources.GetObject("PanelCompression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelCompression.Size = CType(resources.GetObject("PanelCompression.Size"), System.Drawing.Size)
        Me.PanelCompression.TabIndex = CType(resources.GetObject("PanelCompression.TabIndex"), Integer)
        Me.PanelCompression.Text = resources.GetString("PanelCompression.Text")
        Me.ToolTip1.SetToolTip(Me.PanelCompression, resources.GetString("PanelCompression.ToolTip"))
        Me.PanelCompression.Visible = CType(resources.GetObject("PanelCompression.Visible"), Boolean)
        '
        'txtCompression
        '
        Me.txtCompression.AccessibleDescription = resources.GetString("txtCompression.AccessibleDescription")
        Me.txtCompression.AccessibleName = resources.GetString("txtCompression.AccessibleName")
        Me.txtCompression.Anchor = CType(resources.GetObject("txtCompression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCompression.AutoSize = CType(resources.GetObject("txtCompression.AutoSize"), Boolean)
        Me.txtCompression.BackgroundImage = CType(resources.GetObject("txtCompression.BackgroundImage"), System.Drawing.Image)
        Me.txtCompression.Dock = CType(resources.GetObject("txtCompression.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCompression.Enabled = CType(resources.GetObject("txtCompression.Enabled"), Boolean)
        Me.txtCompression.Font = CType(resources.GetObject("txtCompression.Font"), System.Drawing.Font)
        Me.txtCompression.ImeMode = CType(resources.GetObject("txtCompression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCompression.Location = CType(resources.GetObject("txtCompression.Location"), System.Drawing.Point)
        Me.txtCompression.MaxLength = CType(resources.GetObject("txtCompression.MaxLength"), Integer)
        Me.txtCompression.Multiline = CType(resources.GetObject("txtCompression.Multiline"), Boolean)
        Me.txtCompression.Name = "txtCompression"
        Me.txtCompression.PasswordChar = CType(resources.GetObject("txtCompression.PasswordChar"), Char)
        Me.txtCompression.RightToLeft = CType(resources.GetObject("txtCompression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCompression.ScrollBars = CType(resources.GetObject("txtCompression.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCompression.Size = CType(resources.GetObject("txtCompression.Size"), System.Drawing.Size)
        Me.txtCompression.TabIndex = CType(resources.GetObject("txtCompression.TabIndex"), Integer)
        Me.txtCompression.Text = resources.GetString("txtCompression.Text")
        Me.txtCompression.TextAlign = CType(resources.GetObject("txtCompression.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtCompression, resources.GetString("txtCompression.ToolTip"))
        Me.txtCompression.Visible = CType(resources.GetObject("txtCompression.Visible"), Boolean)
        Me.txtCompression.WordWrap = CType(resources.GetObject("txtCompression.WordWrap"), Boolean)
        '
        'lblComp1
        '
        Me.lblComp1.AccessibleDescription = resources.GetString("lblComp1.AccessibleDescription")
        Me.lblComp1.AccessibleName = resources.GetString("lblComp1.AccessibleName")
        Me.lblComp1.Anchor = CType(resources.GetObject("lblComp1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblComp1.AutoSize = CType(resources.GetObject("lblComp1.AutoSize"), Boolean)
        Me.lblComp1.Dock = CType(resources.GetObject("lblComp1.Dock"), System.Windows.Forms.DockStyle)
        Me.lblComp1.Enabled = CType(resources.GetObject("lblComp1.Enabled"), Boolean)
        Me.lblComp1.Font = CType(resources.GetObject("lblComp1.Font"), System.Drawing.Font)
        Me.lblComp1.Image = CType(resources.GetObject("lblComp1.Image"), System.Drawing.Image)
        Me.lblComp1.ImageAlign = CType(resources.GetObject("lblComp1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblComp1.ImageIndex = CType(resources.GetObject("lblComp1.ImageIndex"), Integer)
        Me.lblComp1.ImeMode = CType(resources.GetObject("lblComp1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblComp1.Location = CType(resources.GetObject("lblComp1.Location"), System.Drawing.Point)
        Me.lblComp1.Name = "lblComp1"
        Me.lblComp1.RightToLeft = CType(resources.GetObject("lblComp1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblComp1.Size = CType(resources.GetObject("lblComp1.Size"), System.Drawing.Size)
        Me.lblComp1.TabIndex = CType(resources.GetObject("lblComp1.TabIndex"), Integer)
        Me.lblComp1.Text = resources.GetString("lblComp1.Text")
        Me.lblComp1.TextAlign = CType(resources.GetObject("lblComp1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblComp1, resources.GetString("lblComp1.ToolTip"))
        Me.lblComp1.Visible = CType(resources.GetObject("lblComp1.Visible"), Boolean)
        '
        'radDefineComp
        '
        Me.radDefineComp.AccessibleDescription = resources.GetString("radDefineComp.AccessibleDescription")
        Me.radDefineComp.AccessibleName = resources.GetString("radDefineComp.AccessibleName")
        Me.radDefineComp.Anchor = CType(resources.GetObject("radDefineComp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radDefineComp.Appearance = CType(resources.GetObject("radDefineComp.Appearance"), System.Windows.Forms.Appearance)
        Me.radDefineComp.BackgroundImage = CType(resources.GetObject("radDefineComp.BackgroundImage"), System.Drawing.Image)
        Me.radDefineComp.CheckAlign = CType(resources.GetObject("radDefineComp.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radDefineComp.Dock = CType(resources.GetObject("radDefineComp.Dock"), System.Windows.Forms.DockStyle)
        Me.radDefineComp.Enabled = CType(resources.GetObject("radDefineComp.Enabled"), Boolean)
        Me.radDefineComp.FlatStyle = CType(resources.GetObject("radDefineComp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radDefineComp.Font = CType(resources.GetObject("radDefineComp.Font"), System.Drawing.Font)
        Me.radDefineComp.Image = CType(resources.GetObject("radDefineComp.Image"), System.Drawing.Image)
        Me.radDefineComp.ImageAlign = CType(resources.GetObject("radDefineComp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radDefineComp.ImageIndex = CType(resources.GetObject("radDefineComp.ImageIndex"), Integer)
        Me.radDefineComp.ImeMode = CType(resources.GetObject("radDefineComp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radDefineComp.Location = CType(resources.GetObject("radDefineComp.Location"), System.Drawing.Point)
        Me.radDefineComp.Name = "radDefineComp"
        Me.radDefineComp.RightToLeft = CType(resources.GetObject("radDefineComp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radDefineComp.Size = CType(resources.GetObject("radDefineComp.Size"), System.Drawing.Size)
        Me.radDefineComp.TabIndex = CType(resources.GetObject("radDefineComp.TabIndex"), Integer)
        Me.radDefineComp.Text = resources.GetString("radDefineComp.Text")
        Me.radDefineComp.TextAlign = CType(resources.GetObject("radDefineComp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.radDefineComp, resources.GetString("radDefineComp.ToolTip"))
        Me.radDefineComp.Visible = CType(resources.GetObject("radDefineComp.Visible"), Boolean)
        '
        'radPreference
        '
        Me.radPreference.AccessibleDescription = resources.GetString("radPreference.AccessibleDescription")
        Me.radPreference.AccessibleName = resources.GetString("radPreference.AccessibleName")
        Me.radPreference.Anchor = CType(resources.GetObject("radPreference.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radPreference.Appearance = CType(resources.GetObject("radPreference.Appearance"), System.Windows.Forms.Appearance)
        Me.radPreference.BackgroundImage = CType(resources.GetObject("radPreference.BackgroundImage"), System.Drawing.Image)
        Me.radPreference.CheckAlign = CType(resources.GetObject("radPreference.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radPreference.Dock = CType(resources.GetObject("radPreference.Dock"), System.Windows.Forms.DockStyle)
        Me.radPreference.Enabled = CType(resources.GetObject("radPreference.Enabled"), Boolean)
        Me.radPreference.FlatStyle = CType(resources.GetObject("radPreference.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radPreference.Font = CType(resources.GetObject("radPreference.Font"), System.Drawing.Font)
        Me.radPreference.Image = CType(resources.GetObject("radPreference.Image"), System.Drawing.Image)
        Me.radPreference.ImageAlign = CType(resources.GetObject("radPreference.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radPreference.ImageIndex = CType(resources.GetObject("radPreference.ImageIndex"), Integer)
        Me.radPreference.ImeMode = CType(resources.GetObject("radPreference.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radPreference.Location = CType(resources.GetObject("radPreference.Location"), System.Drawing.Point)
        Me.radPreference.Name = "radPreference"
        Me.radPreference.RightToLeft = CType(resources.GetObject("radPreference.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radPreference.Size = CType(resources.GetObject("radPreference.Size"), System.Drawing.Size)
        Me.radPreference.TabIndex = CType(resources.GetObject("radPreference.TabIndex"), Integer)
        Me.radPreference.Text = resources.GetString("radPreference.Text")
        Me.radPreference.TextAlign = CType(resources.GetObject("radPreference.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.radPreference, resources.GetString("radPreference.ToolTip"))
        Me.radPreference.Visible = CType(resources.GetObject("radPreference.Visible"), Boolean)
        '
        'lblComp2
        '
        Me.lblComp2.AccessibleDescription = resources.GetString("lblComp2.AccessibleDescription")
        Me.lblComp2.AccessibleName = resources.GetString("lblComp2.AccessibleName")
        Me.lblComp2.Anchor = CType(resources.GetObject("lblComp2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblComp2.AutoSize = CType(resources.GetObject("lblComp2.AutoSize"), Boolean)
        Me.lblComp2.Dock = CType(resources.GetObject("lblComp2.Dock"), System.Windows.Forms.DockStyle)
        Me.lblComp2.Enabled = CType(resources.GetObject("lblComp2.Enabled"), Boolean)
        Me.lblComp2.Font = CType(resources.GetObject("lblComp2.Font"), System.Drawing.Font)
        Me.lblComp2.Image = CType(resources.GetObject("lblComp2.Image"), System.Drawing.Image)
        Me.lblComp2.ImageAlign = CType(resources.GetObject("lblComp2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblComp2.ImageIndex = CType(resources.GetObject("lblComp2.ImageIndex"), Integer)
        Me.lblComp2.ImeMode = CType(resources.GetObject("lblComp2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblComp2.Location = CType(resources.GetObject("lblComp2.Location"), System.Drawing.Point)
        Me.lblComp2.Name = "lblComp2"
        Me.lblComp2.RightToLeft = CType(resources.GetObject("lblComp2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblComp2.Size = CType(resources.GetObject("lblComp2.Size"), System.Drawing.Size)
        Me.lblComp2.TabIndex = CType(resources.GetObject("lblComp2.TabIndex"), Integer)
        Me.lblComp2.Text = resources.GetString("lblComp2.Text")
        Me.lblComp2.TextAlign = CType(resources.GetObject("lblComp2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblComp2, resources.GetString("lblComp2.ToolTip"))
        Me.lblComp2.Visible = CType(resources.GetObject("lblComp2.Visible"), Boolean)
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
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = resources.GetString("GroupBox13.AccessibleDescription")
        Me.GroupBox13.AccessibleName = resources.GetString("GroupBox13.AccessibleName")
        Me.GroupBox13.Anchor = CType(resources.GetObject("GroupBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackgroundImage = CType(resources.GetObject("GroupBox13.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox13.Controls.Add(Me.GroupBox1)
        Me.GroupBox13.Controls.Add(Me.GroupBox3)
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
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Controls.Add(Me.GroupBox7)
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
        'FormImage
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
        Me.Name = "FormImage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabImage.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.PanelCompression.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
