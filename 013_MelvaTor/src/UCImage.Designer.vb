Partial Class UCImage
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents UcLibColorCombo2 As MellaRex.UCLibColorCombo
    Friend WithEvents butFNSel As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents txtFN As LMUtilRes6.LMPathBox
    Friend WithEvents butDel As System.Windows.Forms.Button
    Public WithEvents UcLibColorCombo1 As MellaRex.UCLibColorCombo
    Friend WithEvents butMask As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCImage))
        Me.UcLibColorCombo2 = New MellaRex.UCLibColorCombo
        Me.butFNSel = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtFN = New LMUtilRes6.LMPathBox
        Me.butDel = New System.Windows.Forms.Button
        Me.UcLibColorCombo1 = New MellaRex.UCLibColorCombo
        Me.butMask = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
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
        'butFNSel
        '
        Me.butFNSel.AccessibleDescription = resources.GetString("butFNSel.AccessibleDescription")
        Me.butFNSel.AccessibleName = resources.GetString("butFNSel.AccessibleName")
        Me.butFNSel.Anchor = CType(resources.GetObject("butFNSel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFNSel.BackgroundImage = CType(resources.GetObject("butFNSel.BackgroundImage"), System.Drawing.Image)
        Me.butFNSel.Dock = CType(resources.GetObject("butFNSel.Dock"), System.Windows.Forms.DockStyle)
        Me.butFNSel.Enabled = CType(resources.GetObject("butFNSel.Enabled"), Boolean)
        Me.butFNSel.FlatStyle = CType(resources.GetObject("butFNSel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFNSel.Font = CType(resources.GetObject("butFNSel.Font"), System.Drawing.Font)
        Me.butFNSel.Image = CType(resources.GetObject("butFNSel.Image"), System.Drawing.Image)
        Me.butFNSel.ImageAlign = CType(resources.GetObject("butFNSel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFNSel.ImageIndex = CType(resources.GetObject("butFNSel.ImageIndex"), Integer)
        Me.butFNSel.ImageList = Me.ImageUtilList
        Me.butFNSel.ImeMode = CType(resources.GetObject("butFNSel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFNSel.Location = CType(resources.GetObject("butFNSel.Location"), System.Drawing.Point)
        Me.butFNSel.Name = "butFNSel"
        Me.butFNSel.RightToLeft = CType(resources.GetObject("butFNSel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFNSel.Size = CType(resources.GetObject("butFNSel.Size"), System.Drawing.Size)
        Me.butFNSel.TabIndex = CType(resources.GetObject("butFNSel.TabIndex"), Integer)
        Me.butFNSel.Text = resources.GetString("butFNSel.Text")
        Me.butFNSel.TextAlign = CType(resources.GetObject("butFNSel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butFNSel, resources.GetString("butFNSel.ToolTip"))
        Me.butFNSel.Visible = CType(resources.GetObject("butFNSel.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        'txtFN
        '
        Me.txtFN.AccessibleDescription = resources.GetString("txtFN.AccessibleDescription")
        Me.txtFN.AccessibleName = resources.GetString("txtFN.AccessibleName")
        Me.txtFN.Anchor = CType(resources.GetObject("txtFN.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFN.AutoScroll = CType(resources.GetObject("txtFN.AutoScroll"), Boolean)
        Me.txtFN.AutoScrollMargin = CType(resources.GetObject("txtFN.AutoScrollMargin"), System.Drawing.Size)
        Me.txtFN.AutoScrollMinSize = CType(resources.GetObject("txtFN.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtFN.BackgroundImage = CType(resources.GetObject("txtFN.BackgroundImage"), System.Drawing.Image)
        Me.txtFN.Dock = CType(resources.GetObject("txtFN.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFN.Enabled = CType(resources.GetObject("txtFN.Enabled"), Boolean)
        Me.txtFN.Font = CType(resources.GetObject("txtFN.Font"), System.Drawing.Font)
        Me.txtFN.ImeMode = CType(resources.GetObject("txtFN.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFN.Location = CType(resources.GetObject("txtFN.Location"), System.Drawing.Point)
        Me.txtFN.Name = "txtFN"
        Me.txtFN.RightToLeft = CType(resources.GetObject("txtFN.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFN.Size = CType(resources.GetObject("txtFN.Size"), System.Drawing.Size)
        Me.txtFN.TabIndex = CType(resources.GetObject("txtFN.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtFN, resources.GetString("txtFN.ToolTip"))
        Me.txtFN.Visible = CType(resources.GetObject("txtFN.Visible"), Boolean)
        '
        'butDel
        '
        Me.butDel.AccessibleDescription = resources.GetString("butDel.AccessibleDescription")
        Me.butDel.AccessibleName = resources.GetString("butDel.AccessibleName")
        Me.butDel.Anchor = CType(resources.GetObject("butDel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDel.BackgroundImage = CType(resources.GetObject("butDel.BackgroundImage"), System.Drawing.Image)
        Me.butDel.Dock = CType(resources.GetObject("butDel.Dock"), System.Windows.Forms.DockStyle)
        Me.butDel.Enabled = CType(resources.GetObject("butDel.Enabled"), Boolean)
        Me.butDel.FlatStyle = CType(resources.GetObject("butDel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDel.Font = CType(resources.GetObject("butDel.Font"), System.Drawing.Font)
        Me.butDel.Image = CType(resources.GetObject("butDel.Image"), System.Drawing.Image)
        Me.butDel.ImageAlign = CType(resources.GetObject("butDel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDel.ImageIndex = CType(resources.GetObject("butDel.ImageIndex"), Integer)
        Me.butDel.ImageList = Me.ImageUtilList
        Me.butDel.ImeMode = CType(resources.GetObject("butDel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDel.Location = CType(resources.GetObject("butDel.Location"), System.Drawing.Point)
        Me.butDel.Name = "butDel"
        Me.butDel.RightToLeft = CType(resources.GetObject("butDel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDel.Size = CType(resources.GetObject("butDel.Size"), System.Drawing.Size)
        Me.butDel.TabIndex = CType(resources.GetObject("butDel.TabIndex"), Integer)
        Me.butDel.Text = resources.GetString("butDel.Text")
        Me.butDel.TextAlign = CType(resources.GetObject("butDel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butDel, resources.GetString("butDel.ToolTip"))
        Me.butDel.Visible = CType(resources.GetObject("butDel.Visible"), Boolean)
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
        'UCImage
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.UcLibColorCombo2)
        Me.Controls.Add(Me.butFNSel)
        Me.Controls.Add(Me.txtFN)
        Me.Controls.Add(Me.butDel)
        Me.Controls.Add(Me.UcLibColorCombo1)
        Me.Controls.Add(Me.butMask)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCImage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub

End Class
