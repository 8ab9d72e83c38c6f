Partial Class UCTextProps
    Inherits System.Windows.Forms.UserControl

    'La méthode substituée Dispose du composant pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkTransBordure As System.Windows.Forms.CheckBox
    Friend WithEvents txtEpaisseur As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents panFrameColor As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents butColBordure As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents panBackColor As System.Windows.Forms.Panel
    Friend WithEvents butColFond As System.Windows.Forms.Button
    Friend WithEvents chkTransFond As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCTextProps))
        Me.chkTransBordure = New System.Windows.Forms.CheckBox()
        Me.txtEpaisseur = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.panFrameColor = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.butColBordure = New System.Windows.Forms.Button()
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.panBackColor = New System.Windows.Forms.Panel()
        Me.butColFond = New System.Windows.Forms.Button()
        Me.chkTransFond = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'chkTransBordure
        '
        Me.chkTransBordure.AccessibleDescription = resources.GetString("chkTransBordure.AccessibleDescription")
        Me.chkTransBordure.AccessibleName = resources.GetString("chkTransBordure.AccessibleName")
        Me.chkTransBordure.Anchor = CType(resources.GetObject("chkTransBordure.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkTransBordure.Appearance = CType(resources.GetObject("chkTransBordure.Appearance"), System.Windows.Forms.Appearance)
        Me.chkTransBordure.BackgroundImage = CType(resources.GetObject("chkTransBordure.BackgroundImage"), System.Drawing.Image)
        Me.chkTransBordure.CheckAlign = CType(resources.GetObject("chkTransBordure.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkTransBordure.Dock = CType(resources.GetObject("chkTransBordure.Dock"), System.Windows.Forms.DockStyle)
        Me.chkTransBordure.Enabled = CType(resources.GetObject("chkTransBordure.Enabled"), Boolean)
        Me.chkTransBordure.FlatStyle = CType(resources.GetObject("chkTransBordure.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkTransBordure.Font = CType(resources.GetObject("chkTransBordure.Font"), System.Drawing.Font)
        Me.chkTransBordure.Image = CType(resources.GetObject("chkTransBordure.Image"), System.Drawing.Image)
        Me.chkTransBordure.ImageAlign = CType(resources.GetObject("chkTransBordure.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkTransBordure.ImageIndex = CType(resources.GetObject("chkTransBordure.ImageIndex"), Integer)
        Me.chkTransBordure.ImeMode = CType(resources.GetObject("chkTransBordure.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkTransBordure.Location = CType(resources.GetObject("chkTransBordure.Location"), System.Drawing.Point)
        Me.chkTransBordure.Name = "chkTransBordure"
        Me.chkTransBordure.RightToLeft = CType(resources.GetObject("chkTransBordure.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkTransBordure.Size = CType(resources.GetObject("chkTransBordure.Size"), System.Drawing.Size)
        Me.chkTransBordure.TabIndex = CType(resources.GetObject("chkTransBordure.TabIndex"), Integer)
        Me.chkTransBordure.Text = resources.GetString("chkTransBordure.Text")
        Me.chkTransBordure.TextAlign = CType(resources.GetObject("chkTransBordure.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkTransBordure, resources.GetString("chkTransBordure.ToolTip"))
        Me.chkTransBordure.Visible = CType(resources.GetObject("chkTransBordure.Visible"), Boolean)
        '
        'txtEpaisseur
        '
        Me.txtEpaisseur.AccessibleDescription = resources.GetString("txtEpaisseur.AccessibleDescription")
        Me.txtEpaisseur.AccessibleName = resources.GetString("txtEpaisseur.AccessibleName")
        Me.txtEpaisseur.Anchor = CType(resources.GetObject("txtEpaisseur.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEpaisseur.AutoSize = CType(resources.GetObject("txtEpaisseur.AutoSize"), Boolean)
        Me.txtEpaisseur.BackgroundImage = CType(resources.GetObject("txtEpaisseur.BackgroundImage"), System.Drawing.Image)
        Me.txtEpaisseur.Dock = CType(resources.GetObject("txtEpaisseur.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEpaisseur.Enabled = CType(resources.GetObject("txtEpaisseur.Enabled"), Boolean)
        Me.txtEpaisseur.Font = CType(resources.GetObject("txtEpaisseur.Font"), System.Drawing.Font)
        Me.txtEpaisseur.ImeMode = CType(resources.GetObject("txtEpaisseur.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEpaisseur.Location = CType(resources.GetObject("txtEpaisseur.Location"), System.Drawing.Point)
        Me.txtEpaisseur.MaxLength = CType(resources.GetObject("txtEpaisseur.MaxLength"), Integer)
        Me.txtEpaisseur.Multiline = CType(resources.GetObject("txtEpaisseur.Multiline"), Boolean)
        Me.txtEpaisseur.Name = "txtEpaisseur"
        Me.txtEpaisseur.PasswordChar = CType(resources.GetObject("txtEpaisseur.PasswordChar"), Char)
        Me.txtEpaisseur.RightToLeft = CType(resources.GetObject("txtEpaisseur.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEpaisseur.ScrollBars = CType(resources.GetObject("txtEpaisseur.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEpaisseur.Size = CType(resources.GetObject("txtEpaisseur.Size"), System.Drawing.Size)
        Me.txtEpaisseur.TabIndex = CType(resources.GetObject("txtEpaisseur.TabIndex"), Integer)
        Me.txtEpaisseur.Text = resources.GetString("txtEpaisseur.Text")
        Me.txtEpaisseur.TextAlign = CType(resources.GetObject("txtEpaisseur.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtEpaisseur, resources.GetString("txtEpaisseur.ToolTip"))
        Me.txtEpaisseur.Visible = CType(resources.GetObject("txtEpaisseur.Visible"), Boolean)
        Me.txtEpaisseur.WordWrap = CType(resources.GetObject("txtEpaisseur.WordWrap"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
        Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label19, resources.GetString("Label19.ToolTip"))
        Me.Label19.Visible = CType(resources.GetObject("Label19.Visible"), Boolean)
        '
        'panFrameColor
        '
        Me.panFrameColor.AccessibleDescription = resources.GetString("panFrameColor.AccessibleDescription")
        Me.panFrameColor.AccessibleName = resources.GetString("panFrameColor.AccessibleName")
        Me.panFrameColor.Anchor = CType(resources.GetObject("panFrameColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panFrameColor.AutoScroll = CType(resources.GetObject("panFrameColor.AutoScroll"), Boolean)
        Me.panFrameColor.AutoScrollMargin = CType(resources.GetObject("panFrameColor.AutoScrollMargin"), System.Drawing.Size)
        Me.panFrameColor.AutoScrollMinSize = CType(resources.GetObject("panFrameColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.panFrameColor.BackColor = System.Drawing.SystemColors.Control
        Me.panFrameColor.BackgroundImage = CType(resources.GetObject("panFrameColor.BackgroundImage"), System.Drawing.Image)
        Me.panFrameColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panFrameColor.Dock = CType(resources.GetObject("panFrameColor.Dock"), System.Windows.Forms.DockStyle)
        Me.panFrameColor.Enabled = CType(resources.GetObject("panFrameColor.Enabled"), Boolean)
        Me.panFrameColor.Font = CType(resources.GetObject("panFrameColor.Font"), System.Drawing.Font)
        Me.panFrameColor.ImeMode = CType(resources.GetObject("panFrameColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panFrameColor.Location = CType(resources.GetObject("panFrameColor.Location"), System.Drawing.Point)
        Me.panFrameColor.Name = "panFrameColor"
        Me.panFrameColor.RightToLeft = CType(resources.GetObject("panFrameColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panFrameColor.Size = CType(resources.GetObject("panFrameColor.Size"), System.Drawing.Size)
        Me.panFrameColor.TabIndex = CType(resources.GetObject("panFrameColor.TabIndex"), Integer)
        Me.panFrameColor.Text = resources.GetString("panFrameColor.Text")
        Me.ToolTip1.SetToolTip(Me.panFrameColor, resources.GetString("panFrameColor.ToolTip"))
        Me.panFrameColor.Visible = CType(resources.GetObject("panFrameColor.Visible"), Boolean)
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
        'butColBordure
        '
        Me.butColBordure.AccessibleDescription = resources.GetString("butColBordure.AccessibleDescription")
        Me.butColBordure.AccessibleName = resources.GetString("butColBordure.AccessibleName")
        Me.butColBordure.Anchor = CType(resources.GetObject("butColBordure.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butColBordure.BackgroundImage = CType(resources.GetObject("butColBordure.BackgroundImage"), System.Drawing.Image)
        Me.butColBordure.Dock = CType(resources.GetObject("butColBordure.Dock"), System.Windows.Forms.DockStyle)
        Me.butColBordure.Enabled = CType(resources.GetObject("butColBordure.Enabled"), Boolean)
        Me.butColBordure.FlatStyle = CType(resources.GetObject("butColBordure.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butColBordure.Font = CType(resources.GetObject("butColBordure.Font"), System.Drawing.Font)
        Me.butColBordure.Image = CType(resources.GetObject("butColBordure.Image"), System.Drawing.Image)
        Me.butColBordure.ImageAlign = CType(resources.GetObject("butColBordure.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butColBordure.ImageIndex = CType(resources.GetObject("butColBordure.ImageIndex"), Integer)
        Me.butColBordure.ImageList = Me.ImageUtilList
        Me.butColBordure.ImeMode = CType(resources.GetObject("butColBordure.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butColBordure.Location = CType(resources.GetObject("butColBordure.Location"), System.Drawing.Point)
        Me.butColBordure.Name = "butColBordure"
        Me.butColBordure.RightToLeft = CType(resources.GetObject("butColBordure.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butColBordure.Size = CType(resources.GetObject("butColBordure.Size"), System.Drawing.Size)
        Me.butColBordure.TabIndex = CType(resources.GetObject("butColBordure.TabIndex"), Integer)
        Me.butColBordure.Text = resources.GetString("butColBordure.Text")
        Me.butColBordure.TextAlign = CType(resources.GetObject("butColBordure.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butColBordure, resources.GetString("butColBordure.ToolTip"))
        Me.butColBordure.Visible = CType(resources.GetObject("butColBordure.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'panBackColor
        '
        Me.panBackColor.AccessibleDescription = resources.GetString("panBackColor.AccessibleDescription")
        Me.panBackColor.AccessibleName = resources.GetString("panBackColor.AccessibleName")
        Me.panBackColor.Anchor = CType(resources.GetObject("panBackColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panBackColor.AutoScroll = CType(resources.GetObject("panBackColor.AutoScroll"), Boolean)
        Me.panBackColor.AutoScrollMargin = CType(resources.GetObject("panBackColor.AutoScrollMargin"), System.Drawing.Size)
        Me.panBackColor.AutoScrollMinSize = CType(resources.GetObject("panBackColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.panBackColor.BackgroundImage = CType(resources.GetObject("panBackColor.BackgroundImage"), System.Drawing.Image)
        Me.panBackColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panBackColor.Dock = CType(resources.GetObject("panBackColor.Dock"), System.Windows.Forms.DockStyle)
        Me.panBackColor.Enabled = CType(resources.GetObject("panBackColor.Enabled"), Boolean)
        Me.panBackColor.Font = CType(resources.GetObject("panBackColor.Font"), System.Drawing.Font)
        Me.panBackColor.ImeMode = CType(resources.GetObject("panBackColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panBackColor.Location = CType(resources.GetObject("panBackColor.Location"), System.Drawing.Point)
        Me.panBackColor.Name = "panBackColor"
        Me.panBackColor.RightToLeft = CType(resources.GetObject("panBackColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panBackColor.Size = CType(resources.GetObject("panBackColor.Size"), System.Drawing.Size)
        Me.panBackColor.TabIndex = CType(resources.GetObject("panBackColor.TabIndex"), Integer)
        Me.panBackColor.Text = resources.GetString("panBackColor.Text")
        Me.ToolTip1.SetToolTip(Me.panBackColor, resources.GetString("panBackColor.ToolTip"))
        Me.panBackColor.Visible = CType(resources.GetObject("panBackColor.Visible"), Boolean)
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
        'chkTransFond
        '
        Me.chkTransFond.AccessibleDescription = resources.GetString("chkTransFond.AccessibleDescription")
        Me.chkTransFond.AccessibleName = resources.GetString("chkTransFond.AccessibleName")
        Me.chkTransFond.Anchor = CType(resources.GetObject("chkTransFond.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkTransFond.Appearance = CType(resources.GetObject("chkTransFond.Appearance"), System.Windows.Forms.Appearance)
        Me.chkTransFond.BackgroundImage = CType(resources.GetObject("chkTransFond.BackgroundImage"), System.Drawing.Image)
        Me.chkTransFond.CheckAlign = CType(resources.GetObject("chkTransFond.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkTransFond.Dock = CType(resources.GetObject("chkTransFond.Dock"), System.Windows.Forms.DockStyle)
        Me.chkTransFond.Enabled = CType(resources.GetObject("chkTransFond.Enabled"), Boolean)
        Me.chkTransFond.FlatStyle = CType(resources.GetObject("chkTransFond.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkTransFond.Font = CType(resources.GetObject("chkTransFond.Font"), System.Drawing.Font)
        Me.chkTransFond.Image = CType(resources.GetObject("chkTransFond.Image"), System.Drawing.Image)
        Me.chkTransFond.ImageAlign = CType(resources.GetObject("chkTransFond.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkTransFond.ImageIndex = CType(resources.GetObject("chkTransFond.ImageIndex"), Integer)
        Me.chkTransFond.ImeMode = CType(resources.GetObject("chkTransFond.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkTransFond.Location = CType(resources.GetObject("chkTransFond.Location"), System.Drawing.Point)
        Me.chkTransFond.Name = "chkTransFond"
        Me.chkTransFond.RightToLeft = CType(resources.GetObject("chkTransFond.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkTransFond.Size = CType(resources.GetObject("chkTransFond.Size"), System.Drawing.Size)
        Me.chkTransFond.TabIndex = CType(resources.GetObject("chkTransFond.TabIndex"), Integer)
        Me.chkTransFond.Text = resources.GetString("chkTransFond.Text")
        Me.chkTransFond.TextAlign = CType(resources.GetObject("chkTransFond.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkTransFond, resources.GetString("chkTransFond.ToolTip"))
        Me.chkTransFond.Visible = CType(resources.GetObject("chkTransFond.Visible"), Boolean)
        '
        'UCTextProps
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.panFrameColor)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.butColBordure)
        Me.Controls.Add(Me.panBackColor)
        Me.Controls.Add(Me.butColFond)
        Me.Controls.Add(Me.chkTransFond)
        Me.Controls.Add(Me.chkTransBordure)
        Me.Controls.Add(Me.txtEpaisseur)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCTextProps"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
