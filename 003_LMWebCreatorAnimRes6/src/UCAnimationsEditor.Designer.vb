Partial Public Class UCAnimationsEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents panAnimSeries As System.Windows.Forms.Panel
    Friend WithEvents butMoveDown As System.Windows.Forms.Button
    Friend WithEvents butMoveUp As System.Windows.Forms.Button
    Friend WithEvents butDelImage As System.Windows.Forms.Button
    Friend WithEvents butAddImage As System.Windows.Forms.Button
    Friend WithEvents lbImages As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Private ToolTipManager As System.Windows.Forms.ToolTip
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCAnimationsEditor))
        Me.panAnimSeries = New System.Windows.Forms.Panel
        Me.butMoveDown = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.butMoveUp = New System.Windows.Forms.Button
        Me.butDelImage = New System.Windows.Forms.Button
        Me.butAddImage = New System.Windows.Forms.Button
        Me.lbImages = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolTipManager = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.panAnimSeries.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panAnimSeries
        '
        Me.panAnimSeries.AccessibleDescription = resources.GetString("panAnimSeries.AccessibleDescription")
        Me.panAnimSeries.AccessibleName = resources.GetString("panAnimSeries.AccessibleName")
        Me.panAnimSeries.Anchor = CType(resources.GetObject("panAnimSeries.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panAnimSeries.AutoScroll = CType(resources.GetObject("panAnimSeries.AutoScroll"), Boolean)
        Me.panAnimSeries.AutoScrollMargin = CType(resources.GetObject("panAnimSeries.AutoScrollMargin"), System.Drawing.Size)
        Me.panAnimSeries.AutoScrollMinSize = CType(resources.GetObject("panAnimSeries.AutoScrollMinSize"), System.Drawing.Size)
        Me.panAnimSeries.BackgroundImage = CType(resources.GetObject("panAnimSeries.BackgroundImage"), System.Drawing.Image)
        Me.panAnimSeries.Controls.Add(Me.butMoveDown)
        Me.panAnimSeries.Controls.Add(Me.butMoveUp)
        Me.panAnimSeries.Controls.Add(Me.butDelImage)
        Me.panAnimSeries.Controls.Add(Me.butAddImage)
        Me.panAnimSeries.Controls.Add(Me.lbImages)
        Me.panAnimSeries.Controls.Add(Me.Label2)
        Me.panAnimSeries.Dock = CType(resources.GetObject("panAnimSeries.Dock"), System.Windows.Forms.DockStyle)
        Me.panAnimSeries.Enabled = CType(resources.GetObject("panAnimSeries.Enabled"), Boolean)
        Me.panAnimSeries.Font = CType(resources.GetObject("panAnimSeries.Font"), System.Drawing.Font)
        Me.panAnimSeries.ImeMode = CType(resources.GetObject("panAnimSeries.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panAnimSeries.Location = CType(resources.GetObject("panAnimSeries.Location"), System.Drawing.Point)
        Me.panAnimSeries.Name = "panAnimSeries"
        Me.panAnimSeries.RightToLeft = CType(resources.GetObject("panAnimSeries.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panAnimSeries.Size = CType(resources.GetObject("panAnimSeries.Size"), System.Drawing.Size)
        Me.panAnimSeries.TabIndex = CType(resources.GetObject("panAnimSeries.TabIndex"), Integer)
        Me.panAnimSeries.Text = resources.GetString("panAnimSeries.Text")
        Me.ToolTipManager.SetToolTip(Me.panAnimSeries, resources.GetString("panAnimSeries.ToolTip"))
        Me.panAnimSeries.Visible = CType(resources.GetObject("panAnimSeries.Visible"), Boolean)
        '
        'butMoveDown
        '
        Me.butMoveDown.AccessibleDescription = resources.GetString("butMoveDown.AccessibleDescription")
        Me.butMoveDown.AccessibleName = resources.GetString("butMoveDown.AccessibleName")
        Me.butMoveDown.Anchor = CType(resources.GetObject("butMoveDown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butMoveDown.BackgroundImage = CType(resources.GetObject("butMoveDown.BackgroundImage"), System.Drawing.Image)
        Me.butMoveDown.Dock = CType(resources.GetObject("butMoveDown.Dock"), System.Windows.Forms.DockStyle)
        Me.butMoveDown.Enabled = CType(resources.GetObject("butMoveDown.Enabled"), Boolean)
        Me.butMoveDown.FlatStyle = CType(resources.GetObject("butMoveDown.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butMoveDown.Font = CType(resources.GetObject("butMoveDown.Font"), System.Drawing.Font)
        Me.butMoveDown.Image = CType(resources.GetObject("butMoveDown.Image"), System.Drawing.Image)
        Me.butMoveDown.ImageAlign = CType(resources.GetObject("butMoveDown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butMoveDown.ImageIndex = CType(resources.GetObject("butMoveDown.ImageIndex"), Integer)
        Me.butMoveDown.ImageList = Me.ImageList1
        Me.butMoveDown.ImeMode = CType(resources.GetObject("butMoveDown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butMoveDown.Location = CType(resources.GetObject("butMoveDown.Location"), System.Drawing.Point)
        Me.butMoveDown.Name = "butMoveDown"
        Me.butMoveDown.RightToLeft = CType(resources.GetObject("butMoveDown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butMoveDown.Size = CType(resources.GetObject("butMoveDown.Size"), System.Drawing.Size)
        Me.butMoveDown.TabIndex = CType(resources.GetObject("butMoveDown.TabIndex"), Integer)
        Me.butMoveDown.Text = resources.GetString("butMoveDown.Text")
        Me.butMoveDown.TextAlign = CType(resources.GetObject("butMoveDown.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.butMoveDown, resources.GetString("butMoveDown.ToolTip"))
        Me.butMoveDown.Visible = CType(resources.GetObject("butMoveDown.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'butMoveUp
        '
        Me.butMoveUp.AccessibleDescription = resources.GetString("butMoveUp.AccessibleDescription")
        Me.butMoveUp.AccessibleName = resources.GetString("butMoveUp.AccessibleName")
        Me.butMoveUp.Anchor = CType(resources.GetObject("butMoveUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butMoveUp.BackgroundImage = CType(resources.GetObject("butMoveUp.BackgroundImage"), System.Drawing.Image)
        Me.butMoveUp.Dock = CType(resources.GetObject("butMoveUp.Dock"), System.Windows.Forms.DockStyle)
        Me.butMoveUp.Enabled = CType(resources.GetObject("butMoveUp.Enabled"), Boolean)
        Me.butMoveUp.FlatStyle = CType(resources.GetObject("butMoveUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butMoveUp.Font = CType(resources.GetObject("butMoveUp.Font"), System.Drawing.Font)
        Me.butMoveUp.Image = CType(resources.GetObject("butMoveUp.Image"), System.Drawing.Image)
        Me.butMoveUp.ImageAlign = CType(resources.GetObject("butMoveUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butMoveUp.ImageIndex = CType(resources.GetObject("butMoveUp.ImageIndex"), Integer)
        Me.butMoveUp.ImageList = Me.ImageList1
        Me.butMoveUp.ImeMode = CType(resources.GetObject("butMoveUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butMoveUp.Location = CType(resources.GetObject("butMoveUp.Location"), System.Drawing.Point)
        Me.butMoveUp.Name = "butMoveUp"
        Me.butMoveUp.RightToLeft = CType(resources.GetObject("butMoveUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butMoveUp.Size = CType(resources.GetObject("butMoveUp.Size"), System.Drawing.Size)
        Me.butMoveUp.TabIndex = CType(resources.GetObject("butMoveUp.TabIndex"), Integer)
        Me.butMoveUp.Text = resources.GetString("butMoveUp.Text")
        Me.butMoveUp.TextAlign = CType(resources.GetObject("butMoveUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.butMoveUp, resources.GetString("butMoveUp.ToolTip"))
        Me.butMoveUp.Visible = CType(resources.GetObject("butMoveUp.Visible"), Boolean)
        '
        'butDelImage
        '
        Me.butDelImage.AccessibleDescription = resources.GetString("butDelImage.AccessibleDescription")
        Me.butDelImage.AccessibleName = resources.GetString("butDelImage.AccessibleName")
        Me.butDelImage.Anchor = CType(resources.GetObject("butDelImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelImage.BackgroundImage = CType(resources.GetObject("butDelImage.BackgroundImage"), System.Drawing.Image)
        Me.butDelImage.Dock = CType(resources.GetObject("butDelImage.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelImage.Enabled = CType(resources.GetObject("butDelImage.Enabled"), Boolean)
        Me.butDelImage.FlatStyle = CType(resources.GetObject("butDelImage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelImage.Font = CType(resources.GetObject("butDelImage.Font"), System.Drawing.Font)
        Me.butDelImage.Image = CType(resources.GetObject("butDelImage.Image"), System.Drawing.Image)
        Me.butDelImage.ImageAlign = CType(resources.GetObject("butDelImage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelImage.ImageIndex = CType(resources.GetObject("butDelImage.ImageIndex"), Integer)
        Me.butDelImage.ImageList = Me.ImageList1
        Me.butDelImage.ImeMode = CType(resources.GetObject("butDelImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelImage.Location = CType(resources.GetObject("butDelImage.Location"), System.Drawing.Point)
        Me.butDelImage.Name = "butDelImage"
        Me.butDelImage.RightToLeft = CType(resources.GetObject("butDelImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelImage.Size = CType(resources.GetObject("butDelImage.Size"), System.Drawing.Size)
        Me.butDelImage.TabIndex = CType(resources.GetObject("butDelImage.TabIndex"), Integer)
        Me.butDelImage.Text = resources.GetString("butDelImage.Text")
        Me.butDelImage.TextAlign = CType(resources.GetObject("butDelImage.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.butDelImage, resources.GetString("butDelImage.ToolTip"))
        Me.butDelImage.Visible = CType(resources.GetObject("butDelImage.Visible"), Boolean)
        '
        'butAddImage
        '
        Me.butAddImage.AccessibleDescription = resources.GetString("butAddImage.AccessibleDescription")
        Me.butAddImage.AccessibleName = resources.GetString("butAddImage.AccessibleName")
        Me.butAddImage.Anchor = CType(resources.GetObject("butAddImage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAddImage.BackgroundImage = CType(resources.GetObject("butAddImage.BackgroundImage"), System.Drawing.Image)
        Me.butAddImage.Dock = CType(resources.GetObject("butAddImage.Dock"), System.Windows.Forms.DockStyle)
        Me.butAddImage.Enabled = CType(resources.GetObject("butAddImage.Enabled"), Boolean)
        Me.butAddImage.FlatStyle = CType(resources.GetObject("butAddImage.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAddImage.Font = CType(resources.GetObject("butAddImage.Font"), System.Drawing.Font)
        Me.butAddImage.Image = CType(resources.GetObject("butAddImage.Image"), System.Drawing.Image)
        Me.butAddImage.ImageAlign = CType(resources.GetObject("butAddImage.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAddImage.ImageIndex = CType(resources.GetObject("butAddImage.ImageIndex"), Integer)
        Me.butAddImage.ImageList = Me.ImageList1
        Me.butAddImage.ImeMode = CType(resources.GetObject("butAddImage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAddImage.Location = CType(resources.GetObject("butAddImage.Location"), System.Drawing.Point)
        Me.butAddImage.Name = "butAddImage"
        Me.butAddImage.RightToLeft = CType(resources.GetObject("butAddImage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAddImage.Size = CType(resources.GetObject("butAddImage.Size"), System.Drawing.Size)
        Me.butAddImage.TabIndex = CType(resources.GetObject("butAddImage.TabIndex"), Integer)
        Me.butAddImage.Text = resources.GetString("butAddImage.Text")
        Me.butAddImage.TextAlign = CType(resources.GetObject("butAddImage.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTipManager.SetToolTip(Me.butAddImage, resources.GetString("butAddImage.ToolTip"))
        Me.butAddImage.Visible = CType(resources.GetObject("butAddImage.Visible"), Boolean)
        '
        'lbImages
        '
        Me.lbImages.AccessibleDescription = resources.GetString("lbImages.AccessibleDescription")
        Me.lbImages.AccessibleName = resources.GetString("lbImages.AccessibleName")
        Me.lbImages.Anchor = CType(resources.GetObject("lbImages.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbImages.BackgroundImage = CType(resources.GetObject("lbImages.BackgroundImage"), System.Drawing.Image)
        Me.lbImages.ColumnWidth = CType(resources.GetObject("lbImages.ColumnWidth"), Integer)
        Me.lbImages.Dock = CType(resources.GetObject("lbImages.Dock"), System.Windows.Forms.DockStyle)
        Me.lbImages.Enabled = CType(resources.GetObject("lbImages.Enabled"), Boolean)
        Me.lbImages.Font = CType(resources.GetObject("lbImages.Font"), System.Drawing.Font)
        Me.lbImages.HorizontalExtent = CType(resources.GetObject("lbImages.HorizontalExtent"), Integer)
        Me.lbImages.HorizontalScrollbar = CType(resources.GetObject("lbImages.HorizontalScrollbar"), Boolean)
        Me.lbImages.ImeMode = CType(resources.GetObject("lbImages.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbImages.IntegralHeight = CType(resources.GetObject("lbImages.IntegralHeight"), Boolean)
        Me.lbImages.ItemHeight = CType(resources.GetObject("lbImages.ItemHeight"), Integer)
        Me.lbImages.Location = CType(resources.GetObject("lbImages.Location"), System.Drawing.Point)
        Me.lbImages.Name = "lbImages"
        Me.lbImages.RightToLeft = CType(resources.GetObject("lbImages.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbImages.ScrollAlwaysVisible = CType(resources.GetObject("lbImages.ScrollAlwaysVisible"), Boolean)
        Me.lbImages.Size = CType(resources.GetObject("lbImages.Size"), System.Drawing.Size)
        Me.lbImages.TabIndex = CType(resources.GetObject("lbImages.TabIndex"), Integer)
        Me.ToolTipManager.SetToolTip(Me.lbImages, resources.GetString("lbImages.ToolTip"))
        Me.lbImages.Visible = CType(resources.GetObject("lbImages.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.ButCancel, resources.GetString("ButCancel.ToolTip"))
        Me.ButCancel.Visible = CType(resources.GetObject("ButCancel.Visible"), Boolean)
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
        Me.ToolTipManager.SetToolTip(Me.ButOk, resources.GetString("ButOk.ToolTip"))
        Me.ButOk.Visible = CType(resources.GetObject("ButOk.Visible"), Boolean)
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
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.panAnimSeries)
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
        'UCAnimationsEditor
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
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "UCAnimationsEditor"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTipManager.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.panAnimSeries.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
