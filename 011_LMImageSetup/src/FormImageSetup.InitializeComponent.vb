Imports LMUtilRes6
Imports LMUtilCOM6

Partial Public Class FormImageSetup
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormImageSetup))
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TabControlImage = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.panImage1 = New System.Windows.Forms.Panel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.panImage2 = New System.Windows.Forms.Panel
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.panImage3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.chkHorizontalFlip = New System.Windows.Forms.CheckBox
        Me.chkVerticalFlip = New System.Windows.Forms.CheckBox
        Me.chkCropSelect = New System.Windows.Forms.CheckBox
        Me.panTrans = New System.Windows.Forms.Panel
        Me.butTransApplyAll = New System.Windows.Forms.Button
        Me.chkTransSelect = New System.Windows.Forms.CheckBox
        Me.panTransPreview = New System.Windows.Forms.Panel
        Me.txtBlue = New System.Windows.Forms.TextBox
        Me.txtGreen = New System.Windows.Forms.TextBox
        Me.txtRed = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.butRotate = New System.Windows.Forms.Button
        Me.butCropApplyAll = New System.Windows.Forms.Button
        Me.butCropReset = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.txtTop = New System.Windows.Forms.TextBox
        Me.txtLeft = New System.Windows.Forms.TextBox
        Me.chkTransActive = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanelXY = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanelWH = New System.Windows.Forms.StatusBarPanel
        Me.Panel1.SuspendLayout()
        Me.TabControlImage.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.panTrans.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.StatusBarPanelXY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanelWH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'butOK
        '
        Me.butOK.AccessibleDescription = resources.GetString("butOK.AccessibleDescription")
        Me.butOK.AccessibleName = resources.GetString("butOK.AccessibleName")
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.DialogResult = System.Windows.Forms.DialogResult.OK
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
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.TabControlImage)
        Me.Panel1.Controls.Add(Me.Panel2)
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
        'TabControlImage
        '
        Me.TabControlImage.AccessibleDescription = resources.GetString("TabControlImage.AccessibleDescription")
        Me.TabControlImage.AccessibleName = resources.GetString("TabControlImage.AccessibleName")
        Me.TabControlImage.Alignment = CType(resources.GetObject("TabControlImage.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlImage.Anchor = CType(resources.GetObject("TabControlImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlImage.Appearance = CType(resources.GetObject("TabControlImage.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlImage.BackgroundImage = CType(resources.GetObject("TabControlImage.BackgroundImage"), System.Drawing.Image)
        Me.TabControlImage.Controls.Add(Me.TabPage1)
        Me.TabControlImage.Controls.Add(Me.TabPage2)
        Me.TabControlImage.Controls.Add(Me.TabPage3)
        Me.TabControlImage.Dock = CType(resources.GetObject("TabControlImage.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControlImage.Enabled = CType(resources.GetObject("TabControlImage.Enabled"), Boolean)
        Me.TabControlImage.Font = CType(resources.GetObject("TabControlImage.Font"), System.Drawing.Font)
        Me.TabControlImage.ImeMode = CType(resources.GetObject("TabControlImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControlImage.ItemSize = CType(resources.GetObject("TabControlImage.ItemSize"), System.Drawing.Size)
        Me.TabControlImage.Location = CType(resources.GetObject("TabControlImage.Location"), System.Drawing.Point)
        Me.TabControlImage.Name = "TabControlImage"
        Me.TabControlImage.Padding = CType(resources.GetObject("TabControlImage.Padding"), System.Drawing.Point)
        Me.TabControlImage.RightToLeft = CType(resources.GetObject("TabControlImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControlImage.SelectedIndex = 0
        Me.TabControlImage.ShowToolTips = CType(resources.GetObject("TabControlImage.ShowToolTips"), Boolean)
        Me.TabControlImage.Size = CType(resources.GetObject("TabControlImage.Size"), System.Drawing.Size)
        Me.TabControlImage.TabIndex = CType(resources.GetObject("TabControlImage.TabIndex"), Integer)
        Me.TabControlImage.Text = resources.GetString("TabControlImage.Text")
        Me.TabControlImage.Visible = CType(resources.GetObject("TabControlImage.Visible"), Boolean)
        '
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.panImage1)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'panImage1
        '
        Me.panImage1.AccessibleDescription = resources.GetString("panImage1.AccessibleDescription")
        Me.panImage1.AccessibleName = resources.GetString("panImage1.AccessibleName")
        Me.panImage1.Anchor = CType(resources.GetObject("panImage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panImage1.AutoScroll = CType(resources.GetObject("panImage1.AutoScroll"), Boolean)
        Me.panImage1.AutoScrollMargin = CType(resources.GetObject("panImage1.AutoScrollMargin"), System.Drawing.Size)
        Me.panImage1.AutoScrollMinSize = CType(resources.GetObject("panImage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.panImage1.BackgroundImage = CType(resources.GetObject("panImage1.BackgroundImage"), System.Drawing.Image)
        Me.panImage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panImage1.Dock = CType(resources.GetObject("panImage1.Dock"), System.Windows.Forms.DockStyle)
        Me.panImage1.Enabled = CType(resources.GetObject("panImage1.Enabled"), Boolean)
        Me.panImage1.Font = CType(resources.GetObject("panImage1.Font"), System.Drawing.Font)
        Me.panImage1.ImeMode = CType(resources.GetObject("panImage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panImage1.Location = CType(resources.GetObject("panImage1.Location"), System.Drawing.Point)
        Me.panImage1.Name = "panImage1"
        Me.panImage1.RightToLeft = CType(resources.GetObject("panImage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panImage1.Size = CType(resources.GetObject("panImage1.Size"), System.Drawing.Size)
        Me.panImage1.TabIndex = CType(resources.GetObject("panImage1.TabIndex"), Integer)
        Me.panImage1.Text = resources.GetString("panImage1.Text")
        Me.panImage1.Visible = CType(resources.GetObject("panImage1.Visible"), Boolean)
        '
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.panImage2)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'panImage2
        '
        Me.panImage2.AccessibleDescription = resources.GetString("panImage2.AccessibleDescription")
        Me.panImage2.AccessibleName = resources.GetString("panImage2.AccessibleName")
        Me.panImage2.Anchor = CType(resources.GetObject("panImage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panImage2.AutoScroll = CType(resources.GetObject("panImage2.AutoScroll"), Boolean)
        Me.panImage2.AutoScrollMargin = CType(resources.GetObject("panImage2.AutoScrollMargin"), System.Drawing.Size)
        Me.panImage2.AutoScrollMinSize = CType(resources.GetObject("panImage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.panImage2.BackgroundImage = CType(resources.GetObject("panImage2.BackgroundImage"), System.Drawing.Image)
        Me.panImage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panImage2.Dock = CType(resources.GetObject("panImage2.Dock"), System.Windows.Forms.DockStyle)
        Me.panImage2.Enabled = CType(resources.GetObject("panImage2.Enabled"), Boolean)
        Me.panImage2.Font = CType(resources.GetObject("panImage2.Font"), System.Drawing.Font)
        Me.panImage2.ImeMode = CType(resources.GetObject("panImage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panImage2.Location = CType(resources.GetObject("panImage2.Location"), System.Drawing.Point)
        Me.panImage2.Name = "panImage2"
        Me.panImage2.RightToLeft = CType(resources.GetObject("panImage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panImage2.Size = CType(resources.GetObject("panImage2.Size"), System.Drawing.Size)
        Me.panImage2.TabIndex = CType(resources.GetObject("panImage2.TabIndex"), Integer)
        Me.panImage2.Text = resources.GetString("panImage2.Text")
        Me.panImage2.Visible = CType(resources.GetObject("panImage2.Visible"), Boolean)
        '
        'TabPage3
        '
        Me.TabPage3.AccessibleDescription = resources.GetString("TabPage3.AccessibleDescription")
        Me.TabPage3.AccessibleName = resources.GetString("TabPage3.AccessibleName")
        Me.TabPage3.Anchor = CType(resources.GetObject("TabPage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage3.AutoScroll = CType(resources.GetObject("TabPage3.AutoScroll"), Boolean)
        Me.TabPage3.AutoScrollMargin = CType(resources.GetObject("TabPage3.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage3.AutoScrollMinSize = CType(resources.GetObject("TabPage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage3.BackgroundImage = CType(resources.GetObject("TabPage3.BackgroundImage"), System.Drawing.Image)
        Me.TabPage3.Controls.Add(Me.panImage3)
        Me.TabPage3.Dock = CType(resources.GetObject("TabPage3.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage3.Enabled = CType(resources.GetObject("TabPage3.Enabled"), Boolean)
        Me.TabPage3.Font = CType(resources.GetObject("TabPage3.Font"), System.Drawing.Font)
        Me.TabPage3.ImageIndex = CType(resources.GetObject("TabPage3.ImageIndex"), Integer)
        Me.TabPage3.ImeMode = CType(resources.GetObject("TabPage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage3.Location = CType(resources.GetObject("TabPage3.Location"), System.Drawing.Point)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.RightToLeft = CType(resources.GetObject("TabPage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage3.Size = CType(resources.GetObject("TabPage3.Size"), System.Drawing.Size)
        Me.TabPage3.TabIndex = CType(resources.GetObject("TabPage3.TabIndex"), Integer)
        Me.TabPage3.Text = resources.GetString("TabPage3.Text")
        Me.TabPage3.ToolTipText = resources.GetString("TabPage3.ToolTipText")
        Me.TabPage3.Visible = CType(resources.GetObject("TabPage3.Visible"), Boolean)
        '
        'panImage3
        '
        Me.panImage3.AccessibleDescription = resources.GetString("panImage3.AccessibleDescription")
        Me.panImage3.AccessibleName = resources.GetString("panImage3.AccessibleName")
        Me.panImage3.Anchor = CType(resources.GetObject("panImage3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panImage3.AutoScroll = CType(resources.GetObject("panImage3.AutoScroll"), Boolean)
        Me.panImage3.AutoScrollMargin = CType(resources.GetObject("panImage3.AutoScrollMargin"), System.Drawing.Size)
        Me.panImage3.AutoScrollMinSize = CType(resources.GetObject("panImage3.AutoScrollMinSize"), System.Drawing.Size)
        Me.panImage3.BackgroundImage = CType(resources.GetObject("panImage3.BackgroundImage"), System.Drawing.Image)
        Me.panImage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panImage3.Dock = CType(resources.GetObject("panImage3.Dock"), System.Windows.Forms.DockStyle)
        Me.panImage3.Enabled = CType(resources.GetObject("panImage3.Enabled"), Boolean)
        Me.panImage3.Font = CType(resources.GetObject("panImage3.Font"), System.Drawing.Font)
        Me.panImage3.ImeMode = CType(resources.GetObject("panImage3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panImage3.Location = CType(resources.GetObject("panImage3.Location"), System.Drawing.Point)
        Me.panImage3.Name = "panImage3"
        Me.panImage3.RightToLeft = CType(resources.GetObject("panImage3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panImage3.Size = CType(resources.GetObject("panImage3.Size"), System.Drawing.Size)
        Me.panImage3.TabIndex = CType(resources.GetObject("panImage3.TabIndex"), Integer)
        Me.panImage3.Text = resources.GetString("panImage3.Text")
        Me.panImage3.Visible = CType(resources.GetObject("panImage3.Visible"), Boolean)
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
        Me.Panel3.Controls.Add(Me.ButHelp)
        Me.Panel3.Controls.Add(Me.butCancel)
        Me.Panel3.Controls.Add(Me.butOK)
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
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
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
        'txtWidth
        '
        Me.txtWidth.AccessibleDescription = resources.GetString("txtWidth.AccessibleDescription")
        Me.txtWidth.AccessibleName = resources.GetString("txtWidth.AccessibleName")
        Me.txtWidth.Anchor = CType(resources.GetObject("txtWidth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtWidth.AutoSize = CType(resources.GetObject("txtWidth.AutoSize"), Boolean)
        Me.txtWidth.BackgroundImage = CType(resources.GetObject("txtWidth.BackgroundImage"), System.Drawing.Image)
        Me.txtWidth.Dock = CType(resources.GetObject("txtWidth.Dock"), System.Windows.Forms.DockStyle)
        Me.txtWidth.Enabled = CType(resources.GetObject("txtWidth.Enabled"), Boolean)
        Me.txtWidth.Font = CType(resources.GetObject("txtWidth.Font"), System.Drawing.Font)
        Me.txtWidth.ImeMode = CType(resources.GetObject("txtWidth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtWidth.Location = CType(resources.GetObject("txtWidth.Location"), System.Drawing.Point)
        Me.txtWidth.MaxLength = CType(resources.GetObject("txtWidth.MaxLength"), Integer)
        Me.txtWidth.Multiline = CType(resources.GetObject("txtWidth.Multiline"), Boolean)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.PasswordChar = CType(resources.GetObject("txtWidth.PasswordChar"), Char)
        Me.txtWidth.RightToLeft = CType(resources.GetObject("txtWidth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtWidth.ScrollBars = CType(resources.GetObject("txtWidth.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtWidth.Size = CType(resources.GetObject("txtWidth.Size"), System.Drawing.Size)
        Me.txtWidth.TabIndex = CType(resources.GetObject("txtWidth.TabIndex"), Integer)
        Me.txtWidth.Text = resources.GetString("txtWidth.Text")
        Me.txtWidth.TextAlign = CType(resources.GetObject("txtWidth.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtWidth.Visible = CType(resources.GetObject("txtWidth.Visible"), Boolean)
        Me.txtWidth.WordWrap = CType(resources.GetObject("txtWidth.WordWrap"), Boolean)
        '
        'chkHorizontalFlip
        '
        Me.chkHorizontalFlip.AccessibleDescription = resources.GetString("chkHorizontalFlip.AccessibleDescription")
        Me.chkHorizontalFlip.AccessibleName = resources.GetString("chkHorizontalFlip.AccessibleName")
        Me.chkHorizontalFlip.Anchor = CType(resources.GetObject("chkHorizontalFlip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkHorizontalFlip.Appearance = CType(resources.GetObject("chkHorizontalFlip.Appearance"), System.Windows.Forms.Appearance)
        Me.chkHorizontalFlip.BackgroundImage = CType(resources.GetObject("chkHorizontalFlip.BackgroundImage"), System.Drawing.Image)
        Me.chkHorizontalFlip.CheckAlign = CType(resources.GetObject("chkHorizontalFlip.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkHorizontalFlip.Dock = CType(resources.GetObject("chkHorizontalFlip.Dock"), System.Windows.Forms.DockStyle)
        Me.chkHorizontalFlip.Enabled = CType(resources.GetObject("chkHorizontalFlip.Enabled"), Boolean)
        Me.chkHorizontalFlip.FlatStyle = CType(resources.GetObject("chkHorizontalFlip.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkHorizontalFlip.Font = CType(resources.GetObject("chkHorizontalFlip.Font"), System.Drawing.Font)
        Me.chkHorizontalFlip.Image = CType(resources.GetObject("chkHorizontalFlip.Image"), System.Drawing.Image)
        Me.chkHorizontalFlip.ImageAlign = CType(resources.GetObject("chkHorizontalFlip.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkHorizontalFlip.ImageIndex = CType(resources.GetObject("chkHorizontalFlip.ImageIndex"), Integer)
        Me.chkHorizontalFlip.ImeMode = CType(resources.GetObject("chkHorizontalFlip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkHorizontalFlip.Location = CType(resources.GetObject("chkHorizontalFlip.Location"), System.Drawing.Point)
        Me.chkHorizontalFlip.Name = "chkHorizontalFlip"
        Me.chkHorizontalFlip.RightToLeft = CType(resources.GetObject("chkHorizontalFlip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkHorizontalFlip.Size = CType(resources.GetObject("chkHorizontalFlip.Size"), System.Drawing.Size)
        Me.chkHorizontalFlip.TabIndex = CType(resources.GetObject("chkHorizontalFlip.TabIndex"), Integer)
        Me.chkHorizontalFlip.Text = resources.GetString("chkHorizontalFlip.Text")
        Me.chkHorizontalFlip.TextAlign = CType(resources.GetObject("chkHorizontalFlip.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkHorizontalFlip.Visible = CType(resources.GetObject("chkHorizontalFlip.Visible"), Boolean)
        '
        'chkVerticalFlip
        '
        Me.chkVerticalFlip.AccessibleDescription = resources.GetString("chkVerticalFlip.AccessibleDescription")
        Me.chkVerticalFlip.AccessibleName = resources.GetString("chkVerticalFlip.AccessibleName")
        Me.chkVerticalFlip.Anchor = CType(resources.GetObject("chkVerticalFlip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkVerticalFlip.Appearance = CType(resources.GetObject("chkVerticalFlip.Appearance"), System.Windows.Forms.Appearance)
        Me.chkVerticalFlip.BackgroundImage = CType(resources.GetObject("chkVerticalFlip.BackgroundImage"), System.Drawing.Image)
        Me.chkVerticalFlip.CheckAlign = CType(resources.GetObject("chkVerticalFlip.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkVerticalFlip.Dock = CType(resources.GetObject("chkVerticalFlip.Dock"), System.Windows.Forms.DockStyle)
        Me.chkVerticalFlip.Enabled = CType(resources.GetObject("chkVerticalFlip.Enabled"), Boolean)
        Me.chkVerticalFlip.FlatStyle = CType(resources.GetObject("chkVerticalFlip.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkVerticalFlip.Font = CType(resources.GetObject("chkVerticalFlip.Font"), System.Drawing.Font)
        Me.chkVerticalFlip.Image = CType(resources.GetObject("chkVerticalFlip.Image"), System.Drawing.Image)
        Me.chkVerticalFlip.ImageAlign = CType(resources.GetObject("chkVerticalFlip.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkVerticalFlip.ImageIndex = CType(resources.GetObject("chkVerticalFlip.ImageIndex"), Integer)
        Me.chkVerticalFlip.ImeMode = CType(resources.GetObject("chkVerticalFlip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkVerticalFlip.Location = CType(resources.GetObject("chkVerticalFlip.Location"), System.Drawing.Point)
        Me.chkVerticalFlip.Name = "chkVerticalFlip"
        Me.chkVerticalFlip.RightToLeft = CType(resources.GetObject("chkVerticalFlip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkVerticalFlip.Size = CType(resources.GetObject("chkVerticalFlip.Size"), System.Drawing.Size)
        Me.chkVerticalFlip.TabIndex = CType(resources.GetObject("chkVerticalFlip.TabIndex"), Integer)
        Me.chkVerticalFlip.Text = resources.GetString("chkVerticalFlip.Text")
        Me.chkVerticalFlip.TextAlign = CType(resources.GetObject("chkVerticalFlip.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkVerticalFlip.Visible = CType(resources.GetObject("chkVerticalFlip.Visible"), Boolean)
        '
        'chkCropSelect
        '
        Me.chkCropSelect.AccessibleDescription = resources.GetString("chkCropSelect.AccessibleDescription")
        Me.chkCropSelect.AccessibleName = resources.GetString("chkCropSelect.AccessibleName")
        Me.chkCropSelect.Anchor = CType(resources.GetObject("chkCropSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkCropSelect.Appearance = CType(resources.GetObject("chkCropSelect.Appearance"), System.Windows.Forms.Appearance)
        Me.chkCropSelect.BackgroundImage = CType(resources.GetObject("chkCropSelect.BackgroundImage"), System.Drawing.Image)
        Me.chkCropSelect.CheckAlign = CType(resources.GetObject("chkCropSelect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkCropSelect.Dock = CType(resources.GetObject("chkCropSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.chkCropSelect.Enabled = CType(resources.GetObject("chkCropSelect.Enabled"), Boolean)
        Me.chkCropSelect.FlatStyle = CType(resources.GetObject("chkCropSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkCropSelect.Font = CType(resources.GetObject("chkCropSelect.Font"), System.Drawing.Font)
        Me.chkCropSelect.Image = CType(resources.GetObject("chkCropSelect.Image"), System.Drawing.Image)
        Me.chkCropSelect.ImageAlign = CType(resources.GetObject("chkCropSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkCropSelect.ImageIndex = CType(resources.GetObject("chkCropSelect.ImageIndex"), Integer)
        Me.chkCropSelect.ImeMode = CType(resources.GetObject("chkCropSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkCropSelect.Location = CType(resources.GetObject("chkCropSelect.Location"), System.Drawing.Point)
        Me.chkCropSelect.Name = "chkCropSelect"
        Me.chkCropSelect.RightToLeft = CType(resources.GetObject("chkCropSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkCropSelect.Size = CType(resources.GetObject("chkCropSelect.Size"), System.Drawing.Size)
        Me.chkCropSelect.TabIndex = CType(resources.GetObject("chkCropSelect.TabIndex"), Integer)
        Me.chkCropSelect.Text = resources.GetString("chkCropSelect.Text")
        Me.chkCropSelect.TextAlign = CType(resources.GetObject("chkCropSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkCropSelect.Visible = CType(resources.GetObject("chkCropSelect.Visible"), Boolean)
        '
        'panTrans
        '
        Me.panTrans.AccessibleDescription = resources.GetString("panTrans.AccessibleDescription")
        Me.panTrans.AccessibleName = resources.GetString("panTrans.AccessibleName")
        Me.panTrans.Anchor = CType(resources.GetObject("panTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panTrans.AutoScroll = CType(resources.GetObject("panTrans.AutoScroll"), Boolean)
        Me.panTrans.AutoScrollMargin = CType(resources.GetObject("panTrans.AutoScrollMargin"), System.Drawing.Size)
        Me.panTrans.AutoScrollMinSize = CType(resources.GetObject("panTrans.AutoScrollMinSize"), System.Drawing.Size)
        Me.panTrans.BackgroundImage = CType(resources.GetObject("panTrans.BackgroundImage"), System.Drawing.Image)
        Me.panTrans.Controls.Add(Me.butTransApplyAll)
        Me.panTrans.Controls.Add(Me.chkTransSelect)
        Me.panTrans.Controls.Add(Me.panTransPreview)
        Me.panTrans.Controls.Add(Me.txtBlue)
        Me.panTrans.Controls.Add(Me.txtGreen)
        Me.panTrans.Controls.Add(Me.txtRed)
        Me.panTrans.Controls.Add(Me.Label6)
        Me.panTrans.Controls.Add(Me.Label5)
        Me.panTrans.Controls.Add(Me.Label4)
        Me.panTrans.Dock = CType(resources.GetObject("panTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.panTrans.Enabled = CType(resources.GetObject("panTrans.Enabled"), Boolean)
        Me.panTrans.Font = CType(resources.GetObject("panTrans.Font"), System.Drawing.Font)
        Me.panTrans.ImeMode = CType(resources.GetObject("panTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panTrans.Location = CType(resources.GetObject("panTrans.Location"), System.Drawing.Point)
        Me.panTrans.Name = "panTrans"
        Me.panTrans.RightToLeft = CType(resources.GetObject("panTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panTrans.Size = CType(resources.GetObject("panTrans.Size"), System.Drawing.Size)
        Me.panTrans.TabIndex = CType(resources.GetObject("panTrans.TabIndex"), Integer)
        Me.panTrans.Text = resources.GetString("panTrans.Text")
        Me.panTrans.Visible = CType(resources.GetObject("panTrans.Visible"), Boolean)
        '
        'butTransApplyAll
        '
        Me.butTransApplyAll.AccessibleDescription = resources.GetString("butTransApplyAll.AccessibleDescription")
        Me.butTransApplyAll.AccessibleName = resources.GetString("butTransApplyAll.AccessibleName")
        Me.butTransApplyAll.Anchor = CType(resources.GetObject("butTransApplyAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butTransApplyAll.BackgroundImage = CType(resources.GetObject("butTransApplyAll.BackgroundImage"), System.Drawing.Image)
        Me.butTransApplyAll.Dock = CType(resources.GetObject("butTransApplyAll.Dock"), System.Windows.Forms.DockStyle)
        Me.butTransApplyAll.Enabled = CType(resources.GetObject("butTransApplyAll.Enabled"), Boolean)
        Me.butTransApplyAll.FlatStyle = CType(resources.GetObject("butTransApplyAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butTransApplyAll.Font = CType(resources.GetObject("butTransApplyAll.Font"), System.Drawing.Font)
        Me.butTransApplyAll.Image = CType(resources.GetObject("butTransApplyAll.Image"), System.Drawing.Image)
        Me.butTransApplyAll.ImageAlign = CType(resources.GetObject("butTransApplyAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butTransApplyAll.ImageIndex = CType(resources.GetObject("butTransApplyAll.ImageIndex"), Integer)
        Me.butTransApplyAll.ImeMode = CType(resources.GetObject("butTransApplyAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butTransApplyAll.Location = CType(resources.GetObject("butTransApplyAll.Location"), System.Drawing.Point)
        Me.butTransApplyAll.Name = "butTransApplyAll"
        Me.butTransApplyAll.RightToLeft = CType(resources.GetObject("butTransApplyAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butTransApplyAll.Size = CType(resources.GetObject("butTransApplyAll.Size"), System.Drawing.Size)
        Me.butTransApplyAll.TabIndex = CType(resources.GetObject("butTransApplyAll.TabIndex"), Integer)
        Me.butTransApplyAll.Text = resources.GetString("butTransApplyAll.Text")
        Me.butTransApplyAll.TextAlign = CType(resources.GetObject("butTransApplyAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.butTransApplyAll.Visible = CType(resources.GetObject("butTransApplyAll.Visible"), Boolean)
        '
        'chkTransSelect
        '
        Me.chkTransSelect.AccessibleDescription = resources.GetString("chkTransSelect.AccessibleDescription")
        Me.chkTransSelect.AccessibleName = resources.GetString("chkTransSelect.AccessibleName")
        Me.chkTransSelect.Anchor = CType(resources.GetObject("chkTransSelect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkTransSelect.Appearance = CType(resources.GetObject("chkTransSelect.Appearance"), System.Windows.Forms.Appearance)
        Me.chkTransSelect.BackgroundImage = CType(resources.GetObject("chkTransSelect.BackgroundImage"), System.Drawing.Image)
        Me.chkTransSelect.CheckAlign = CType(resources.GetObject("chkTransSelect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkTransSelect.Dock = CType(resources.GetObject("chkTransSelect.Dock"), System.Windows.Forms.DockStyle)
        Me.chkTransSelect.Enabled = CType(resources.GetObject("chkTransSelect.Enabled"), Boolean)
        Me.chkTransSelect.FlatStyle = CType(resources.GetObject("chkTransSelect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkTransSelect.Font = CType(resources.GetObject("chkTransSelect.Font"), System.Drawing.Font)
        Me.chkTransSelect.Image = CType(resources.GetObject("chkTransSelect.Image"), System.Drawing.Image)
        Me.chkTransSelect.ImageAlign = CType(resources.GetObject("chkTransSelect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkTransSelect.ImageIndex = CType(resources.GetObject("chkTransSelect.ImageIndex"), Integer)
        Me.chkTransSelect.ImeMode = CType(resources.GetObject("chkTransSelect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkTransSelect.Location = CType(resources.GetObject("chkTransSelect.Location"), System.Drawing.Point)
        Me.chkTransSelect.Name = "chkTransSelect"
        Me.chkTransSelect.RightToLeft = CType(resources.GetObject("chkTransSelect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkTransSelect.Size = CType(resources.GetObject("chkTransSelect.Size"), System.Drawing.Size)
        Me.chkTransSelect.TabIndex = CType(resources.GetObject("chkTransSelect.TabIndex"), Integer)
        Me.chkTransSelect.Text = resources.GetString("chkTransSelect.Text")
        Me.chkTransSelect.TextAlign = CType(resources.GetObject("chkTransSelect.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkTransSelect.Visible = CType(resources.GetObject("chkTransSelect.Visible"), Boolean)
        '
        'panTransPreview
        '
        Me.panTransPreview.AccessibleDescription = resources.GetString("panTransPreview.AccessibleDescription")
        Me.panTransPreview.AccessibleName = resources.GetString("panTransPreview.AccessibleName")
        Me.panTransPreview.Anchor = CType(resources.GetObject("panTransPreview.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panTransPreview.AutoScroll = CType(resources.GetObject("panTransPreview.AutoScroll"), Boolean)
        Me.panTransPreview.AutoScrollMargin = CType(resources.GetObject("panTransPreview.AutoScrollMargin"), System.Drawing.Size)
        Me.panTransPreview.AutoScrollMinSize = CType(resources.GetObject("panTransPreview.AutoScrollMinSize"), System.Drawing.Size)
        Me.panTransPreview.BackgroundImage = CType(resources.GetObject("panTransPreview.BackgroundImage"), System.Drawing.Image)
        Me.panTransPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panTransPreview.Dock = CType(resources.GetObject("panTransPreview.Dock"), System.Windows.Forms.DockStyle)
        Me.panTransPreview.Enabled = CType(resources.GetObject("panTransPreview.Enabled"), Boolean)
        Me.panTransPreview.Font = CType(resources.GetObject("panTransPreview.Font"), System.Drawing.Font)
        Me.panTransPreview.ImeMode = CType(resources.GetObject("panTransPreview.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panTransPreview.Location = CType(resources.GetObject("panTransPreview.Location"), System.Drawing.Point)
        Me.panTransPreview.Name = "panTransPreview"
        Me.panTransPreview.RightToLeft = CType(resources.GetObject("panTransPreview.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panTransPreview.Size = CType(resources.GetObject("panTransPreview.Size"), System.Drawing.Size)
        Me.panTransPreview.TabIndex = CType(resources.GetObject("panTransPreview.TabIndex"), Integer)
        Me.panTransPreview.Text = resources.GetString("panTransPreview.Text")
        Me.panTransPreview.Visible = CType(resources.GetObject("panTransPreview.Visible"), Boolean)
        '
        'txtBlue
        '
        Me.txtBlue.AccessibleDescription = resources.GetString("txtBlue.AccessibleDescription")
        Me.txtBlue.AccessibleName = resources.GetString("txtBlue.AccessibleName")
        Me.txtBlue.Anchor = CType(resources.GetObject("txtBlue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtBlue.AutoSize = CType(resources.GetObject("txtBlue.AutoSize"), Boolean)
        Me.txtBlue.BackgroundImage = CType(resources.GetObject("txtBlue.BackgroundImage"), System.Drawing.Image)
        Me.txtBlue.Dock = CType(resources.GetObject("txtBlue.Dock"), System.Windows.Forms.DockStyle)
        Me.txtBlue.Enabled = CType(resources.GetObject("txtBlue.Enabled"), Boolean)
        Me.txtBlue.Font = CType(resources.GetObject("txtBlue.Font"), System.Drawing.Font)
        Me.txtBlue.ImeMode = CType(resources.GetObject("txtBlue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtBlue.Location = CType(resources.GetObject("txtBlue.Location"), System.Drawing.Point)
        Me.txtBlue.MaxLength = CType(resources.GetObject("txtBlue.MaxLength"), Integer)
        Me.txtBlue.Multiline = CType(resources.GetObject("txtBlue.Multiline"), Boolean)
        Me.txtBlue.Name = "txtBlue"
        Me.txtBlue.PasswordChar = CType(resources.GetObject("txtBlue.PasswordChar"), Char)
        Me.txtBlue.RightToLeft = CType(resources.GetObject("txtBlue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtBlue.ScrollBars = CType(resources.GetObject("txtBlue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtBlue.Size = CType(resources.GetObject("txtBlue.Size"), System.Drawing.Size)
        Me.txtBlue.TabIndex = CType(resources.GetObject("txtBlue.TabIndex"), Integer)
        Me.txtBlue.Text = resources.GetString("txtBlue.Text")
        Me.txtBlue.TextAlign = CType(resources.GetObject("txtBlue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtBlue.Visible = CType(resources.GetObject("txtBlue.Visible"), Boolean)
        Me.txtBlue.WordWrap = CType(resources.GetObject("txtBlue.WordWrap"), Boolean)
        '
        'txtGreen
        '
        Me.txtGreen.AccessibleDescription = resources.GetString("txtGreen.AccessibleDescription")
        Me.txtGreen.AccessibleName = resources.GetString("txtGreen.AccessibleName")
        Me.txtGreen.Anchor = CType(resources.GetObject("txtGreen.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtGreen.AutoSize = CType(resources.GetObject("txtGreen.AutoSize"), Boolean)
        Me.txtGreen.BackgroundImage = CType(resources.GetObject("txtGreen.BackgroundImage"), System.Drawing.Image)
        Me.txtGreen.Dock = CType(resources.GetObject("txtGreen.Dock"), System.Windows.Forms.DockStyle)
        Me.txtGreen.Enabled = CType(resources.GetObject("txtGreen.Enabled"), Boolean)
        Me.txtGreen.Font = CType(resources.GetObject("txtGreen.Font"), System.Drawing.Font)
        Me.txtGreen.ImeMode = CType(resources.GetObject("txtGreen.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtGreen.Location = CType(resources.GetObject("txtGreen.Location"), System.Drawing.Point)
        Me.txtGreen.MaxLength = CType(resources.GetObject("txtGreen.MaxLength"), Integer)
        Me.txtGreen.Multiline = CType(resources.GetObject("txtGreen.Multiline"), Boolean)
        Me.txtGreen.Name = "txtGreen"
        Me.txtGreen.PasswordChar = CType(resources.GetObject("txtGreen.PasswordChar"), Char)
        Me.txtGreen.RightToLeft = CType(resources.GetObject("txtGreen.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtGreen.ScrollBars = CType(resources.GetObject("txtGreen.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtGreen.Size = CType(resources.GetObject("txtGreen.Size"), System.Drawing.Size)
        Me.txtGreen.TabIndex = CType(resources.GetObject("txtGreen.TabIndex"), Integer)
        Me.txtGreen.Text = resources.GetString("txtGreen.Text")
        Me.txtGreen.TextAlign = CType(resources.GetObject("txtGreen.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtGreen.Visible = CType(resources.GetObject("txtGreen.Visible"), Boolean)
        Me.txtGreen.WordWrap = CType(resources.GetObject("txtGreen.WordWrap"), Boolean)
        '
        'txtRed
        '
        Me.txtRed.AccessibleDescription = resources.GetString("txtRed.AccessibleDescription")
        Me.txtRed.AccessibleName = resources.GetString("txtRed.AccessibleName")
        Me.txtRed.Anchor = CType(resources.GetObject("txtRed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRed.AutoSize = CType(resources.GetObject("txtRed.AutoSize"), Boolean)
        Me.txtRed.BackgroundImage = CType(resources.GetObject("txtRed.BackgroundImage"), System.Drawing.Image)
        Me.txtRed.Dock = CType(resources.GetObject("txtRed.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRed.Enabled = CType(resources.GetObject("txtRed.Enabled"), Boolean)
        Me.txtRed.Font = CType(resources.GetObject("txtRed.Font"), System.Drawing.Font)
        Me.txtRed.ImeMode = CType(resources.GetObject("txtRed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRed.Location = CType(resources.GetObject("txtRed.Location"), System.Drawing.Point)
        Me.txtRed.MaxLength = CType(resources.GetObject("txtRed.MaxLength"), Integer)
        Me.txtRed.Multiline = CType(resources.GetObject("txtRed.Multiline"), Boolean)
        Me.txtRed.Name = "txtRed"
        Me.txtRed.PasswordChar = CType(resources.GetObject("txtRed.PasswordChar"), Char)
        Me.txtRed.RightToLeft = CType(resources.GetObject("txtRed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRed.ScrollBars = CType(resources.GetObject("txtRed.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRed.Size = CType(resources.GetObject("txtRed.Size"), System.Drawing.Size)
        Me.txtRed.TabIndex = CType(resources.GetObject("txtRed.TabIndex"), Integer)
        Me.txtRed.Text = resources.GetString("txtRed.Text")
        Me.txtRed.TextAlign = CType(resources.GetObject("txtRed.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtRed.Visible = CType(resources.GetObject("txtRed.Visible"), Boolean)
        Me.txtRed.WordWrap = CType(resources.GetObject("txtRed.WordWrap"), Boolean)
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
        'butRotate
        '
        Me.butRotate.AccessibleDescription = resources.GetString("butRotate.AccessibleDescription")
        Me.butRotate.AccessibleName = resources.GetString("butRotate.AccessibleName")
        Me.butRotate.Anchor = CType(resources.GetObject("butRotate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRotate.BackgroundImage = CType(resources.GetObject("butRotate.BackgroundImage"), System.Drawing.Image)
        Me.butRotate.Dock = CType(resources.GetObject("butRotate.Dock"), System.Windows.Forms.DockStyle)
        Me.butRotate.Enabled = CType(resources.GetObject("butRotate.Enabled"), Boolean)
        Me.butRotate.FlatStyle = CType(resources.GetObject("butRotate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butRotate.Font = CType(resources.GetObject("butRotate.Font"), System.Drawing.Font)
        Me.butRotate.Image = CType(resources.GetObject("butRotate.Image"), System.Drawing.Image)
        Me.butRotate.ImageAlign = CType(resources.GetObject("butRotate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butRotate.ImageIndex = CType(resources.GetObject("butRotate.ImageIndex"), Integer)
        Me.butRotate.ImeMode = CType(resources.GetObject("butRotate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRotate.Location = CType(resources.GetObject("butRotate.Location"), System.Drawing.Point)
        Me.butRotate.Name = "butRotate"
        Me.butRotate.RightToLeft = CType(resources.GetObject("butRotate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRotate.Size = CType(resources.GetObject("butRotate.Size"), System.Drawing.Size)
        Me.butRotate.TabIndex = CType(resources.GetObject("butRotate.TabIndex"), Integer)
        Me.butRotate.Text = resources.GetString("butRotate.Text")
        Me.butRotate.TextAlign = CType(resources.GetObject("butRotate.TextAlign"), System.Drawing.ContentAlignment)
        Me.butRotate.Visible = CType(resources.GetObject("butRotate.Visible"), Boolean)
        '
        'butCropApplyAll
        '
        Me.butCropApplyAll.AccessibleDescription = resources.GetString("butCropApplyAll.AccessibleDescription")
        Me.butCropApplyAll.AccessibleName = resources.GetString("butCropApplyAll.AccessibleName")
        Me.butCropApplyAll.Anchor = CType(resources.GetObject("butCropApplyAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCropApplyAll.BackgroundImage = CType(resources.GetObject("butCropApplyAll.BackgroundImage"), System.Drawing.Image)
        Me.butCropApplyAll.Dock = CType(resources.GetObject("butCropApplyAll.Dock"), System.Windows.Forms.DockStyle)
        Me.butCropApplyAll.Enabled = CType(resources.GetObject("butCropApplyAll.Enabled"), Boolean)
        Me.butCropApplyAll.FlatStyle = CType(resources.GetObject("butCropApplyAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCropApplyAll.Font = CType(resources.GetObject("butCropApplyAll.Font"), System.Drawing.Font)
        Me.butCropApplyAll.Image = CType(resources.GetObject("butCropApplyAll.Image"), System.Drawing.Image)
        Me.butCropApplyAll.ImageAlign = CType(resources.GetObject("butCropApplyAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCropApplyAll.ImageIndex = CType(resources.GetObject("butCropApplyAll.ImageIndex"), Integer)
        Me.butCropApplyAll.ImeMode = CType(resources.GetObject("butCropApplyAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCropApplyAll.Location = CType(resources.GetObject("butCropApplyAll.Location"), System.Drawing.Point)
        Me.butCropApplyAll.Name = "butCropApplyAll"
        Me.butCropApplyAll.RightToLeft = CType(resources.GetObject("butCropApplyAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCropApplyAll.Size = CType(resources.GetObject("butCropApplyAll.Size"), System.Drawing.Size)
        Me.butCropApplyAll.TabIndex = CType(resources.GetObject("butCropApplyAll.TabIndex"), Integer)
        Me.butCropApplyAll.Text = resources.GetString("butCropApplyAll.Text")
        Me.butCropApplyAll.TextAlign = CType(resources.GetObject("butCropApplyAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCropApplyAll.Visible = CType(resources.GetObject("butCropApplyAll.Visible"), Boolean)
        '
        'butCropReset
        '
        Me.butCropReset.AccessibleDescription = resources.GetString("butCropReset.AccessibleDescription")
        Me.butCropReset.AccessibleName = resources.GetString("butCropReset.AccessibleName")
        Me.butCropReset.Anchor = CType(resources.GetObject("butCropReset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCropReset.BackgroundImage = CType(resources.GetObject("butCropReset.BackgroundImage"), System.Drawing.Image)
        Me.butCropReset.Dock = CType(resources.GetObject("butCropReset.Dock"), System.Windows.Forms.DockStyle)
        Me.butCropReset.Enabled = CType(resources.GetObject("butCropReset.Enabled"), Boolean)
        Me.butCropReset.FlatStyle = CType(resources.GetObject("butCropReset.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCropReset.Font = CType(resources.GetObject("butCropReset.Font"), System.Drawing.Font)
        Me.butCropReset.Image = CType(resources.GetObject("butCropReset.Image"), System.Drawing.Image)
        Me.butCropReset.ImageAlign = CType(resources.GetObject("butCropReset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCropReset.ImageIndex = CType(resources.GetObject("butCropReset.ImageIndex"), Integer)
        Me.butCropReset.ImeMode = CType(resources.GetObject("butCropReset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCropReset.Location = CType(resources.GetObject("butCropReset.Location"), System.Drawing.Point)
        Me.butCropReset.Name = "butCropReset"
        Me.butCropReset.RightToLeft = CType(resources.GetObject("butCropReset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCropReset.Size = CType(resources.GetObject("butCropReset.Size"), System.Drawing.Size)
        Me.butCropReset.TabIndex = CType(resources.GetObject("butCropReset.TabIndex"), Integer)
        Me.butCropReset.Text = resources.GetString("butCropReset.Text")
        Me.butCropReset.TextAlign = CType(resources.GetObject("butCropReset.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCropReset.Visible = CType(resources.GetObject("butCropReset.Visible"), Boolean)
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
        'txtHeight
        '
        Me.txtHeight.AccessibleDescription = resources.GetString("txtHeight.AccessibleDescription")
        Me.txtHeight.AccessibleName = resources.GetString("txtHeight.AccessibleName")
        Me.txtHeight.Anchor = CType(resources.GetObject("txtHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHeight.AutoSize = CType(resources.GetObject("txtHeight.AutoSize"), Boolean)
        Me.txtHeight.BackgroundImage = CType(resources.GetObject("txtHeight.BackgroundImage"), System.Drawing.Image)
        Me.txtHeight.Dock = CType(resources.GetObject("txtHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHeight.Enabled = CType(resources.GetObject("txtHeight.Enabled"), Boolean)
        Me.txtHeight.Font = CType(resources.GetObject("txtHeight.Font"), System.Drawing.Font)
        Me.txtHeight.ImeMode = CType(resources.GetObject("txtHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHeight.Location = CType(resources.GetObject("txtHeight.Location"), System.Drawing.Point)
        Me.txtHeight.MaxLength = CType(resources.GetObject("txtHeight.MaxLength"), Integer)
        Me.txtHeight.Multiline = CType(resources.GetObject("txtHeight.Multiline"), Boolean)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.PasswordChar = CType(resources.GetObject("txtHeight.PasswordChar"), Char)
        Me.txtHeight.RightToLeft = CType(resources.GetObject("txtHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHeight.ScrollBars = CType(resources.GetObject("txtHeight.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHeight.Size = CType(resources.GetObject("txtHeight.Size"), System.Drawing.Size)
        Me.txtHeight.TabIndex = CType(resources.GetObject("txtHeight.TabIndex"), Integer)
        Me.txtHeight.Text = resources.GetString("txtHeight.Text")
        Me.txtHeight.TextAlign = CType(resources.GetObject("txtHeight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHeight.Visible = CType(resources.GetObject("txtHeight.Visible"), Boolean)
        Me.txtHeight.WordWrap = CType(resources.GetObject("txtHeight.WordWrap"), Boolean)
        '
        'txtTop
        '
        Me.txtTop.AccessibleDescription = resources.GetString("txtTop.AccessibleDescription")
        Me.txtTop.AccessibleName = resources.GetString("txtTop.AccessibleName")
        Me.txtTop.Anchor = CType(resources.GetObject("txtTop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtTop.AutoSize = CType(resources.GetObject("txtTop.AutoSize"), Boolean)
        Me.txtTop.BackgroundImage = CType(resources.GetObject("txtTop.BackgroundImage"), System.Drawing.Image)
        Me.txtTop.Dock = CType(resources.GetObject("txtTop.Dock"), System.Windows.Forms.DockStyle)
        Me.txtTop.Enabled = CType(resources.GetObject("txtTop.Enabled"), Boolean)
        Me.txtTop.Font = CType(resources.GetObject("txtTop.Font"), System.Drawing.Font)
        Me.txtTop.ImeMode = CType(resources.GetObject("txtTop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtTop.Location = CType(resources.GetObject("txtTop.Location"), System.Drawing.Point)
        Me.txtTop.MaxLength = CType(resources.GetObject("txtTop.MaxLength"), Integer)
        Me.txtTop.Multiline = CType(resources.GetObject("txtTop.Multiline"), Boolean)
        Me.txtTop.Name = "txtTop"
        Me.txtTop.PasswordChar = CType(resources.GetObject("txtTop.PasswordChar"), Char)
        Me.txtTop.RightToLeft = CType(resources.GetObject("txtTop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtTop.ScrollBars = CType(resources.GetObject("txtTop.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtTop.Size = CType(resources.GetObject("txtTop.Size"), System.Drawing.Size)
        Me.txtTop.TabIndex = CType(resources.GetObject("txtTop.TabIndex"), Integer)
        Me.txtTop.Text = resources.GetString("txtTop.Text")
        Me.txtTop.TextAlign = CType(resources.GetObject("txtTop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtTop.Visible = CType(resources.GetObject("txtTop.Visible"), Boolean)
        Me.txtTop.WordWrap = CType(resources.GetObject("txtTop.WordWrap"), Boolean)
        '
        'txtLeft
        '
        Me.txtLeft.AccessibleDescription = resources.GetString("txtLeft.AccessibleDescription")
        Me.txtLeft.AccessibleName = resources.GetString("txtLeft.AccessibleName")
        Me.txtLeft.Anchor = CType(resources.GetObject("txtLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLeft.AutoSize = CType(resources.GetObject("txtLeft.AutoSize"), Boolean)
        Me.txtLeft.BackgroundImage = CType(resources.GetObject("txtLeft.BackgroundImage"), System.Drawing.Image)
        Me.txtLeft.Dock = CType(resources.GetObject("txtLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLeft.Enabled = CType(resources.GetObject("txtLeft.Enabled"), Boolean)
        Me.txtLeft.Font = CType(resources.GetObject("txtLeft.Font"), System.Drawing.Font)
        Me.txtLeft.ImeMode = CType(resources.GetObject("txtLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLeft.Location = CType(resources.GetObject("txtLeft.Location"), System.Drawing.Point)
        Me.txtLeft.MaxLength = CType(resources.GetObject("txtLeft.MaxLength"), Integer)
        Me.txtLeft.Multiline = CType(resources.GetObject("txtLeft.Multiline"), Boolean)
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.PasswordChar = CType(resources.GetObject("txtLeft.PasswordChar"), Char)
        Me.txtLeft.RightToLeft = CType(resources.GetObject("txtLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLeft.ScrollBars = CType(resources.GetObject("txtLeft.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLeft.Size = CType(resources.GetObject("txtLeft.Size"), System.Drawing.Size)
        Me.txtLeft.TabIndex = CType(resources.GetObject("txtLeft.TabIndex"), Integer)
        Me.txtLeft.Text = resources.GetString("txtLeft.Text")
        Me.txtLeft.TextAlign = CType(resources.GetObject("txtLeft.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLeft.Visible = CType(resources.GetObject("txtLeft.Visible"), Boolean)
        Me.txtLeft.WordWrap = CType(resources.GetObject("txtLeft.WordWrap"), Boolean)
        '
        'chkTransActive
        '
        Me.chkTransActive.AccessibleDescription = resources.GetString("chkTransActive.AccessibleDescription")
        Me.chkTransActive.AccessibleName = resources.GetString("chkTransActive.AccessibleName")
        Me.chkTransActive.Anchor = CType(resources.GetObject("chkTransActive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkTransActive.Appearance = CType(resources.GetObject("chkTransActive.Appearance"), System.Windows.Forms.Appearance)
        Me.chkTransActive.BackgroundImage = CType(resources.GetObject("chkTransActive.BackgroundImage"), System.Drawing.Image)
        Me.chkTransActive.CheckAlign = CType(resources.GetObject("chkTransActive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkTransActive.Dock = CType(resources.GetObject("chkTransActive.Dock"), System.Windows.Forms.DockStyle)
        Me.chkTransActive.Enabled = CType(resources.GetObject("chkTransActive.Enabled"), Boolean)
        Me.chkTransActive.FlatStyle = CType(resources.GetObject("chkTransActive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkTransActive.Font = CType(resources.GetObject("chkTransActive.Font"), System.Drawing.Font)
        Me.chkTransActive.Image = CType(resources.GetObject("chkTransActive.Image"), System.Drawing.Image)
        Me.chkTransActive.ImageAlign = CType(resources.GetObject("chkTransActive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkTransActive.ImageIndex = CType(resources.GetObject("chkTransActive.ImageIndex"), Integer)
        Me.chkTransActive.ImeMode = CType(resources.GetObject("chkTransActive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkTransActive.Location = CType(resources.GetObject("chkTransActive.Location"), System.Drawing.Point)
        Me.chkTransActive.Name = "chkTransActive"
        Me.chkTransActive.RightToLeft = CType(resources.GetObject("chkTransActive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkTransActive.Size = CType(resources.GetObject("chkTransActive.Size"), System.Drawing.Size)
        Me.chkTransActive.TabIndex = CType(resources.GetObject("chkTransActive.TabIndex"), Integer)
        Me.chkTransActive.Text = resources.GetString("chkTransActive.Text")
        Me.chkTransActive.TextAlign = CType(resources.GetObject("chkTransActive.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkTransActive.Visible = CType(resources.GetObject("chkTransActive.Visible"), Boolean)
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
        Me.LmShadowLine1.Visible = CType(resources.GetObject("LmShadowLine1.Visible"), Boolean)
        '
        'LmShadowLine2
        '
        Me.LmShadowLine2.AccessibleDescription = resources.GetString("LmShadowLine2.AccessibleDescription")
        Me.LmShadowLine2.AccessibleName = resources.GetString("LmShadowLine2.AccessibleName")
        Me.LmShadowLine2.Anchor = CType(resources.GetObject("LmShadowLine2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine2.AutoScroll = CType(resources.GetObject("LmShadowLine2.AutoScroll"), Boolean)
        Me.LmShadowLine2.AutoScrollMargin = CType(resources.GetObject("LmShadowLine2.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine2.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine2.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine2.BackgroundImage = CType(resources.GetObject("LmShadowLine2.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine2.Dock = CType(resources.GetObject("LmShadowLine2.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine2.Enabled = CType(resources.GetObject("LmShadowLine2.Enabled"), Boolean)
        Me.LmShadowLine2.Font = CType(resources.GetObject("LmShadowLine2.Font"), System.Drawing.Font)
        Me.LmShadowLine2.ImeMode = CType(resources.GetObject("LmShadowLine2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine2.Location = CType(resources.GetObject("LmShadowLine2.Location"), System.Drawing.Point)
        Me.LmShadowLine2.Name = "LmShadowLine2"
        Me.LmShadowLine2.RightToLeft = CType(resources.GetObject("LmShadowLine2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine2.Size = CType(resources.GetObject("LmShadowLine2.Size"), System.Drawing.Size)
        Me.LmShadowLine2.TabIndex = CType(resources.GetObject("LmShadowLine2.TabIndex"), Integer)
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
        '
        'LmShadowLine3
        '
        Me.LmShadowLine3.AccessibleDescription = resources.GetString("LmShadowLine3.AccessibleDescription")
        Me.LmShadowLine3.AccessibleName = resources.GetString("LmShadowLine3.AccessibleName")
        Me.LmShadowLine3.Anchor = CType(resources.GetObject("LmShadowLine3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine3.AutoScroll = CType(resources.GetObject("LmShadowLine3.AutoScroll"), Boolean)
        Me.LmShadowLine3.AutoScrollMargin = CType(resources.GetObject("LmShadowLine3.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine3.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine3.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine3.BackgroundImage = CType(resources.GetObject("LmShadowLine3.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine3.Dock = CType(resources.GetObject("LmShadowLine3.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine3.Enabled = CType(resources.GetObject("LmShadowLine3.Enabled"), Boolean)
        Me.LmShadowLine3.Font = CType(resources.GetObject("LmShadowLine3.Font"), System.Drawing.Font)
        Me.LmShadowLine3.ImeMode = CType(resources.GetObject("LmShadowLine3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine3.Location = CType(resources.GetObject("LmShadowLine3.Location"), System.Drawing.Point)
        Me.LmShadowLine3.Name = "LmShadowLine3"
        Me.LmShadowLine3.RightToLeft = CType(resources.GetObject("LmShadowLine3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine3.Size = CType(resources.GetObject("LmShadowLine3.Size"), System.Drawing.Size)
        Me.LmShadowLine3.TabIndex = CType(resources.GetObject("LmShadowLine3.TabIndex"), Integer)
        Me.LmShadowLine3.Visible = CType(resources.GetObject("LmShadowLine3.Visible"), Boolean)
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
        'Panel4
        '
        Me.Panel4.AccessibleDescription = resources.GetString("Panel4.AccessibleDescription")
        Me.Panel4.AccessibleName = resources.GetString("Panel4.AccessibleName")
        Me.Panel4.Anchor = CType(resources.GetObject("Panel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoScroll = CType(resources.GetObject("Panel4.AutoScroll"), Boolean)
        Me.Panel4.AutoScrollMargin = CType(resources.GetObject("Panel4.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel4.AutoScrollMinSize = CType(resources.GetObject("Panel4.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label8)
        Me.Panel4.Controls.Add(Me.panTrans)
        Me.Panel4.Controls.Add(Me.chkHorizontalFlip)
        Me.Panel4.Controls.Add(Me.butRotate)
        Me.Panel4.Controls.Add(Me.butCropApplyAll)
        Me.Panel4.Controls.Add(Me.butCropReset)
        Me.Panel4.Controls.Add(Me.Label9)
        Me.Panel4.Controls.Add(Me.txtHeight)
        Me.Panel4.Controls.Add(Me.txtWidth)
        Me.Panel4.Controls.Add(Me.txtTop)
        Me.Panel4.Controls.Add(Me.txtLeft)
        Me.Panel4.Controls.Add(Me.chkTransActive)
        Me.Panel4.Controls.Add(Me.chkVerticalFlip)
        Me.Panel4.Controls.Add(Me.chkCropSelect)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.LmShadowLine1)
        Me.Panel4.Controls.Add(Me.Label10)
        Me.Panel4.Controls.Add(Me.LmShadowLine3)
        Me.Panel4.Controls.Add(Me.LmShadowLine2)
        Me.Panel4.Dock = CType(resources.GetObject("Panel4.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel4.Enabled = CType(resources.GetObject("Panel4.Enabled"), Boolean)
        Me.Panel4.Font = CType(resources.GetObject("Panel4.Font"), System.Drawing.Font)
        Me.Panel4.ImeMode = CType(resources.GetObject("Panel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel4.Location = CType(resources.GetObject("Panel4.Location"), System.Drawing.Point)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.RightToLeft = CType(resources.GetObject("Panel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel4.Size = CType(resources.GetObject("Panel4.Size"), System.Drawing.Size)
        Me.Panel4.TabIndex = CType(resources.GetObject("Panel4.TabIndex"), Integer)
        Me.Panel4.Text = resources.GetString("Panel4.Text")
        Me.Panel4.Visible = CType(resources.GetObject("Panel4.Visible"), Boolean)
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanelXY, Me.StatusBarPanelWH})
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
        '
        'StatusBarPanelXY
        '
        Me.StatusBarPanelXY.Alignment = CType(resources.GetObject("StatusBarPanelXY.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanelXY.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanelXY.Icon = CType(resources.GetObject("StatusBarPanelXY.Icon"), System.Drawing.Icon)
        Me.StatusBarPanelXY.MinWidth = CType(resources.GetObject("StatusBarPanelXY.MinWidth"), Integer)
        Me.StatusBarPanelXY.Text = resources.GetString("StatusBarPanelXY.Text")
        Me.StatusBarPanelXY.ToolTipText = resources.GetString("StatusBarPanelXY.ToolTipText")
        Me.StatusBarPanelXY.Width = CType(resources.GetObject("StatusBarPanelXY.Width"), Integer)
        '
        'StatusBarPanelWH
        '
        Me.StatusBarPanelWH.Alignment = CType(resources.GetObject("StatusBarPanelWH.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanelWH.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanelWH.Icon = CType(resources.GetObject("StatusBarPanelWH.Icon"), System.Drawing.Icon)
        Me.StatusBarPanelWH.MinWidth = CType(resources.GetObject("StatusBarPanelWH.MinWidth"), Integer)
        Me.StatusBarPanelWH.Text = resources.GetString("StatusBarPanelWH.Text")
        Me.StatusBarPanelWH.ToolTipText = resources.GetString("StatusBarPanelWH.ToolTipText")
        Me.StatusBarPanelWH.Width = CType(resources.GetObject("StatusBarPanelWH.Width"), Integer)
        '
        'FormImageSetup
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.StatusBar1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormImageSetup"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.TabControlImage.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.panTrans.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.StatusBarPanelXY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanelWH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
