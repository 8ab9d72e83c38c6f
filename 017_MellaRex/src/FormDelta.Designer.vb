Partial Class FormDelta
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents radComplete As System.Windows.Forms.RadioButton
    Friend WithEvents radDelta As System.Windows.Forms.RadioButton
    Friend WithEvents radNo As System.Windows.Forms.RadioButton
    Private components As System.ComponentModel.IContainer

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormDelta))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.butOK = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.butHelp = New System.Windows.Forms.Button()
        Me.radComplete = New System.Windows.Forms.RadioButton()
        Me.radDelta = New System.Windows.Forms.RadioButton()
        Me.radNo = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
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
        'butOK
        '
        Me.butOK.AccessibleDescription = resources.GetString("butOK.AccessibleDescription")
        Me.butOK.AccessibleName = resources.GetString("butOK.AccessibleName")
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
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
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = resources.GetString("LinkLabel1.AccessibleDescription")
        Me.LinkLabel1.AccessibleName = resources.GetString("LinkLabel1.AccessibleName")
        Me.LinkLabel1.Anchor = CType(resources.GetObject("LinkLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = CType(resources.GetObject("LinkLabel1.AutoSize"), Boolean)
        Me.LinkLabel1.Dock = CType(resources.GetObject("LinkLabel1.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel1.Enabled = CType(resources.GetObject("LinkLabel1.Enabled"), Boolean)
        Me.LinkLabel1.Font = CType(resources.GetObject("LinkLabel1.Font"), System.Drawing.Font)
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = CType(resources.GetObject("LinkLabel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.ImageIndex = CType(resources.GetObject("LinkLabel1.ImageIndex"), Integer)
        Me.LinkLabel1.ImeMode = CType(resources.GetObject("LinkLabel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel1.LinkArea = CType(resources.GetObject("LinkLabel1.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel1.Location = CType(resources.GetObject("LinkLabel1.Location"), System.Drawing.Point)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.RightToLeft = CType(resources.GetObject("LinkLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel1.Size = CType(resources.GetObject("LinkLabel1.Size"), System.Drawing.Size)
        Me.LinkLabel1.TabIndex = CType(resources.GetObject("LinkLabel1.TabIndex"), Integer)
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = resources.GetString("LinkLabel1.Text")
        Me.LinkLabel1.TextAlign = CType(resources.GetObject("LinkLabel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.Visible = CType(resources.GetObject("LinkLabel1.Visible"), Boolean)
        '
        'butHelp
        '
        Me.butHelp.AccessibleDescription = resources.GetString("butHelp.AccessibleDescription")
        Me.butHelp.AccessibleName = resources.GetString("butHelp.AccessibleName")
        Me.butHelp.Anchor = CType(resources.GetObject("butHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butHelp.BackgroundImage = CType(resources.GetObject("butHelp.BackgroundImage"), System.Drawing.Image)
        Me.butHelp.Dock = CType(resources.GetObject("butHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.butHelp.Enabled = CType(resources.GetObject("butHelp.Enabled"), Boolean)
        Me.butHelp.FlatStyle = CType(resources.GetObject("butHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butHelp.Font = CType(resources.GetObject("butHelp.Font"), System.Drawing.Font)
        Me.butHelp.Image = CType(resources.GetObject("butHelp.Image"), System.Drawing.Image)
        Me.butHelp.ImageAlign = CType(resources.GetObject("butHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.ImageIndex = CType(resources.GetObject("butHelp.ImageIndex"), Integer)
        Me.butHelp.ImeMode = CType(resources.GetObject("butHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butHelp.Location = CType(resources.GetObject("butHelp.Location"), System.Drawing.Point)
        Me.butHelp.Name = "butHelp"
        Me.butHelp.RightToLeft = CType(resources.GetObject("butHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butHelp.Size = CType(resources.GetObject("butHelp.Size"), System.Drawing.Size)
        Me.butHelp.TabIndex = CType(resources.GetObject("butHelp.TabIndex"), Integer)
        Me.butHelp.Text = resources.GetString("butHelp.Text")
        Me.butHelp.TextAlign = CType(resources.GetObject("butHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.Visible = CType(resources.GetObject("butHelp.Visible"), Boolean)
        '
        'radComplete
        '
        Me.radComplete.AccessibleDescription = resources.GetString("radComplete.AccessibleDescription")
        Me.radComplete.AccessibleName = resources.GetString("radComplete.AccessibleName")
        Me.radComplete.Anchor = CType(resources.GetObject("radComplete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radComplete.Appearance = CType(resources.GetObject("radComplete.Appearance"), System.Windows.Forms.Appearance)
        Me.radComplete.BackgroundImage = CType(resources.GetObject("radComplete.BackgroundImage"), System.Drawing.Image)
        Me.radComplete.CheckAlign = CType(resources.GetObject("radComplete.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radComplete.Dock = CType(resources.GetObject("radComplete.Dock"), System.Windows.Forms.DockStyle)
        Me.radComplete.Enabled = CType(resources.GetObject("radComplete.Enabled"), Boolean)
        Me.radComplete.FlatStyle = CType(resources.GetObject("radComplete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radComplete.Font = CType(resources.GetObject("radComplete.Font"), System.Drawing.Font)
        Me.radComplete.Image = CType(resources.GetObject("radComplete.Image"), System.Drawing.Image)
        Me.radComplete.ImageAlign = CType(resources.GetObject("radComplete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radComplete.ImageIndex = CType(resources.GetObject("radComplete.ImageIndex"), Integer)
        Me.radComplete.ImeMode = CType(resources.GetObject("radComplete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radComplete.Location = CType(resources.GetObject("radComplete.Location"), System.Drawing.Point)
        Me.radComplete.Name = "radComplete"
        Me.radComplete.RightToLeft = CType(resources.GetObject("radComplete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radComplete.Size = CType(resources.GetObject("radComplete.Size"), System.Drawing.Size)
        Me.radComplete.TabIndex = CType(resources.GetObject("radComplete.TabIndex"), Integer)
        Me.radComplete.Text = resources.GetString("radComplete.Text")
        Me.radComplete.TextAlign = CType(resources.GetObject("radComplete.TextAlign"), System.Drawing.ContentAlignment)
        Me.radComplete.Visible = CType(resources.GetObject("radComplete.Visible"), Boolean)
        '
        'radDelta
        '
        Me.radDelta.AccessibleDescription = resources.GetString("radDelta.AccessibleDescription")
        Me.radDelta.AccessibleName = resources.GetString("radDelta.AccessibleName")
        Me.radDelta.Anchor = CType(resources.GetObject("radDelta.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radDelta.Appearance = CType(resources.GetObject("radDelta.Appearance"), System.Windows.Forms.Appearance)
        Me.radDelta.BackgroundImage = CType(resources.GetObject("radDelta.BackgroundImage"), System.Drawing.Image)
        Me.radDelta.CheckAlign = CType(resources.GetObject("radDelta.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radDelta.Dock = CType(resources.GetObject("radDelta.Dock"), System.Windows.Forms.DockStyle)
        Me.radDelta.Enabled = CType(resources.GetObject("radDelta.Enabled"), Boolean)
        Me.radDelta.FlatStyle = CType(resources.GetObject("radDelta.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radDelta.Font = CType(resources.GetObject("radDelta.Font"), System.Drawing.Font)
        Me.radDelta.Image = CType(resources.GetObject("radDelta.Image"), System.Drawing.Image)
        Me.radDelta.ImageAlign = CType(resources.GetObject("radDelta.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radDelta.ImageIndex = CType(resources.GetObject("radDelta.ImageIndex"), Integer)
        Me.radDelta.ImeMode = CType(resources.GetObject("radDelta.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radDelta.Location = CType(resources.GetObject("radDelta.Location"), System.Drawing.Point)
        Me.radDelta.Name = "radDelta"
        Me.radDelta.RightToLeft = CType(resources.GetObject("radDelta.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radDelta.Size = CType(resources.GetObject("radDelta.Size"), System.Drawing.Size)
        Me.radDelta.TabIndex = CType(resources.GetObject("radDelta.TabIndex"), Integer)
        Me.radDelta.Text = resources.GetString("radDelta.Text")
        Me.radDelta.TextAlign = CType(resources.GetObject("radDelta.TextAlign"), System.Drawing.ContentAlignment)
        Me.radDelta.Visible = CType(resources.GetObject("radDelta.Visible"), Boolean)
        '
        'radNo
        '
        Me.radNo.AccessibleDescription = resources.GetString("radNo.AccessibleDescription")
        Me.radNo.AccessibleName = resources.GetString("radNo.AccessibleName")
        Me.radNo.Anchor = CType(resources.GetObject("radNo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radNo.Appearance = CType(resources.GetObject("radNo.Appearance"), System.Windows.Forms.Appearance)
        Me.radNo.BackgroundImage = CType(resources.GetObject("radNo.BackgroundImage"), System.Drawing.Image)
        Me.radNo.CheckAlign = CType(resources.GetObject("radNo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radNo.Checked = True
        Me.radNo.Dock = CType(resources.GetObject("radNo.Dock"), System.Windows.Forms.DockStyle)
        Me.radNo.Enabled = CType(resources.GetObject("radNo.Enabled"), Boolean)
        Me.radNo.FlatStyle = CType(resources.GetObject("radNo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radNo.Font = CType(resources.GetObject("radNo.Font"), System.Drawing.Font)
        Me.radNo.Image = CType(resources.GetObject("radNo.Image"), System.Drawing.Image)
        Me.radNo.ImageAlign = CType(resources.GetObject("radNo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radNo.ImageIndex = CType(resources.GetObject("radNo.ImageIndex"), Integer)
        Me.radNo.ImeMode = CType(resources.GetObject("radNo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radNo.Location = CType(resources.GetObject("radNo.Location"), System.Drawing.Point)
        Me.radNo.Name = "radNo"
        Me.radNo.RightToLeft = CType(resources.GetObject("radNo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radNo.Size = CType(resources.GetObject("radNo.Size"), System.Drawing.Size)
        Me.radNo.TabIndex = CType(resources.GetObject("radNo.TabIndex"), Integer)
        Me.radNo.TabStop = True
        Me.radNo.Text = resources.GetString("radNo.Text")
        Me.radNo.TextAlign = CType(resources.GetObject("radNo.TextAlign"), System.Drawing.ContentAlignment)
        Me.radNo.Visible = CType(resources.GetObject("radNo.Visible"), Boolean)
        '
        'FormDelta
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.radNo)
        Me.Controls.Add(Me.radDelta)
        Me.Controls.Add(Me.radComplete)
        Me.Controls.Add(Me.butHelp)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.Label1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormDelta"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
