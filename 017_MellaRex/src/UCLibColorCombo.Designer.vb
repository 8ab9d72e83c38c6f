Partial Class UCLibColorCombo
    Inherits System.Windows.Forms.UserControl

#Region " Windows Form Designer Generated Code "

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'This call is required by the Windows Form Designer.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCLibColorCombo))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblLabel = New System.Windows.Forms.Label
        Me.butColorPicker = New System.Windows.Forms.Button
        Me.LabelTrans = New System.Windows.Forms.Label
        Me.TextBoxTrans = New System.Windows.Forms.TextBox
        Me.panTrans = New System.Windows.Forms.Panel
        Me.butPalette = New System.Windows.Forms.Button
        Me.panCombo = New System.Windows.Forms.Panel
        Me.PanelcolorName = New System.Windows.Forms.Panel
        Me.LabelColor = New System.Windows.Forms.Label
        Me.PanelColor = New System.Windows.Forms.Panel
        Me.panLabel = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.panTrans.SuspendLayout()
        Me.panCombo.SuspendLayout()
        Me.PanelcolorName.SuspendLayout()
        Me.panLabel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'lblLabel
        '
        Me.lblLabel.AccessibleDescription = resources.GetString("lblLabel.AccessibleDescription")
        Me.lblLabel.AccessibleName = resources.GetString("lblLabel.AccessibleName")
        Me.lblLabel.Anchor = CType(resources.GetObject("lblLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblLabel.AutoSize = CType(resources.GetObject("lblLabel.AutoSize"), Boolean)
        Me.lblLabel.Dock = CType(resources.GetObject("lblLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.lblLabel.Enabled = CType(resources.GetObject("lblLabel.Enabled"), Boolean)
        Me.lblLabel.Font = CType(resources.GetObject("lblLabel.Font"), System.Drawing.Font)
        Me.lblLabel.Image = CType(resources.GetObject("lblLabel.Image"), System.Drawing.Image)
        Me.lblLabel.ImageAlign = CType(resources.GetObject("lblLabel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblLabel.ImageIndex = CType(resources.GetObject("lblLabel.ImageIndex"), Integer)
        Me.lblLabel.ImeMode = CType(resources.GetObject("lblLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblLabel.Location = CType(resources.GetObject("lblLabel.Location"), System.Drawing.Point)
        Me.lblLabel.Name = "lblLabel"
        Me.lblLabel.RightToLeft = CType(resources.GetObject("lblLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblLabel.Size = CType(resources.GetObject("lblLabel.Size"), System.Drawing.Size)
        Me.lblLabel.TabIndex = CType(resources.GetObject("lblLabel.TabIndex"), Integer)
        Me.lblLabel.Text = resources.GetString("lblLabel.Text")
        Me.lblLabel.TextAlign = CType(resources.GetObject("lblLabel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblLabel, resources.GetString("lblLabel.ToolTip"))
        Me.lblLabel.Visible = CType(resources.GetObject("lblLabel.Visible"), Boolean)
        '
        'butColorPicker
        '
        Me.butColorPicker.AccessibleDescription = resources.GetString("butColorPicker.AccessibleDescription")
        Me.butColorPicker.AccessibleName = resources.GetString("butColorPicker.AccessibleName")
        Me.butColorPicker.Anchor = CType(resources.GetObject("butColorPicker.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butColorPicker.BackgroundImage = CType(resources.GetObject("butColorPicker.BackgroundImage"), System.Drawing.Image)
        Me.butColorPicker.Dock = CType(resources.GetObject("butColorPicker.Dock"), System.Windows.Forms.DockStyle)
        Me.butColorPicker.Enabled = CType(resources.GetObject("butColorPicker.Enabled"), Boolean)
        Me.butColorPicker.FlatStyle = CType(resources.GetObject("butColorPicker.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butColorPicker.Font = CType(resources.GetObject("butColorPicker.Font"), System.Drawing.Font)
        Me.butColorPicker.Image = CType(resources.GetObject("butColorPicker.Image"), System.Drawing.Image)
        Me.butColorPicker.ImageAlign = CType(resources.GetObject("butColorPicker.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butColorPicker.ImageIndex = CType(resources.GetObject("butColorPicker.ImageIndex"), Integer)
        Me.butColorPicker.ImageList = Me.ImageList1
        Me.butColorPicker.ImeMode = CType(resources.GetObject("butColorPicker.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butColorPicker.Location = CType(resources.GetObject("butColorPicker.Location"), System.Drawing.Point)
        Me.butColorPicker.Name = "butColorPicker"
        Me.butColorPicker.RightToLeft = CType(resources.GetObject("butColorPicker.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butColorPicker.Size = CType(resources.GetObject("butColorPicker.Size"), System.Drawing.Size)
        Me.butColorPicker.TabIndex = CType(resources.GetObject("butColorPicker.TabIndex"), Integer)
        Me.butColorPicker.Text = resources.GetString("butColorPicker.Text")
        Me.butColorPicker.TextAlign = CType(resources.GetObject("butColorPicker.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butColorPicker, resources.GetString("butColorPicker.ToolTip"))
        Me.butColorPicker.Visible = CType(resources.GetObject("butColorPicker.Visible"), Boolean)
        '
        'LabelTrans
        '
        Me.LabelTrans.AccessibleDescription = resources.GetString("LabelTrans.AccessibleDescription")
        Me.LabelTrans.AccessibleName = resources.GetString("LabelTrans.AccessibleName")
        Me.LabelTrans.Anchor = CType(resources.GetObject("LabelTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelTrans.AutoSize = CType(resources.GetObject("LabelTrans.AutoSize"), Boolean)
        Me.LabelTrans.Dock = CType(resources.GetObject("LabelTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelTrans.Enabled = CType(resources.GetObject("LabelTrans.Enabled"), Boolean)
        Me.LabelTrans.Font = CType(resources.GetObject("LabelTrans.Font"), System.Drawing.Font)
        Me.LabelTrans.Image = CType(resources.GetObject("LabelTrans.Image"), System.Drawing.Image)
        Me.LabelTrans.ImageAlign = CType(resources.GetObject("LabelTrans.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelTrans.ImageIndex = CType(resources.GetObject("LabelTrans.ImageIndex"), Integer)
        Me.LabelTrans.ImeMode = CType(resources.GetObject("LabelTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelTrans.Location = CType(resources.GetObject("LabelTrans.Location"), System.Drawing.Point)
        Me.LabelTrans.Name = "LabelTrans"
        Me.LabelTrans.RightToLeft = CType(resources.GetObject("LabelTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelTrans.Size = CType(resources.GetObject("LabelTrans.Size"), System.Drawing.Size)
        Me.LabelTrans.TabIndex = CType(resources.GetObject("LabelTrans.TabIndex"), Integer)
        Me.LabelTrans.Text = resources.GetString("LabelTrans.Text")
        Me.LabelTrans.TextAlign = CType(resources.GetObject("LabelTrans.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LabelTrans, resources.GetString("LabelTrans.ToolTip"))
        Me.LabelTrans.Visible = CType(resources.GetObject("LabelTrans.Visible"), Boolean)
        '
        'TextBoxTrans
        '
        Me.TextBoxTrans.AccessibleDescription = resources.GetString("TextBoxTrans.AccessibleDescription")
        Me.TextBoxTrans.AccessibleName = resources.GetString("TextBoxTrans.AccessibleName")
        Me.TextBoxTrans.Anchor = CType(resources.GetObject("TextBoxTrans.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTrans.AutoSize = CType(resources.GetObject("TextBoxTrans.AutoSize"), Boolean)
        Me.TextBoxTrans.BackgroundImage = CType(resources.GetObject("TextBoxTrans.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxTrans.Dock = CType(resources.GetObject("TextBoxTrans.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxTrans.Enabled = CType(resources.GetObject("TextBoxTrans.Enabled"), Boolean)
        Me.TextBoxTrans.Font = CType(resources.GetObject("TextBoxTrans.Font"), System.Drawing.Font)
        Me.TextBoxTrans.ImeMode = CType(resources.GetObject("TextBoxTrans.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxTrans.Location = CType(resources.GetObject("TextBoxTrans.Location"), System.Drawing.Point)
        Me.TextBoxTrans.MaxLength = CType(resources.GetObject("TextBoxTrans.MaxLength"), Integer)
        Me.TextBoxTrans.Multiline = CType(resources.GetObject("TextBoxTrans.Multiline"), Boolean)
        Me.TextBoxTrans.Name = "TextBoxTrans"
        Me.TextBoxTrans.PasswordChar = CType(resources.GetObject("TextBoxTrans.PasswordChar"), Char)
        Me.TextBoxTrans.RightToLeft = CType(resources.GetObject("TextBoxTrans.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxTrans.ScrollBars = CType(resources.GetObject("TextBoxTrans.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxTrans.Size = CType(resources.GetObject("TextBoxTrans.Size"), System.Drawing.Size)
        Me.TextBoxTrans.TabIndex = CType(resources.GetObject("TextBoxTrans.TabIndex"), Integer)
        Me.TextBoxTrans.Text = resources.GetString("TextBoxTrans.Text")
        Me.TextBoxTrans.TextAlign = CType(resources.GetObject("TextBoxTrans.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBoxTrans, resources.GetString("TextBoxTrans.ToolTip"))
        Me.TextBoxTrans.Visible = CType(resources.GetObject("TextBoxTrans.Visible"), Boolean)
        Me.TextBoxTrans.WordWrap = CType(resources.GetObject("TextBoxTrans.WordWrap"), Boolean)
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
        Me.panTrans.Controls.Add(Me.butPalette)
        Me.panTrans.Controls.Add(Me.TextBoxTrans)
        Me.panTrans.Controls.Add(Me.butColorPicker)
        Me.panTrans.Controls.Add(Me.LabelTrans)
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
        Me.ToolTip1.SetToolTip(Me.panTrans, resources.GetString("panTrans.ToolTip"))
        Me.panTrans.Visible = CType(resources.GetObject("panTrans.Visible"), Boolean)
        '
        'butPalette
        '
        Me.butPalette.AccessibleDescription = resources.GetString("butPalette.AccessibleDescription")
        Me.butPalette.AccessibleName = resources.GetString("butPalette.AccessibleName")
        Me.butPalette.Anchor = CType(resources.GetObject("butPalette.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butPalette.BackgroundImage = CType(resources.GetObject("butPalette.BackgroundImage"), System.Drawing.Image)
        Me.butPalette.Dock = CType(resources.GetObject("butPalette.Dock"), System.Windows.Forms.DockStyle)
        Me.butPalette.Enabled = CType(resources.GetObject("butPalette.Enabled"), Boolean)
        Me.butPalette.FlatStyle = CType(resources.GetObject("butPalette.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butPalette.Font = CType(resources.GetObject("butPalette.Font"), System.Drawing.Font)
        Me.butPalette.Image = CType(resources.GetObject("butPalette.Image"), System.Drawing.Image)
        Me.butPalette.ImageAlign = CType(resources.GetObject("butPalette.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butPalette.ImageIndex = CType(resources.GetObject("butPalette.ImageIndex"), Integer)
        Me.butPalette.ImageList = Me.ImageList1
        Me.butPalette.ImeMode = CType(resources.GetObject("butPalette.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butPalette.Location = CType(resources.GetObject("butPalette.Location"), System.Drawing.Point)
        Me.butPalette.Name = "butPalette"
        Me.butPalette.RightToLeft = CType(resources.GetObject("butPalette.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butPalette.Size = CType(resources.GetObject("butPalette.Size"), System.Drawing.Size)
        Me.butPalette.TabIndex = CType(resources.GetObject("butPalette.TabIndex"), Integer)
        Me.butPalette.Text = resources.GetString("butPalette.Text")
        Me.butPalette.TextAlign = CType(resources.GetObject("butPalette.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butPalette, resources.GetString("butPalette.ToolTip"))
        Me.butPalette.Visible = CType(resources.GetObject("butPalette.Visible"), Boolean)
        '
        'panCombo
        '
        Me.panCombo.AccessibleDescription = resources.GetString("panCombo.AccessibleDescription")
        Me.panCombo.AccessibleName = resources.GetString("panCombo.AccessibleName")
        Me.panCombo.Anchor = CType(resources.GetObject("panCombo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panCombo.AutoScroll = CType(resources.GetObject("panCombo.AutoScroll"), Boolean)
        Me.panCombo.AutoScrollMargin = CType(resources.GetObject("panCombo.AutoScrollMargin"), System.Drawing.Size)
        Me.panCombo.AutoScrollMinSize = CType(resources.GetObject("panCombo.AutoScrollMinSize"), System.Drawing.Size)
        Me.panCombo.BackgroundImage = CType(resources.GetObject("panCombo.BackgroundImage"), System.Drawing.Image)
        Me.panCombo.Controls.Add(Me.PanelcolorName)
        Me.panCombo.Controls.Add(Me.PanelColor)
        Me.panCombo.Dock = CType(resources.GetObject("panCombo.Dock"), System.Windows.Forms.DockStyle)
        Me.panCombo.Enabled = CType(resources.GetObject("panCombo.Enabled"), Boolean)
        Me.panCombo.Font = CType(resources.GetObject("panCombo.Font"), System.Drawing.Font)
        Me.panCombo.ImeMode = CType(resources.GetObject("panCombo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panCombo.Location = CType(resources.GetObject("panCombo.Location"), System.Drawing.Point)
        Me.panCombo.Name = "panCombo"
        Me.panCombo.RightToLeft = CType(resources.GetObject("panCombo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panCombo.Size = CType(resources.GetObject("panCombo.Size"), System.Drawing.Size)
        Me.panCombo.TabIndex = CType(resources.GetObject("panCombo.TabIndex"), Integer)
        Me.panCombo.Text = resources.GetString("panCombo.Text")
        Me.ToolTip1.SetToolTip(Me.panCombo, resources.GetString("panCombo.ToolTip"))
        Me.panCombo.Visible = CType(resources.GetObject("panCombo.Visible"), Boolean)
        '
        'PanelcolorName
        '
        Me.PanelcolorName.AccessibleDescription = resources.GetString("PanelcolorName.AccessibleDescription")
        Me.PanelcolorName.AccessibleName = resources.GetString("PanelcolorName.AccessibleName")
        Me.PanelcolorName.Anchor = CType(resources.GetObject("PanelcolorName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelcolorName.AutoScroll = CType(resources.GetObject("PanelcolorName.AutoScroll"), Boolean)
        Me.PanelcolorName.AutoScrollMargin = CType(resources.GetObject("PanelcolorName.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelcolorName.AutoScrollMinSize = CType(resources.GetObject("PanelcolorName.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelcolorName.BackgroundImage = CType(resources.GetObject("PanelcolorName.BackgroundImage"), System.Drawing.Image)
        Me.PanelcolorName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelcolorName.Controls.Add(Me.LabelColor)
        Me.PanelcolorName.Dock = CType(resources.GetObject("PanelcolorName.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelcolorName.Enabled = CType(resources.GetObject("PanelcolorName.Enabled"), Boolean)
        Me.PanelcolorName.Font = CType(resources.GetObject("PanelcolorName.Font"), System.Drawing.Font)
        Me.PanelcolorName.ImeMode = CType(resources.GetObject("PanelcolorName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelcolorName.Location = CType(resources.GetObject("PanelcolorName.Location"), System.Drawing.Point)
        Me.PanelcolorName.Name = "PanelcolorName"
        Me.PanelcolorName.RightToLeft = CType(resources.GetObject("PanelcolorName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelcolorName.Size = CType(resources.GetObject("PanelcolorName.Size"), System.Drawing.Size)
        Me.PanelcolorName.TabIndex = CType(resources.GetObject("PanelcolorName.TabIndex"), Integer)
        Me.PanelcolorName.Text = resources.GetString("PanelcolorName.Text")
        Me.ToolTip1.SetToolTip(Me.PanelcolorName, resources.GetString("PanelcolorName.ToolTip"))
        Me.PanelcolorName.Visible = CType(resources.GetObject("PanelcolorName.Visible"), Boolean)
        '
        'LabelColor
        '
        Me.LabelColor.AccessibleDescription = resources.GetString("LabelColor.AccessibleDescription")
        Me.LabelColor.AccessibleName = resources.GetString("LabelColor.AccessibleName")
        Me.LabelColor.Anchor = CType(resources.GetObject("LabelColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelColor.AutoSize = CType(resources.GetObject("LabelColor.AutoSize"), Boolean)
        Me.LabelColor.Dock = CType(resources.GetObject("LabelColor.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelColor.Enabled = CType(resources.GetObject("LabelColor.Enabled"), Boolean)
        Me.LabelColor.Font = CType(resources.GetObject("LabelColor.Font"), System.Drawing.Font)
        Me.LabelColor.Image = CType(resources.GetObject("LabelColor.Image"), System.Drawing.Image)
        Me.LabelColor.ImageAlign = CType(resources.GetObject("LabelColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelColor.ImageIndex = CType(resources.GetObject("LabelColor.ImageIndex"), Integer)
        Me.LabelColor.ImeMode = CType(resources.GetObject("LabelColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelColor.Location = CType(resources.GetObject("LabelColor.Location"), System.Drawing.Point)
        Me.LabelColor.Name = "LabelColor"
        Me.LabelColor.RightToLeft = CType(resources.GetObject("LabelColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelColor.Size = CType(resources.GetObject("LabelColor.Size"), System.Drawing.Size)
        Me.LabelColor.TabIndex = CType(resources.GetObject("LabelColor.TabIndex"), Integer)
        Me.LabelColor.Text = resources.GetString("LabelColor.Text")
        Me.LabelColor.TextAlign = CType(resources.GetObject("LabelColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.LabelColor, resources.GetString("LabelColor.ToolTip"))
        Me.LabelColor.Visible = CType(resources.GetObject("LabelColor.Visible"), Boolean)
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
        'panLabel
        '
        Me.panLabel.AccessibleDescription = resources.GetString("panLabel.AccessibleDescription")
        Me.panLabel.AccessibleName = resources.GetString("panLabel.AccessibleName")
        Me.panLabel.Anchor = CType(resources.GetObject("panLabel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLabel.AutoScroll = CType(resources.GetObject("panLabel.AutoScroll"), Boolean)
        Me.panLabel.AutoScrollMargin = CType(resources.GetObject("panLabel.AutoScrollMargin"), System.Drawing.Size)
        Me.panLabel.AutoScrollMinSize = CType(resources.GetObject("panLabel.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLabel.BackgroundImage = CType(resources.GetObject("panLabel.BackgroundImage"), System.Drawing.Image)
        Me.panLabel.Controls.Add(Me.lblLabel)
        Me.panLabel.Dock = CType(resources.GetObject("panLabel.Dock"), System.Windows.Forms.DockStyle)
        Me.panLabel.Enabled = CType(resources.GetObject("panLabel.Enabled"), Boolean)
        Me.panLabel.Font = CType(resources.GetObject("panLabel.Font"), System.Drawing.Font)
        Me.panLabel.ImeMode = CType(resources.GetObject("panLabel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLabel.Location = CType(resources.GetObject("panLabel.Location"), System.Drawing.Point)
        Me.panLabel.Name = "panLabel"
        Me.panLabel.RightToLeft = CType(resources.GetObject("panLabel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLabel.Size = CType(resources.GetObject("panLabel.Size"), System.Drawing.Size)
        Me.panLabel.TabIndex = CType(resources.GetObject("panLabel.TabIndex"), Integer)
        Me.panLabel.Text = resources.GetString("panLabel.Text")
        Me.ToolTip1.SetToolTip(Me.panLabel, resources.GetString("panLabel.ToolTip"))
        Me.panLabel.Visible = CType(resources.GetObject("panLabel.Visible"), Boolean)
        '
        'UCLibColorCombo
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.panCombo)
        Me.Controls.Add(Me.panLabel)
        Me.Controls.Add(Me.panTrans)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCLibColorCombo"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.panTrans.ResumeLayout(False)
        Me.panCombo.ResumeLayout(False)
        Me.PanelcolorName.ResumeLayout(False)
        Me.panLabel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblLabel As System.Windows.Forms.Label
    Friend WithEvents panTrans As System.Windows.Forms.Panel
    Friend WithEvents panCombo As System.Windows.Forms.Panel
    Friend WithEvents panLabel As System.Windows.Forms.Panel
    Friend WithEvents butColorPicker As System.Windows.Forms.Button
    Friend WithEvents butPalette As System.Windows.Forms.Button
    Friend WithEvents TextBoxTrans As System.Windows.Forms.TextBox
    Friend WithEvents LabelColor As System.Windows.Forms.Label
    Friend WithEvents LabelTrans As System.Windows.Forms.Label
    Friend WithEvents PanelcolorName As System.Windows.Forms.Panel
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
