Option Strict Off
Option Explicit On 
Partial Class FormFormulaire
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFormulaire))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabForm = New System.Windows.Forms.TabPage
        Me.Label35 = New System.Windows.Forms.Label
        Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
        Me.PanelForm = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.RadioJavascript = New System.Windows.Forms.RadioButton
        Me.RadioURL = New System.Windows.Forms.RadioButton
        Me.TextAction = New System.Windows.Forms.TextBox
        Me.RadioEMail = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelJavascript = New System.Windows.Forms.Label
        Me.LabelURL = New System.Windows.Forms.Label
        Me.LabelEmail = New System.Windows.Forms.Label
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabForm.SuspendLayout()
        Me.PanelForm.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.ButHelp)
        Me.Panel1.Controls.Add(Me.ButOk)
        Me.Panel1.Controls.Add(Me.ButCancel)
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
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'Label12
        '
        Me.Label12.AccessibleDescription = resources.GetString("Label12.AccessibleDescription")
        Me.Label12.AccessibleName = resources.GetString("Label12.AccessibleName")
        Me.Label12.Anchor = CType(resources.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = CType(resources.GetObject("Label12.AutoSize"), Boolean)
        Me.Label12.Dock = CType(resources.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
        Me.Label12.Enabled = CType(resources.GetObject("Label12.Enabled"), Boolean)
        Me.Label12.Font = CType(resources.GetObject("Label12.Font"), System.Drawing.Font)
        Me.Label12.Image = CType(resources.GetObject("Label12.Image"), System.Drawing.Image)
        Me.Label12.ImageAlign = CType(resources.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label12.ImageIndex = CType(resources.GetObject("Label12.ImageIndex"), Integer)
        Me.Label12.ImeMode = CType(resources.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label12.Location = CType(resources.GetObject("Label12.Location"), System.Drawing.Point)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = CType(resources.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label12.Size = CType(resources.GetObject("Label12.Size"), System.Drawing.Size)
        Me.Label12.TabIndex = CType(resources.GetObject("Label12.TabIndex"), Integer)
        Me.Label12.Text = resources.GetString("Label12.Text")
        Me.Label12.TextAlign = CType(resources.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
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
        'ButOk
        '
        Me.ButOk.AccessibleDescription = resources.GetString("ButOk.AccessibleDescription")
        Me.ButOk.AccessibleName = resources.GetString("ButOk.AccessibleName")
        Me.ButOk.Anchor = CType(resources.GetObject("ButOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOk.BackgroundImage = CType(resources.GetObject("ButOk.BackgroundImage"), System.Drawing.Image)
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
        Me.ButCancel.Visible = CType(resources.GetObject("ButCancel.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabForm)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabForm
        '
        Me.TabForm.AccessibleDescription = resources.GetString("TabForm.AccessibleDescription")
        Me.TabForm.AccessibleName = resources.GetString("TabForm.AccessibleName")
        Me.TabForm.Anchor = CType(resources.GetObject("TabForm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabForm.AutoScroll = CType(resources.GetObject("TabForm.AutoScroll"), Boolean)
        Me.TabForm.AutoScrollMargin = CType(resources.GetObject("TabForm.AutoScrollMargin"), System.Drawing.Size)
        Me.TabForm.AutoScrollMinSize = CType(resources.GetObject("TabForm.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabForm.BackgroundImage = CType(resources.GetObject("TabForm.BackgroundImage"), System.Drawing.Image)
        Me.TabForm.Controls.Add(Me.Label35)
        Me.TabForm.Controls.Add(Me.LmShadowLine6)
        Me.TabForm.Controls.Add(Me.PanelForm)
        Me.TabForm.Dock = CType(resources.GetObject("TabForm.Dock"), System.Windows.Forms.DockStyle)
        Me.TabForm.Enabled = CType(resources.GetObject("TabForm.Enabled"), Boolean)
        Me.TabForm.Font = CType(resources.GetObject("TabForm.Font"), System.Drawing.Font)
        Me.TabForm.ImageIndex = CType(resources.GetObject("TabForm.ImageIndex"), Integer)
        Me.TabForm.ImeMode = CType(resources.GetObject("TabForm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabForm.Location = CType(resources.GetObject("TabForm.Location"), System.Drawing.Point)
        Me.TabForm.Name = "TabForm"
        Me.TabForm.RightToLeft = CType(resources.GetObject("TabForm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabForm.Size = CType(resources.GetObject("TabForm.Size"), System.Drawing.Size)
        Me.TabForm.TabIndex = CType(resources.GetObject("TabForm.TabIndex"), Integer)
        Me.TabForm.Text = resources.GetString("TabForm.Text")
        Me.TabForm.ToolTipText = resources.GetString("TabForm.ToolTipText")
        Me.TabForm.Visible = CType(resources.GetObject("TabForm.Visible"), Boolean)
        '
        'Label35
        '
        Me.Label35.AccessibleDescription = resources.GetString("Label35.AccessibleDescription")
        Me.Label35.AccessibleName = resources.GetString("Label35.AccessibleName")
        Me.Label35.Anchor = CType(resources.GetObject("Label35.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label35.AutoSize = CType(resources.GetObject("Label35.AutoSize"), Boolean)
        Me.Label35.Dock = CType(resources.GetObject("Label35.Dock"), System.Windows.Forms.DockStyle)
        Me.Label35.Enabled = CType(resources.GetObject("Label35.Enabled"), Boolean)
        Me.Label35.Font = CType(resources.GetObject("Label35.Font"), System.Drawing.Font)
        Me.Label35.Image = CType(resources.GetObject("Label35.Image"), System.Drawing.Image)
        Me.Label35.ImageAlign = CType(resources.GetObject("Label35.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label35.ImageIndex = CType(resources.GetObject("Label35.ImageIndex"), Integer)
        Me.Label35.ImeMode = CType(resources.GetObject("Label35.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label35.Location = CType(resources.GetObject("Label35.Location"), System.Drawing.Point)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = CType(resources.GetObject("Label35.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label35.Size = CType(resources.GetObject("Label35.Size"), System.Drawing.Size)
        Me.Label35.TabIndex = CType(resources.GetObject("Label35.TabIndex"), Integer)
        Me.Label35.Text = resources.GetString("Label35.Text")
        Me.Label35.TextAlign = CType(resources.GetObject("Label35.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label35.Visible = CType(resources.GetObject("Label35.Visible"), Boolean)
        '
        'LmShadowLine6
        '
        Me.LmShadowLine6.AccessibleDescription = resources.GetString("LmShadowLine6.AccessibleDescription")
        Me.LmShadowLine6.AccessibleName = resources.GetString("LmShadowLine6.AccessibleName")
        Me.LmShadowLine6.Anchor = CType(resources.GetObject("LmShadowLine6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine6.AutoScroll = CType(resources.GetObject("LmShadowLine6.AutoScroll"), Boolean)
        Me.LmShadowLine6.AutoScrollMargin = CType(resources.GetObject("LmShadowLine6.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine6.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine6.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine6.BackgroundImage = CType(resources.GetObject("LmShadowLine6.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine6.Dock = CType(resources.GetObject("LmShadowLine6.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine6.Enabled = CType(resources.GetObject("LmShadowLine6.Enabled"), Boolean)
        Me.LmShadowLine6.Font = CType(resources.GetObject("LmShadowLine6.Font"), System.Drawing.Font)
        Me.LmShadowLine6.ImeMode = CType(resources.GetObject("LmShadowLine6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine6.Location = CType(resources.GetObject("LmShadowLine6.Location"), System.Drawing.Point)
        Me.LmShadowLine6.Name = "LmShadowLine6"
        Me.LmShadowLine6.RightToLeft = CType(resources.GetObject("LmShadowLine6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine6.Size = CType(resources.GetObject("LmShadowLine6.Size"), System.Drawing.Size)
        Me.LmShadowLine6.TabIndex = CType(resources.GetObject("LmShadowLine6.TabIndex"), Integer)
        Me.LmShadowLine6.Visible = CType(resources.GetObject("LmShadowLine6.Visible"), Boolean)
        '
        'PanelForm
        '
        Me.PanelForm.AccessibleDescription = resources.GetString("PanelForm.AccessibleDescription")
        Me.PanelForm.AccessibleName = resources.GetString("PanelForm.AccessibleName")
        Me.PanelForm.Anchor = CType(resources.GetObject("PanelForm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelForm.AutoScroll = CType(resources.GetObject("PanelForm.AutoScroll"), Boolean)
        Me.PanelForm.AutoScrollMargin = CType(resources.GetObject("PanelForm.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelForm.AutoScrollMinSize = CType(resources.GetObject("PanelForm.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelForm.BackgroundImage = CType(resources.GetObject("PanelForm.BackgroundImage"), System.Drawing.Image)
        Me.PanelForm.Controls.Add(Me.Label2)
        Me.PanelForm.Controls.Add(Me.RadioJavascript)
        Me.PanelForm.Controls.Add(Me.RadioURL)
        Me.PanelForm.Controls.Add(Me.TextAction)
        Me.PanelForm.Controls.Add(Me.RadioEMail)
        Me.PanelForm.Controls.Add(Me.Label1)
        Me.PanelForm.Controls.Add(Me.LabelJavascript)
        Me.PanelForm.Controls.Add(Me.LabelURL)
        Me.PanelForm.Controls.Add(Me.LabelEmail)
        Me.PanelForm.Dock = CType(resources.GetObject("PanelForm.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelForm.Enabled = CType(resources.GetObject("PanelForm.Enabled"), Boolean)
        Me.PanelForm.Font = CType(resources.GetObject("PanelForm.Font"), System.Drawing.Font)
        Me.PanelForm.ImeMode = CType(resources.GetObject("PanelForm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelForm.Location = CType(resources.GetObject("PanelForm.Location"), System.Drawing.Point)
        Me.PanelForm.Name = "PanelForm"
        Me.PanelForm.RightToLeft = CType(resources.GetObject("PanelForm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelForm.Size = CType(resources.GetObject("PanelForm.Size"), System.Drawing.Size)
        Me.PanelForm.TabIndex = CType(resources.GetObject("PanelForm.TabIndex"), Integer)
        Me.PanelForm.Text = resources.GetString("PanelForm.Text")
        Me.PanelForm.Visible = CType(resources.GetObject("PanelForm.Visible"), Boolean)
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
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'RadioJavascript
        '
        Me.RadioJavascript.AccessibleDescription = resources.GetString("RadioJavascript.AccessibleDescription")
        Me.RadioJavascript.AccessibleName = resources.GetString("RadioJavascript.AccessibleName")
        Me.RadioJavascript.Anchor = CType(resources.GetObject("RadioJavascript.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioJavascript.Appearance = CType(resources.GetObject("RadioJavascript.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioJavascript.BackgroundImage = CType(resources.GetObject("RadioJavascript.BackgroundImage"), System.Drawing.Image)
        Me.RadioJavascript.CheckAlign = CType(resources.GetObject("RadioJavascript.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioJavascript.Dock = CType(resources.GetObject("RadioJavascript.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioJavascript.Enabled = CType(resources.GetObject("RadioJavascript.Enabled"), Boolean)
        Me.RadioJavascript.FlatStyle = CType(resources.GetObject("RadioJavascript.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioJavascript.Font = CType(resources.GetObject("RadioJavascript.Font"), System.Drawing.Font)
        Me.RadioJavascript.Image = CType(resources.GetObject("RadioJavascript.Image"), System.Drawing.Image)
        Me.RadioJavascript.ImageAlign = CType(resources.GetObject("RadioJavascript.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioJavascript.ImageIndex = CType(resources.GetObject("RadioJavascript.ImageIndex"), Integer)
        Me.RadioJavascript.ImeMode = CType(resources.GetObject("RadioJavascript.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioJavascript.Location = CType(resources.GetObject("RadioJavascript.Location"), System.Drawing.Point)
        Me.RadioJavascript.Name = "RadioJavascript"
        Me.RadioJavascript.RightToLeft = CType(resources.GetObject("RadioJavascript.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioJavascript.Size = CType(resources.GetObject("RadioJavascript.Size"), System.Drawing.Size)
        Me.RadioJavascript.TabIndex = CType(resources.GetObject("RadioJavascript.TabIndex"), Integer)
        Me.RadioJavascript.Text = resources.GetString("RadioJavascript.Text")
        Me.RadioJavascript.TextAlign = CType(resources.GetObject("RadioJavascript.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioJavascript.Visible = CType(resources.GetObject("RadioJavascript.Visible"), Boolean)
        '
        'RadioURL
        '
        Me.RadioURL.AccessibleDescription = resources.GetString("RadioURL.AccessibleDescription")
        Me.RadioURL.AccessibleName = resources.GetString("RadioURL.AccessibleName")
        Me.RadioURL.Anchor = CType(resources.GetObject("RadioURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioURL.Appearance = CType(resources.GetObject("RadioURL.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioURL.BackgroundImage = CType(resources.GetObject("RadioURL.BackgroundImage"), System.Drawing.Image)
        Me.RadioURL.CheckAlign = CType(resources.GetObject("RadioURL.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioURL.Dock = CType(resources.GetObject("RadioURL.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioURL.Enabled = CType(resources.GetObject("RadioURL.Enabled"), Boolean)
        Me.RadioURL.FlatStyle = CType(resources.GetObject("RadioURL.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioURL.Font = CType(resources.GetObject("RadioURL.Font"), System.Drawing.Font)
        Me.RadioURL.Image = CType(resources.GetObject("RadioURL.Image"), System.Drawing.Image)
        Me.RadioURL.ImageAlign = CType(resources.GetObject("RadioURL.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioURL.ImageIndex = CType(resources.GetObject("RadioURL.ImageIndex"), Integer)
        Me.RadioURL.ImeMode = CType(resources.GetObject("RadioURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioURL.Location = CType(resources.GetObject("RadioURL.Location"), System.Drawing.Point)
        Me.RadioURL.Name = "RadioURL"
        Me.RadioURL.RightToLeft = CType(resources.GetObject("RadioURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioURL.Size = CType(resources.GetObject("RadioURL.Size"), System.Drawing.Size)
        Me.RadioURL.TabIndex = CType(resources.GetObject("RadioURL.TabIndex"), Integer)
        Me.RadioURL.Text = resources.GetString("RadioURL.Text")
        Me.RadioURL.TextAlign = CType(resources.GetObject("RadioURL.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioURL.Visible = CType(resources.GetObject("RadioURL.Visible"), Boolean)
        '
        'TextAction
        '
        Me.TextAction.AccessibleDescription = resources.GetString("TextAction.AccessibleDescription")
        Me.TextAction.AccessibleName = resources.GetString("TextAction.AccessibleName")
        Me.TextAction.Anchor = CType(resources.GetObject("TextAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAction.AutoSize = CType(resources.GetObject("TextAction.AutoSize"), Boolean)
        Me.TextAction.BackgroundImage = CType(resources.GetObject("TextAction.BackgroundImage"), System.Drawing.Image)
        Me.TextAction.Dock = CType(resources.GetObject("TextAction.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAction.Enabled = CType(resources.GetObject("TextAction.Enabled"), Boolean)
        Me.TextAction.Font = CType(resources.GetObject("TextAction.Font"), System.Drawing.Font)
        Me.TextAction.ImeMode = CType(resources.GetObject("TextAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAction.Location = CType(resources.GetObject("TextAction.Location"), System.Drawing.Point)
        Me.TextAction.MaxLength = CType(resources.GetObject("TextAction.MaxLength"), Integer)
        Me.TextAction.Multiline = CType(resources.GetObject("TextAction.Multiline"), Boolean)
        Me.TextAction.Name = "TextAction"
        Me.TextAction.PasswordChar = CType(resources.GetObject("TextAction.PasswordChar"), Char)
        Me.TextAction.RightToLeft = CType(resources.GetObject("TextAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAction.ScrollBars = CType(resources.GetObject("TextAction.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAction.Size = CType(resources.GetObject("TextAction.Size"), System.Drawing.Size)
        Me.TextAction.TabIndex = CType(resources.GetObject("TextAction.TabIndex"), Integer)
        Me.TextAction.Text = resources.GetString("TextAction.Text")
        Me.TextAction.TextAlign = CType(resources.GetObject("TextAction.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAction.Visible = CType(resources.GetObject("TextAction.Visible"), Boolean)
        Me.TextAction.WordWrap = CType(resources.GetObject("TextAction.WordWrap"), Boolean)
        '
        'RadioEMail
        '
        Me.RadioEMail.AccessibleDescription = resources.GetString("RadioEMail.AccessibleDescription")
        Me.RadioEMail.AccessibleName = resources.GetString("RadioEMail.AccessibleName")
        Me.RadioEMail.Anchor = CType(resources.GetObject("RadioEMail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioEMail.Appearance = CType(resources.GetObject("RadioEMail.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioEMail.BackgroundImage = CType(resources.GetObject("RadioEMail.BackgroundImage"), System.Drawing.Image)
        Me.RadioEMail.CheckAlign = CType(resources.GetObject("RadioEMail.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioEMail.Checked = True
        Me.RadioEMail.Dock = CType(resources.GetObject("RadioEMail.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioEMail.Enabled = CType(resources.GetObject("RadioEMail.Enabled"), Boolean)
        Me.RadioEMail.FlatStyle = CType(resources.GetObject("RadioEMail.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioEMail.Font = CType(resources.GetObject("RadioEMail.Font"), System.Drawing.Font)
        Me.RadioEMail.Image = CType(resources.GetObject("RadioEMail.Image"), System.Drawing.Image)
        Me.RadioEMail.ImageAlign = CType(resources.GetObject("RadioEMail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioEMail.ImageIndex = CType(resources.GetObject("RadioEMail.ImageIndex"), Integer)
        Me.RadioEMail.ImeMode = CType(resources.GetObject("RadioEMail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioEMail.Location = CType(resources.GetObject("RadioEMail.Location"), System.Drawing.Point)
        Me.RadioEMail.Name = "RadioEMail"
        Me.RadioEMail.RightToLeft = CType(resources.GetObject("RadioEMail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioEMail.Size = CType(resources.GetObject("RadioEMail.Size"), System.Drawing.Size)
        Me.RadioEMail.TabIndex = CType(resources.GetObject("RadioEMail.TabIndex"), Integer)
        Me.RadioEMail.TabStop = True
        Me.RadioEMail.Text = resources.GetString("RadioEMail.Text")
        Me.RadioEMail.TextAlign = CType(resources.GetObject("RadioEMail.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioEMail.Visible = CType(resources.GetObject("RadioEMail.Visible"), Boolean)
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
        'LabelJavascript
        '
        Me.LabelJavascript.AccessibleDescription = resources.GetString("LabelJavascript.AccessibleDescription")
        Me.LabelJavascript.AccessibleName = resources.GetString("LabelJavascript.AccessibleName")
        Me.LabelJavascript.Anchor = CType(resources.GetObject("LabelJavascript.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelJavascript.AutoSize = CType(resources.GetObject("LabelJavascript.AutoSize"), Boolean)
        Me.LabelJavascript.Dock = CType(resources.GetObject("LabelJavascript.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelJavascript.Enabled = CType(resources.GetObject("LabelJavascript.Enabled"), Boolean)
        Me.LabelJavascript.Font = CType(resources.GetObject("LabelJavascript.Font"), System.Drawing.Font)
        Me.LabelJavascript.Image = CType(resources.GetObject("LabelJavascript.Image"), System.Drawing.Image)
        Me.LabelJavascript.ImageAlign = CType(resources.GetObject("LabelJavascript.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelJavascript.ImageIndex = CType(resources.GetObject("LabelJavascript.ImageIndex"), Integer)
        Me.LabelJavascript.ImeMode = CType(resources.GetObject("LabelJavascript.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelJavascript.Location = CType(resources.GetObject("LabelJavascript.Location"), System.Drawing.Point)
        Me.LabelJavascript.Name = "LabelJavascript"
        Me.LabelJavascript.RightToLeft = CType(resources.GetObject("LabelJavascript.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelJavascript.Size = CType(resources.GetObject("LabelJavascript.Size"), System.Drawing.Size)
        Me.LabelJavascript.TabIndex = CType(resources.GetObject("LabelJavascript.TabIndex"), Integer)
        Me.LabelJavascript.Text = resources.GetString("LabelJavascript.Text")
        Me.LabelJavascript.TextAlign = CType(resources.GetObject("LabelJavascript.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelJavascript.Visible = CType(resources.GetObject("LabelJavascript.Visible"), Boolean)
        '
        'LabelURL
        '
        Me.LabelURL.AccessibleDescription = resources.GetString("LabelURL.AccessibleDescription")
        Me.LabelURL.AccessibleName = resources.GetString("LabelURL.AccessibleName")
        Me.LabelURL.Anchor = CType(resources.GetObject("LabelURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelURL.AutoSize = CType(resources.GetObject("LabelURL.AutoSize"), Boolean)
        Me.LabelURL.Dock = CType(resources.GetObject("LabelURL.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelURL.Enabled = CType(resources.GetObject("LabelURL.Enabled"), Boolean)
        Me.LabelURL.Font = CType(resources.GetObject("LabelURL.Font"), System.Drawing.Font)
        Me.LabelURL.Image = CType(resources.GetObject("LabelURL.Image"), System.Drawing.Image)
        Me.LabelURL.ImageAlign = CType(resources.GetObject("LabelURL.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelURL.ImageIndex = CType(resources.GetObject("LabelURL.ImageIndex"), Integer)
        Me.LabelURL.ImeMode = CType(resources.GetObject("LabelURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelURL.Location = CType(resources.GetObject("LabelURL.Location"), System.Drawing.Point)
        Me.LabelURL.Name = "LabelURL"
        Me.LabelURL.RightToLeft = CType(resources.GetObject("LabelURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelURL.Size = CType(resources.GetObject("LabelURL.Size"), System.Drawing.Size)
        Me.LabelURL.TabIndex = CType(resources.GetObject("LabelURL.TabIndex"), Integer)
        Me.LabelURL.Text = resources.GetString("LabelURL.Text")
        Me.LabelURL.TextAlign = CType(resources.GetObject("LabelURL.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelURL.Visible = CType(resources.GetObject("LabelURL.Visible"), Boolean)
        '
        'LabelEmail
        '
        Me.LabelEmail.AccessibleDescription = resources.GetString("LabelEmail.AccessibleDescription")
        Me.LabelEmail.AccessibleName = resources.GetString("LabelEmail.AccessibleName")
        Me.LabelEmail.Anchor = CType(resources.GetObject("LabelEmail.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelEmail.AutoSize = CType(resources.GetObject("LabelEmail.AutoSize"), Boolean)
        Me.LabelEmail.Dock = CType(resources.GetObject("LabelEmail.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelEmail.Enabled = CType(resources.GetObject("LabelEmail.Enabled"), Boolean)
        Me.LabelEmail.Font = CType(resources.GetObject("LabelEmail.Font"), System.Drawing.Font)
        Me.LabelEmail.Image = CType(resources.GetObject("LabelEmail.Image"), System.Drawing.Image)
        Me.LabelEmail.ImageAlign = CType(resources.GetObject("LabelEmail.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelEmail.ImageIndex = CType(resources.GetObject("LabelEmail.ImageIndex"), Integer)
        Me.LabelEmail.ImeMode = CType(resources.GetObject("LabelEmail.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelEmail.Location = CType(resources.GetObject("LabelEmail.Location"), System.Drawing.Point)
        Me.LabelEmail.Name = "LabelEmail"
        Me.LabelEmail.RightToLeft = CType(resources.GetObject("LabelEmail.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelEmail.Size = CType(resources.GetObject("LabelEmail.Size"), System.Drawing.Size)
        Me.LabelEmail.TabIndex = CType(resources.GetObject("LabelEmail.TabIndex"), Integer)
        Me.LabelEmail.Text = resources.GetString("LabelEmail.Text")
        Me.LabelEmail.TextAlign = CType(resources.GetObject("LabelEmail.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelEmail.Visible = CType(resources.GetObject("LabelEmail.Visible"), Boolean)
        '
        'TabGeneral
        '
        Me.TabGeneral.AccessibleDescription = resources.GetString("TabGeneral.AccessibleDescription")
        Me.TabGeneral.AccessibleName = resources.GetString("TabGeneral.AccessibleName")
        Me.TabGeneral.Anchor = CType(resources.GetObject("TabGeneral.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabGeneral.AutoScroll = CType(resources.GetObject("TabGeneral.AutoScroll"), Boolean)
        Me.TabGeneral.AutoScrollMargin = CType(resources.GetObject("TabGeneral.AutoScrollMargin"), System.Drawing.Size)
        Me.TabGeneral.AutoScrollMinSize = CType(resources.GetObject("TabGeneral.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabGeneral.BackgroundImage = CType(resources.GetObject("TabGeneral.BackgroundImage"), System.Drawing.Image)
        Me.TabGeneral.Controls.Add(Me.LmTabGeneral1)
        Me.TabGeneral.Dock = CType(resources.GetObject("TabGeneral.Dock"), System.Windows.Forms.DockStyle)
        Me.TabGeneral.Enabled = CType(resources.GetObject("TabGeneral.Enabled"), Boolean)
        Me.TabGeneral.Font = CType(resources.GetObject("TabGeneral.Font"), System.Drawing.Font)
        Me.TabGeneral.ImageIndex = CType(resources.GetObject("TabGeneral.ImageIndex"), Integer)
        Me.TabGeneral.ImeMode = CType(resources.GetObject("TabGeneral.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabGeneral.Location = CType(resources.GetObject("TabGeneral.Location"), System.Drawing.Point)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.RightToLeft = CType(resources.GetObject("TabGeneral.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabGeneral.Size = CType(resources.GetObject("TabGeneral.Size"), System.Drawing.Size)
        Me.TabGeneral.TabIndex = CType(resources.GetObject("TabGeneral.TabIndex"), Integer)
        Me.TabGeneral.Text = resources.GetString("TabGeneral.Text")
        Me.TabGeneral.ToolTipText = resources.GetString("TabGeneral.ToolTipText")
        Me.TabGeneral.Visible = CType(resources.GetObject("TabGeneral.Visible"), Boolean)
        '
        'LmTabGeneral1
        '
        Me.LmTabGeneral1.AccessibleDescription = resources.GetString("LmTabGeneral1.AccessibleDescription")
        Me.LmTabGeneral1.AccessibleName = resources.GetString("LmTabGeneral1.AccessibleName")
        Me.LmTabGeneral1.Anchor = CType(resources.GetObject("LmTabGeneral1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabGeneral1.AutoScroll = CType(resources.GetObject("LmTabGeneral1.AutoScroll"), Boolean)
        Me.LmTabGeneral1.AutoScrollMargin = CType(resources.GetObject("LmTabGeneral1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabGeneral1.AutoScrollMinSize = CType(resources.GetObject("LmTabGeneral1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabGeneral1.BackgroundImage = CType(resources.GetObject("LmTabGeneral1.BackgroundImage"), System.Drawing.Image)
        Me.LmTabGeneral1.Dock = CType(resources.GetObject("LmTabGeneral1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabGeneral1.Enabled = CType(resources.GetObject("LmTabGeneral1.Enabled"), Boolean)
        Me.LmTabGeneral1.Font = CType(resources.GetObject("LmTabGeneral1.Font"), System.Drawing.Font)
        Me.LmTabGeneral1.ImeMode = CType(resources.GetObject("LmTabGeneral1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabGeneral1.Location = CType(resources.GetObject("LmTabGeneral1.Location"), System.Drawing.Point)
        Me.LmTabGeneral1.Name = "LmTabGeneral1"
        Me.LmTabGeneral1.RightToLeft = CType(resources.GetObject("LmTabGeneral1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabGeneral1.Size = CType(resources.GetObject("LmTabGeneral1.Size"), System.Drawing.Size)
        Me.LmTabGeneral1.TabIndex = CType(resources.GetObject("LmTabGeneral1.TabIndex"), Integer)
        Me.LmTabGeneral1.Visible = CType(resources.GetObject("LmTabGeneral1.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'FormFormulaire
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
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
        Me.Name = "FormFormulaire"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabForm.ResumeLayout(False)
        Me.PanelForm.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioJavascript As System.Windows.Forms.RadioButton
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents RadioEMail As System.Windows.Forms.RadioButton
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents LabelURL As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents RadioURL As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
    Friend WithEvents TabForm As System.Windows.Forms.TabPage
    Friend WithEvents PanelForm As System.Windows.Forms.Panel
    Friend WithEvents LabelJavascript As System.Windows.Forms.Label
    Friend WithEvents TextAction As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmail As System.Windows.Forms.Label
#End Region
End Class
