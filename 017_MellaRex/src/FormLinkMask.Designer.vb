Partial Public Class FormLinkMask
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
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents butOpen As System.Windows.Forms.Button
    Friend WithEvents UcLibColorCombo1 As UCLibColorCombo
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents panImage As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panGreyValue As System.Windows.Forms.Panel
    Friend WithEvents txtGreyValue As System.Windows.Forms.TextBox
    Friend WithEvents radGreyValue As System.Windows.Forms.RadioButton
    Friend WithEvents radImage As System.Windows.Forms.RadioButton
    Private WithEvents txtSource As LMUtilRes6.LMPathBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormLinkMask))
		Me.butCancel = New System.Windows.Forms.Button
		Me.butOK = New System.Windows.Forms.Button
		Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
		Me.butOpen = New System.Windows.Forms.Button
		Me.txtSource = New LMUtilRes6.LMPathBox
		Me.UcLibColorCombo1 = New UCLibColorCombo
		Me.butHelp = New System.Windows.Forms.Button
		Me.panImage = New System.Windows.Forms.Panel
		Me.panGreyValue = New System.Windows.Forms.Panel
		Me.txtGreyValue = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.radGreyValue = New System.Windows.Forms.RadioButton
		Me.radImage = New System.Windows.Forms.RadioButton
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		Me.panImage.SuspendLayout()
		Me.panGreyValue.SuspendLayout()
		Me.SuspendLayout()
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
		'ImageUtilList
		'
		Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
		Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
		Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
		'
		'butOpen
		'
		Me.butOpen.AccessibleDescription = resources.GetString("butOpen.AccessibleDescription")
		Me.butOpen.AccessibleName = resources.GetString("butOpen.AccessibleName")
		Me.butOpen.Anchor = CType(resources.GetObject("butOpen.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.butOpen.BackgroundImage = CType(resources.GetObject("butOpen.BackgroundImage"), System.Drawing.Image)
		Me.butOpen.Dock = CType(resources.GetObject("butOpen.Dock"), System.Windows.Forms.DockStyle)
		Me.butOpen.Enabled = CType(resources.GetObject("butOpen.Enabled"), Boolean)
		Me.butOpen.FlatStyle = CType(resources.GetObject("butOpen.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.butOpen.Font = CType(resources.GetObject("butOpen.Font"), System.Drawing.Font)
		Me.butOpen.Image = CType(resources.GetObject("butOpen.Image"), System.Drawing.Image)
		Me.butOpen.ImageAlign = CType(resources.GetObject("butOpen.ImageAlign"), System.Drawing.ContentAlignment)
		Me.butOpen.ImageIndex = CType(resources.GetObject("butOpen.ImageIndex"), Integer)
		Me.butOpen.ImageList = Me.ImageUtilList
		Me.butOpen.ImeMode = CType(resources.GetObject("butOpen.ImeMode"), System.Windows.Forms.ImeMode)
		Me.butOpen.Location = CType(resources.GetObject("butOpen.Location"), System.Drawing.Point)
		Me.butOpen.Name = "butOpen"
		Me.butOpen.RightToLeft = CType(resources.GetObject("butOpen.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.butOpen.Size = CType(resources.GetObject("butOpen.Size"), System.Drawing.Size)
		Me.butOpen.TabIndex = CType(resources.GetObject("butOpen.TabIndex"), Integer)
		Me.butOpen.Text = resources.GetString("butOpen.Text")
		Me.butOpen.TextAlign = CType(resources.GetObject("butOpen.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.butOpen, resources.GetString("butOpen.ToolTip"))
		Me.butOpen.Visible = CType(resources.GetObject("butOpen.Visible"), Boolean)
		'
		'txtSource
		'
		Me.txtSource.AccessibleDescription = resources.GetString("txtSource.AccessibleDescription")
		Me.txtSource.AccessibleName = resources.GetString("txtSource.AccessibleName")
		Me.txtSource.Anchor = CType(resources.GetObject("txtSource.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtSource.AutoScroll = CType(resources.GetObject("txtSource.AutoScroll"), Boolean)
		Me.txtSource.AutoScrollMargin = CType(resources.GetObject("txtSource.AutoScrollMargin"), System.Drawing.Size)
		Me.txtSource.AutoScrollMinSize = CType(resources.GetObject("txtSource.AutoScrollMinSize"), System.Drawing.Size)
		Me.txtSource.BackgroundImage = CType(resources.GetObject("txtSource.BackgroundImage"), System.Drawing.Image)
		Me.txtSource.Dock = CType(resources.GetObject("txtSource.Dock"), System.Windows.Forms.DockStyle)
		Me.txtSource.Enabled = CType(resources.GetObject("txtSource.Enabled"), Boolean)
		Me.txtSource.Font = CType(resources.GetObject("txtSource.Font"), System.Drawing.Font)
		Me.txtSource.ImeMode = CType(resources.GetObject("txtSource.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtSource.Location = CType(resources.GetObject("txtSource.Location"), System.Drawing.Point)
		Me.txtSource.Name = "txtSource"
		Me.txtSource.RightToLeft = CType(resources.GetObject("txtSource.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtSource.Size = CType(resources.GetObject("txtSource.Size"), System.Drawing.Size)
		Me.txtSource.TabIndex = CType(resources.GetObject("txtSource.TabIndex"), Integer)
		Me.ToolTip1.SetToolTip(Me.txtSource, resources.GetString("txtSource.ToolTip"))
		Me.txtSource.Visible = CType(resources.GetObject("txtSource.Visible"), Boolean)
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
		Me.UcLibColorCombo1.ComboOffsetX = 120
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
		'panImage
		'
		Me.panImage.AccessibleDescription = resources.GetString("panImage.AccessibleDescription")
		Me.panImage.AccessibleName = resources.GetString("panImage.AccessibleName")
		Me.panImage.Anchor = CType(resources.GetObject("panImage.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.panImage.AutoScroll = CType(resources.GetObject("panImage.AutoScroll"), Boolean)
		Me.panImage.AutoScrollMargin = CType(resources.GetObject("panImage.AutoScrollMargin"), System.Drawing.Size)
		Me.panImage.AutoScrollMinSize = CType(resources.GetObject("panImage.AutoScrollMinSize"), System.Drawing.Size)
		Me.panImage.BackgroundImage = CType(resources.GetObject("panImage.BackgroundImage"), System.Drawing.Image)
		Me.panImage.Controls.Add(Me.txtSource)
		Me.panImage.Controls.Add(Me.butOpen)
		Me.panImage.Dock = CType(resources.GetObject("panImage.Dock"), System.Windows.Forms.DockStyle)
		Me.panImage.Enabled = CType(resources.GetObject("panImage.Enabled"), Boolean)
		Me.panImage.Font = CType(resources.GetObject("panImage.Font"), System.Drawing.Font)
		Me.panImage.ImeMode = CType(resources.GetObject("panImage.ImeMode"), System.Windows.Forms.ImeMode)
		Me.panImage.Location = CType(resources.GetObject("panImage.Location"), System.Drawing.Point)
		Me.panImage.Name = "panImage"
		Me.panImage.RightToLeft = CType(resources.GetObject("panImage.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.panImage.Size = CType(resources.GetObject("panImage.Size"), System.Drawing.Size)
		Me.panImage.TabIndex = CType(resources.GetObject("panImage.TabIndex"), Integer)
		Me.panImage.Text = resources.GetString("panImage.Text")
		Me.ToolTip1.SetToolTip(Me.panImage, resources.GetString("panImage.ToolTip"))
		Me.panImage.Visible = CType(resources.GetObject("panImage.Visible"), Boolean)
		'
		'panGreyValue
		'
		Me.panGreyValue.AccessibleDescription = resources.GetString("panGreyValue.AccessibleDescription")
		Me.panGreyValue.AccessibleName = resources.GetString("panGreyValue.AccessibleName")
		Me.panGreyValue.Anchor = CType(resources.GetObject("panGreyValue.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.panGreyValue.AutoScroll = CType(resources.GetObject("panGreyValue.AutoScroll"), Boolean)
		Me.panGreyValue.AutoScrollMargin = CType(resources.GetObject("panGreyValue.AutoScrollMargin"), System.Drawing.Size)
		Me.panGreyValue.AutoScrollMinSize = CType(resources.GetObject("panGreyValue.AutoScrollMinSize"), System.Drawing.Size)
		Me.panGreyValue.BackgroundImage = CType(resources.GetObject("panGreyValue.BackgroundImage"), System.Drawing.Image)
		Me.panGreyValue.Controls.Add(Me.txtGreyValue)
		Me.panGreyValue.Controls.Add(Me.Label1)
		Me.panGreyValue.Dock = CType(resources.GetObject("panGreyValue.Dock"), System.Windows.Forms.DockStyle)
		Me.panGreyValue.Enabled = CType(resources.GetObject("panGreyValue.Enabled"), Boolean)
		Me.panGreyValue.Font = CType(resources.GetObject("panGreyValue.Font"), System.Drawing.Font)
		Me.panGreyValue.ImeMode = CType(resources.GetObject("panGreyValue.ImeMode"), System.Windows.Forms.ImeMode)
		Me.panGreyValue.Location = CType(resources.GetObject("panGreyValue.Location"), System.Drawing.Point)
		Me.panGreyValue.Name = "panGreyValue"
		Me.panGreyValue.RightToLeft = CType(resources.GetObject("panGreyValue.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.panGreyValue.Size = CType(resources.GetObject("panGreyValue.Size"), System.Drawing.Size)
		Me.panGreyValue.TabIndex = CType(resources.GetObject("panGreyValue.TabIndex"), Integer)
		Me.panGreyValue.Text = resources.GetString("panGreyValue.Text")
		Me.ToolTip1.SetToolTip(Me.panGreyValue, resources.GetString("panGreyValue.ToolTip"))
		Me.panGreyValue.Visible = CType(resources.GetObject("panGreyValue.Visible"), Boolean)
		'
		'txtGreyValue
		'
		Me.txtGreyValue.AccessibleDescription = resources.GetString("txtGreyValue.AccessibleDescription")
		Me.txtGreyValue.AccessibleName = resources.GetString("txtGreyValue.AccessibleName")
		Me.txtGreyValue.Anchor = CType(resources.GetObject("txtGreyValue.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.txtGreyValue.AutoSize = CType(resources.GetObject("txtGreyValue.AutoSize"), Boolean)
		Me.txtGreyValue.BackgroundImage = CType(resources.GetObject("txtGreyValue.BackgroundImage"), System.Drawing.Image)
		Me.txtGreyValue.Dock = CType(resources.GetObject("txtGreyValue.Dock"), System.Windows.Forms.DockStyle)
		Me.txtGreyValue.Enabled = CType(resources.GetObject("txtGreyValue.Enabled"), Boolean)
		Me.txtGreyValue.Font = CType(resources.GetObject("txtGreyValue.Font"), System.Drawing.Font)
		Me.txtGreyValue.ImeMode = CType(resources.GetObject("txtGreyValue.ImeMode"), System.Windows.Forms.ImeMode)
		Me.txtGreyValue.Location = CType(resources.GetObject("txtGreyValue.Location"), System.Drawing.Point)
		Me.txtGreyValue.MaxLength = CType(resources.GetObject("txtGreyValue.MaxLength"), Integer)
		Me.txtGreyValue.Multiline = CType(resources.GetObject("txtGreyValue.Multiline"), Boolean)
		Me.txtGreyValue.Name = "txtGreyValue"
		Me.txtGreyValue.PasswordChar = CType(resources.GetObject("txtGreyValue.PasswordChar"), Char)
		Me.txtGreyValue.RightToLeft = CType(resources.GetObject("txtGreyValue.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.txtGreyValue.ScrollBars = CType(resources.GetObject("txtGreyValue.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.txtGreyValue.Size = CType(resources.GetObject("txtGreyValue.Size"), System.Drawing.Size)
		Me.txtGreyValue.TabIndex = CType(resources.GetObject("txtGreyValue.TabIndex"), Integer)
		Me.txtGreyValue.Text = resources.GetString("txtGreyValue.Text")
		Me.txtGreyValue.TextAlign = CType(resources.GetObject("txtGreyValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ToolTip1.SetToolTip(Me.txtGreyValue, resources.GetString("txtGreyValue.ToolTip"))
		Me.txtGreyValue.Visible = CType(resources.GetObject("txtGreyValue.Visible"), Boolean)
		Me.txtGreyValue.WordWrap = CType(resources.GetObject("txtGreyValue.WordWrap"), Boolean)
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
		'radGreyValue
		'
		Me.radGreyValue.AccessibleDescription = resources.GetString("radGreyValue.AccessibleDescription")
		Me.radGreyValue.AccessibleName = resources.GetString("radGreyValue.AccessibleName")
		Me.radGreyValue.Anchor = CType(resources.GetObject("radGreyValue.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.radGreyValue.Appearance = CType(resources.GetObject("radGreyValue.Appearance"), System.Windows.Forms.Appearance)
		Me.radGreyValue.BackgroundImage = CType(resources.GetObject("radGreyValue.BackgroundImage"), System.Drawing.Image)
		Me.radGreyValue.CheckAlign = CType(resources.GetObject("radGreyValue.CheckAlign"), System.Drawing.ContentAlignment)
		Me.radGreyValue.Dock = CType(resources.GetObject("radGreyValue.Dock"), System.Windows.Forms.DockStyle)
		Me.radGreyValue.Enabled = CType(resources.GetObject("radGreyValue.Enabled"), Boolean)
		Me.radGreyValue.FlatStyle = CType(resources.GetObject("radGreyValue.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.radGreyValue.Font = CType(resources.GetObject("radGreyValue.Font"), System.Drawing.Font)
		Me.radGreyValue.Image = CType(resources.GetObject("radGreyValue.Image"), System.Drawing.Image)
		Me.radGreyValue.ImageAlign = CType(resources.GetObject("radGreyValue.ImageAlign"), System.Drawing.ContentAlignment)
		Me.radGreyValue.ImageIndex = CType(resources.GetObject("radGreyValue.ImageIndex"), Integer)
		Me.radGreyValue.ImeMode = CType(resources.GetObject("radGreyValue.ImeMode"), System.Windows.Forms.ImeMode)
		Me.radGreyValue.Location = CType(resources.GetObject("radGreyValue.Location"), System.Drawing.Point)
		Me.radGreyValue.Name = "radGreyValue"
		Me.radGreyValue.RightToLeft = CType(resources.GetObject("radGreyValue.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.radGreyValue.Size = CType(resources.GetObject("radGreyValue.Size"), System.Drawing.Size)
		Me.radGreyValue.TabIndex = CType(resources.GetObject("radGreyValue.TabIndex"), Integer)
		Me.radGreyValue.Text = resources.GetString("radGreyValue.Text")
		Me.radGreyValue.TextAlign = CType(resources.GetObject("radGreyValue.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.radGreyValue, resources.GetString("radGreyValue.ToolTip"))
		Me.radGreyValue.Visible = CType(resources.GetObject("radGreyValue.Visible"), Boolean)
		'
		'radImage
		'
		Me.radImage.AccessibleDescription = resources.GetString("radImage.AccessibleDescription")
		Me.radImage.AccessibleName = resources.GetString("radImage.AccessibleName")
		Me.radImage.Anchor = CType(resources.GetObject("radImage.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.radImage.Appearance = CType(resources.GetObject("radImage.Appearance"), System.Windows.Forms.Appearance)
		Me.radImage.BackgroundImage = CType(resources.GetObject("radImage.BackgroundImage"), System.Drawing.Image)
		Me.radImage.CheckAlign = CType(resources.GetObject("radImage.CheckAlign"), System.Drawing.ContentAlignment)
		Me.radImage.Checked = True
		Me.radImage.Dock = CType(resources.GetObject("radImage.Dock"), System.Windows.Forms.DockStyle)
		Me.radImage.Enabled = CType(resources.GetObject("radImage.Enabled"), Boolean)
		Me.radImage.FlatStyle = CType(resources.GetObject("radImage.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.radImage.Font = CType(resources.GetObject("radImage.Font"), System.Drawing.Font)
		Me.radImage.Image = CType(resources.GetObject("radImage.Image"), System.Drawing.Image)
		Me.radImage.ImageAlign = CType(resources.GetObject("radImage.ImageAlign"), System.Drawing.ContentAlignment)
		Me.radImage.ImageIndex = CType(resources.GetObject("radImage.ImageIndex"), Integer)
		Me.radImage.ImeMode = CType(resources.GetObject("radImage.ImeMode"), System.Windows.Forms.ImeMode)
		Me.radImage.Location = CType(resources.GetObject("radImage.Location"), System.Drawing.Point)
		Me.radImage.Name = "radImage"
		Me.radImage.RightToLeft = CType(resources.GetObject("radImage.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.radImage.Size = CType(resources.GetObject("radImage.Size"), System.Drawing.Size)
		Me.radImage.TabIndex = CType(resources.GetObject("radImage.TabIndex"), Integer)
		Me.radImage.TabStop = True
		Me.radImage.Text = resources.GetString("radImage.Text")
		Me.radImage.TextAlign = CType(resources.GetObject("radImage.TextAlign"), System.Drawing.ContentAlignment)
		Me.ToolTip1.SetToolTip(Me.radImage, resources.GetString("radImage.ToolTip"))
		Me.radImage.Visible = CType(resources.GetObject("radImage.Visible"), Boolean)
		'
		'FormLinkMask
		'
		Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
		Me.AccessibleName = resources.GetString("$this.AccessibleName")
		Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
		Me.Controls.Add(Me.panGreyValue)
		Me.Controls.Add(Me.radGreyValue)
		Me.Controls.Add(Me.radImage)
		Me.Controls.Add(Me.panImage)
		Me.Controls.Add(Me.butHelp)
		Me.Controls.Add(Me.UcLibColorCombo1)
		Me.Controls.Add(Me.butCancel)
		Me.Controls.Add(Me.butOK)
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
		Me.Name = "FormLinkMask"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
		Me.panImage.ResumeLayout(False)
		Me.panGreyValue.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
