Partial Class PropGridHeader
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
    Friend WithEvents PCAlpha As System.Windows.Forms.PictureBox
    Friend WithEvents ImageListPG As System.Windows.Forms.ImageList
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PBCat As System.Windows.Forms.PictureBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PropGridHeader))
        Me.PCAlpha = New System.Windows.Forms.PictureBox()
        Me.PBCat = New System.Windows.Forms.PictureBox()
        Me.ImageListPG = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'PCAlpha
        '
        Me.PCAlpha.AccessibleDescription = resources.GetString("PCAlpha.AccessibleDescription")
        Me.PCAlpha.AccessibleName = resources.GetString("PCAlpha.AccessibleName")
        Me.PCAlpha.Anchor = CType(resources.GetObject("PCAlpha.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PCAlpha.BackgroundImage = CType(resources.GetObject("PCAlpha.BackgroundImage"), System.Drawing.Image)
        Me.PCAlpha.Dock = CType(resources.GetObject("PCAlpha.Dock"), System.Windows.Forms.DockStyle)
        Me.PCAlpha.Enabled = CType(resources.GetObject("PCAlpha.Enabled"), Boolean)
        Me.PCAlpha.Font = CType(resources.GetObject("PCAlpha.Font"), System.Drawing.Font)
        Me.PCAlpha.Image = CType(resources.GetObject("PCAlpha.Image"), System.Drawing.Image)
        Me.PCAlpha.ImeMode = CType(resources.GetObject("PCAlpha.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PCAlpha.Location = CType(resources.GetObject("PCAlpha.Location"), System.Drawing.Point)
        Me.PCAlpha.Name = "PCAlpha"
        Me.PCAlpha.RightToLeft = CType(resources.GetObject("PCAlpha.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PCAlpha.Size = CType(resources.GetObject("PCAlpha.Size"), System.Drawing.Size)
        Me.PCAlpha.SizeMode = CType(resources.GetObject("PCAlpha.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PCAlpha.TabIndex = CType(resources.GetObject("PCAlpha.TabIndex"), Integer)
        Me.PCAlpha.TabStop = False
        Me.PCAlpha.Text = resources.GetString("PCAlpha.Text")
        Me.ToolTip1.SetToolTip(Me.PCAlpha, resources.GetString("PCAlpha.ToolTip"))
        Me.PCAlpha.Visible = CType(resources.GetObject("PCAlpha.Visible"), Boolean)
        '
        'PBCat
        '
        Me.PBCat.AccessibleDescription = resources.GetString("PBCat.AccessibleDescription")
        Me.PBCat.AccessibleName = resources.GetString("PBCat.AccessibleName")
        Me.PBCat.Anchor = CType(resources.GetObject("PBCat.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PBCat.BackgroundImage = CType(resources.GetObject("PBCat.BackgroundImage"), System.Drawing.Image)
        Me.PBCat.Dock = CType(resources.GetObject("PBCat.Dock"), System.Windows.Forms.DockStyle)
        Me.PBCat.Enabled = CType(resources.GetObject("PBCat.Enabled"), Boolean)
        Me.PBCat.Font = CType(resources.GetObject("PBCat.Font"), System.Drawing.Font)
        Me.PBCat.Image = CType(resources.GetObject("PBCat.Image"), System.Drawing.Image)
        Me.PBCat.ImeMode = CType(resources.GetObject("PBCat.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PBCat.Location = CType(resources.GetObject("PBCat.Location"), System.Drawing.Point)
        Me.PBCat.Name = "PBCat"
        Me.PBCat.RightToLeft = CType(resources.GetObject("PBCat.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PBCat.Size = CType(resources.GetObject("PBCat.Size"), System.Drawing.Size)
        Me.PBCat.SizeMode = CType(resources.GetObject("PBCat.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PBCat.TabIndex = CType(resources.GetObject("PBCat.TabIndex"), Integer)
        Me.PBCat.TabStop = False
        Me.PBCat.Text = resources.GetString("PBCat.Text")
        Me.ToolTip1.SetToolTip(Me.PBCat, resources.GetString("PBCat.ToolTip"))
        Me.PBCat.Visible = CType(resources.GetObject("PBCat.Visible"), Boolean)
        '
        'ImageListPG
        '
        Me.ImageListPG.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageListPG.ImageSize = CType(resources.GetObject("ImageListPG.ImageSize"), System.Drawing.Size)
        Me.ImageListPG.ImageStream = CType(resources.GetObject("ImageListPG.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPG.TransparentColor = System.Drawing.Color.Magenta
        '
        'PropGridHeader
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.PCAlpha)
        Me.Controls.Add(Me.PBCat)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "PropGridHeader"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
