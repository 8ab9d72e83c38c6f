<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSelectMenu
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents butAdd As System.Windows.Forms.Button
    Friend WithEvents butDuplicate As System.Windows.Forms.Button
    Friend WithEvents butDelete As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Public WithEvents ListBoxMenus As System.Windows.Forms.ListBox
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents butImport As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormSelectMenu))
        Me.PanelRight = New System.Windows.Forms.Panel
        Me.butImport = New System.Windows.Forms.Button
        Me.butDelete = New System.Windows.Forms.Button
        Me.butDuplicate = New System.Windows.Forms.Button
        Me.butAdd = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.butHelp = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBoxMenus = New System.Windows.Forms.ListBox
        Me.PanelRight.SuspendLayout()
        Me.SuspendLayout()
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
        Me.PanelRight.Controls.Add(Me.butImport)
        Me.PanelRight.Controls.Add(Me.butDelete)
        Me.PanelRight.Controls.Add(Me.butDuplicate)
        Me.PanelRight.Controls.Add(Me.butAdd)
        Me.PanelRight.Controls.Add(Me.butOK)
        Me.PanelRight.Controls.Add(Me.butCancel)
        Me.PanelRight.Controls.Add(Me.butHelp)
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
        'butImport
        '
        Me.butImport.AccessibleDescription = resources.GetString("butImport.AccessibleDescription")
        Me.butImport.AccessibleName = resources.GetString("butImport.AccessibleName")
        Me.butImport.Anchor = CType(resources.GetObject("butImport.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butImport.BackgroundImage = CType(resources.GetObject("butImport.BackgroundImage"), System.Drawing.Image)
        Me.butImport.Dock = CType(resources.GetObject("butImport.Dock"), System.Windows.Forms.DockStyle)
        Me.butImport.Enabled = CType(resources.GetObject("butImport.Enabled"), Boolean)
        Me.butImport.FlatStyle = CType(resources.GetObject("butImport.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butImport.Font = CType(resources.GetObject("butImport.Font"), System.Drawing.Font)
        Me.butImport.Image = CType(resources.GetObject("butImport.Image"), System.Drawing.Image)
        Me.butImport.ImageAlign = CType(resources.GetObject("butImport.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butImport.ImageIndex = CType(resources.GetObject("butImport.ImageIndex"), Integer)
        Me.butImport.ImeMode = CType(resources.GetObject("butImport.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butImport.Location = CType(resources.GetObject("butImport.Location"), System.Drawing.Point)
        Me.butImport.Name = "butImport"
        Me.butImport.RightToLeft = CType(resources.GetObject("butImport.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butImport.Size = CType(resources.GetObject("butImport.Size"), System.Drawing.Size)
        Me.butImport.TabIndex = CType(resources.GetObject("butImport.TabIndex"), Integer)
        Me.butImport.Text = resources.GetString("butImport.Text")
        Me.butImport.TextAlign = CType(resources.GetObject("butImport.TextAlign"), System.Drawing.ContentAlignment)
        Me.butImport.Visible = CType(resources.GetObject("butImport.Visible"), Boolean)
        '
        'butDelete
        '
        Me.butDelete.AccessibleDescription = resources.GetString("butDelete.AccessibleDescription")
        Me.butDelete.AccessibleName = resources.GetString("butDelete.AccessibleName")
        Me.butDelete.Anchor = CType(resources.GetObject("butDelete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelete.BackgroundImage = CType(resources.GetObject("butDelete.BackgroundImage"), System.Drawing.Image)
        Me.butDelete.Dock = CType(resources.GetObject("butDelete.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelete.Enabled = CType(resources.GetObject("butDelete.Enabled"), Boolean)
        Me.butDelete.FlatStyle = CType(resources.GetObject("butDelete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelete.Font = CType(resources.GetObject("butDelete.Font"), System.Drawing.Font)
        Me.butDelete.Image = CType(resources.GetObject("butDelete.Image"), System.Drawing.Image)
        Me.butDelete.ImageAlign = CType(resources.GetObject("butDelete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelete.ImageIndex = CType(resources.GetObject("butDelete.ImageIndex"), Integer)
        Me.butDelete.ImeMode = CType(resources.GetObject("butDelete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelete.Location = CType(resources.GetObject("butDelete.Location"), System.Drawing.Point)
        Me.butDelete.Name = "butDelete"
        Me.butDelete.RightToLeft = CType(resources.GetObject("butDelete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelete.Size = CType(resources.GetObject("butDelete.Size"), System.Drawing.Size)
        Me.butDelete.TabIndex = CType(resources.GetObject("butDelete.TabIndex"), Integer)
        Me.butDelete.Text = resources.GetString("butDelete.Text")
        Me.butDelete.TextAlign = CType(resources.GetObject("butDelete.TextAlign"), System.Drawing.ContentAlignment)
        Me.butDelete.Visible = CType(resources.GetObject("butDelete.Visible"), Boolean)
        '
        'butDuplicate
        '
        Me.butDuplicate.AccessibleDescription = resources.GetString("butDuplicate.AccessibleDescription")
        Me.butDuplicate.AccessibleName = resources.GetString("butDuplicate.AccessibleName")
        Me.butDuplicate.Anchor = CType(resources.GetObject("butDuplicate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDuplicate.BackgroundImage = CType(resources.GetObject("butDuplicate.BackgroundImage"), System.Drawing.Image)
        Me.butDuplicate.Dock = CType(resources.GetObject("butDuplicate.Dock"), System.Windows.Forms.DockStyle)
        Me.butDuplicate.Enabled = CType(resources.GetObject("butDuplicate.Enabled"), Boolean)
        Me.butDuplicate.FlatStyle = CType(resources.GetObject("butDuplicate.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDuplicate.Font = CType(resources.GetObject("butDuplicate.Font"), System.Drawing.Font)
        Me.butDuplicate.Image = CType(resources.GetObject("butDuplicate.Image"), System.Drawing.Image)
        Me.butDuplicate.ImageAlign = CType(resources.GetObject("butDuplicate.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDuplicate.ImageIndex = CType(resources.GetObject("butDuplicate.ImageIndex"), Integer)
        Me.butDuplicate.ImeMode = CType(resources.GetObject("butDuplicate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDuplicate.Location = CType(resources.GetObject("butDuplicate.Location"), System.Drawing.Point)
        Me.butDuplicate.Name = "butDuplicate"
        Me.butDuplicate.RightToLeft = CType(resources.GetObject("butDuplicate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDuplicate.Size = CType(resources.GetObject("butDuplicate.Size"), System.Drawing.Size)
        Me.butDuplicate.TabIndex = CType(resources.GetObject("butDuplicate.TabIndex"), Integer)
        Me.butDuplicate.Text = resources.GetString("butDuplicate.Text")
        Me.butDuplicate.TextAlign = CType(resources.GetObject("butDuplicate.TextAlign"), System.Drawing.ContentAlignment)
        Me.butDuplicate.Visible = CType(resources.GetObject("butDuplicate.Visible"), Boolean)
        '
        'butAdd
        '
        Me.butAdd.AccessibleDescription = resources.GetString("butAdd.AccessibleDescription")
        Me.butAdd.AccessibleName = resources.GetString("butAdd.AccessibleName")
        Me.butAdd.Anchor = CType(resources.GetObject("butAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAdd.BackgroundImage = CType(resources.GetObject("butAdd.BackgroundImage"), System.Drawing.Image)
        Me.butAdd.Dock = CType(resources.GetObject("butAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.butAdd.Enabled = CType(resources.GetObject("butAdd.Enabled"), Boolean)
        Me.butAdd.FlatStyle = CType(resources.GetObject("butAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAdd.Font = CType(resources.GetObject("butAdd.Font"), System.Drawing.Font)
        Me.butAdd.Image = CType(resources.GetObject("butAdd.Image"), System.Drawing.Image)
        Me.butAdd.ImageAlign = CType(resources.GetObject("butAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAdd.ImageIndex = CType(resources.GetObject("butAdd.ImageIndex"), Integer)
        Me.butAdd.ImeMode = CType(resources.GetObject("butAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAdd.Location = CType(resources.GetObject("butAdd.Location"), System.Drawing.Point)
        Me.butAdd.Name = "butAdd"
        Me.butAdd.RightToLeft = CType(resources.GetObject("butAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAdd.Size = CType(resources.GetObject("butAdd.Size"), System.Drawing.Size)
        Me.butAdd.TabIndex = CType(resources.GetObject("butAdd.TabIndex"), Integer)
        Me.butAdd.Text = resources.GetString("butAdd.Text")
        Me.butAdd.TextAlign = CType(resources.GetObject("butAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.butAdd.Visible = CType(resources.GetObject("butAdd.Visible"), Boolean)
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
        'butCancel
        '
        Me.butCancel.AccessibleDescription = resources.GetString("butCancel.AccessibleDescription")
        Me.butCancel.AccessibleName = resources.GetString("butCancel.AccessibleName")
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CType(resources.GetObject("butCancel.Enabled"), Boolean)
        Me.butCancel.FlatStyle = CType(resources.GetObject("butCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCancel.Font = CType(resources.GetObject("butCancel.Font"), System.Drawing.Font)
        Me.butCancel.Image = CType(resources.GetObject("butCancel.Image"), System.Drawing.Image)
        Me.butCancel.ImageAlign = CType(resources.GetObject("butCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.ImageIndex = CType(resources.GetObject("butCancel.ImageIndex"), Integer)
        Me.butCancel.ImeMode = CType(resources.GetObject("butCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCancel.Location = CType(resources.GetObject("butCancel.Location"), System.Drawing.Point)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.RightToLeft = CType(resources.GetObject("butCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCancel.Size = CType(resources.GetObject("butCancel.Size"), System.Drawing.Size)
        Me.butCancel.TabIndex = CType(resources.GetObject("butCancel.TabIndex"), Integer)
        Me.butCancel.Text = resources.GetString("butCancel.Text")
        Me.butCancel.TextAlign = CType(resources.GetObject("butCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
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
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'ImageList
        '
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Magenta
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'ListBoxMenus
        '
        Me.ListBoxMenus.AccessibleDescription = resources.GetString("ListBoxMenus.AccessibleDescription")
        Me.ListBoxMenus.AccessibleName = resources.GetString("ListBoxMenus.AccessibleName")
        Me.ListBoxMenus.Anchor = CType(resources.GetObject("ListBoxMenus.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxMenus.BackgroundImage = CType(resources.GetObject("ListBoxMenus.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxMenus.ColumnWidth = CType(resources.GetObject("ListBoxMenus.ColumnWidth"), Integer)
        Me.ListBoxMenus.Dock = CType(resources.GetObject("ListBoxMenus.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxMenus.Enabled = CType(resources.GetObject("ListBoxMenus.Enabled"), Boolean)
        Me.ListBoxMenus.Font = CType(resources.GetObject("ListBoxMenus.Font"), System.Drawing.Font)
        Me.ListBoxMenus.HorizontalExtent = CType(resources.GetObject("ListBoxMenus.HorizontalExtent"), Integer)
        Me.ListBoxMenus.HorizontalScrollbar = CType(resources.GetObject("ListBoxMenus.HorizontalScrollbar"), Boolean)
        Me.ListBoxMenus.ImeMode = CType(resources.GetObject("ListBoxMenus.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxMenus.IntegralHeight = CType(resources.GetObject("ListBoxMenus.IntegralHeight"), Boolean)
        Me.ListBoxMenus.ItemHeight = CType(resources.GetObject("ListBoxMenus.ItemHeight"), Integer)
        Me.ListBoxMenus.Location = CType(resources.GetObject("ListBoxMenus.Location"), System.Drawing.Point)
        Me.ListBoxMenus.Name = "ListBoxMenus"
        Me.ListBoxMenus.RightToLeft = CType(resources.GetObject("ListBoxMenus.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxMenus.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxMenus.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxMenus.Size = CType(resources.GetObject("ListBoxMenus.Size"), System.Drawing.Size)
        Me.ListBoxMenus.TabIndex = CType(resources.GetObject("ListBoxMenus.TabIndex"), Integer)
        Me.ListBoxMenus.Visible = CType(resources.GetObject("ListBoxMenus.Visible"), Boolean)
        '
        'FormSelectMenu
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ListBoxMenus)
        Me.Controls.Add(Me.PanelRight)
        Me.DockPadding.All = 8
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormSelectMenu"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.PanelRight.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
