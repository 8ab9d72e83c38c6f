<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormHighLight
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents CheckTransColor As System.Windows.Forms.CheckBox
    Friend WithEvents ButColor As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelSample As System.Windows.Forms.Panel
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    'Der Windows Form-Designer benötigt die folgende Prozedur
    'Sie kann mit dem Windows Form-Designer geändert werden.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormHighLight))
        Me.PanelSample = New System.Windows.Forms.Panel()
        Me.CheckTransColor = New System.Windows.Forms.CheckBox()
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.ButColor = New System.Windows.Forms.Button()
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButOk = New System.Windows.Forms.Button()
        Me.ButCancel = New System.Windows.Forms.Button()
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine()
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'PanelSample
        '
        Me.PanelSample.AccessibleDescription = resources.GetString("PanelSample.AccessibleDescription")
        Me.PanelSample.AccessibleName = resources.GetString("PanelSample.AccessibleName")
        Me.PanelSample.Anchor = CType(resources.GetObject("PanelSample.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelSample.AutoScroll = CType(resources.GetObject("PanelSample.AutoScroll"), Boolean)
        Me.PanelSample.AutoScrollMargin = CType(resources.GetObject("PanelSample.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelSample.AutoScrollMinSize = CType(resources.GetObject("PanelSample.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelSample.BackColor = System.Drawing.SystemColors.Control
        Me.PanelSample.BackgroundImage = CType(resources.GetObject("PanelSample.BackgroundImage"), System.Drawing.Image)
        Me.PanelSample.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSample.Dock = CType(resources.GetObject("PanelSample.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelSample.Enabled = CType(resources.GetObject("PanelSample.Enabled"), Boolean)
        Me.PanelSample.Font = CType(resources.GetObject("PanelSample.Font"), System.Drawing.Font)
        Me.PanelSample.ImeMode = CType(resources.GetObject("PanelSample.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelSample.Location = CType(resources.GetObject("PanelSample.Location"), System.Drawing.Point)
        Me.PanelSample.Name = "PanelSample"
        Me.PanelSample.RightToLeft = CType(resources.GetObject("PanelSample.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelSample.Size = CType(resources.GetObject("PanelSample.Size"), System.Drawing.Size)
        Me.PanelSample.TabIndex = CType(resources.GetObject("PanelSample.TabIndex"), Integer)
        Me.PanelSample.Text = resources.GetString("PanelSample.Text")
        Me.ToolTip1.SetToolTip(Me.PanelSample, resources.GetString("PanelSample.ToolTip"))
        Me.PanelSample.Visible = CType(resources.GetObject("PanelSample.Visible"), Boolean)
        '
        'CheckTransColor
        '
        Me.CheckTransColor.AccessibleDescription = resources.GetString("CheckTransColor.AccessibleDescription")
        Me.CheckTransColor.AccessibleName = resources.GetString("CheckTransColor.AccessibleName")
        Me.CheckTransColor.Anchor = CType(resources.GetObject("CheckTransColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckTransColor.Appearance = CType(resources.GetObject("CheckTransColor.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckTransColor.BackgroundImage = CType(resources.GetObject("CheckTransColor.BackgroundImage"), System.Drawing.Image)
        Me.CheckTransColor.CheckAlign = CType(resources.GetObject("CheckTransColor.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckTransColor.Dock = CType(resources.GetObject("CheckTransColor.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckTransColor.Enabled = CType(resources.GetObject("CheckTransColor.Enabled"), Boolean)
        Me.CheckTransColor.FlatStyle = CType(resources.GetObject("CheckTransColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckTransColor.Font = CType(resources.GetObject("CheckTransColor.Font"), System.Drawing.Font)
        Me.CheckTransColor.Image = CType(resources.GetObject("CheckTransColor.Image"), System.Drawing.Image)
        Me.CheckTransColor.ImageAlign = CType(resources.GetObject("CheckTransColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckTransColor.ImageIndex = CType(resources.GetObject("CheckTransColor.ImageIndex"), Integer)
        Me.CheckTransColor.ImeMode = CType(resources.GetObject("CheckTransColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckTransColor.Location = CType(resources.GetObject("CheckTransColor.Location"), System.Drawing.Point)
        Me.CheckTransColor.Name = "CheckTransColor"
        Me.CheckTransColor.RightToLeft = CType(resources.GetObject("CheckTransColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckTransColor.Size = CType(resources.GetObject("CheckTransColor.Size"), System.Drawing.Size)
        Me.CheckTransColor.TabIndex = CType(resources.GetObject("CheckTransColor.TabIndex"), Integer)
        Me.CheckTransColor.Text = resources.GetString("CheckTransColor.Text")
        Me.CheckTransColor.TextAlign = CType(resources.GetObject("CheckTransColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckTransColor, resources.GetString("CheckTransColor.ToolTip"))
        Me.CheckTransColor.Visible = CType(resources.GetObject("CheckTransColor.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'ButColor
        '
        Me.ButColor.AccessibleDescription = resources.GetString("ButColor.AccessibleDescription")
        Me.ButColor.AccessibleName = resources.GetString("ButColor.AccessibleName")
        Me.ButColor.Anchor = CType(resources.GetObject("ButColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButColor.BackgroundImage = CType(resources.GetObject("ButColor.BackgroundImage"), System.Drawing.Image)
        Me.ButColor.Dock = CType(resources.GetObject("ButColor.Dock"), System.Windows.Forms.DockStyle)
        Me.ButColor.Enabled = CType(resources.GetObject("ButColor.Enabled"), Boolean)
        Me.ButColor.FlatStyle = CType(resources.GetObject("ButColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButColor.Font = CType(resources.GetObject("ButColor.Font"), System.Drawing.Font)
        Me.ButColor.Image = CType(resources.GetObject("ButColor.Image"), System.Drawing.Image)
        Me.ButColor.ImageAlign = CType(resources.GetObject("ButColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButColor.ImageIndex = CType(resources.GetObject("ButColor.ImageIndex"), Integer)
        Me.ButColor.ImageList = Me.ImageUtilList
        Me.ButColor.ImeMode = CType(resources.GetObject("ButColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButColor.Location = CType(resources.GetObject("ButColor.Location"), System.Drawing.Point)
        Me.ButColor.Name = "ButColor"
        Me.ButColor.RightToLeft = CType(resources.GetObject("ButColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButColor.Size = CType(resources.GetObject("ButColor.Size"), System.Drawing.Size)
        Me.ButColor.TabIndex = CType(resources.GetObject("ButColor.TabIndex"), Integer)
        Me.ButColor.Text = resources.GetString("ButColor.Text")
        Me.ButColor.TextAlign = CType(resources.GetObject("ButColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButColor, resources.GetString("ButColor.ToolTip"))
        Me.ButColor.Visible = CType(resources.GetObject("ButColor.Visible"), Boolean)
        '
        'LmShadowLine4
        '
        Me.LmShadowLine4.AccessibleDescription = resources.GetString("LmShadowLine4.AccessibleDescription")
        Me.LmShadowLine4.AccessibleName = resources.GetString("LmShadowLine4.AccessibleName")
        Me.LmShadowLine4.Anchor = CType(resources.GetObject("LmShadowLine4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine4.AutoScroll = CType(resources.GetObject("LmShadowLine4.AutoScroll"), Boolean)
        Me.LmShadowLine4.AutoScrollMargin = CType(resources.GetObject("LmShadowLine4.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine4.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine4.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine4.BackgroundImage = CType(resources.GetObject("LmShadowLine4.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine4.Dock = CType(resources.GetObject("LmShadowLine4.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine4.Enabled = CType(resources.GetObject("LmShadowLine4.Enabled"), Boolean)
        Me.LmShadowLine4.Font = CType(resources.GetObject("LmShadowLine4.Font"), System.Drawing.Font)
        Me.LmShadowLine4.ImeMode = CType(resources.GetObject("LmShadowLine4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine4.Location = CType(resources.GetObject("LmShadowLine4.Location"), System.Drawing.Point)
        Me.LmShadowLine4.Name = "LmShadowLine4"
        Me.LmShadowLine4.RightToLeft = CType(resources.GetObject("LmShadowLine4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine4.Size = CType(resources.GetObject("LmShadowLine4.Size"), System.Drawing.Size)
        Me.LmShadowLine4.TabIndex = CType(resources.GetObject("LmShadowLine4.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine4, resources.GetString("LmShadowLine4.ToolTip"))
        Me.LmShadowLine4.Visible = CType(resources.GetObject("LmShadowLine4.Visible"), Boolean)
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
        'FormHighLight
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LmShadowLine4)
        Me.Controls.Add(Me.ButColor)
        Me.Controls.Add(Me.PanelSample)
        Me.Controls.Add(Me.CheckTransColor)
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
        Me.Name = "FormHighLight"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.ResumeLayout(False)

    End Sub
End Class
