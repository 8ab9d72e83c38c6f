Partial Public Class FormMenu
    Inherits System.Windows.Forms.Form

#Region "Form "

    '*************************************************************************************************
    ' <summary>
    ' This part of Form is the member of Form which initialize the components of the Form.
    ' Use the windows form designer to modify here the properties of theForm.
    ' </summary>
    '*************************************************************************************************
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMenu))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControlGlobal = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.butMenuManager = New System.Windows.Forms.Button
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.UcItems1 = New UCItems
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPosY = New System.Windows.Forms.TextBox
        Me.txtPosX = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LmShadowLine5 = New LMUtilRes6.LMShadowLine
        Me.Label9 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.radHorz = New System.Windows.Forms.RadioButton
        Me.radVert = New System.Windows.Forms.RadioButton
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine
        Me.Label3 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.Label16 = New System.Windows.Forms.Label
        Me.LmShadowLine9 = New LMUtilRes6.LMShadowLine
        Me.Label7 = New System.Windows.Forms.Label
        Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
        Me.UcItemProps1 = New UCItemProps
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.rad2D = New System.Windows.Forms.RadioButton
        Me.radImage = New System.Windows.Forms.RadioButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.panFramePreview = New System.Windows.Forms.Panel
        Me.txtFrameThickness = New System.Windows.Forms.TextBox
        Me.lblFrameColor = New System.Windows.Forms.Label
        Me.butFrameColor = New System.Windows.Forms.Button
        Me.radNone = New System.Windows.Forms.RadioButton
        Me.rad3D = New System.Windows.Forms.RadioButton
        Me.radSimple = New System.Windows.Forms.RadioButton
        Me.lblThickness = New System.Windows.Forms.Label
        Me.chkAutoOpen = New System.Windows.Forms.CheckBox
        Me.txtOffsetX = New System.Windows.Forms.TextBox
        Me.txtOffsetY = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine
        Me.Label12 = New System.Windows.Forms.Label
        Me.LmShadowLine8 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine7 = New LMUtilRes6.LMShadowLine
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.panRootFixed = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtRootHeight = New System.Windows.Forms.TextBox
        Me.txtRootWidth = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.radRootFixed = New System.Windows.Forms.RadioButton
        Me.radRootVariable = New System.Windows.Forms.RadioButton
        Me.radRootLargest = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.panSubFixed = New System.Windows.Forms.Panel
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtSubHeight = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtSubWidth = New System.Windows.Forms.TextBox
        Me.radSubFixed = New System.Windows.Forms.RadioButton
        Me.radSubLargest = New System.Windows.Forms.RadioButton
        Me.Label14 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControlGlobal.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.panRootFixed.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.panSubFixed.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        Me.Panel1.Controls.Add(Me.Label8)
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
        'TabControlGlobal
        '
        Me.TabControlGlobal.AccessibleDescription = resources.GetString("TabControlGlobal.AccessibleDescription")
        Me.TabControlGlobal.AccessibleName = resources.GetString("TabControlGlobal.AccessibleName")
        Me.TabControlGlobal.Alignment = CType(resources.GetObject("TabControlGlobal.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlGlobal.Anchor = CType(resources.GetObject("TabControlGlobal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlGlobal.Appearance = CType(resources.GetObject("TabControlGlobal.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlGlobal.BackgroundImage = CType(resources.GetObject("TabControlGlobal.BackgroundImage"), System.Drawing.Image)
        Me.TabControlGlobal.Controls.Add(Me.TabPage1)
        Me.TabControlGlobal.Controls.Add(Me.TabPage3)
        Me.TabControlGlobal.Controls.Add(Me.TabPage2)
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
        Me.ToolTip1.SetToolTip(Me.TabControlGlobal, resources.GetString("TabControlGlobal.ToolTip"))
        Me.TabControlGlobal.Visible = CType(resources.GetObject("TabControlGlobal.Visible"), Boolean)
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
        Me.TabPage1.Controls.Add(Me.butMenuManager)
        Me.TabPage1.Controls.Add(Me.txtFilename)
        Me.TabPage1.Controls.Add(Me.UcItems1)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.txtPosY)
        Me.TabPage1.Controls.Add(Me.txtPosX)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.LmShadowLine5)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.LmShadowLine2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.LmShadowLine3)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.LmShadowLine1)
        Me.TabPage1.Controls.Add(Me.txtName)
        Me.TabPage1.Controls.Add(Me.Label2)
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
        Me.ToolTip1.SetToolTip(Me.TabPage1, resources.GetString("TabPage1.ToolTip"))
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'butMenuManager
        '
        Me.butMenuManager.AccessibleDescription = resources.GetString("butMenuManager.AccessibleDescription")
        Me.butMenuManager.AccessibleName = resources.GetString("butMenuManager.AccessibleName")
        Me.butMenuManager.Anchor = CType(resources.GetObject("butMenuManager.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butMenuManager.BackgroundImage = CType(resources.GetObject("butMenuManager.BackgroundImage"), System.Drawing.Image)
        Me.butMenuManager.Dock = CType(resources.GetObject("butMenuManager.Dock"), System.Windows.Forms.DockStyle)
        Me.butMenuManager.Enabled = CType(resources.GetObject("butMenuManager.Enabled"), Boolean)
        Me.butMenuManager.FlatStyle = CType(resources.GetObject("butMenuManager.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butMenuManager.Font = CType(resources.GetObject("butMenuManager.Font"), System.Drawing.Font)
        Me.butMenuManager.Image = CType(resources.GetObject("butMenuManager.Image"), System.Drawing.Image)
        Me.butMenuManager.ImageAlign = CType(resources.GetObject("butMenuManager.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butMenuManager.ImageIndex = CType(resources.GetObject("butMenuManager.ImageIndex"), Integer)
        Me.butMenuManager.ImageList = Me.ImageUtilList
        Me.butMenuManager.ImeMode = CType(resources.GetObject("butMenuManager.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butMenuManager.Location = CType(resources.GetObject("butMenuManager.Location"), System.Drawing.Point)
        Me.butMenuManager.Name = "butMenuManager"
        Me.butMenuManager.RightToLeft = CType(resources.GetObject("butMenuManager.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butMenuManager.Size = CType(resources.GetObject("butMenuManager.Size"), System.Drawing.Size)
        Me.butMenuManager.TabIndex = CType(resources.GetObject("butMenuManager.TabIndex"), Integer)
        Me.butMenuManager.Text = resources.GetString("butMenuManager.Text")
        Me.butMenuManager.TextAlign = CType(resources.GetObject("butMenuManager.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butMenuManager, resources.GetString("butMenuManager.ToolTip"))
        Me.butMenuManager.Visible = CType(resources.GetObject("butMenuManager.Visible"), Boolean)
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
        'UcItems1
        '
        Me.UcItems1.AccessibleDescription = resources.GetString("UcItems1.AccessibleDescription")
        Me.UcItems1.AccessibleName = resources.GetString("UcItems1.AccessibleName")
        Me.UcItems1.Anchor = CType(resources.GetObject("UcItems1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcItems1.AutoScroll = CType(resources.GetObject("UcItems1.AutoScroll"), Boolean)
        Me.UcItems1.AutoScrollMargin = CType(resources.GetObject("UcItems1.AutoScrollMargin"), System.Drawing.Size)
        Me.UcItems1.AutoScrollMinSize = CType(resources.GetObject("UcItems1.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcItems1.BackgroundImage = CType(resources.GetObject("UcItems1.BackgroundImage"), System.Drawing.Image)
        Me.UcItems1.Dock = CType(resources.GetObject("UcItems1.Dock"), System.Windows.Forms.DockStyle)
        Me.UcItems1.Enabled = CType(resources.GetObject("UcItems1.Enabled"), Boolean)
        Me.UcItems1.Font = CType(resources.GetObject("UcItems1.Font"), System.Drawing.Font)
        Me.UcItems1.ImeMode = CType(resources.GetObject("UcItems1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcItems1.Location = CType(resources.GetObject("UcItems1.Location"), System.Drawing.Point)
        Me.UcItems1.Name = "UcItems1"
        Me.UcItems1.RightToLeft = CType(resources.GetObject("UcItems1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcItems1.Size = CType(resources.GetObject("UcItems1.Size"), System.Drawing.Size)
        Me.UcItems1.TabIndex = CType(resources.GetObject("UcItems1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.UcItems1, resources.GetString("UcItems1.ToolTip"))
        Me.UcItems1.Visible = CType(resources.GetObject("UcItems1.Visible"), Boolean)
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
        'txtPosY
        '
        Me.txtPosY.AccessibleDescription = resources.GetString("txtPosY.AccessibleDescription")
        Me.txtPosY.AccessibleName = resources.GetString("txtPosY.AccessibleName")
        Me.txtPosY.Anchor = CType(resources.GetObject("txtPosY.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPosY.AutoSize = CType(resources.GetObject("txtPosY.AutoSize"), Boolean)
        Me.txtPosY.BackgroundImage = CType(resources.GetObject("txtPosY.BackgroundImage"), System.Drawing.Image)
        Me.txtPosY.Dock = CType(resources.GetObject("txtPosY.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPosY.Enabled = CType(resources.GetObject("txtPosY.Enabled"), Boolean)
        Me.txtPosY.Font = CType(resources.GetObject("txtPosY.Font"), System.Drawing.Font)
        Me.txtPosY.ImeMode = CType(resources.GetObject("txtPosY.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPosY.Location = CType(resources.GetObject("txtPosY.Location"), System.Drawing.Point)
        Me.txtPosY.MaxLength = CType(resources.GetObject("txtPosY.MaxLength"), Integer)
        Me.txtPosY.Multiline = CType(resources.GetObject("txtPosY.Multiline"), Boolean)
        Me.txtPosY.Name = "txtPosY"
        Me.txtPosY.PasswordChar = CType(resources.GetObject("txtPosY.PasswordChar"), Char)
        Me.txtPosY.RightToLeft = CType(resources.GetObject("txtPosY.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPosY.ScrollBars = CType(resources.GetObject("txtPosY.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPosY.Size = CType(resources.GetObject("txtPosY.Size"), System.Drawing.Size)
        Me.txtPosY.TabIndex = CType(resources.GetObject("txtPosY.TabIndex"), Integer)
        Me.txtPosY.Text = resources.GetString("txtPosY.Text")
        Me.txtPosY.TextAlign = CType(resources.GetObject("txtPosY.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPosY, resources.GetString("txtPosY.ToolTip"))
        Me.txtPosY.Visible = CType(resources.GetObject("txtPosY.Visible"), Boolean)
        Me.txtPosY.WordWrap = CType(resources.GetObject("txtPosY.WordWrap"), Boolean)
        '
        'txtPosX
        '
        Me.txtPosX.AccessibleDescription = resources.GetString("txtPosX.AccessibleDescription")
        Me.txtPosX.AccessibleName = resources.GetString("txtPosX.AccessibleName")
        Me.txtPosX.Anchor = CType(resources.GetObject("txtPosX.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPosX.AutoSize = CType(resources.GetObject("txtPosX.AutoSize"), Boolean)
        Me.txtPosX.BackgroundImage = CType(resources.GetObject("txtPosX.BackgroundImage"), System.Drawing.Image)
        Me.txtPosX.Dock = CType(resources.GetObject("txtPosX.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPosX.Enabled = CType(resources.GetObject("txtPosX.Enabled"), Boolean)
        Me.txtPosX.Font = CType(resources.GetObject("txtPosX.Font"), System.Drawing.Font)
        Me.txtPosX.ImeMode = CType(resources.GetObject("txtPosX.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPosX.Location = CType(resources.GetObject("txtPosX.Location"), System.Drawing.Point)
        Me.txtPosX.MaxLength = CType(resources.GetObject("txtPosX.MaxLength"), Integer)
        Me.txtPosX.Multiline = CType(resources.GetObject("txtPosX.Multiline"), Boolean)
        Me.txtPosX.Name = "txtPosX"
        Me.txtPosX.PasswordChar = CType(resources.GetObject("txtPosX.PasswordChar"), Char)
        Me.txtPosX.RightToLeft = CType(resources.GetObject("txtPosX.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPosX.ScrollBars = CType(resources.GetObject("txtPosX.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPosX.Size = CType(resources.GetObject("txtPosX.Size"), System.Drawing.Size)
        Me.txtPosX.TabIndex = CType(resources.GetObject("txtPosX.TabIndex"), Integer)
        Me.txtPosX.Text = resources.GetString("txtPosX.Text")
        Me.txtPosX.TextAlign = CType(resources.GetObject("txtPosX.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtPosX, resources.GetString("txtPosX.ToolTip"))
        Me.txtPosX.Visible = CType(resources.GetObject("txtPosX.Visible"), Boolean)
        Me.txtPosX.WordWrap = CType(resources.GetObject("txtPosX.WordWrap"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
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
        Me.LmShadowLine5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.LmShadowLine5, resources.GetString("LmShadowLine5.ToolTip"))
        Me.LmShadowLine5.Visible = CType(resources.GetObject("LmShadowLine5.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

#End Region

End Class
