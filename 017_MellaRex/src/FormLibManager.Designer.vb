<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormLibManager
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
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents butInternet As System.Windows.Forms.Button

    Friend WithEvents butRemove As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormLibManager))
        Me.butOK = New System.Windows.Forms.Button
        Me.butInternet = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.butRemove = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListView = New System.Windows.Forms.ListView
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelRight = New System.Windows.Forms.Panel
        Me.PanelRight.SuspendLayout()
        Me.SuspendLayout()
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
        'butInternet
        '
        Me.butInternet.AccessibleDescription = resources.GetString("butInternet.AccessibleDescription")
        Me.butInternet.AccessibleName = resources.GetString("butInternet.AccessibleName")
        Me.butInternet.Anchor = CType(resources.GetObject("butInternet.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butInternet.BackgroundImage = CType(resources.GetObject("butInternet.BackgroundImage"), System.Drawing.Image)
        Me.butInternet.Dock = CType(resources.GetObject("butInternet.Dock"), System.Windows.Forms.DockStyle)
        Me.butInternet.Enabled = CType(resources.GetObject("butInternet.Enabled"), Boolean)
        Me.butInternet.FlatStyle = CType(resources.GetObject("butInternet.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butInternet.Font = CType(resources.GetObject("butInternet.Font"), System.Drawing.Font)
        Me.butInternet.Image = CType(resources.GetObject("butInternet.Image"), System.Drawing.Image)
        Me.butInternet.ImageAlign = CType(resources.GetObject("butInternet.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butInternet.ImageIndex = CType(resources.GetObject("butInternet.ImageIndex"), Integer)
        Me.butInternet.ImeMode = CType(resources.GetObject("butInternet.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butInternet.Location = CType(resources.GetObject("butInternet.Location"), System.Drawing.Point)
        Me.butInternet.Name = "butInternet"
        Me.butInternet.RightToLeft = CType(resources.GetObject("butInternet.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butInternet.Size = CType(resources.GetObject("butInternet.Size"), System.Drawing.Size)
        Me.butInternet.TabIndex = CType(resources.GetObject("butInternet.TabIndex"), Integer)
        Me.butInternet.Text = resources.GetString("butInternet.Text")
        Me.butInternet.TextAlign = CType(resources.GetObject("butInternet.TextAlign"), System.Drawing.ContentAlignment)
        Me.butInternet.Visible = CType(resources.GetObject("butInternet.Visible"), Boolean)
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
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'butRemove
        '
        Me.butRemove.AccessibleDescription = resources.GetString("butRemove.AccessibleDescription")
        Me.butRemove.AccessibleName = resources.GetString("butRemove.AccessibleName")
        Me.butRemove.Anchor = CType(resources.GetObject("butRemove.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemove.BackgroundImage = CType(resources.GetObject("butRemove.BackgroundImage"), System.Drawing.Image)
        Me.butRemove.Dock = CType(resources.GetObject("butRemove.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemove.Enabled = CType(resources.GetObject("butRemove.Enabled"), Boolean)
        Me.butRemove.FlatStyle = CType(resources.GetObject("butRemove.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butRemove.Font = CType(resources.GetObject("butRemove.Font"), System.Drawing.Font)
        Me.butRemove.Image = CType(resources.GetObject("butRemove.Image"), System.Drawing.Image)
        Me.butRemove.ImageAlign = CType(resources.GetObject("butRemove.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butRemove.ImageIndex = CType(resources.GetObject("butRemove.ImageIndex"), Integer)
        Me.butRemove.ImeMode = CType(resources.GetObject("butRemove.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemove.Location = CType(resources.GetObject("butRemove.Location"), System.Drawing.Point)
        Me.butRemove.Name = "butRemove"
        Me.butRemove.RightToLeft = CType(resources.GetObject("butRemove.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemove.Size = CType(resources.GetObject("butRemove.Size"), System.Drawing.Size)
        Me.butRemove.TabIndex = CType(resources.GetObject("butRemove.TabIndex"), Integer)
        Me.butRemove.Text = resources.GetString("butRemove.Text")
        Me.butRemove.TextAlign = CType(resources.GetObject("butRemove.TextAlign"), System.Drawing.ContentAlignment)
        Me.butRemove.Visible = CType(resources.GetObject("butRemove.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ListView
        '
        Me.ListView.AccessibleDescription = resources.GetString("ListView.AccessibleDescription")
        Me.ListView.AccessibleName = resources.GetString("ListView.AccessibleName")
        Me.ListView.Alignment = CType(resources.GetObject("ListView.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.ListView.Anchor = CType(resources.GetObject("ListView.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListView.BackgroundImage = CType(resources.GetObject("ListView.BackgroundImage"), System.Drawing.Image)
        Me.ListView.Dock = CType(resources.GetObject("ListView.Dock"), System.Windows.Forms.DockStyle)
        Me.ListView.Enabled = CType(resources.GetObject("ListView.Enabled"), Boolean)
        Me.ListView.Font = CType(resources.GetObject("ListView.Font"), System.Drawing.Font)
        Me.ListView.HideSelection = False
        Me.ListView.ImeMode = CType(resources.GetObject("ListView.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListView.LabelWrap = CType(resources.GetObject("ListView.LabelWrap"), Boolean)
        Me.ListView.LargeImageList = Me.ImageList
        Me.ListView.Location = CType(resources.GetObject("ListView.Location"), System.Drawing.Point)
        Me.ListView.Name = "ListView"
        Me.ListView.RightToLeft = CType(resources.GetObject("ListView.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListView.Size = CType(resources.GetObject("ListView.Size"), System.Drawing.Size)
        Me.ListView.TabIndex = CType(resources.GetObject("ListView.TabIndex"), Integer)
        Me.ListView.Text = resources.GetString("ListView.Text")
        Me.ListView.Visible = CType(resources.GetObject("ListView.Visible"), Boolean)
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'PanelRight
        '
        Me.PanelRight.AccessibleDescription = resources.GetString("PanelRight.AccessibleDescription")
        Me.PanelRight.AccessibleName = resources.GetString("PanelRight.AccessibleName")
        Me.PanelRight.Anchor = CType(resources.GetObject("PanelRight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelRight.AutoScroll = CType(resources.GetObject("PanelRight.AutoScroll"), Boolean)
        Me.PanelRight.AutoScrollMargin = CType(resources.GetObject("PanelRight.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelRight.AutoScrollMinSize = CType(resources.GetObject("PanelRight.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelRight.BackgroundImage = CType(resources.GetObject("PanelRight.BackgroundImage"), System.Drawing.Image)
        Me.PanelRight.Controls.Add(Me.butOK)
        Me.PanelRight.Controls.Add(Me.butInternet)
        Me.PanelRight.Controls.Add(Me.ButHelp)
        Me.PanelRight.Controls.Add(Me.butRemove)
        Me.PanelRight.Dock = CType(resources.GetObject("PanelRight.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelRight.Enabled = CType(resources.GetObject("PanelRight.Enabled"), Boolean)
        Me.PanelRight.Font = CType(resources.GetObject("PanelRight.Font"), System.Drawing.Font)
        Me.PanelRight.ImeMode = CType(resources.GetObject("PanelRight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelRight.Location = CType(resources.GetObject("PanelRight.Location"), System.Drawing.Point)
        Me.PanelRight.Name = "PanelRight"
        Me.PanelRight.RightToLeft = CType(resources.GetObject("PanelRight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelRight.Size = CType(resources.GetObject("PanelRight.Size"), System.Drawing.Size)
        Me.PanelRight.TabIndex = CType(resources.GetObject("PanelRight.TabIndex"), Integer)
        Me.PanelRight.Text = resources.GetString("PanelRight.Text")
        Me.PanelRight.Visible = CType(resources.GetObject("PanelRight.Visible"), Boolean)
        '
        'FormLibManager
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ListView)
        Me.Controls.Add(Me.PanelRight)
        Me.DockPadding.All = 8
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormLibManager"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.PanelRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
End Class
