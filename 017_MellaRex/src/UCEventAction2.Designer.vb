Partial Class UCEventAction2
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
    Friend WithEvents cbEAEvents As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cbEAActions As System.Windows.Forms.ComboBox
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ButAddAction As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButRemoveAction As System.Windows.Forms.Button
    Friend WithEvents lbElements As LMCheckedListBox
    Public WithEvents lbEventAction As System.Windows.Forms.ListBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCEventAction2))
        Me.cbEAEvents = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.cbEAActions = New System.Windows.Forms.ComboBox
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label14 = New System.Windows.Forms.Label
        Me.lbEventAction = New System.Windows.Forms.ListBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ButAddAction = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButRemoveAction = New System.Windows.Forms.Button
        Me.lbElements = New MellaRex.LMCheckedListBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbEAEvents
        '
        Me.cbEAEvents.AccessibleDescription = resources.GetString("cbEAEvents.AccessibleDescription")
        Me.cbEAEvents.AccessibleName = resources.GetString("cbEAEvents.AccessibleName")
        Me.cbEAEvents.Anchor = CType(resources.GetObject("cbEAEvents.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbEAEvents.BackgroundImage = CType(resources.GetObject("cbEAEvents.BackgroundImage"), System.Drawing.Image)
        Me.cbEAEvents.Dock = CType(resources.GetObject("cbEAEvents.Dock"), System.Windows.Forms.DockStyle)
        Me.cbEAEvents.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEAEvents.Enabled = CType(resources.GetObject("cbEAEvents.Enabled"), Boolean)
        Me.cbEAEvents.Font = CType(resources.GetObject("cbEAEvents.Font"), System.Drawing.Font)
        Me.cbEAEvents.ImeMode = CType(resources.GetObject("cbEAEvents.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbEAEvents.IntegralHeight = CType(resources.GetObject("cbEAEvents.IntegralHeight"), Boolean)
        Me.cbEAEvents.ItemHeight = CType(resources.GetObject("cbEAEvents.ItemHeight"), Integer)
        Me.cbEAEvents.Location = CType(resources.GetObject("cbEAEvents.Location"), System.Drawing.Point)
        Me.cbEAEvents.MaxDropDownItems = CType(resources.GetObject("cbEAEvents.MaxDropDownItems"), Integer)
        Me.cbEAEvents.MaxLength = CType(resources.GetObject("cbEAEvents.MaxLength"), Integer)
        Me.cbEAEvents.Name = "cbEAEvents"
        Me.cbEAEvents.RightToLeft = CType(resources.GetObject("cbEAEvents.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbEAEvents.Size = CType(resources.GetObject("cbEAEvents.Size"), System.Drawing.Size)
        Me.cbEAEvents.TabIndex = CType(resources.GetObject("cbEAEvents.TabIndex"), Integer)
        Me.cbEAEvents.Text = resources.GetString("cbEAEvents.Text")
        Me.ToolTip1.SetToolTip(Me.cbEAEvents, resources.GetString("cbEAEvents.ToolTip"))
        Me.cbEAEvents.Visible = CType(resources.GetObject("cbEAEvents.Visible"), Boolean)
        '
        'Label16
        '
        Me.Label16.AccessibleDescription = resources.GetString("Label16.AccessibleDescription")
        Me.Label16.AccessibleName = resources.GetString("Label16.AccessibleName")
        Me.Label16.Anchor = CType(resources.GetObject("Label16.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = CType(resources.GetObject("Label16.AutoSize"), Boolean)
        Me.Label16.Dock = CType(resources.GetObject("Label16.Dock"), System.Windows.Forms.DockStyle)
        Me.Label16.Enabled = CType(resources.GetObject("Label16.Enabled"), Boolean)
        Me.Label16.Font = CType(resources.GetObject("Label16.Font"), System.Drawing.Font)
        Me.Label16.Image = CType(resources.GetObject("Label16.Image"), System.Drawing.Image)
        Me.Label16.ImageAlign = CType(resources.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label16.ImageIndex = CType(resources.GetObject("Label16.ImageIndex"), Integer)
        Me.Label16.ImeMode = CType(resources.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label16.Location = CType(resources.GetObject("Label16.Location"), System.Drawing.Point)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = CType(resources.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label16.Size = CType(resources.GetObject("Label16.Size"), System.Drawing.Size)
        Me.Label16.TabIndex = CType(resources.GetObject("Label16.TabIndex"), Integer)
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.TextAlign = CType(resources.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label16, resources.GetString("Label16.ToolTip"))
        Me.Label16.Visible = CType(resources.GetObject("Label16.Visible"), Boolean)
        '
        'cbEAActions
        '
        Me.cbEAActions.AccessibleDescription = resources.GetString("cbEAActions.AccessibleDescription")
        Me.cbEAActions.AccessibleName = resources.GetString("cbEAActions.AccessibleName")
        Me.cbEAActions.Anchor = CType(resources.GetObject("cbEAActions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cbEAActions.BackgroundImage = CType(resources.GetObject("cbEAActions.BackgroundImage"), System.Drawing.Image)
        Me.cbEAActions.Dock = CType(resources.GetObject("cbEAActions.Dock"), System.Windows.Forms.DockStyle)
        Me.cbEAActions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEAActions.Enabled = CType(resources.GetObject("cbEAActions.Enabled"), Boolean)
        Me.cbEAActions.Font = CType(resources.GetObject("cbEAActions.Font"), System.Drawing.Font)
        Me.cbEAActions.ImeMode = CType(resources.GetObject("cbEAActions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cbEAActions.IntegralHeight = CType(resources.GetObject("cbEAActions.IntegralHeight"), Boolean)
        Me.cbEAActions.ItemHeight = CType(resources.GetObject("cbEAActions.ItemHeight"), Integer)
        Me.cbEAActions.Location = CType(resources.GetObject("cbEAActions.Location"), System.Drawing.Point)
        Me.cbEAActions.MaxDropDownItems = CType(resources.GetObject("cbEAActions.MaxDropDownItems"), Integer)
        Me.cbEAActions.MaxLength = CType(resources.GetObject("cbEAActions.MaxLength"), Integer)
        Me.cbEAActions.Name = "cbEAActions"
        Me.cbEAActions.RightToLeft = CType(resources.GetObject("cbEAActions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cbEAActions.Size = CType(resources.GetObject("cbEAActions.Size"), System.Drawing.Size)
        Me.cbEAActions.TabIndex = CType(resources.GetObject("cbEAActions.TabIndex"), Integer)
        Me.cbEAActions.Text = resources.GetString("cbEAActions.Text")
        Me.ToolTip1.SetToolTip(Me.cbEAActions, resources.GetString("cbEAActions.ToolTip"))
        Me.cbEAActions.Visible = CType(resources.GetObject("cbEAActions.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label14, resources.GetString("Label14.ToolTip"))
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'lbEventAction
        '
        Me.lbEventAction.AccessibleDescription = resources.GetString("lbEventAction.AccessibleDescription")
        Me.lbEventAction.AccessibleName = resources.GetString("lbEventAction.AccessibleName")
        Me.lbEventAction.Anchor = CType(resources.GetObject("lbEventAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbEventAction.BackgroundImage = CType(resources.GetObject("lbEventAction.BackgroundImage"), System.Drawing.Image)
        Me.lbEventAction.ColumnWidth = CType(resources.GetObject("lbEventAction.ColumnWidth"), Integer)
        Me.lbEventAction.Dock = CType(resources.GetObject("lbEventAction.Dock"), System.Windows.Forms.DockStyle)
        Me.lbEventAction.Enabled = CType(resources.GetObject("lbEventAction.Enabled"), Boolean)
        Me.lbEventAction.Font = CType(resources.GetObject("lbEventAction.Font"), System.Drawing.Font)
        Me.lbEventAction.HorizontalExtent = CType(resources.GetObject("lbEventAction.HorizontalExtent"), Integer)
        Me.lbEventAction.HorizontalScrollbar = CType(resources.GetObject("lbEventAction.HorizontalScrollbar"), Boolean)
        Me.lbEventAction.ImeMode = CType(resources.GetObject("lbEventAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbEventAction.IntegralHeight = CType(resources.GetObject("lbEventAction.IntegralHeight"), Boolean)
        Me.lbEventAction.ItemHeight = CType(resources.GetObject("lbEventAction.ItemHeight"), Integer)
        Me.lbEventAction.Location = CType(resources.GetObject("lbEventAction.Location"), System.Drawing.Point)
        Me.lbEventAction.Name = "lbEventAction"
        Me.lbEventAction.RightToLeft = CType(resources.GetObject("lbEventAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbEventAction.ScrollAlwaysVisible = CType(resources.GetObject("lbEventAction.ScrollAlwaysVisible"), Boolean)
        Me.lbEventAction.Size = CType(resources.GetObject("lbEventAction.Size"), System.Drawing.Size)
        Me.lbEventAction.TabIndex = CType(resources.GetObject("lbEventAction.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lbEventAction, resources.GetString("lbEventAction.ToolTip"))
        Me.lbEventAction.Visible = CType(resources.GetObject("lbEventAction.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'ButAddAction
        '
        Me.ButAddAction.AccessibleDescription = resources.GetString("ButAddAction.AccessibleDescription")
        Me.ButAddAction.AccessibleName = resources.GetString("ButAddAction.AccessibleName")
        Me.ButAddAction.Anchor = CType(resources.GetObject("ButAddAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButAddAction.BackgroundImage = CType(resources.GetObject("ButAddAction.BackgroundImage"), System.Drawing.Image)
        Me.ButAddAction.Dock = CType(resources.GetObject("ButAddAction.Dock"), System.Windows.Forms.DockStyle)
        Me.ButAddAction.Enabled = CType(resources.GetObject("ButAddAction.Enabled"), Boolean)
        Me.ButAddAction.FlatStyle = CType(resources.GetObject("ButAddAction.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButAddAction.Font = CType(resources.GetObject("ButAddAction.Font"), System.Drawing.Font)
        Me.ButAddAction.Image = CType(resources.GetObject("ButAddAction.Image"), System.Drawing.Image)
        Me.ButAddAction.ImageAlign = CType(resources.GetObject("ButAddAction.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButAddAction.ImageIndex = CType(resources.GetObject("ButAddAction.ImageIndex"), Integer)
        Me.ButAddAction.ImageList = Me.ImageUtilList
        Me.ButAddAction.ImeMode = CType(resources.GetObject("ButAddAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButAddAction.Location = CType(resources.GetObject("ButAddAction.Location"), System.Drawing.Point)
        Me.ButAddAction.Name = "ButAddAction"
        Me.ButAddAction.RightToLeft = CType(resources.GetObject("ButAddAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButAddAction.Size = CType(resources.GetObject("ButAddAction.Size"), System.Drawing.Size)
        Me.ButAddAction.TabIndex = CType(resources.GetObject("ButAddAction.TabIndex"), Integer)
        Me.ButAddAction.Text = resources.GetString("ButAddAction.Text")
        Me.ButAddAction.TextAlign = CType(resources.GetObject("ButAddAction.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButAddAction, resources.GetString("ButAddAction.ToolTip"))
        Me.ButAddAction.Visible = CType(resources.GetObject("ButAddAction.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label15, resources.GetString("Label15.ToolTip"))
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'ButRemoveAction
        '
        Me.ButRemoveAction.AccessibleDescription = resources.GetString("ButRemoveAction.AccessibleDescription")
        Me.ButRemoveAction.AccessibleName = resources.GetString("ButRemoveAction.AccessibleName")
        Me.ButRemoveAction.Anchor = CType(resources.GetObject("ButRemoveAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButRemoveAction.BackgroundImage = CType(resources.GetObject("ButRemoveAction.BackgroundImage"), System.Drawing.Image)
        Me.ButRemoveAction.Dock = CType(resources.GetObject("ButRemoveAction.Dock"), System.Windows.Forms.DockStyle)
        Me.ButRemoveAction.Enabled = CType(resources.GetObject("ButRemoveAction.Enabled"), Boolean)
        Me.ButRemoveAction.FlatStyle = CType(resources.GetObject("ButRemoveAction.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButRemoveAction.Font = CType(resources.GetObject("ButRemoveAction.Font"), System.Drawing.Font)
        Me.ButRemoveAction.Image = CType(resources.GetObject("ButRemoveAction.Image"), System.Drawing.Image)
        Me.ButRemoveAction.ImageAlign = CType(resources.GetObject("ButRemoveAction.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButRemoveAction.ImageIndex = CType(resources.GetObject("ButRemoveAction.ImageIndex"), Integer)
        Me.ButRemoveAction.ImageList = Me.ImageUtilList
        Me.ButRemoveAction.ImeMode = CType(resources.GetObject("ButRemoveAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButRemoveAction.Location = CType(resources.GetObject("ButRemoveAction.Location"), System.Drawing.Point)
        Me.ButRemoveAction.Name = "ButRemoveAction"
        Me.ButRemoveAction.RightToLeft = CType(resources.GetObject("ButRemoveAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButRemoveAction.Size = CType(resources.GetObject("ButRemoveAction.Size"), System.Drawing.Size)
        Me.ButRemoveAction.TabIndex = CType(resources.GetObject("ButRemoveAction.TabIndex"), Integer)
        Me.ButRemoveAction.Text = resources.GetString("ButRemoveAction.Text")
        Me.ButRemoveAction.TextAlign = CType(resources.GetObject("ButRemoveAction.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButRemoveAction, resources.GetString("ButRemoveAction.ToolTip"))
        Me.ButRemoveAction.Visible = CType(resources.GetObject("ButRemoveAction.Visible"), Boolean)
        '
        'lbElements
        '
        Me.lbElements.AccessibleDescription = resources.GetString("lbElements.AccessibleDescription")
        Me.lbElements.AccessibleName = resources.GetString("lbElements.AccessibleName")
        Me.lbElements.Anchor = CType(resources.GetObject("lbElements.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbElements.BackgroundImage = CType(resources.GetObject("lbElements.BackgroundImage"), System.Drawing.Image)
        Me.lbElements.CheckOnClick = True
        Me.lbElements.ColumnWidth = CType(resources.GetObject("lbElements.ColumnWidth"), Integer)
        Me.lbElements.Dock = CType(resources.GetObject("lbElements.Dock"), System.Windows.Forms.DockStyle)
        Me.lbElements.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbElements.Enabled = CType(resources.GetObject("lbElements.Enabled"), Boolean)
        Me.lbElements.Font = CType(resources.GetObject("lbElements.Font"), System.Drawing.Font)
        Me.lbElements.HorizontalExtent = CType(resources.GetObject("lbElements.HorizontalExtent"), Integer)
        Me.lbElements.HorizontalScrollbar = CType(resources.GetObject("lbElements.HorizontalScrollbar"), Boolean)
        Me.lbElements.ImeMode = CType(resources.GetObject("lbElements.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbElements.IntegralHeight = CType(resources.GetObject("lbElements.IntegralHeight"), Boolean)
        Me.lbElements.ItemHeight = CType(resources.GetObject("lbElements.ItemHeight"), Integer)
        Me.lbElements.Location = CType(resources.GetObject("lbElements.Location"), System.Drawing.Point)
        Me.lbElements.Name = "lbElements"
        Me.lbElements.RightToLeft = CType(resources.GetObject("lbElements.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbElements.ScrollAlwaysVisible = CType(resources.GetObject("lbElements.ScrollAlwaysVisible"), Boolean)
        Me.lbElements.Size = CType(resources.GetObject("lbElements.Size"), System.Drawing.Size)
        Me.lbElements.TabIndex = CType(resources.GetObject("lbElements.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.lbElements, resources.GetString("lbElements.ToolTip"))
        Me.lbElements.Visible = CType(resources.GetObject("lbElements.Visible"), Boolean)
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
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.cbEAActions)
        Me.Panel1.Controls.Add(Me.lbEventAction)
        Me.Panel1.Controls.Add(Me.ButAddAction)
        Me.Panel1.Controls.Add(Me.ButRemoveAction)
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
        'Panel2
        '
        Me.Panel2.AccessibleDescription = resources.GetString("Panel2.AccessibleDescription")
        Me.Panel2.AccessibleName = resources.GetString("Panel2.AccessibleName")
        Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
        Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.cbEAEvents)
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
        'Panel3
        '
        Me.Panel3.AccessibleDescription = resources.GetString("Panel3.AccessibleDescription")
        Me.Panel3.AccessibleName = resources.GetString("Panel3.AccessibleName")
        Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
        Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
        Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
        Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
        Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
        Me.Panel3.Text = resources.GetString("Panel3.Text")
        Me.ToolTip1.SetToolTip(Me.Panel3, resources.GetString("Panel3.ToolTip"))
        Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
        '
        'UCEventAction2
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.lbElements)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCEventAction2"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
