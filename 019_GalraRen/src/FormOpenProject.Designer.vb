Partial Class FormOpenProject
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents butNewFolder As System.Windows.Forms.Button
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents butDelete As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents chkShowThumbnail As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormOpenProject))
        Me.PanelRight = New System.Windows.Forms.Panel
        Me.butCancel = New System.Windows.Forms.Button
        Me.butDelete = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.butHelp = New System.Windows.Forms.Button
        Me.butNewFolder = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView = New System.Windows.Forms.ListView
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.chkShowThumbnail = New System.Windows.Forms.CheckBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelRight.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.PanelRight.Controls.Add(Me.butCancel)
        Me.PanelRight.Controls.Add(Me.butDelete)
        Me.PanelRight.Controls.Add(Me.butOK)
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
        Me.ToolTip1.SetToolTip(Me.PanelRight, resources.GetString("PanelRight.ToolTip"))
        Me.PanelRight.Visible = CType(resources.GetObject("PanelRight.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.butCancel, resources.GetString("butCancel.ToolTip"))
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.butDelete, resources.GetString("butDelete.ToolTip"))
        Me.butDelete.Visible = CType(resources.GetObject("butDelete.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.butOK, resources.GetString("butOK.ToolTip"))
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.butHelp, resources.GetString("butHelp.ToolTip"))
        Me.butHelp.Visible = CType(resources.GetObject("butHelp.Visible"), Boolean)
        '
        'butNewFolder
        '
        Me.butNewFolder.AccessibleDescription = resources.GetString("butNewFolder.AccessibleDescription")
        Me.butNewFolder.AccessibleName = resources.GetString("butNewFolder.AccessibleName")
        Me.butNewFolder.Anchor = CType(resources.GetObject("butNewFolder.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butNewFolder.BackgroundImage = CType(resources.GetObject("butNewFolder.BackgroundImage"), System.Drawing.Image)
        Me.butNewFolder.Cursor = System.Windows.Forms.Cursors.Default
        Me.butNewFolder.Dock = CType(resources.GetObject("butNewFolder.Dock"), System.Windows.Forms.DockStyle)
        Me.butNewFolder.Enabled = CType(resources.GetObject("butNewFolder.Enabled"), Boolean)
        Me.butNewFolder.FlatStyle = CType(resources.GetObject("butNewFolder.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butNewFolder.Font = CType(resources.GetObject("butNewFolder.Font"), System.Drawing.Font)
        Me.butNewFolder.Image = CType(resources.GetObject("butNewFolder.Image"), System.Drawing.Image)
        Me.butNewFolder.ImageAlign = CType(resources.GetObject("butNewFolder.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butNewFolder.ImageIndex = CType(resources.GetObject("butNewFolder.ImageIndex"), Integer)
        Me.butNewFolder.ImageList = Me.ImageList1
        Me.butNewFolder.ImeMode = CType(resources.GetObject("butNewFolder.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butNewFolder.Location = CType(resources.GetObject("butNewFolder.Location"), System.Drawing.Point)
        Me.butNewFolder.Name = "butNewFolder"
        Me.butNewFolder.RightToLeft = CType(resources.GetObject("butNewFolder.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butNewFolder.Size = CType(resources.GetObject("butNewFolder.Size"), System.Drawing.Size)
        Me.butNewFolder.TabIndex = CType(resources.GetObject("butNewFolder.TabIndex"), Integer)
        Me.butNewFolder.Text = resources.GetString("butNewFolder.Text")
        Me.butNewFolder.TextAlign = CType(resources.GetObject("butNewFolder.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butNewFolder, resources.GetString("butNewFolder.ToolTip"))
        Me.butNewFolder.Visible = CType(resources.GetObject("butNewFolder.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'ImageList
        '
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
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
        Me.ToolTip1.SetToolTip(Me.ListView, resources.GetString("ListView.ToolTip"))
        Me.ListView.Visible = CType(resources.GetObject("ListView.Visible"), Boolean)
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = resources.GetString("FolderBrowserDialog1.Description")
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.SelectedPath = resources.GetString("FolderBrowserDialog1.SelectedPath")
        '
        'PanelBottom
        '
        Me.PanelBottom.AccessibleDescription = resources.GetString("PanelBottom.AccessibleDescription")
        Me.PanelBottom.AccessibleName = resources.GetString("PanelBottom.AccessibleName")
        Me.PanelBottom.Anchor = CType(resources.GetObject("PanelBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelBottom.AutoScroll = CType(resources.GetObject("PanelBottom.AutoScroll"), Boolean)
        Me.PanelBottom.AutoScrollMargin = CType(resources.GetObject("PanelBottom.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelBottom.AutoScrollMinSize = CType(resources.GetObject("PanelBottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelBottom.BackgroundImage = CType(resources.GetObject("PanelBottom.BackgroundImage"), System.Drawing.Image)
        Me.PanelBottom.Controls.Add(Me.chkShowThumbnail)
        Me.PanelBottom.Controls.Add(Me.Panel2)
        Me.PanelBottom.Controls.Add(Me.Label3)
        Me.PanelBottom.Controls.Add(Me.butNewFolder)
        Me.PanelBottom.Controls.Add(Me.Label4)
        Me.PanelBottom.Dock = CType(resources.GetObject("PanelBottom.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelBottom.Enabled = CType(resources.GetObject("PanelBottom.Enabled"), Boolean)
        Me.PanelBottom.Font = CType(resources.GetObject("PanelBottom.Font"), System.Drawing.Font)
        Me.PanelBottom.ImeMode = CType(resources.GetObject("PanelBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelBottom.Location = CType(resources.GetObject("PanelBottom.Location"), System.Drawing.Point)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.RightToLeft = CType(resources.GetObject("PanelBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelBottom.Size = CType(resources.GetObject("PanelBottom.Size"), System.Drawing.Size)
        Me.PanelBottom.TabIndex = CType(resources.GetObject("PanelBottom.TabIndex"), Integer)
        Me.PanelBottom.Text = resources.GetString("PanelBottom.Text")
        Me.ToolTip1.SetToolTip(Me.PanelBottom, resources.GetString("PanelBottom.ToolTip"))
        Me.PanelBottom.Visible = CType(resources.GetObject("PanelBottom.Visible"), Boolean)
        '
        'chkShowThumbnail
        '
        Me.chkShowThumbnail.AccessibleDescription = resources.GetString("chkShowThumbnail.AccessibleDescription")
        Me.chkShowThumbnail.AccessibleName = resources.GetString("chkShowThumbnail.AccessibleName")
        Me.chkShowThumbnail.Anchor = CType(resources.GetObject("chkShowThumbnail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkShowThumbnail.Appearance = CType(resources.GetObject("chkShowThumbnail.Appearance"), System.Windows.Forms.Appearance)
        Me.chkShowThumbnail.BackgroundImage = CType(resources.GetObject("chkShowThumbnail.BackgroundImage"), System.Drawing.Image)
        Me.chkShowThumbnail.CheckAlign = CType(resources.GetObject("chkShowThumbnail.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkShowThumbnail.Checked = True
        Me.chkShowThumbnail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkShowThumbnail.Dock = CType(resources.GetObject("chkShowThumbnail.Dock"), System.Windows.Forms.DockStyle)
        Me.chkShowThumbnail.Enabled = CType(resources.GetObject("chkShowThumbnail.Enabled"), Boolean)
        Me.chkShowThumbnail.FlatStyle = CType(resources.GetObject("chkShowThumbnail.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkShowThumbnail.Font = CType(resources.GetObject("chkShowThumbnail.Font"), System.Drawing.Font)
        Me.chkShowThumbnail.Image = CType(resources.GetObject("chkShowThumbnail.Image"), System.Drawing.Image)
        Me.chkShowThumbnail.ImageAlign = CType(resources.GetObject("chkShowThumbnail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkShowThumbnail.ImageIndex = CType(resources.GetObject("chkShowThumbnail.ImageIndex"), Integer)
        Me.chkShowThumbnail.ImeMode = CType(resources.GetObject("chkShowThumbnail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkShowThumbnail.Location = CType(resources.GetObject("chkShowThumbnail.Location"), System.Drawing.Point)
        Me.chkShowThumbnail.Name = "chkShowThumbnail"
        Me.chkShowThumbnail.RightToLeft = CType(resources.GetObject("chkShowThumbnail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkShowThumbnail.Size = CType(resources.GetObject("chkShowThumbnail.Size"), System.Drawing.Size)
        Me.chkShowThumbnail.TabIndex = CType(resources.GetObject("chkShowThumbnail.TabIndex"), Integer)
        Me.chkShowThumbnail.Text = resources.GetString("chkShowThumbnail.Text")
        Me.chkShowThumbnail.TextAlign = CType(resources.GetObject("chkShowThumbnail.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkShowThumbnail, resources.GetString("chkShowThumbnail.ToolTip"))
        Me.chkShowThumbnail.Visible = CType(resources.GetObject("chkShowThumbnail.Visible"), Boolean)
        '
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
        Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
        Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
        Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
        Me.Panel2.Text = resources.GetString("Panel2.Text")
        Me.ToolTip1.SetToolTip(Me.Panel2, resources.GetString("Panel2.ToolTip"))
        Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImageList = Me.ImageList
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImageList = Me.ImageList
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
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
        Me.Panel1.Controls.Add(Me.Label2)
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
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'FormOpenProject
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
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelRight)
        Me.Controls.Add(Me.PanelBottom)
        Me.DockPadding.All = 8
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormOpenProject"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.PanelRight.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
