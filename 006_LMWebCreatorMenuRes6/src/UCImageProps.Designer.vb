Partial Class UCImageProps
    Inherits System.Windows.Forms.UserControl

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents butConfigure As System.Windows.Forms.Button
    Friend WithEvents txtBmpFilename As LMUtilRes6.LMPathBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents butDelBmpFilename As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents butOpenBmpFilename As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCImageProps))
        Me.butConfigure = New System.Windows.Forms.Button()
        Me.txtBmpFilename = New LMUtilRes6.LMPathBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.butDelBmpFilename = New System.Windows.Forms.Button()
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butOpenBmpFilename = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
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
        'txtBmpFilename
        '
        Me.txtBmpFilename.AccessibleDescription = resources.GetString("txtBmpFilename.AccessibleDescription")
        Me.txtBmpFilename.AccessibleName = resources.GetString("txtBmpFilename.AccessibleName")
        Me.txtBmpFilename.Anchor = CType(resources.GetObject("txtBmpFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtBmpFilename.AutoScroll = CType(resources.GetObject("txtBmpFilename.AutoScroll"), Boolean)
        Me.txtBmpFilename.AutoScrollMargin = CType(resources.GetObject("txtBmpFilename.AutoScrollMargin"), System.Drawing.Size)
        Me.txtBmpFilename.AutoScrollMinSize = CType(resources.GetObject("txtBmpFilename.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtBmpFilename.BackgroundImage = CType(resources.GetObject("txtBmpFilename.BackgroundImage"), System.Drawing.Image)
        Me.txtBmpFilename.Dock = CType(resources.GetObject("txtBmpFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.txtBmpFilename.Enabled = CType(resources.GetObject("txtBmpFilename.Enabled"), Boolean)
        Me.txtBmpFilename.Font = CType(resources.GetObject("txtBmpFilename.Font"), System.Drawing.Font)
        Me.txtBmpFilename.ImeMode = CType(resources.GetObject("txtBmpFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtBmpFilename.Location = CType(resources.GetObject("txtBmpFilename.Location"), System.Drawing.Point)
        Me.txtBmpFilename.Name = "txtBmpFilename"
        Me.txtBmpFilename.RightToLeft = CType(resources.GetObject("txtBmpFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtBmpFilename.Size = CType(resources.GetObject("txtBmpFilename.Size"), System.Drawing.Size)
        Me.txtBmpFilename.TabIndex = CType(resources.GetObject("txtBmpFilename.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtBmpFilename, resources.GetString("txtBmpFilename.ToolTip"))
        Me.txtBmpFilename.Visible = CType(resources.GetObject("txtBmpFilename.Visible"), Boolean)
        '
        'Label45
        '
        Me.Label45.AccessibleDescription = resources.GetString("Label45.AccessibleDescription")
        Me.Label45.AccessibleName = resources.GetString("Label45.AccessibleName")
        Me.Label45.Anchor = CType(resources.GetObject("Label45.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label45.AutoSize = CType(resources.GetObject("Label45.AutoSize"), Boolean)
        Me.Label45.Dock = CType(resources.GetObject("Label45.Dock"), System.Windows.Forms.DockStyle)
        Me.Label45.Enabled = CType(resources.GetObject("Label45.Enabled"), Boolean)
        Me.Label45.Font = CType(resources.GetObject("Label45.Font"), System.Drawing.Font)
        Me.Label45.Image = CType(resources.GetObject("Label45.Image"), System.Drawing.Image)
        Me.Label45.ImageAlign = CType(resources.GetObject("Label45.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label45.ImageIndex = CType(resources.GetObject("Label45.ImageIndex"), Integer)
        Me.Label45.ImeMode = CType(resources.GetObject("Label45.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label45.Location = CType(resources.GetObject("Label45.Location"), System.Drawing.Point)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = CType(resources.GetObject("Label45.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label45.Size = CType(resources.GetObject("Label45.Size"), System.Drawing.Size)
        Me.Label45.TabIndex = CType(resources.GetObject("Label45.TabIndex"), Integer)
        Me.Label45.Text = resources.GetString("Label45.Text")
        Me.Label45.TextAlign = CType(resources.GetObject("Label45.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label45, resources.GetString("Label45.ToolTip"))
        Me.Label45.Visible = CType(resources.GetObject("Label45.Visible"), Boolean)
        '
        'butDelBmpFilename
        '
        Me.butDelBmpFilename.AccessibleDescription = resources.GetString("butDelBmpFilename.AccessibleDescription")
        Me.butDelBmpFilename.AccessibleName = resources.GetString("butDelBmpFilename.AccessibleName")
        Me.butDelBmpFilename.Anchor = CType(resources.GetObject("butDelBmpFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelBmpFilename.BackgroundImage = CType(resources.GetObject("butDelBmpFilename.BackgroundImage"), System.Drawing.Image)
        Me.butDelBmpFilename.Dock = CType(resources.GetObject("butDelBmpFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelBmpFilename.Enabled = CType(resources.GetObject("butDelBmpFilename.Enabled"), Boolean)
        Me.butDelBmpFilename.FlatStyle = CType(resources.GetObject("butDelBmpFilename.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelBmpFilename.Font = CType(resources.GetObject("butDelBmpFilename.Font"), System.Drawing.Font)
        Me.butDelBmpFilename.Image = CType(resources.GetObject("butDelBmpFilename.Image"), System.Drawing.Image)
        Me.butDelBmpFilename.ImageAlign = CType(resources.GetObject("butDelBmpFilename.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelBmpFilename.ImageIndex = CType(resources.GetObject("butDelBmpFilename.ImageIndex"), Integer)
        Me.butDelBmpFilename.ImageList = Me.ImageUtilList
        Me.butDelBmpFilename.ImeMode = CType(resources.GetObject("butDelBmpFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelBmpFilename.Location = CType(resources.GetObject("butDelBmpFilename.Location"), System.Drawing.Point)
        Me.butDelBmpFilename.Name = "butDelBmpFilename"
        Me.butDelBmpFilename.RightToLeft = CType(resources.GetObject("butDelBmpFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelBmpFilename.Size = CType(resources.GetObject("butDelBmpFilename.Size"), System.Drawing.Size)
        Me.butDelBmpFilename.TabIndex = CType(resources.GetObject("butDelBmpFilename.TabIndex"), Integer)
        Me.butDelBmpFilename.Text = resources.GetString("butDelBmpFilename.Text")
        Me.butDelBmpFilename.TextAlign = CType(resources.GetObject("butDelBmpFilename.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butDelBmpFilename, resources.GetString("butDelBmpFilename.ToolTip"))
        Me.butDelBmpFilename.Visible = CType(resources.GetObject("butDelBmpFilename.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'butOpenBmpFilename
        '
        Me.butOpenBmpFilename.AccessibleDescription = resources.GetString("butOpenBmpFilename.AccessibleDescription")
        Me.butOpenBmpFilename.AccessibleName = resources.GetString("butOpenBmpFilename.AccessibleName")
        Me.butOpenBmpFilename.Anchor = CType(resources.GetObject("butOpenBmpFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOpenBmpFilename.BackgroundImage = CType(resources.GetObject("butOpenBmpFilename.BackgroundImage"), System.Drawing.Image)
        Me.butOpenBmpFilename.Dock = CType(resources.GetObject("butOpenBmpFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.butOpenBmpFilename.Enabled = CType(resources.GetObject("butOpenBmpFilename.Enabled"), Boolean)
        Me.butOpenBmpFilename.FlatStyle = CType(resources.GetObject("butOpenBmpFilename.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOpenBmpFilename.Font = CType(resources.GetObject("butOpenBmpFilename.Font"), System.Drawing.Font)
        Me.butOpenBmpFilename.Image = CType(resources.GetObject("butOpenBmpFilename.Image"), System.Drawing.Image)
        Me.butOpenBmpFilename.ImageAlign = CType(resources.GetObject("butOpenBmpFilename.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOpenBmpFilename.ImageIndex = CType(resources.GetObject("butOpenBmpFilename.ImageIndex"), Integer)
        Me.butOpenBmpFilename.ImageList = Me.ImageUtilList
        Me.butOpenBmpFilename.ImeMode = CType(resources.GetObject("butOpenBmpFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOpenBmpFilename.Location = CType(resources.GetObject("butOpenBmpFilename.Location"), System.Drawing.Point)
        Me.butOpenBmpFilename.Name = "butOpenBmpFilename"
        Me.butOpenBmpFilename.RightToLeft = CType(resources.GetObject("butOpenBmpFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOpenBmpFilename.Size = CType(resources.GetObject("butOpenBmpFilename.Size"), System.Drawing.Size)
        Me.butOpenBmpFilename.TabIndex = CType(resources.GetObject("butOpenBmpFilename.TabIndex"), Integer)
        Me.butOpenBmpFilename.Text = resources.GetString("butOpenBmpFilename.Text")
        Me.butOpenBmpFilename.TextAlign = CType(resources.GetObject("butOpenBmpFilename.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butOpenBmpFilename, resources.GetString("butOpenBmpFilename.ToolTip"))
        Me.butOpenBmpFilename.Visible = CType(resources.GetObject("butOpenBmpFilename.Visible"), Boolean)
        '
        'UCImageProps
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.txtBmpFilename)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.butDelBmpFilename)
        Me.Controls.Add(Me.butOpenBmpFilename)
        Me.Controls.Add(Me.butConfigure)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCImageProps"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
