Partial Class LMTabBranch
    Inherits System.Windows.Forms.UserControl

    'Note: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMTabBranch))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label43 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.butFile = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.butAnchor = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.butGadget = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.butEmail = New System.Windows.Forms.Button
        Me.butURL = New System.Windows.Forms.Button
        Me.butPage = New System.Windows.Forms.Button
        Me.butDelLink = New System.Windows.Forms.Button
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtLink = New LMUtilRes6.LMPathBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDelay = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.chkNewWindow = New System.Windows.Forms.CheckBox
        Me.PanelNewBrowser = New System.Windows.Forms.Panel
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkScrollbars = New System.Windows.Forms.CheckBox
        Me.chkMenuBar = New System.Windows.Forms.CheckBox
        Me.chkStatusBar = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtWindowName = New System.Windows.Forms.TextBox
        Me.chkToolBar = New System.Windows.Forms.CheckBox
        Me.chkDimension = New System.Windows.Forms.CheckBox
        Me.chkResizable = New System.Windows.Forms.CheckBox
        Me.PanWindow = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel8.SuspendLayout()
        Me.PanelNewBrowser.SuspendLayout()
        Me.PanWindow.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Magenta
        '
        'Label43
        '
        Me.Label43.AccessibleDescription = resources.GetString("Label43.AccessibleDescription")
        Me.Label43.AccessibleName = resources.GetString("Label43.AccessibleName")
        Me.Label43.Anchor = CType(resources.GetObject("Label43.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label43.AutoSize = CType(resources.GetObject("Label43.AutoSize"), Boolean)
        Me.Label43.Dock = CType(resources.GetObject("Label43.Dock"), System.Windows.Forms.DockStyle)
        Me.Label43.Enabled = CType(resources.GetObject("Label43.Enabled"), Boolean)
        Me.Label43.Font = CType(resources.GetObject("Label43.Font"), System.Drawing.Font)
        Me.Label43.Image = CType(resources.GetObject("Label43.Image"), System.Drawing.Image)
        Me.Label43.ImageAlign = CType(resources.GetObject("Label43.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label43.ImageIndex = CType(resources.GetObject("Label43.ImageIndex"), Integer)
        Me.Label43.ImeMode = CType(resources.GetObject("Label43.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label43.Location = CType(resources.GetObject("Label43.Location"), System.Drawing.Point)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = CType(resources.GetObject("Label43.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label43.Size = CType(resources.GetObject("Label43.Size"), System.Drawing.Size)
        Me.Label43.TabIndex = CType(resources.GetObject("Label43.TabIndex"), Integer)
        Me.Label43.Text = resources.GetString("Label43.Text")
        Me.Label43.TextAlign = CType(resources.GetObject("Label43.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        Me.Label43.Visible = CType(resources.GetObject("Label43.Visible"), Boolean)
        '
        'Panel8
        '
        Me.Panel8.AccessibleDescription = resources.GetString("Panel8.AccessibleDescription")
        Me.Panel8.AccessibleName = resources.GetString("Panel8.AccessibleName")
        Me.Panel8.Anchor = CType(resources.GetObject("Panel8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel8.AutoScroll = CType(resources.GetObject("Panel8.AutoScroll"), Boolean)
        Me.Panel8.AutoScrollMargin = CType(resources.GetObject("Panel8.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel8.AutoScrollMinSize = CType(resources.GetObject("Panel8.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.butFile)
        Me.Panel8.Controls.Add(Me.Label5)
        Me.Panel8.Controls.Add(Me.butAnchor)
        Me.Panel8.Controls.Add(Me.Label14)
        Me.Panel8.Controls.Add(Me.butGadget)
        Me.Panel8.Controls.Add(Me.Label13)
        Me.Panel8.Controls.Add(Me.Label12)
        Me.Panel8.Controls.Add(Me.Label11)
        Me.Panel8.Controls.Add(Me.Label10)
        Me.Panel8.Controls.Add(Me.butEmail)
        Me.Panel8.Controls.Add(Me.butURL)
        Me.Panel8.Controls.Add(Me.butPage)
        Me.Panel8.Dock = CType(resources.GetObject("Panel8.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel8.Enabled = CType(resources.GetObject("Panel8.Enabled"), Boolean)
        Me.Panel8.Font = CType(resources.GetObject("Panel8.Font"), System.Drawing.Font)
        Me.Panel8.ImeMode = CType(resources.GetObject("Panel8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel8.Location = CType(resources.GetObject("Panel8.Location"), System.Drawing.Point)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.RightToLeft = CType(resources.GetObject("Panel8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel8.Size = CType(resources.GetObject("Panel8.Size"), System.Drawing.Size)
        Me.Panel8.TabIndex = CType(resources.GetObject("Panel8.TabIndex"), Integer)
        Me.Panel8.Text = resources.GetString("Panel8.Text")
        Me.ToolTip1.SetToolTip(Me.Panel8, resources.GetString("Panel8.ToolTip"))
        Me.Panel8.Visible = CType(resources.GetObject("Panel8.Visible"), Boolean)
        '
        'butFile
        '
        Me.butFile.AccessibleDescription = resources.GetString("butFile.AccessibleDescription")
        Me.butFile.AccessibleName = resources.GetString("butFile.AccessibleName")
        Me.butFile.Anchor = CType(resources.GetObject("butFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFile.BackgroundImage = CType(resources.GetObject("butFile.BackgroundImage"), System.Drawing.Image)
        Me.butFile.Dock = CType(resources.GetObject("butFile.Dock"), System.Windows.Forms.DockStyle)
        Me.butFile.Enabled = CType(resources.GetObject("butFile.Enabled"), Boolean)
        Me.butFile.FlatStyle = CType(resources.GetObject("butFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFile.Font = CType(resources.GetObject("butFile.Font"), System.Drawing.Font)
        Me.butFile.Image = CType(resources.GetObject("butFile.Image"), System.Drawing.Image)
        Me.butFile.ImageAlign = CType(resources.GetObject("butFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFile.ImageIndex = CType(resources.GetObject("butFile.ImageIndex"), Integer)
        Me.butFile.ImageList = Me.ImageUtilList
        Me.butFile.ImeMode = CType(resources.GetObject("butFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFile.Location = CType(resources.GetObject("butFile.Location"), System.Drawing.Point)
        Me.butFile.Name = "butFile"
        Me.butFile.RightToLeft = CType(resources.GetObject("butFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFile.Size = CType(resources.GetObject("butFile.Size"), System.Drawing.Size)
        Me.butFile.TabIndex = CType(resources.GetObject("butFile.TabIndex"), Integer)
        Me.butFile.Text = resources.GetString("butFile.Text")
        Me.butFile.TextAlign = CType(resources.GetObject("butFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butFile, resources.GetString("butFile.ToolTip"))
        Me.butFile.Visible = CType(resources.GetObject("butFile.Visible"), Boolean)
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
        'butAnchor
        '
        Me.butAnchor.AccessibleDescription = resources.GetString("butAnchor.AccessibleDescription")
        Me.butAnchor.AccessibleName = resources.GetString("butAnchor.AccessibleName")
        Me.butAnchor.Anchor = CType(resources.GetObject("butAnchor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAnchor.BackgroundImage = CType(resources.GetObject("butAnchor.BackgroundImage"), System.Drawing.Image)
        Me.butAnchor.Dock = CType(resources.GetObject("butAnchor.Dock"), System.Windows.Forms.DockStyle)
        Me.butAnchor.Enabled = CType(resources.GetObject("butAnchor.Enabled"), Boolean)
        Me.butAnchor.FlatStyle = CType(resources.GetObject("butAnchor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAnchor.Font = CType(resources.GetObject("butAnchor.Font"), System.Drawing.Font)
        Me.butAnchor.Image = CType(resources.GetObject("butAnchor.Image"), System.Drawing.Image)
        Me.butAnchor.ImageAlign = CType(resources.GetObject("butAnchor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAnchor.ImageIndex = CType(resources.GetObject("butAnchor.ImageIndex"), Integer)
        Me.butAnchor.ImageList = Me.ImageUtilList
        Me.butAnchor.ImeMode = CType(resources.GetObject("butAnchor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAnchor.Location = CType(resources.GetObject("butAnchor.Location"), System.Drawing.Point)
        Me.butAnchor.Name = "butAnchor"
        Me.butAnchor.RightToLeft = CType(resources.GetObject("butAnchor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAnchor.Size = CType(resources.GetObject("butAnchor.Size"), System.Drawing.Size)
        Me.butAnchor.TabIndex = CType(resources.GetObject("butAnchor.TabIndex"), Integer)
        Me.butAnchor.Text = resources.GetString("butAnchor.Text")
        Me.butAnchor.TextAlign = CType(resources.GetObject("butAnchor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butAnchor, resources.GetString("butAnchor.ToolTip"))
        Me.butAnchor.Visible = CType(resources.GetObject("butAnchor.Visible"), Boolean)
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
        'butGadget
        '
        Me.butGadget.AccessibleDescription = resources.GetString("butGadget.AccessibleDescription")
        Me.butGadget.AccessibleName = resources.GetString("butGadget.AccessibleName")
        Me.butGadget.Anchor = CType(resources.GetObject("butGadget.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butGadget.BackgroundImage = CType(resources.GetObject("butGadget.BackgroundImage"), System.Drawing.Image)
        Me.butGadget.Dock = CType(resources.GetObject("butGadget.Dock"), System.Windows.Forms.DockStyle)
        Me.butGadget.Enabled = CType(resources.GetObject("butGadget.Enabled"), Boolean)
        Me.butGadget.FlatStyle = CType(resources.GetObject("butGadget.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butGadget.Font = CType(resources.GetObject("butGadget.Font"), System.Drawing.Font)
        Me.butGadget.Image = CType(resources.GetObject("butGadget.Image"), System.Drawing.Image)
        Me.butGadget.ImageAlign = CType(resources.GetObject("butGadget.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butGadget.ImageIndex = CType(resources.GetObject("butGadget.ImageIndex"), Integer)
        Me.butGadget.ImageList = Me.ImageUtilList
        Me.butGadget.ImeMode = CType(resources.GetObject("butGadget.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butGadget.Location = CType(resources.GetObject("butGadget.Location"), System.Drawing.Point)
        Me.butGadget.Name = "butGadget"
        Me.butGadget.RightToLeft = CType(resources.GetObject("butGadget.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butGadget.Size = CType(resources.GetObject("butGadget.Size"), System.Drawing.Size)
        Me.butGadget.TabIndex = CType(resources.GetObject("butGadget.TabIndex"), Integer)
        Me.butGadget.Text = resources.GetString("butGadget.Text")
        Me.butGadget.TextAlign = CType(resources.GetObject("butGadget.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butGadget, resources.GetString("butGadget.ToolTip"))
        Me.butGadget.Visible = CType(resources.GetObject("butGadget.Visible"), Boolean)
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
        'butEmail
        '
        Me.butEmail.AccessibleDescription = resources.GetString("butEmail.AccessibleDescription")
        Me.butEmail.AccessibleName = resources.GetString("butEmail.AccessibleName")
        Me.butEmail.Anchor = CType(resources.GetObject("butEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butEmail.BackgroundImage = CType(resources.GetObject("butEmail.BackgroundImage"), System.Drawing.Image)
        Me.butEmail.Dock = CType(resources.GetObject("butEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.butEmail.Enabled = CType(resources.GetObject("butEmail.Enabled"), Boolean)
        Me.butEmail.FlatStyle = CType(resources.GetObject("butEmail.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butEmail.Font = CType(resources.GetObject("butEmail.Font"), System.Drawing.Font)
        Me.butEmail.Image = CType(resources.GetObject("butEmail.Image"), System.Drawing.Image)
        Me.butEmail.ImageAlign = CType(resources.GetObject("butEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butEmail.ImageIndex = CType(resources.GetObject("butEmail.ImageIndex"), Integer)
        Me.butEmail.ImageList = Me.ImageUtilList
        Me.butEmail.ImeMode = CType(resources.GetObject("butEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butEmail.Location = CType(resources.GetObject("butEmail.Location"), System.Drawing.Point)
        Me.butEmail.Name = "butEmail"
        Me.butEmail.RightToLeft = CType(resources.GetObject("butEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butEmail.Size = CType(resources.GetObject("butEmail.Size"), System.Drawing.Size)
        Me.butEmail.TabIndex = CType(resources.GetObject("butEmail.TabIndex"), Integer)
        Me.butEmail.Text = resources.GetString("butEmail.Text")
        Me.butEmail.TextAlign = CType(resources.GetObject("butEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butEmail, resources.GetString("butEmail.ToolTip"))
        Me.butEmail.Visible = CType(resources.GetObject("butEmail.Visible"), Boolean)
        '
        'butURL
        '
        Me.butURL.AccessibleDescription = resources.GetString("butURL.AccessibleDescription")
        Me.butURL.AccessibleName = resources.GetString("butURL.AccessibleName")
        Me.butURL.Anchor = CType(resources.GetObject("butURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butURL.BackgroundImage = CType(resources.GetObject("butURL.BackgroundImage"), System.Drawing.Image)
        Me.butURL.Dock = CType(resources.GetObject("butURL.Dock"), System.Windows.Forms.DockStyle)
        Me.butURL.Enabled = CType(resources.GetObject("butURL.Enabled"), Boolean)
        Me.butURL.FlatStyle = CType(resources.GetObject("butURL.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butURL.Font = CType(resources.GetObject("butURL.Font"), System.Drawing.Font)
        Me.butURL.Image = CType(resources.GetObject("butURL.Image"), System.Drawing.Image)
        Me.butURL.ImageAlign = CType(resources.GetObject("butURL.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butURL.ImageIndex = CType(resources.GetObject("butURL.ImageIndex"), Integer)
        Me.butURL.ImageList = Me.ImageUtilList
        Me.butURL.ImeMode = CType(resources.GetObject("butURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butURL.Location = CType(resources.GetObject("butURL.Location"), System.Drawing.Point)
        Me.butURL.Name = "butURL"
        Me.butURL.RightToLeft = CType(resources.GetObject("butURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butURL.Size = CType(resources.GetObject("butURL.Size"), System.Drawing.Size)
        Me.butURL.TabIndex = CType(resources.GetObject("butURL.TabIndex"), Integer)
        Me.butURL.Text = resources.GetString("butURL.Text")
        Me.butURL.TextAlign = CType(resources.GetObject("butURL.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butURL, resources.GetString("butURL.ToolTip"))
        Me.butURL.Visible = CType(resources.GetObject("butURL.Visible"), Boolean)
        '
        'butPage
        '
        Me.butPage.AccessibleDescription = resources.GetString("butPage.AccessibleDescription")
        Me.butPage.AccessibleName = resources.GetString("butPage.AccessibleName")
        Me.butPage.Anchor = CType(resources.GetObject("butPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butPage.BackgroundImage = CType(resources.GetObject("butPage.BackgroundImage"), System.Drawing.Image)
        Me.butPage.Dock = CType(resources.GetObject("butPage.Dock"), System.Windows.Forms.DockStyle)
        Me.butPage.Enabled = CType(resources.GetObject("butPage.Enabled"), Boolean)
        Me.butPage.FlatStyle = CType(resources.GetObject("butPage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butPage.Font = CType(resources.GetObject("butPage.Font"), System.Drawing.Font)
        Me.butPage.Image = CType(resources.GetObject("butPage.Image"), System.Drawing.Image)
        Me.butPage.ImageAlign = CType(resources.GetObject("butPage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butPage.ImageIndex = CType(resources.GetObject("butPage.ImageIndex"), Integer)
        Me.butPage.ImageList = Me.ImageUtilList
        Me.butPage.ImeMode = CType(resources.GetObject("butPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butPage.Location = CType(resources.GetObject("butPage.Location"), System.Drawing.Point)
        Me.butPage.Name = "butPage"
        Me.butPage.RightToLeft = CType(resources.GetObject("butPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butPage.Size = CType(resources.GetObject("butPage.Size"), System.Drawing.Size)
        Me.butPage.TabIndex = CType(resources.GetObject("butPage.TabIndex"), Integer)
        Me.butPage.Text = resources.GetString("butPage.Text")
        Me.butPage.TextAlign = CType(resources.GetObject("butPage.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butPage, resources.GetString("butPage.ToolTip"))
        Me.butPage.Visible = CType(resources.GetObject("butPage.Visible"), Boolean)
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
        'txtLink
        '
        Me.txtLink.AccessibleDescription = resources.GetString("txtLink.AccessibleDescription")
        Me.txtLink.AccessibleName = resources.GetString("txtLink.AccessibleName")
        Me.txtLink.Anchor = CType(resources.GetObject("txtLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLink.AutoScroll = CType(resources.GetObject("txtLink.AutoScroll"), Boolean)
        Me.txtLink.AutoScrollMargin = CType(resources.GetObject("txtLink.AutoScrollMargin"), System.Drawing.Size)
        Me.txtLink.AutoScrollMinSize = CType(resources.GetObject("txtLink.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtLink.BackgroundImage = CType(resources.GetObject("txtLink.BackgroundImage"), System.Drawing.Image)
        Me.txtLink.Dock = CType(resources.GetObject("txtLink.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLink.Enabled = CType(resources.GetObject("txtLink.Enabled"), Boolean)
        Me.txtLink.Font = CType(resources.GetObject("txtLink.Font"), System.Drawing.Font)
        Me.txtLink.ImeMode = CType(resources.GetObject("txtLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLink.Location = CType(resources.GetObject("txtLink.Location"), System.Drawing.Point)
        Me.txtLink.Name = "txtLink"
        Me.txtLink.RightToLeft = CType(resources.GetObject("txtLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLink.Size = CType(resources.GetObject("txtLink.Size"), System.Drawing.Size)
        Me.txtLink.TabIndex = CType(resources.GetObject("txtLink.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtLink, resources.GetString("txtLink.ToolTip"))
        Me.txtLink.Visible = CType(resources.GetObject("txtLink.Visible"), Boolean)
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
        'txtDelay
        '
        Me.txtDelay.AccessibleDescription = resources.GetString("txtDelay.AccessibleDescription")
        Me.txtDelay.AccessibleName = resources.GetString("txtDelay.AccessibleName")
        Me.txtDelay.Anchor = CType(resources.GetObject("txtDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDelay.AutoSize = CType(resources.GetObject("txtDelay.AutoSize"), Boolean)
        Me.txtDelay.BackgroundImage = CType(resources.GetObject("txtDelay.BackgroundImage"), System.Drawing.Image)
        Me.txtDelay.Dock = CType(resources.GetObject("txtDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDelay.Enabled = CType(resources.GetObject("txtDelay.Enabled"), Boolean)
        Me.txtDelay.Font = CType(resources.GetObject("txtDelay.Font"), System.Drawing.Font)
        Me.txtDelay.ImeMode = CType(resources.GetObject("txtDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDelay.Location = CType(resources.GetObject("txtDelay.Location"), System.Drawing.Point)
        Me.txtDelay.MaxLength = CType(resources.GetObject("txtDelay.MaxLength"), Integer)
        Me.txtDelay.Multiline = CType(resources.GetObject("txtDelay.Multiline"), Boolean)
        Me.txtDelay.Name = "txtDelay"
        Me.txtDelay.PasswordChar = CType(resources.GetObject("txtDelay.PasswordChar"), Char)
        Me.txtDelay.RightToLeft = CType(resources.GetObject("txtDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDelay.ScrollBars = CType(resources.GetObject("txtDelay.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDelay.Size = CType(resources.GetObject("txtDelay.Size"), System.Drawing.Size)
        Me.txtDelay.TabIndex = CType(resources.GetObject("txtDelay.TabIndex"), Integer)
        Me.txtDelay.Text = resources.GetString("txtDelay.Text")
        Me.txtDelay.TextAlign = CType(resources.GetObject("txtDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtDelay, resources.GetString("txtDelay.ToolTip"))
        Me.txtDelay.Visible = CType(resources.GetObject("txtDelay.Visible"), Boolean)
        Me.txtDelay.WordWrap = CType(resources.GetObject("txtDelay.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.LmShadowLine2, resources.GetString("LmShadowLine2.ToolTip"))
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
        '
        'chkNewWindow
        '
        Me.chkNewWindow.AccessibleDescription = resources.GetString("chkNewWindow.AccessibleDescription")
        Me.chkNewWindow.AccessibleName = resources.GetString("chkNewWindow.AccessibleName")
        Me.chkNewWindow.Anchor = CType(resources.GetObject("chkNewWindow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkNewWindow.Appearance = CType(resources.GetObject("chkNewWindow.Appearance"), System.Windows.Forms.Appearance)
        Me.chkNewWindow.BackgroundImage = CType(resources.GetObject("chkNewWindow.BackgroundImage"), System.Drawing.Image)
        Me.chkNewWindow.CheckAlign = CType(resources.GetObject("chkNewWindow.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkNewWindow.Dock = CType(resources.GetObject("chkNewWindow.Dock"), System.Windows.Forms.DockStyle)
        Me.chkNewWindow.Enabled = CType(resources.GetObject("chkNewWindow.Enabled"), Boolean)
        Me.chkNewWindow.FlatStyle = CType(resources.GetObject("chkNewWindow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkNewWindow.Font = CType(resources.GetObject("chkNewWindow.Font"), System.Drawing.Font)
        Me.chkNewWindow.Image = CType(resources.GetObject("chkNewWindow.Image"), System.Drawing.Image)
        Me.chkNewWindow.ImageAlign = CType(resources.GetObject("chkNewWindow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkNewWindow.ImageIndex = CType(resources.GetObject("chkNewWindow.ImageIndex"), Integer)
        Me.chkNewWindow.ImeMode = CType(resources.GetObject("chkNewWindow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkNewWindow.Location = CType(resources.GetObject("chkNewWindow.Location"), System.Drawing.Point)
        Me.chkNewWindow.Name = "chkNewWindow"
        Me.chkNewWindow.RightToLeft = CType(resources.GetObject("chkNewWindow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkNewWindow.Size = CType(resources.GetObject("chkNewWindow.Size"), System.Drawing.Size)
        Me.chkNewWindow.TabIndex = CType(resources.GetObject("chkNewWindow.TabIndex"), Integer)
        Me.chkNewWindow.Text = resources.GetString("chkNewWindow.Text")
        Me.chkNewWindow.TextAlign = CType(resources.GetObject("chkNewWindow.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkNewWindow, resources.GetString("chkNewWindow.ToolTip"))
        Me.chkNewWindow.Visible = CType(resources.GetObject("chkNewWindow.Visible"), Boolean)
        '
        'PanelNewBrowser
        '
        Me.PanelNewBrowser.AccessibleDescription = resources.GetString("PanelNewBrowser.AccessibleDescription")
        Me.PanelNewBrowser.AccessibleName = resources.GetString("PanelNewBrowser.AccessibleName")
        Me.PanelNewBrowser.Anchor = CType(resources.GetObject("PanelNewBrowser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelNewBrowser.AutoScroll = CType(resources.GetObject("PanelNewBrowser.AutoScroll"), Boolean)
        Me.PanelNewBrowser.AutoScrollMargin = CType(resources.GetObject("PanelNewBrowser.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelNewBrowser.AutoScrollMinSize = CType(resources.GetObject("PanelNewBrowser.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelNewBrowser.BackgroundImage = CType(resources.GetObject("PanelNewBrowser.BackgroundImage"), System.Drawing.Image)
        Me.PanelNewBrowser.Controls.Add(Me.txtWidth)
        Me.PanelNewBrowser.Controls.Add(Me.txtHeight)
        Me.PanelNewBrowser.Controls.Add(Me.Label6)
        Me.PanelNewBrowser.Controls.Add(Me.Label7)
        Me.PanelNewBrowser.Controls.Add(Me.chkScrollbars)
        Me.PanelNewBrowser.Controls.Add(Me.chkMenuBar)
        Me.PanelNewBrowser.Controls.Add(Me.chkStatusBar)
        Me.PanelNewBrowser.Controls.Add(Me.Label8)
        Me.PanelNewBrowser.Controls.Add(Me.txtWindowName)
        Me.PanelNewBrowser.Controls.Add(Me.chkToolBar)
        Me.PanelNewBrowser.Controls.Add(Me.chkDimension)
        Me.PanelNewBrowser.Controls.Add(Me.chkResizable)
        Me.PanelNewBrowser.Dock = CType(resources.GetObject("PanelNewBrowser.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelNewBrowser.Enabled = CType(resources.GetObject("PanelNewBrowser.Enabled"), Boolean)
        Me.PanelNewBrowser.Font = CType(resources.GetObject("PanelNewBrowser.Font"), System.Drawing.Font)
        Me.PanelNewBrowser.ImeMode = CType(resources.GetObject("PanelNewBrowser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelNewBrowser.Location = CType(resources.GetObject("PanelNewBrowser.Location"), System.Drawing.Point)
        Me.PanelNewBrowser.Name = "PanelNewBrowser"
        Me.PanelNewBrowser.RightToLeft = CType(resources.GetObject("PanelNewBrowser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelNewBrowser.Size = CType(resources.GetObject("PanelNewBrowser.Size"), System.Drawing.Size)
        Me.PanelNewBrowser.TabIndex = CType(resources.GetObject("PanelNewBrowser.TabIndex"), Integer)
        Me.PanelNewBrowser.Text = resources.GetString("PanelNewBrowser.Text")
        Me.ToolTip1.SetToolTip(Me.PanelNewBrowser, resources.GetString("PanelNewBrowser.ToolTip"))
        Me.PanelNewBrowser.Visible = CType(resources.GetObject("PanelNewBrowser.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.txtWidth, resources.GetString("txtWidth.ToolTip"))
        Me.txtWidth.Visible = CType(resources.GetObject("txtWidth.Visible"), Boolean)
        Me.txtWidth.WordWrap = CType(resources.GetObject("txtWidth.WordWrap"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.txtHeight, resources.GetString("txtHeight.ToolTip"))
        Me.txtHeight.Visible = CType(resources.GetObject("txtHeight.Visible"), Boolean)
        Me.txtHeight.WordWrap = CType(resources.GetObject("txtHeight.WordWrap"), Boolean)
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
        'chkScrollbars
        '
        Me.chkScrollbars.AccessibleDescription = resources.GetString("chkScrollbars.AccessibleDescription")
        Me.chkScrollbars.AccessibleName = resources.GetString("chkScrollbars.AccessibleName")
        Me.chkScrollbars.Anchor = CType(resources.GetObject("chkScrollbars.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkScrollbars.Appearance = CType(resources.GetObject("chkScrollbars.Appearance"), System.Windows.Forms.Appearance)
        Me.chkScrollbars.BackgroundImage = CType(resources.GetObject("chkScrollbars.BackgroundImage"), System.Drawing.Image)
        Me.chkScrollbars.CheckAlign = CType(resources.GetObject("chkScrollbars.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkScrollbars.Checked = True
        Me.chkScrollbars.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkScrollbars.Dock = CType(resources.GetObject("chkScrollbars.Dock"), System.Windows.Forms.DockStyle)
        Me.chkScrollbars.Enabled = CType(resources.GetObject("chkScrollbars.Enabled"), Boolean)
        Me.chkScrollbars.FlatStyle = CType(resources.GetObject("chkScrollbars.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkScrollbars.Font = CType(resources.GetObject("chkScrollbars.Font"), System.Drawing.Font)
        Me.chkScrollbars.Image = CType(resources.GetObject("chkScrollbars.Image"), System.Drawing.Image)
        Me.chkScrollbars.ImageAlign = CType(resources.GetObject("chkScrollbars.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkScrollbars.ImageIndex = CType(resources.GetObject("chkScrollbars.ImageIndex"), Integer)
        Me.chkScrollbars.ImeMode = CType(resources.GetObject("chkScrollbars.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkScrollbars.Location = CType(resources.GetObject("chkScrollbars.Location"), System.Drawing.Point)
        Me.chkScrollbars.Name = "chkScrollbars"
        Me.chkScrollbars.RightToLeft = CType(resources.GetObject("chkScrollbars.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkScrollbars.Size = CType(resources.GetObject("chkScrollbars.Size"), System.Drawing.Size)
        Me.chkScrollbars.TabIndex = CType(resources.GetObject("chkScrollbars.TabIndex"), Integer)
        Me.chkScrollbars.Text = resources.GetString("chkScrollbars.Text")
        Me.chkScrollbars.TextAlign = CType(resources.GetObject("chkScrollbars.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkScrollbars, resources.GetString("chkScrollbars.ToolTip"))
        Me.chkScrollbars.Visible = CType(resources.GetObject("chkScrollbars.Visible"), Boolean)
        '
        'chkMenuBar
        '
        Me.chkMenuBar.AccessibleDescription = resources.GetString("chkMenuBar.AccessibleDescription")
        Me.chkMenuBar.AccessibleName = resources.GetString("chkMenuBar.AccessibleName")
        Me.chkMenuBar.Anchor = CType(resources.GetObject("chkMenuBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkMenuBar.Appearance = CType(resources.GetObject("chkMenuBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkMenuBar.BackgroundImage = CType(resources.GetObject("chkMenuBar.BackgroundImage"), System.Drawing.Image)
        Me.chkMenuBar.CheckAlign = CType(resources.GetObject("chkMenuBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkMenuBar.Checked = True
        Me.chkMenuBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMenuBar.Dock = CType(resources.GetObject("chkMenuBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkMenuBar.Enabled = CType(resources.GetObject("chkMenuBar.Enabled"), Boolean)
        Me.chkMenuBar.FlatStyle = CType(resources.GetObject("chkMenuBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkMenuBar.Font = CType(resources.GetObject("chkMenuBar.Font"), System.Drawing.Font)
        Me.chkMenuBar.Image = CType(resources.GetObject("chkMenuBar.Image"), System.Drawing.Image)
        Me.chkMenuBar.ImageAlign = CType(resources.GetObject("chkMenuBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkMenuBar.ImageIndex = CType(resources.GetObject("chkMenuBar.ImageIndex"), Integer)
        Me.chkMenuBar.ImeMode = CType(resources.GetObject("chkMenuBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkMenuBar.Location = CType(resources.GetObject("chkMenuBar.Location"), System.Drawing.Point)
        Me.chkMenuBar.Name = "chkMenuBar"
        Me.chkMenuBar.RightToLeft = CType(resources.GetObject("chkMenuBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkMenuBar.Size = CType(resources.GetObject("chkMenuBar.Size"), System.Drawing.Size)
        Me.chkMenuBar.TabIndex = CType(resources.GetObject("chkMenuBar.TabIndex"), Integer)
        Me.chkMenuBar.Text = resources.GetString("chkMenuBar.Text")
        Me.chkMenuBar.TextAlign = CType(resources.GetObject("chkMenuBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkMenuBar, resources.GetString("chkMenuBar.ToolTip"))
        Me.chkMenuBar.Visible = CType(resources.GetObject("chkMenuBar.Visible"), Boolean)
        '
        'chkStatusBar
        '
        Me.chkStatusBar.AccessibleDescription = resources.GetString("chkStatusBar.AccessibleDescription")
        Me.chkStatusBar.AccessibleName = resources.GetString("chkStatusBar.AccessibleName")
        Me.chkStatusBar.Anchor = CType(resources.GetObject("chkStatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkStatusBar.Appearance = CType(resources.GetObject("chkStatusBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkStatusBar.BackgroundImage = CType(resources.GetObject("chkStatusBar.BackgroundImage"), System.Drawing.Image)
        Me.chkStatusBar.CheckAlign = CType(resources.GetObject("chkStatusBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkStatusBar.Checked = True
        Me.chkStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStatusBar.Dock = CType(resources.GetObject("chkStatusBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkStatusBar.Enabled = CType(resources.GetObject("chkStatusBar.Enabled"), Boolean)
        Me.chkStatusBar.FlatStyle = CType(resources.GetObject("chkStatusBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkStatusBar.Font = CType(resources.GetObject("chkStatusBar.Font"), System.Drawing.Font)
        Me.chkStatusBar.Image = CType(resources.GetObject("chkStatusBar.Image"), System.Drawing.Image)
        Me.chkStatusBar.ImageAlign = CType(resources.GetObject("chkStatusBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkStatusBar.ImageIndex = CType(resources.GetObject("chkStatusBar.ImageIndex"), Integer)
        Me.chkStatusBar.ImeMode = CType(resources.GetObject("chkStatusBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkStatusBar.Location = CType(resources.GetObject("chkStatusBar.Location"), System.Drawing.Point)
        Me.chkStatusBar.Name = "chkStatusBar"
        Me.chkStatusBar.RightToLeft = CType(resources.GetObject("chkStatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkStatusBar.Size = CType(resources.GetObject("chkStatusBar.Size"), System.Drawing.Size)
        Me.chkStatusBar.TabIndex = CType(resources.GetObject("chkStatusBar.TabIndex"), Integer)
        Me.chkStatusBar.Text = resources.GetString("chkStatusBar.Text")
        Me.chkStatusBar.TextAlign = CType(resources.GetObject("chkStatusBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkStatusBar, resources.GetString("chkStatusBar.ToolTip"))
        Me.chkStatusBar.Visible = CType(resources.GetObject("chkStatusBar.Visible"), Boolean)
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
        'txtWindowName
        '
        Me.txtWindowName.AccessibleDescription = resources.GetString("txtWindowName.AccessibleDescription")
        Me.txtWindowName.AccessibleName = resources.GetString("txtWindowName.AccessibleName")
        Me.txtWindowName.Anchor = CType(resources.GetObject("txtWindowName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtWindowName.AutoSize = CType(resources.GetObject("txtWindowName.AutoSize"), Boolean)
        Me.txtWindowName.BackgroundImage = CType(resources.GetObject("txtWindowName.BackgroundImage"), System.Drawing.Image)
        Me.txtWindowName.Dock = CType(resources.GetObject("txtWindowName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtWindowName.Enabled = CType(resources.GetObject("txtWindowName.Enabled"), Boolean)
        Me.txtWindowName.Font = CType(resources.GetObject("txtWindowName.Font"), System.Drawing.Font)
        Me.txtWindowName.ImeMode = CType(resources.GetObject("txtWindowName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtWindowName.Location = CType(resources.GetObject("txtWindowName.Location"), System.Drawing.Point)
        Me.txtWindowName.MaxLength = CType(resources.GetObject("txtWindowName.MaxLength"), Integer)
        Me.txtWindowName.Multiline = CType(resources.GetObject("txtWindowName.Multiline"), Boolean)
        Me.txtWindowName.Name = "txtWindowName"
        Me.txtWindowName.PasswordChar = CType(resources.GetObject("txtWindowName.PasswordChar"), Char)
        Me.txtWindowName.RightToLeft = CType(resources.GetObject("txtWindowName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtWindowName.ScrollBars = CType(resources.GetObject("txtWindowName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtWindowName.Size = CType(resources.GetObject("txtWindowName.Size"), System.Drawing.Size)
        Me.txtWindowName.TabIndex = CType(resources.GetObject("txtWindowName.TabIndex"), Integer)
        Me.txtWindowName.Text = resources.GetString("txtWindowName.Text")
        Me.txtWindowName.TextAlign = CType(resources.GetObject("txtWindowName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtWindowName, resources.GetString("txtWindowName.ToolTip"))
        Me.txtWindowName.Visible = CType(resources.GetObject("txtWindowName.Visible"), Boolean)
        Me.txtWindowName.WordWrap = CType(resources.GetObject("txtWindowName.WordWrap"), Boolean)
        '
        'chkToolBar
        '
        Me.chkToolBar.AccessibleDescription = resources.GetString("chkToolBar.AccessibleDescription")
        Me.chkToolBar.AccessibleName = resources.GetString("chkToolBar.AccessibleName")
        Me.chkToolBar.Anchor = CType(resources.GetObject("chkToolBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkToolBar.Appearance = CType(resources.GetObject("chkToolBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkToolBar.BackgroundImage = CType(resources.GetObject("chkToolBar.BackgroundImage"), System.Drawing.Image)
        Me.chkToolBar.CheckAlign = CType(resources.GetObject("chkToolBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkToolBar.Checked = True
        Me.chkToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkToolBar.Dock = CType(resources.GetObject("chkToolBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkToolBar.Enabled = CType(resources.GetObject("chkToolBar.Enabled"), Boolean)
        Me.chkToolBar.FlatStyle = CType(resources.GetObject("chkToolBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkToolBar.Font = CType(resources.GetObject("chkToolBar.Font"), System.Drawing.Font)
        Me.chkToolBar.Image = CType(resources.GetObject("chkToolBar.Image"), System.Drawing.Image)
        Me.chkToolBar.ImageAlign = CType(resources.GetObject("chkToolBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkToolBar.ImageIndex = CType(resources.GetObject("chkToolBar.ImageIndex"), Integer)
        Me.chkToolBar.ImeMode = CType(resources.GetObject("chkToolBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkToolBar.Location = CType(resources.GetObject("chkToolBar.Location"), System.Drawing.Point)
        Me.chkToolBar.Name = "chkToolBar"
        Me.chkToolBar.RightToLeft = CType(resources.GetObject("chkToolBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkToolBar.Size = CType(resources.GetObject("chkToolBar.Size"), System.Drawing.Size)
        Me.chkToolBar.TabIndex = CType(resources.GetObject("chkToolBar.TabIndex"), Integer)
        Me.chkToolBar.Text = resources.GetString("chkToolBar.Text")
        Me.chkToolBar.TextAlign = CType(resources.GetObject("chkToolBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkToolBar, resources.GetString("chkToolBar.ToolTip"))
        Me.chkToolBar.Visible = CType(resources.GetObject("chkToolBar.Visible"), Boolean)
        '
        'chkDimension
        '
        Me.chkDimension.AccessibleDescription = resources.GetString("chkDimension.AccessibleDescription")
        Me.chkDimension.AccessibleName = resources.GetString("chkDimension.AccessibleName")
        Me.chkDimension.Anchor = CType(resources.GetObject("chkDimension.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDimension.Appearance = CType(resources.GetObject("chkDimension.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDimension.BackgroundImage = CType(resources.GetObject("chkDimension.BackgroundImage"), System.Drawing.Image)
        Me.chkDimension.CheckAlign = CType(resources.GetObject("chkDimension.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDimension.Dock = CType(resources.GetObject("chkDimension.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDimension.Enabled = CType(resources.GetObject("chkDimension.Enabled"), Boolean)
        Me.chkDimension.FlatStyle = CType(resources.GetObject("chkDimension.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDimension.Font = CType(resources.GetObject("chkDimension.Font"), System.Drawing.Font)
        Me.chkDimension.Image = CType(resources.GetObject("chkDimension.Image"), System.Drawing.Image)
        Me.chkDimension.ImageAlign = CType(resources.GetObject("chkDimension.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDimension.ImageIndex = CType(resources.GetObject("chkDimension.ImageIndex"), Integer)
        Me.chkDimension.ImeMode = CType(resources.GetObject("chkDimension.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDimension.Location = CType(resources.GetObject("chkDimension.Location"), System.Drawing.Point)
        Me.chkDimension.Name = "chkDimension"
        Me.chkDimension.RightToLeft = CType(resources.GetObject("chkDimension.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDimension.Size = CType(resources.GetObject("chkDimension.Size"), System.Drawing.Size)
        Me.chkDimension.TabIndex = CType(resources.GetObject("chkDimension.TabIndex"), Integer)
        Me.chkDimension.Text = resources.GetString("chkDimension.Text")
        Me.chkDimension.TextAlign = CType(resources.GetObject("chkDimension.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkDimension, resources.GetString("chkDimension.ToolTip"))
        Me.chkDimension.Visible = CType(resources.GetObject("chkDimension.Visible"), Boolean)
        '
        'chkResizable
        '
        Me.chkResizable.AccessibleDescription = resources.GetString("chkResizable.AccessibleDescription")
        Me.chkResizable.AccessibleName = resources.GetString("chkResizable.AccessibleName")
        Me.chkResizable.Anchor = CType(resources.GetObject("chkResizable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkResizable.Appearance = CType(resources.GetObject("chkResizable.Appearance"), System.Windows.Forms.Appearance)
        Me.chkResizable.BackgroundImage = CType(resources.GetObject("chkResizable.BackgroundImage"), System.Drawing.Image)
        Me.chkResizable.CheckAlign = CType(resources.GetObject("chkResizable.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkResizable.Checked = True
        Me.chkResizable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkResizable.Dock = CType(resources.GetObject("chkResizable.Dock"), System.Windows.Forms.DockStyle)
        Me.chkResizable.Enabled = CType(resources.GetObject("chkResizable.Enabled"), Boolean)
        Me.chkResizable.FlatStyle = CType(resources.GetObject("chkResizable.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkResizable.Font = CType(resources.GetObject("chkResizable.Font"), System.Drawing.Font)
        Me.chkResizable.Image = CType(resources.GetObject("chkResizable.Image"), System.Drawing.Image)
        Me.chkResizable.ImageAlign = CType(resources.GetObject("chkResizable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkResizable.ImageIndex = CType(resources.GetObject("chkResizable.ImageIndex"), Integer)
        Me.chkResizable.ImeMode = CType(resources.GetObject("chkResizable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkResizable.Location = CType(resources.GetObject("chkResizable.Location"), System.Drawing.Point)
        Me.chkResizable.Name = "chkResizable"
        Me.chkResizable.RightToLeft = CType(resources.GetObject("chkResizable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkResizable.Size = CType(resources.GetObject("chkResizable.Size"), System.Drawing.Size)
        Me.chkResizable.TabIndex = CType(resources.GetObject("chkResizable.TabIndex"), Integer)
        Me.chkResizable.Text = resources.GetString("chkResizable.Text")
        Me.chkResizable.TextAlign = CType(resources.GetObject("chkResizable.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkResizable, resources.GetString("chkResizable.ToolTip"))
        Me.chkResizable.Visible = CType(resources.GetObject("chkResizable.Visible"), Boolean)
        '
        'PanWindow
        '
        Me.PanWindow.AccessibleDescription = resources.GetString("PanWindow.AccessibleDescription")
        Me.PanWindow.AccessibleName = resources.GetString("PanWindow.AccessibleName")
        Me.PanWindow.Anchor = CType(resources.GetObject("PanWindow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanWindow.AutoScroll = CType(resources.GetObject("PanWindow.AutoScroll"), Boolean)
        Me.PanWindow.AutoScrollMargin = CType(resources.GetObject("PanWindow.AutoScrollMargin"), System.Drawing.Size)
        Me.PanWindow.AutoScrollMinSize = CType(resources.GetObject("PanWindow.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanWindow.BackgroundImage = CType(resources.GetObject("PanWindow.BackgroundImage"), System.Drawing.Image)
        Me.PanWindow.Controls.Add(Me.chkNewWindow)
        Me.PanWindow.Controls.Add(Me.Label1)
        Me.PanWindow.Controls.Add(Me.LmShadowLine2)
        Me.PanWindow.Controls.Add(Me.PanelNewBrowser)
        Me.PanWindow.Dock = CType(resources.GetObject("PanWindow.Dock"), System.Windows.Forms.DockStyle)
        Me.PanWindow.Enabled = CType(resources.GetObject("PanWindow.Enabled"), Boolean)
        Me.PanWindow.Font = CType(resources.GetObject("PanWindow.Font"), System.Drawing.Font)
        Me.PanWindow.ImeMode = CType(resources.GetObject("PanWindow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanWindow.Location = CType(resources.GetObject("PanWindow.Location"), System.Drawing.Point)
        Me.PanWindow.Name = "PanWindow"
        Me.PanWindow.RightToLeft = CType(resources.GetObject("PanWindow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanWindow.Size = CType(resources.GetObject("PanWindow.Size"), System.Drawing.Size)
        Me.PanWindow.TabIndex = CType(resources.GetObject("PanWindow.TabIndex"), Integer)
        Me.PanWindow.Text = resources.GetString("PanWindow.Text")
        Me.ToolTip1.SetToolTip(Me.PanWindow, resources.GetString("PanWindow.ToolTip"))
        Me.PanWindow.Visible = CType(resources.GetObject("PanWindow.Visible"), Boolean)
        '
        'LMTabBranch
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.PanWindow)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtDelay)
        Me.Controls.Add(Me.txtLink)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.butDelLink)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "LMTabBranch"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel8.ResumeLayout(False)
        Me.PanelNewBrowser.ResumeLayout(False)
        Me.PanWindow.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
