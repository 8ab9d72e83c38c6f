Partial Class FormSelectProject
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents butNewFolder As System.Windows.Forms.Button
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormSelectProject))
        Me.PanelRight = New System.Windows.Forms.Panel()
        Me.butLibrary = New System.Windows.Forms.Button()
        Me.butOK = New System.Windows.Forms.Button()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.butHelp = New System.Windows.Forms.Button()
        Me.butNewFolder = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ListView = New System.Windows.Forms.ListView()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TextProjectName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.PanelRight.Controls.Add(Me.butLibrary)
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
        Me.ToolTip1.SetToolTip(Me.PanelRight, resources.GetString("PanelRight.ToolTip"))
        Me.PanelRight.Visible = CType(resources.GetObject("PanelRight.Visible"), Boolean)
        '
        'butLibrary
        '
        Me.butLibrary.AccessibleDescription = resources.GetString("butLibrary.AccessibleDescription")
        Me.butLibrary.AccessibleName = resources.GetString("butLibrary.AccessibleName")
        Me.butLibrary.Anchor = CType(resources.GetObject("butLibrary.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLibrary.BackgroundImage = CType(resources.GetObject("butLibrary.BackgroundImage"), System.Drawing.Image)
        Me.butLibrary.Dock = CType(resources.GetObject("butLibrary.Dock"), System.Windows.Forms.DockStyle)
        Me.butLibrary.Enabled = CType(resources.GetObject("butLibrary.Enabled"), Boolean)
        Me.butLibrary.FlatStyle = CType(resources.GetObject("butLibrary.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butLibrary.Font = CType(resources.GetObject("butLibrary.Font"), System.Drawing.Font)
        Me.butLibrary.Image = CType(resources.GetObject("butLibrary.Image"), System.Drawing.Image)
        Me.butLibrary.ImageAlign = CType(resources.GetObject("butLibrary.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butLibrary.ImageIndex = CType(resources.GetObject("butLibrary.ImageIndex"), Integer)
        Me.butLibrary.ImeMode = CType(resources.GetObject("butLibrary.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLibrary.Location = CType(resources.GetObject("butLibrary.Location"), System.Drawing.Point)
        Me.butLibrary.Name = "butLibrary"
        Me.butLibrary.RightToLeft = CType(resources.GetObject("butLibrary.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLibrary.Size = CType(resources.GetObject("butLibrary.Size"), System.Drawing.Size)
        Me.butLibrary.TabIndex = CType(resources.GetObject("butLibrary.TabIndex"), Integer)
        Me.butLibrary.Text = resources.GetString("butLibrary.Text")
        Me.butLibrary.TextAlign = CType(resources.GetObject("butLibrary.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butLibrary, resources.GetString("butLibrary.ToolTip"))
        Me.butLibrary.Visible = CType(resources.GetObject("butLibrary.Visible"), Boolean)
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
        Me.Label1.ImageList = Me.ImageList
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
        Me.ListView.MultiSelect = False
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
        Me.PanelBottom.Controls.Add(Me.Panel2)
        Me.PanelBottom.Controls.Add(Me.TextProjectName)
        Me.PanelBottom.Controls.Add(Me.Label3)
        Me.PanelBottom.Controls.Add(Me.butNewFolder)
        Me.PanelBottom.Controls.Add(Me.Label1)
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
        'TextProjectName
        '
        Me.TextProjectName.AccessibleDescription = resources.GetString("TextProjectName.AccessibleDescription")
        Me.TextProjectName.AccessibleName = resources.GetString("TextProjectName.AccessibleName")
        Me.TextProjectName.Anchor = CType(resources.GetObject("TextProjectName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextProjectName.AutoSize = CType(resources.GetObject("TextProjectName.AutoSize"), Boolean)
        Me.TextProjectName.BackgroundImage = CType(resources.GetObject("TextProjectName.BackgroundImage"), System.Drawing.Image)
        Me.TextProjectName.Dock = CType(resources.GetObject("TextProjectName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextProjectName.Enabled = CType(resources.GetObject("TextProjectName.Enabled"), Boolean)
        Me.TextProjectName.Font = CType(resources.GetObject("TextProjectName.Font"), System.Drawing.Font)
        Me.TextProjectName.ImeMode = CType(resources.GetObject("TextProjectName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextProjectName.Location = CType(resources.GetObject("TextProjectName.Location"), System.Drawing.Point)
        Me.TextProjectName.MaxLength = CType(resources.GetObject("TextProjectName.MaxLength"), Integer)
        Me.TextProjectName.Multiline = CType(resources.GetObject("TextProjectName.Multiline"), Boolean)
        Me.TextProjectName.Name = "TextProjectName"
        Me.TextProjectName.PasswordChar = CType(resources.GetObject("TextProjectName.PasswordChar"), Char)
        Me.TextProjectName.RightToLeft = CType(resources.GetObject("TextProjectName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextProjectName.ScrollBars = CType(resources.GetObject("TextProjectName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextProjectName.Size = CType(resources.GetObject("TextProjectName.Size"), System.Drawing.Size)
        Me.TextProjectName.TabIndex = CType(resources.GetObject("TextProjectName.TabIndex"), Integer)
        Me.TextProjectName.Text = resources.GetString("TextProjectName.Text")
        Me.TextProjectName.TextAlign = CType(resources.GetObject("TextProjectName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextProjectName, resources.GetString("TextProjectName.ToolTip"))
        Me.TextProjectName.Visible = CType(resources.GetObject("TextProjectName.Visible"), Boolean)
        Me.TextProjectName.WordWrap = CType(resources.GetObject("TextProjectName.WordWrap"), Boolean)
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
        'FormSelectProject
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
        Me.Name = "FormSelectProject"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.PanelRight.ResumeLayout(False)
        Me.PanelBottom.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents TextProjectName As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents butLibrary As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
