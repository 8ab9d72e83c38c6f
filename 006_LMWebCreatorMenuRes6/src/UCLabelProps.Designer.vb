<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCLabelProps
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
    Friend WithEvents txtVert As System.Windows.Forms.TextBox
    Friend WithEvents txtHorz As System.Windows.Forms.TextBox
    Friend WithEvents tpPosition As LMUtilRes6.LMTextPos
    Friend WithEvents radEmbossed As System.Windows.Forms.RadioButton
    Friend WithEvents radNone As System.Windows.Forms.RadioButton
    Friend WithEvents butFont As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents radEngraved As System.Windows.Forms.RadioButton
    Friend WithEvents lblHorz As System.Windows.Forms.Label
    Friend WithEvents lblVert As System.Windows.Forms.Label
    Friend WithEvents lblOffset As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCLabelProps))
        Me.txtVert = New System.Windows.Forms.TextBox
        Me.txtHorz = New System.Windows.Forms.TextBox
        Me.lblHorz = New System.Windows.Forms.Label
        Me.lblVert = New System.Windows.Forms.Label
        Me.lblOffset = New System.Windows.Forms.Label
        Me.tpPosition = New LMUtilRes6.LMTextPos
        Me.radEmbossed = New System.Windows.Forms.RadioButton
        Me.radNone = New System.Windows.Forms.RadioButton
        Me.butFont = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.radEngraved = New System.Windows.Forms.RadioButton
        Me.SuspendLayout()
        '
        'txtVert
        '
        Me.txtVert.AccessibleDescription = resources.GetString("txtVert.AccessibleDescription")
        Me.txtVert.AccessibleName = resources.GetString("txtVert.AccessibleName")
        Me.txtVert.Anchor = CType(resources.GetObject("txtVert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtVert.AutoSize = CType(resources.GetObject("txtVert.AutoSize"), Boolean)
        Me.txtVert.BackgroundImage = CType(resources.GetObject("txtVert.BackgroundImage"), System.Drawing.Image)
        Me.txtVert.Dock = CType(resources.GetObject("txtVert.Dock"), System.Windows.Forms.DockStyle)
        Me.txtVert.Enabled = CType(resources.GetObject("txtVert.Enabled"), Boolean)
        Me.txtVert.Font = CType(resources.GetObject("txtVert.Font"), System.Drawing.Font)
        Me.txtVert.ImeMode = CType(resources.GetObject("txtVert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtVert.Location = CType(resources.GetObject("txtVert.Location"), System.Drawing.Point)
        Me.txtVert.MaxLength = CType(resources.GetObject("txtVert.MaxLength"), Integer)
        Me.txtVert.Multiline = CType(resources.GetObject("txtVert.Multiline"), Boolean)
        Me.txtVert.Name = "txtVert"
        Me.txtVert.PasswordChar = CType(resources.GetObject("txtVert.PasswordChar"), Char)
        Me.txtVert.RightToLeft = CType(resources.GetObject("txtVert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtVert.ScrollBars = CType(resources.GetObject("txtVert.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtVert.Size = CType(resources.GetObject("txtVert.Size"), System.Drawing.Size)
        Me.txtVert.TabIndex = CType(resources.GetObject("txtVert.TabIndex"), Integer)
        Me.txtVert.Text = resources.GetString("txtVert.Text")
        Me.txtVert.TextAlign = CType(resources.GetObject("txtVert.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtVert.Visible = CType(resources.GetObject("txtVert.Visible"), Boolean)
        Me.txtVert.WordWrap = CType(resources.GetObject("txtVert.WordWrap"), Boolean)
        '
        'txtHorz
        '
        Me.txtHorz.AccessibleDescription = resources.GetString("txtHorz.AccessibleDescription")
        Me.txtHorz.AccessibleName = resources.GetString("txtHorz.AccessibleName")
        Me.txtHorz.Anchor = CType(resources.GetObject("txtHorz.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHorz.AutoSize = CType(resources.GetObject("txtHorz.AutoSize"), Boolean)
        Me.txtHorz.BackgroundImage = CType(resources.GetObject("txtHorz.BackgroundImage"), System.Drawing.Image)
        Me.txtHorz.Dock = CType(resources.GetObject("txtHorz.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHorz.Enabled = CType(resources.GetObject("txtHorz.Enabled"), Boolean)
        Me.txtHorz.Font = CType(resources.GetObject("txtHorz.Font"), System.Drawing.Font)
        Me.txtHorz.ImeMode = CType(resources.GetObject("txtHorz.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHorz.Location = CType(resources.GetObject("txtHorz.Location"), System.Drawing.Point)
        Me.txtHorz.MaxLength = CType(resources.GetObject("txtHorz.MaxLength"), Integer)
        Me.txtHorz.Multiline = CType(resources.GetObject("txtHorz.Multiline"), Boolean)
        Me.txtHorz.Name = "txtHorz"
        Me.txtHorz.PasswordChar = CType(resources.GetObject("txtHorz.PasswordChar"), Char)
        Me.txtHorz.RightToLeft = CType(resources.GetObject("txtHorz.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHorz.ScrollBars = CType(resources.GetObject("txtHorz.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHorz.Size = CType(resources.GetObject("txtHorz.Size"), System.Drawing.Size)
        Me.txtHorz.TabIndex = CType(resources.GetObject("txtHorz.TabIndex"), Integer)
        Me.txtHorz.Text = resources.GetString("txtHorz.Text")
        Me.txtHorz.TextAlign = CType(resources.GetObject("txtHorz.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHorz.Visible = CType(resources.GetObject("txtHorz.Visible"), Boolean)
        Me.txtHorz.WordWrap = CType(resources.GetObject("txtHorz.WordWrap"), Boolean)
        '
        'lblHorz
        '
        Me.lblHorz.AccessibleDescription = resources.GetString("lblHorz.AccessibleDescription")
        Me.lblHorz.AccessibleName = resources.GetString("lblHorz.AccessibleName")
        Me.lblHorz.Anchor = CType(resources.GetObject("lblHorz.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHorz.AutoSize = CType(resources.GetObject("lblHorz.AutoSize"), Boolean)
        Me.lblHorz.Dock = CType(resources.GetObject("lblHorz.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHorz.Enabled = CType(resources.GetObject("lblHorz.Enabled"), Boolean)
        Me.lblHorz.Font = CType(resources.GetObject("lblHorz.Font"), System.Drawing.Font)
        Me.lblHorz.Image = CType(resources.GetObject("lblHorz.Image"), System.Drawing.Image)
        Me.lblHorz.ImageAlign = CType(resources.GetObject("lblHorz.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHorz.ImageIndex = CType(resources.GetObject("lblHorz.ImageIndex"), Integer)
        Me.lblHorz.ImeMode = CType(resources.GetObject("lblHorz.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHorz.Location = CType(resources.GetObject("lblHorz.Location"), System.Drawing.Point)
        Me.lblHorz.Name = "lblHorz"
        Me.lblHorz.RightToLeft = CType(resources.GetObject("lblHorz.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHorz.Size = CType(resources.GetObject("lblHorz.Size"), System.Drawing.Size)
        Me.lblHorz.TabIndex = CType(resources.GetObject("lblHorz.TabIndex"), Integer)
        Me.lblHorz.Text = resources.GetString("lblHorz.Text")
        Me.lblHorz.TextAlign = CType(resources.GetObject("lblHorz.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblHorz.Visible = CType(resources.GetObject("lblHorz.Visible"), Boolean)
        '
        'lblVert
        '
        Me.lblVert.AccessibleDescription = resources.GetString("lblVert.AccessibleDescription")
        Me.lblVert.AccessibleName = resources.GetString("lblVert.AccessibleName")
        Me.lblVert.Anchor = CType(resources.GetObject("lblVert.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblVert.AutoSize = CType(resources.GetObject("lblVert.AutoSize"), Boolean)
        Me.lblVert.Dock = CType(resources.GetObject("lblVert.Dock"), System.Windows.Forms.DockStyle)
        Me.lblVert.Enabled = CType(resources.GetObject("lblVert.Enabled"), Boolean)
        Me.lblVert.Font = CType(resources.GetObject("lblVert.Font"), System.Drawing.Font)
        Me.lblVert.Image = CType(resources.GetObject("lblVert.Image"), System.Drawing.Image)
        Me.lblVert.ImageAlign = CType(resources.GetObject("lblVert.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblVert.ImageIndex = CType(resources.GetObject("lblVert.ImageIndex"), Integer)
        Me.lblVert.ImeMode = CType(resources.GetObject("lblVert.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblVert.Location = CType(resources.GetObject("lblVert.Location"), System.Drawing.Point)
        Me.lblVert.Name = "lblVert"
        Me.lblVert.RightToLeft = CType(resources.GetObject("lblVert.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblVert.Size = CType(resources.GetObject("lblVert.Size"), System.Drawing.Size)
        Me.lblVert.TabIndex = CType(resources.GetObject("lblVert.TabIndex"), Integer)
        Me.lblVert.Text = resources.GetString("lblVert.Text")
        Me.lblVert.TextAlign = CType(resources.GetObject("lblVert.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblVert.Visible = CType(resources.GetObject("lblVert.Visible"), Boolean)
        '
        'lblOffset
        '
        Me.lblOffset.AccessibleDescription = resources.GetString("lblOffset.AccessibleDescription")
        Me.lblOffset.AccessibleName = resources.GetString("lblOffset.AccessibleName")
        Me.lblOffset.Anchor = CType(resources.GetObject("lblOffset.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblOffset.AutoSize = CType(resources.GetObject("lblOffset.AutoSize"), Boolean)
        Me.lblOffset.Dock = CType(resources.GetObject("lblOffset.Dock"), System.Windows.Forms.DockStyle)
        Me.lblOffset.Enabled = CType(resources.GetObject("lblOffset.Enabled"), Boolean)
        Me.lblOffset.Font = CType(resources.GetObject("lblOffset.Font"), System.Drawing.Font)
        Me.lblOffset.Image = CType(resources.GetObject("lblOffset.Image"), System.Drawing.Image)
        Me.lblOffset.ImageAlign = CType(resources.GetObject("lblOffset.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblOffset.ImageIndex = CType(resources.GetObject("lblOffset.ImageIndex"), Integer)
        Me.lblOffset.ImeMode = CType(resources.GetObject("lblOffset.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblOffset.Location = CType(resources.GetObject("lblOffset.Location"), System.Drawing.Point)
        Me.lblOffset.Name = "lblOffset"
        Me.lblOffset.RightToLeft = CType(resources.GetObject("lblOffset.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblOffset.Size = CType(resources.GetObject("lblOffset.Size"), System.Drawing.Size)
        Me.lblOffset.TabIndex = CType(resources.GetObject("lblOffset.TabIndex"), Integer)
        Me.lblOffset.Text = resources.GetString("lblOffset.Text")
        Me.lblOffset.TextAlign = CType(resources.GetObject("lblOffset.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblOffset.Visible = CType(resources.GetObject("lblOffset.Visible"), Boolean)
        '
        'tpPosition
        '
        Me.tpPosition.AccessibleDescription = resources.GetString("tpPosition.AccessibleDescription")
        Me.tpPosition.AccessibleName = resources.GetString("tpPosition.AccessibleName")
        Me.tpPosition.Anchor = CType(resources.GetObject("tpPosition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tpPosition.AutoScroll = CType(resources.GetObject("tpPosition.AutoScroll"), Boolean)
        Me.tpPosition.AutoScrollMargin = CType(resources.GetObject("tpPosition.AutoScrollMargin"), System.Drawing.Size)
        Me.tpPosition.AutoScrollMinSize = CType(resources.GetObject("tpPosition.AutoScrollMinSize"), System.Drawing.Size)
        Me.tpPosition.BackgroundImage = CType(resources.GetObject("tpPosition.BackgroundImage"), System.Drawing.Image)
        Me.tpPosition.Dock = CType(resources.GetObject("tpPosition.Dock"), System.Windows.Forms.DockStyle)
        Me.tpPosition.Enabled = CType(resources.GetObject("tpPosition.Enabled"), Boolean)
        Me.tpPosition.Font = CType(resources.GetObject("tpPosition.Font"), System.Drawing.Font)
        Me.tpPosition.ImeMode = CType(resources.GetObject("tpPosition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tpPosition.Location = CType(resources.GetObject("tpPosition.Location"), System.Drawing.Point)
        Me.tpPosition.Name = "tpPosition"
        Me.tpPosition.Position = 0
        Me.tpPosition.RightToLeft = CType(resources.GetObject("tpPosition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tpPosition.Size = CType(resources.GetObject("tpPosition.Size"), System.Drawing.Size)
        Me.tpPosition.TabIndex = CType(resources.GetObject("tpPosition.TabIndex"), Integer)
        Me.tpPosition.Visible = CType(resources.GetObject("tpPosition.Visible"), Boolean)
        '
        'radEmbossed
        '
        Me.radEmbossed.AccessibleDescription = resources.GetString("radEmbossed.AccessibleDescription")
        Me.radEmbossed.AccessibleName = resources.GetString("radEmbossed.AccessibleName")
        Me.radEmbossed.Anchor = CType(resources.GetObject("radEmbossed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radEmbossed.Appearance = CType(resources.GetObject("radEmbossed.Appearance"), System.Windows.Forms.Appearance)
        Me.radEmbossed.BackgroundImage = CType(resources.GetObject("radEmbossed.BackgroundImage"), System.Drawing.Image)
        Me.radEmbossed.CheckAlign = CType(resources.GetObject("radEmbossed.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radEmbossed.Dock = CType(resources.GetObject("radEmbossed.Dock"), System.Windows.Forms.DockStyle)
        Me.radEmbossed.Enabled = CType(resources.GetObject("radEmbossed.Enabled"), Boolean)
        Me.radEmbossed.FlatStyle = CType(resources.GetObject("radEmbossed.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radEmbossed.Font = CType(resources.GetObject("radEmbossed.Font"), System.Drawing.Font)
        Me.radEmbossed.Image = CType(resources.GetObject("radEmbossed.Image"), System.Drawing.Image)
        Me.radEmbossed.ImageAlign = CType(resources.GetObject("radEmbossed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radEmbossed.ImageIndex = CType(resources.GetObject("radEmbossed.ImageIndex"), Integer)
        Me.radEmbossed.ImeMode = CType(resources.GetObject("radEmbossed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radEmbossed.Location = CType(resources.GetObject("radEmbossed.Location"), System.Drawing.Point)
        Me.radEmbossed.Name = "radEmbossed"
        Me.radEmbossed.RightToLeft = CType(resources.GetObject("radEmbossed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radEmbossed.Size = CType(resources.GetObject("radEmbossed.Size"), System.Drawing.Size)
        Me.radEmbossed.TabIndex = CType(resources.GetObject("radEmbossed.TabIndex"), Integer)
        Me.radEmbossed.Text = resources.GetString("radEmbossed.Text")
        Me.radEmbossed.TextAlign = CType(resources.GetObject("radEmbossed.TextAlign"), System.Drawing.ContentAlignment)
        Me.radEmbossed.Visible = CType(resources.GetObject("radEmbossed.Visible"), Boolean)
        '
        'radNone
        '
        Me.radNone.AccessibleDescription = resources.GetString("radNone.AccessibleDescription")
        Me.radNone.AccessibleName = resources.GetString("radNone.AccessibleName")
        Me.radNone.Anchor = CType(resources.GetObject("radNone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radNone.Appearance = CType(resources.GetObject("radNone.Appearance"), System.Windows.Forms.Appearance)
        Me.radNone.BackgroundImage = CType(resources.GetObject("radNone.BackgroundImage"), System.Drawing.Image)
        Me.radNone.CheckAlign = CType(resources.GetObject("radNone.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radNone.Checked = True
        Me.radNone.Dock = CType(resources.GetObject("radNone.Dock"), System.Windows.Forms.DockStyle)
        Me.radNone.Enabled = CType(resources.GetObject("radNone.Enabled"), Boolean)
        Me.radNone.FlatStyle = CType(resources.GetObject("radNone.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radNone.Font = CType(resources.GetObject("radNone.Font"), System.Drawing.Font)
        Me.radNone.Image = CType(resources.GetObject("radNone.Image"), System.Drawing.Image)
        Me.radNone.ImageAlign = CType(resources.GetObject("radNone.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radNone.ImageIndex = CType(resources.GetObject("radNone.ImageIndex"), Integer)
        Me.radNone.ImeMode = CType(resources.GetObject("radNone.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radNone.Location = CType(resources.GetObject("radNone.Location"), System.Drawing.Point)
        Me.radNone.Name = "radNone"
        Me.radNone.RightToLeft = CType(resources.GetObject("radNone.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radNone.Size = CType(resources.GetObject("radNone.Size"), System.Drawing.Size)
        Me.radNone.TabIndex = CType(resources.GetObject("radNone.TabIndex"), Integer)
        Me.radNone.TabStop = True
        Me.radNone.Text = resources.GetString("radNone.Text")
        Me.radNone.TextAlign = CType(resources.GetObject("radNone.TextAlign"), System.Drawing.ContentAlignment)
        Me.radNone.Visible = CType(resources.GetObject("radNone.Visible"), Boolean)
        '
        'butFont
        '
        Me.butFont.AccessibleDescription = resources.GetString("butFont.AccessibleDescription")
        Me.butFont.AccessibleName = resources.GetString("butFont.AccessibleName")
        Me.butFont.Anchor = CType(resources.GetObject("butFont.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFont.BackgroundImage = CType(resources.GetObject("butFont.BackgroundImage"), System.Drawing.Image)
        Me.butFont.Dock = CType(resources.GetObject("butFont.Dock"), System.Windows.Forms.DockStyle)
        Me.butFont.Enabled = CType(resources.GetObject("butFont.Enabled"), Boolean)
        Me.butFont.FlatStyle = CType(resources.GetObject("butFont.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFont.Font = CType(resources.GetObject("butFont.Font"), System.Drawing.Font)
        Me.butFont.Image = CType(resources.GetObject("butFont.Image"), System.Drawing.Image)
        Me.butFont.ImageAlign = CType(resources.GetObject("butFont.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFont.ImageIndex = CType(resources.GetObject("butFont.ImageIndex"), Integer)
        Me.butFont.ImageList = Me.ImageUtilList
        Me.butFont.ImeMode = CType(resources.GetObject("butFont.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFont.Location = CType(resources.GetObject("butFont.Location"), System.Drawing.Point)
        Me.butFont.Name = "butFont"
        Me.butFont.RightToLeft = CType(resources.GetObject("butFont.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFont.Size = CType(resources.GetObject("butFont.Size"), System.Drawing.Size)
        Me.butFont.TabIndex = CType(resources.GetObject("butFont.TabIndex"), Integer)
        Me.butFont.Text = resources.GetString("butFont.Text")
        Me.butFont.TextAlign = CType(resources.GetObject("butFont.TextAlign"), System.Drawing.ContentAlignment)
        Me.butFont.Visible = CType(resources.GetObject("butFont.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'radEngraved
        '
        Me.radEngraved.AccessibleDescription = resources.GetString("radEngraved.AccessibleDescription")
        Me.radEngraved.AccessibleName = resources.GetString("radEngraved.AccessibleName")
        Me.radEngraved.Anchor = CType(resources.GetObject("radEngraved.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radEngraved.Appearance = CType(resources.GetObject("radEngraved.Appearance"), System.Windows.Forms.Appearance)
        Me.radEngraved.BackgroundImage = CType(resources.GetObject("radEngraved.BackgroundImage"), System.Drawing.Image)
        Me.radEngraved.CheckAlign = CType(resources.GetObject("radEngraved.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radEngraved.Dock = CType(resources.GetObject("radEngraved.Dock"), System.Windows.Forms.DockStyle)
        Me.radEngraved.Enabled = CType(resources.GetObject("radEngraved.Enabled"), Boolean)
        Me.radEngraved.FlatStyle = CType(resources.GetObject("radEngraved.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radEngraved.Font = CType(resources.GetObject("radEngraved.Font"), System.Drawing.Font)
        Me.radEngraved.Image = CType(resources.GetObject("radEngraved.Image"), System.Drawing.Image)
        Me.radEngraved.ImageAlign = CType(resources.GetObject("radEngraved.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radEngraved.ImageIndex = CType(resources.GetObject("radEngraved.ImageIndex"), Integer)
        Me.radEngraved.ImeMode = CType(resources.GetObject("radEngraved.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radEngraved.Location = CType(resources.GetObject("radEngraved.Location"), System.Drawing.Point)
        Me.radEngraved.Name = "radEngraved"
        Me.radEngraved.RightToLeft = CType(resources.GetObject("radEngraved.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radEngraved.Size = CType(resources.GetObject("radEngraved.Size"), System.Drawing.Size)
        Me.radEngraved.TabIndex = CType(resources.GetObject("radEngraved.TabIndex"), Integer)
        Me.radEngraved.Text = resources.GetString("radEngraved.Text")
        Me.radEngraved.TextAlign = CType(resources.GetObject("radEngraved.TextAlign"), System.Drawing.ContentAlignment)
        Me.radEngraved.Visible = CType(resources.GetObject("radEngraved.Visible"), Boolean)
        '
        'UCLabelProps
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblHorz)
        Me.Controls.Add(Me.lblVert)
        Me.Controls.Add(Me.lblOffset)
        Me.Controls.Add(Me.tpPosition)
        Me.Controls.Add(Me.radEmbossed)
        Me.Controls.Add(Me.radNone)
        Me.Controls.Add(Me.butFont)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.radEngraved)
        Me.Controls.Add(Me.txtVert)
        Me.Controls.Add(Me.txtHorz)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCLabelProps"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.ResumeLayout(False)

    End Sub

End Class
