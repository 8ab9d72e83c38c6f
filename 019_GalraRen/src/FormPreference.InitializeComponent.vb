Partial Public Class FormPreference
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormPreference))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabMiscellaneous = New System.Windows.Forms.TabPage
        Me.CheckShowEffect = New System.Windows.Forms.CheckBox
        Me.CheckAutoLink = New System.Windows.Forms.CheckBox
        Me.CheckAutomticSave = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.CheckRecentlyUsedFile = New System.Windows.Forms.CheckBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.txtRecentFiles = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabGrid = New System.Windows.Forms.TabPage
        Me.PanelGridColor = New System.Windows.Forms.Panel
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextGridH = New System.Windows.Forms.TextBox
        Me.TextGridW = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.CheckGridActive = New System.Windows.Forms.CheckBox
        Me.CheckGridVisible = New System.Windows.Forms.CheckBox
        Me.LmShadowLine5 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine
        Me.TabBrowser = New System.Windows.Forms.TabPage
        Me.TextFireFox = New LMUtilRes6.LMPathBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButFireFox = New System.Windows.Forms.Button
        Me.TextNetscape4 = New LMUtilRes6.LMPathBox
        Me.ButNetscape4 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextNetscape6 = New LMUtilRes6.LMPathBox
        Me.TextIE = New LMUtilRes6.LMPathBox
        Me.ButNetscape6 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.TabCompression = New System.Windows.Forms.TabPage
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCompression = New System.Windows.Forms.TextBox
        Me.TabControlPreference = New System.Windows.Forms.TabControl
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabMiscellaneous.SuspendLayout()
        Me.TabGrid.SuspendLayout()
        Me.TabBrowser.SuspendLayout()
        Me.TabCompression.SuspendLayout()
        Me.TabControlPreference.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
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
        'TabMiscellaneous
        '
        Me.TabMiscellaneous.AccessibleDescription = resources.GetString("TabMiscellaneous.AccessibleDescription")
        Me.TabMiscellaneous.AccessibleName = resources.GetString("TabMiscellaneous.AccessibleName")
        Me.TabMiscellaneous.Anchor = CType(resources.GetObject("TabMiscellaneous.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabMiscellaneous.AutoScroll = CType(resources.GetObject("TabMiscellaneous.AutoScroll"), Boolean)
        Me.TabMiscellaneous.AutoScrollMargin = CType(resources.GetObject("TabMiscellaneous.AutoScrollMargin"), System.Drawing.Size)
        Me.TabMiscellaneous.AutoScrollMinSize = CType(resources.GetObject("TabMiscellaneous.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabMiscellaneous.BackgroundImage = CType(resources.GetObject("TabMiscellaneous.BackgroundImage"), System.Drawing.Image)
        Me.TabMiscellaneous.Controls.Add(Me.CheckShowEffect)
        Me.TabMiscellaneous.Controls.Add(Me.CheckAutoLink)
        Me.TabMiscellaneous.Controls.Add(Me.CheckAutomticSave)
        Me.TabMiscellaneous.Controls.Add(Me.Label6)
        Me.TabMiscellaneous.Controls.Add(Me.CheckRecentlyUsedFile)
        Me.TabMiscellaneous.Controls.Add(Me.Label10)
        Me.TabMiscellaneous.Controls.Add(Me.LmShadowLine2)
        Me.TabMiscellaneous.Controls.Add(Me.LmShadowLine1)
        Me.TabMiscellaneous.Controls.Add(Me.txtRecentFiles)
        Me.TabMiscellaneous.Controls.Add(Me.Label3)
        Me.TabMiscellaneous.Dock = CType(resources.GetObject("TabMiscellaneous.Dock"), System.Windows.Forms.DockStyle)
        Me.TabMiscellaneous.Enabled = CType(resources.GetObject("TabMiscellaneous.Enabled"), Boolean)
        Me.TabMiscellaneous.Font = CType(resources.GetObject("TabMiscellaneous.Font"), System.Drawing.Font)
        Me.TabMiscellaneous.ImageIndex = CType(resources.GetObject("TabMiscellaneous.ImageIndex"), Integer)
        Me.TabMiscellaneous.ImeMode = CType(resources.GetObject("TabMiscellaneous.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabMiscellaneous.Location = CType(resources.GetObject("TabMiscellaneous.Location"), System.Drawing.Point)
        Me.TabMiscellaneous.Name = "TabMiscellaneous"
        Me.TabMiscellaneous.RightToLeft = CType(resources.GetObject("TabMiscellaneous.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabMiscellaneous.Size = CType(resources.GetObject("TabMiscellaneous.Size"), System.Drawing.Size)
        Me.TabMiscellaneous.TabIndex = CType(resources.GetObject("TabMiscellaneous.TabIndex"), Integer)
        Me.TabMiscellaneous.Text = resources.GetString("TabMiscellaneous.Text")
        Me.ToolTip1.SetToolTip(Me.TabMiscellaneous, resources.GetString("TabMiscellaneous.ToolTip"))
        Me.TabMiscellaneous.ToolTipText = resources.GetString("TabMiscellaneous.ToolTipText")
        Me.TabMiscellaneous.Visible = CType(resources.GetObject("TabMiscellaneous.Visible"), Boolean)
        '
        'CheckShowEffect
        '
        Me.CheckShowEffect.AccessibleDescription = resources.GetString("CheckShowEffect.AccessibleDescription")
        Me.CheckShowEffect.AccessibleName = resources.GetString("CheckShowEffect.AccessibleName")
        Me.CheckShowEffect.Anchor = CType(resources.GetObject("CheckShowEffect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckShowEffect.Appearance = CType(resources.GetObject("CheckShowEffect.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckShowEffect.BackgroundImage = CType(resources.GetObject("CheckShowEffect.BackgroundImage"), System.Drawing.Image)
        Me.CheckShowEffect.CheckAlign = CType(resources.GetObject("CheckShowEffect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckShowEffect.Dock = CType(resources.GetObject("CheckShowEffect.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckShowEffect.Enabled = CType(resources.GetObject("CheckShowEffect.Enabled"), Boolean)
        Me.CheckShowEffect.FlatStyle = CType(resources.GetObject("CheckShowEffect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckShowEffect.Font = CType(resources.GetObject("CheckShowEffect.Font"), System.Drawing.Font)
        Me.CheckShowEffect.Image = CType(resources.GetObject("CheckShowEffect.Image"), System.Drawing.Image)
        Me.CheckShowEffect.ImageAlign = CType(resources.GetObject("CheckShowEffect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckShowEffect.ImageIndex = CType(resources.GetObject("CheckShowEffect.ImageIndex"), Integer)
        Me.CheckShowEffect.ImeMode = CType(resources.GetObject("CheckShowEffect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckShowEffect.Location = CType(resources.GetObject("CheckShowEffect.Location"), System.Drawing.Point)
        Me.CheckShowEffect.Name = "CheckShowEffect"
        Me.CheckShowEffect.RightToLeft = CType(resources.GetObject("CheckShowEffect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckShowEffect.Size = CType(resources.GetObject("CheckShowEffect.Size"), System.Drawing.Size)
        Me.CheckShowEffect.TabIndex = CType(resources.GetObject("CheckShowEffect.TabIndex"), Integer)
        Me.CheckShowEffect.Text = resources.GetString("CheckShowEffect.Text")
        Me.CheckShowEffect.TextAlign = CType(resources.GetObject("CheckShowEffect.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckShowEffect, resources.GetString("CheckShowEffect.ToolTip"))
        Me.CheckShowEffect.Visible = CType(resources.GetObject("CheckShowEffect.Visible"), Boolean)
        '
        'CheckAutoLink
        '
        Me.CheckAutoLink.AccessibleDescription = resources.GetString("CheckAutoLink.AccessibleDescription")
        Me.CheckAutoLink.AccessibleName = resources.GetString("CheckAutoLink.AccessibleName")
        Me.CheckAutoLink.Anchor = CType(resources.GetObject("CheckAutoLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckAutoLink.Appearance = CType(resources.GetObject("CheckAutoLink.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckAutoLink.BackgroundImage = CType(resources.GetObject("CheckAutoLink.BackgroundImage"), System.Drawing.Image)
        Me.CheckAutoLink.CheckAlign = CType(resources.GetObject("CheckAutoLink.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckAutoLink.Dock = CType(resources.GetObject("CheckAutoLink.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckAutoLink.Enabled = CType(resources.GetObject("CheckAutoLink.Enabled"), Boolean)
        Me.CheckAutoLink.FlatStyle = CType(resources.GetObject("CheckAutoLink.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckAutoLink.Font = CType(resources.GetObject("CheckAutoLink.Font"), System.Drawing.Font)
        Me.CheckAutoLink.Image = CType(resources.GetObject("CheckAutoLink.Image"), System.Drawing.Image)
        Me.CheckAutoLink.ImageAlign = CType(resources.GetObject("CheckAutoLink.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckAutoLink.ImageIndex = CType(resources.GetObject("CheckAutoLink.ImageIndex"), Integer)
        Me.CheckAutoLink.ImeMode = CType(resources.GetObject("CheckAutoLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckAutoLink.Location = CType(resources.GetObject("CheckAutoLink.Location"), System.Drawing.Point)
        Me.CheckAutoLink.Name = "CheckAutoLink"
        Me.CheckAutoLink.RightToLeft = CType(resources.GetObject("CheckAutoLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckAutoLink.Size = CType(resources.GetObject("CheckAutoLink.Size"), System.Drawing.Size)
        Me.CheckAutoLink.TabIndex = CType(resources.GetObject("CheckAutoLink.TabIndex"), Integer)
        Me.CheckAutoLink.Text = resources.GetString("CheckAutoLink.Text")
        Me.CheckAutoLink.TextAlign = CType(resources.GetObject("CheckAutoLink.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckAutoLink, resources.GetString("CheckAutoLink.ToolTip"))
        Me.CheckAutoLink.Visible = CType(resources.GetObject("CheckAutoLink.Visible"), Boolean)
        '
        'CheckAutomticSave
        '
        Me.CheckAutomticSave.AccessibleDescription = resources.GetString("CheckAutomticSave.AccessibleDescription")
        Me.CheckAutomticSave.AccessibleName = resources.GetString("CheckAutomticSave.AccessibleName")
        Me.CheckAutomticSave.Anchor = CType(resources.GetObject("CheckAutomticSave.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckAutomticSave.Appearance = CType(resources.GetObject("CheckAutomticSave.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckAutomticSave.BackgroundImage = CType(resources.GetObject("CheckAutomticSave.BackgroundImage"), System.Drawing.Image)
        Me.CheckAutomticSave.CheckAlign = CType(resources.GetObject("CheckAutomticSave.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckAutomticSave.Dock = CType(resources.GetObject("CheckAutomticSave.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckAutomticSave.Enabled = CType(resources.GetObject("CheckAutomticSave.Enabled"), Boolean)
        Me.CheckAutomticSave.FlatStyle = CType(resources.GetObject("CheckAutomticSave.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckAutomticSave.Font = CType(resources.GetObject("CheckAutomticSave.Font"), System.Drawing.Font)
        Me.CheckAutomticSave.Image = CType(resources.GetObject("CheckAutomticSave.Image"), System.Drawing.Image)
        Me.CheckAutomticSave.ImageAlign = CType(resources.GetObject("CheckAutomticSave.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckAutomticSave.ImageIndex = CType(resources.GetObject("CheckAutomticSave.ImageIndex"), Integer)
        Me.CheckAutomticSave.ImeMode = CType(resources.GetObject("CheckAutomticSave.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckAutomticSave.Location = CType(resources.GetObject("CheckAutomticSave.Location"), System.Drawing.Point)
        Me.CheckAutomticSave.Name = "CheckAutomticSave"
        Me.CheckAutomticSave.RightToLeft = CType(resources.GetObject("CheckAutomticSave.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckAutomticSave.Size = CType(resources.GetObject("CheckAutomticSave.Size"), System.Drawing.Size)
        Me.CheckAutomticSave.TabIndex = CType(resources.GetObject("CheckAutomticSave.TabIndex"), Integer)
        Me.CheckAutomticSave.Text = resources.GetString("CheckAutomticSave.Text")
        Me.CheckAutomticSave.TextAlign = CType(resources.GetObject("CheckAutomticSave.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckAutomticSave, resources.GetString("CheckAutomticSave.ToolTip"))
        Me.CheckAutomticSave.Visible = CType(resources.GetObject("CheckAutomticSave.Visible"), Boolean)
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
        'CheckRecentlyUsedFile
        '
        Me.CheckRecentlyUsedFile.AccessibleDescription = resources.GetString("CheckRecentlyUsedFile.AccessibleDescription")
        Me.CheckRecentlyUsedFile.AccessibleName = resources.GetString("CheckRecentlyUsedFile.AccessibleName")
        Me.CheckRecentlyUsedFile.Anchor = CType(resources.GetObject("CheckRecentlyUsedFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckRecentlyUsedFile.Appearance = CType(resources.GetObject("CheckRecentlyUsedFile.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckRecentlyUsedFile.BackgroundImage = CType(resources.GetObject("CheckRecentlyUsedFile.BackgroundImage"), System.Drawing.Image)
        Me.CheckRecentlyUsedFile.CheckAlign = CType(resources.GetObject("CheckRecentlyUsedFile.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckRecentlyUsedFile.Checked = True
        Me.CheckRecentlyUsedFile.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRecentlyUsedFile.Dock = CType(resources.GetObject("CheckRecentlyUsedFile.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckRecentlyUsedFile.Enabled = CType(resources.GetObject("CheckRecentlyUsedFile.Enabled"), Boolean)
        Me.CheckRecentlyUsedFile.FlatStyle = CType(resources.GetObject("CheckRecentlyUsedFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckRecentlyUsedFile.Font = CType(resources.GetObject("CheckRecentlyUsedFile.Font"), System.Drawing.Font)
        Me.CheckRecentlyUsedFile.Image = CType(resources.GetObject("CheckRecentlyUsedFile.Image"), System.Drawing.Image)
        Me.CheckRecentlyUsedFile.ImageAlign = CType(resources.GetObject("CheckRecentlyUsedFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckRecentlyUsedFile.ImageIndex = CType(resources.GetObject("CheckRecentlyUsedFile.ImageIndex"), Integer)
        Me.CheckRecentlyUsedFile.ImeMode = CType(resources.GetObject("CheckRecentlyUsedFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckRecentlyUsedFile.Location = CType(resources.GetObject("CheckRecentlyUsedFile.Location"), System.Drawing.Point)
        Me.CheckRecentlyUsedFile.Name = "CheckRecentlyUsedFile"
        Me.CheckRecentlyUsedFile.RightToLeft = CType(resources.GetObject("CheckRecentlyUsedFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckRecentlyUsedFile.Size = CType(resources.GetObject("CheckRecentlyUsedFile.Size"), System.Drawing.Size)
        Me.CheckRecentlyUsedFile.TabIndex = CType(resources.GetObject("CheckRecentlyUsedFile.TabIndex"), Integer)
        Me.CheckRecentlyUsedFile.Text = resources.GetString("CheckRecentlyUsedFile.Text")
        Me.CheckRecentlyUsedFile.TextAlign = CType(resources.GetObject("CheckRecentlyUsedFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckRecentlyUsedFile, resources.GetString("CheckRecentlyUsedFile.ToolTip"))
        Me.CheckRecentlyUsedFile.Visible = CType(resources.GetObject("CheckRecentlyUsedFile.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label10, resources.GetString("Label10.ToolTip"))
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'LmShadowLine2
        '
        Me.LmShadowLine2.AccessibleDescription = resources.GetString("LmShadowLine2.AccessibleDescription")
        Me.LmShadowLine2.AccessibleName = resources.GetString("LmShadowLine2.AccessibleName")
        Me.LmShadowLine2.Anchor = CType(resources.GetObject("LmShadowLine2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine2.AutoScroll = CType(resources.GetObject("LmShadowLine2.AutoScroll"), Boolean)
        Me.LmShadowLine2.AutoScrollMargin = CType(resources.GetObject("LmShadowLine2.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine2.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine2.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine2.BackgroundImage = CType(resources.GetObject("LmShadowLine2.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine2.Dock = CType(resources.GetObject("LmShadowLine2.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine2.Enabled = CType(resources.GetObject("LmShadowLine2.Enabled"), Boolean)
        Me.LmShadowLine2.Font = CType(resources.GetObject("LmShadowLine2.Font"), System.Drawing.Font)
        Me.LmShadowLine2.ImeMode = CType(resources.GetObject("LmShadowLine2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine2.Location = CType(resources.GetObject("LmShadowLine2.Location"), System.Drawing.Point)
        Me.LmShadowLine2.Name = "LmShadowLine2"
        Me.LmShadowLine2.RightToLeft = CType(resources.GetObject("LmShadowLine2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine2.Size = CType(resources.GetObject("LmShadowLine2.Size"), System.Drawing.Size)
        Me.LmShadowLine2.TabIndex = CType(resources.GetObject("LmShadowLine2.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine2, resources.GetString("LmShadowLine2.ToolTip"))
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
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
        'txtRecentFiles
        '
        Me.txtRecentFiles.AccessibleDescription = resources.GetString("txtRecentFiles.AccessibleDescription")
        Me.txtRecentFiles.AccessibleName = resources.GetString("txtRecentFiles.AccessibleName")
        Me.txtRecentFiles.Anchor = CType(resources.GetObject("txtRecentFiles.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRecentFiles.AutoSize = CType(resources.GetObject("txtRecentFiles.AutoSize"), Boolean)
        Me.txtRecentFiles.BackgroundImage = CType(resources.GetObject("txtRecentFiles.BackgroundImage"), System.Drawing.Image)
        Me.txtRecentFiles.Dock = CType(resources.GetObject("txtRecentFiles.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRecentFiles.Enabled = CType(resources.GetObject("txtRecentFiles.Enabled"), Boolean)
        Me.txtRecentFiles.Font = CType(resources.GetObject("txtRecentFiles.Font"), System.Drawing.Font)
        Me.txtRecentFiles.ImeMode = CType(resources.GetObject("txtRecentFiles.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRecentFiles.Location = CType(resources.GetObject("txtRecentFiles.Location"), System.Drawing.Point)
        Me.txtRecentFiles.MaxLength = CType(resources.GetObject("txtRecentFiles.MaxLength"), Integer)
        Me.txtRecentFiles.Multiline = CType(resources.GetObject("txtRecentFiles.Multiline"), Boolean)
        Me.txtRecentFiles.Name = "txtRecentFiles"
        Me.txtRecentFiles.PasswordChar = CType(resources.GetObject("txtRecentFiles.PasswordChar"), Char)
        Me.txtRecentFiles.RightToLeft = CType(resources.GetObject("txtRecentFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRecentFiles.ScrollBars = CType(resources.GetObject("txtRecentFiles.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRecentFiles.Size = CType(resources.GetObject("txtRecentFiles.Size"), System.Drawing.Size)
        Me.txtRecentFiles.TabIndex = CType(resources.GetObject("txtRecentFiles.TabIndex"), Integer)
        Me.txtRecentFiles.Text = resources.GetString("txtRecentFiles.Text")
        Me.txtRecentFiles.TextAlign = CType(resources.GetObject("txtRecentFiles.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtRecentFiles, resources.GetString("txtRecentFiles.ToolTip"))
        Me.txtRecentFiles.Visible = CType(resources.GetObject("txtRecentFiles.Visible"), Boolean)
        Me.txtRecentFiles.WordWrap = CType(resources.GetObject("txtRecentFiles.WordWrap"), Boolean)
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
        'TabGrid
        '
        Me.TabGrid.AccessibleDescription = resources.GetString("TabGrid.AccessibleDescription")
        Me.TabGrid.AccessibleName = resources.GetString("TabGrid.AccessibleName")
        Me.TabGrid.Anchor = CType(resources.GetObject("TabGrid.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabGrid.AutoScroll = CType(resources.GetObject("TabGrid.AutoScroll"), Boolean)
        Me.TabGrid.AutoScrollMargin = CType(resources.GetObject("TabGrid.AutoScrollMargin"), System.Drawing.Size)
        Me.TabGrid.AutoScrollMinSize = CType(resources.GetObject("TabGrid.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabGrid.BackgroundImage = CType(resources.GetObject("TabGrid.BackgroundImage"), System.Drawing.Image)
        Me.TabGrid.Controls.Add(Me.PanelGridColor)
        Me.TabGrid.Controls.Add(Me.Button3)
        Me.TabGrid.Controls.Add(Me.Label2)
        Me.TabGrid.Controls.Add(Me.Label1)
        Me.TabGrid.Controls.Add(Me.TextGridH)
        Me.TabGrid.Controls.Add(Me.TextGridW)
        Me.TabGrid.Controls.Add(Me.Label23)
        Me.TabGrid.Controls.Add(Me.Label24)
        Me.TabGrid.Controls.Add(Me.Label33)
        Me.TabGrid.Controls.Add(Me.CheckGridActive)
        Me.TabGrid.Controls.Add(Me.CheckGridVisible)
        Me.TabGrid.Controls.Add(Me.LmShadowLine5)
        Me.TabGrid.Controls.Add(Me.LmShadowLine3)
        Me.TabGrid.Controls.Add(Me.LmShadowLine4)
        Me.TabGrid.Dock = CType(resources.GetObject("TabGrid.Dock"), System.Windows.Forms.DockStyle)
        Me.TabGrid.Enabled = CType(resources.GetObject("TabGrid.Enabled"), Boolean)
        Me.TabGrid.Font = CType(resources.GetObject("TabGrid.Font"), System.Drawing.Font)
        Me.TabGrid.ImageIndex = CType(resources.GetObject("TabGrid.ImageIndex"), Integer)
        Me.TabGrid.ImeMode = CType(resources.GetObject("TabGrid.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabGrid.Location = CType(resources.GetObject("TabGrid.Location"), System.Drawing.Point)
        Me.TabGrid.Name = "TabGrid"
        Me.TabGrid.RightToLeft = CType(resources.GetObject("TabGrid.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabGrid.Size = CType(resources.GetObject("TabGrid.Size"), System.Drawing.Size)
        Me.TabGrid.TabIndex = CType(resources.GetObject("TabGrid.TabIndex"), Integer)
        Me.TabGrid.Text = resources.GetString("TabGrid.Text")
        Me.ToolTip1.SetToolTip(Me.TabGrid, resources.GetString("TabGrid.ToolTip"))
        Me.TabGrid.ToolTipText = resources.GetString("TabGrid.ToolTipText")
        Me.TabGrid.Visible = CType(resources.GetObject("TabGrid.Visible"), Boolean)
        '
        'PanelGridColor
        '
        Me.PanelGridColor.AccessibleDescription = resources.GetString("PanelGridColor.AccessibleDescription")
        Me.PanelGridColor.AccessibleName = resources.GetString("PanelGridColor.AccessibleName")
        Me.PanelGridColor.Anchor = CType(resources.GetObject("PanelGridColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelGridColor.AutoScroll = CType(resources.GetObject("PanelGridColor.AutoScroll"), Boolean)
        Me.PanelGridColor.AutoScrollMargin = CType(resources.GetObject("PanelGridColor.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelGridColor.AutoScrollMinSize = CType(resources.GetObject("PanelGridColor.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelGridColor.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.PanelGridColor.BackgroundImage = CType(resources.GetObject("PanelGridColor.BackgroundImage"), System.Drawing.Image)
        Me.PanelGridColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelGridColor.Dock = CType(resources.GetObject("PanelGridColor.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelGridColor.Enabled = CType(resources.GetObject("PanelGridColor.Enabled"), Boolean)
        Me.PanelGridColor.Font = CType(resources.GetObject("PanelGridColor.Font"), System.Drawing.Font)
        Me.PanelGridColor.ImeMode = CType(resources.GetObject("PanelGridColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelGridColor.Location = CType(resources.GetObject("PanelGridColor.Location"), System.Drawing.Point)
        Me.PanelGridColor.Name = "PanelGridColor"
        Me.PanelGridColor.RightToLeft = CType(resources.GetObject("PanelGridColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelGridColor.Size = CType(resources.GetObject("PanelGridColor.Size"), System.Drawing.Size)
        Me.PanelGridColor.TabIndex = CType(resources.GetObject("PanelGridColor.TabIndex"), Integer)
        Me.PanelGridColor.Text = resources.GetString("PanelGridColor.Text")
        Me.ToolTip1.SetToolTip(Me.PanelGridColor, resources.GetString("PanelGridColor.ToolTip"))
        Me.PanelGridColor.Visible = CType(resources.GetObject("PanelGridColor.Visible"), Boolean)
        '
        'Button3
        '
        Me.Button3.AccessibleDescription = resources.GetString("Button3.AccessibleDescription")
        Me.Button3.AccessibleName = resources.GetString("Button3.AccessibleName")
        Me.Button3.Anchor = CType(resources.GetObject("Button3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackgroundImage = CType(resources.GetObject("Button3.BackgroundImage"), System.Drawing.Image)
        Me.Button3.Dock = CType(resources.GetObject("Button3.Dock"), System.Windows.Forms.DockStyle)
        Me.Button3.Enabled = CType(resources.GetObject("Button3.Enabled"), Boolean)
        Me.Button3.FlatStyle = CType(resources.GetObject("Button3.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.Button3.Font = CType(resources.GetObject("Button3.Font"), System.Drawing.Font)
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.ImageAlign = CType(resources.GetObject("Button3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Button3.ImageIndex = CType(resources.GetObject("Button3.ImageIndex"), Integer)
        Me.Button3.ImageList = Me.ImageUtilList
        Me.Button3.ImeMode = CType(resources.GetObject("Button3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Button3.Location = CType(resources.GetObject("Button3.Location"), System.Drawing.Point)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = CType(resources.GetObject("Button3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Button3.Size = CType(resources.GetObject("Button3.Size"), System.Drawing.Size)
        Me.Button3.TabIndex = CType(resources.GetObject("Button3.TabIndex"), Integer)
        Me.Button3.Text = resources.GetString("Button3.Text")
        Me.Button3.TextAlign = CType(resources.GetObject("Button3.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Button3, resources.GetString("Button3.ToolTip"))
        Me.Button3.Visible = CType(resources.GetObject("Button3.Visible"), Boolean)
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
        'TextGridH
        '
        Me.TextGridH.AccessibleDescription = resources.GetString("TextGridH.AccessibleDescription")
        Me.TextGridH.AccessibleName = resources.GetString("TextGridH.AccessibleName")
        Me.TextGridH.Anchor = CType(resources.GetObject("TextGridH.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextGridH.AutoSize = CType(resources.GetObject("TextGridH.AutoSize"), Boolean)
        Me.TextGridH.BackgroundImage = CType(resources.GetObject("TextGridH.BackgroundImage"), System.Drawing.Image)
        Me.TextGridH.Dock = CType(resources.GetObject("TextGridH.Dock"), System.Windows.Forms.DockStyle)
        Me.TextGridH.Enabled = CType(resources.GetObject("TextGridH.Enabled"), Boolean)
        Me.TextGridH.Font = CType(resources.GetObject("TextGridH.Font"), System.Drawing.Font)
        Me.TextGridH.ImeMode = CType(resources.GetObject("TextGridH.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextGridH.Location = CType(resources.GetObject("TextGridH.Location"), System.Drawing.Point)
        Me.TextGridH.MaxLength = CType(resources.GetObject("TextGridH.MaxLength"), Integer)
        Me.TextGridH.Multiline = CType(resources.GetObject("TextGridH.Multiline"), Boolean)
        Me.TextGridH.Name = "TextGridH"
        Me.TextGridH.PasswordChar = CType(resources.GetObject("TextGridH.PasswordChar"), Char)
        Me.TextGridH.RightToLeft = CType(resources.GetObject("TextGridH.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextGridH.ScrollBars = CType(resources.GetObject("TextGridH.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextGridH.Size = CType(resources.GetObject("TextGridH.Size"), System.Drawing.Size)
        Me.TextGridH.TabIndex = CType(resources.GetObject("TextGridH.TabIndex"), Integer)
        Me.TextGridH.Text = resources.GetString("TextGridH.Text")
        Me.TextGridH.TextAlign = CType(resources.GetObject("TextGridH.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextGridH, resources.GetString("TextGridH.ToolTip"))
        Me.TextGridH.Visible = CType(resources.GetObject("TextGridH.Visible"), Boolean)
        Me.TextGridH.WordWrap = CType(resources.GetObject("TextGridH.WordWrap"), Boolean)
        '
        'TextGridW
        '
        Me.TextGridW.AccessibleDescription = resources.GetString("TextGridW.AccessibleDescription")
        Me.TextGridW.AccessibleName = resources.GetString("TextGridW.AccessibleName")
        Me.TextGridW.Anchor = CType(resources.GetObject("TextGridW.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextGridW.AutoSize = CType(resources.GetObject("TextGridW.AutoSize"), Boolean)
        Me.TextGridW.BackgroundImage = CType(resources.GetObject("TextGridW.BackgroundImage"), System.Drawing.Image)
        Me.TextGridW.Dock = CType(resources.GetObject("TextGridW.Dock"), System.Windows.Forms.DockStyle)
        Me.TextGridW.Enabled = CType(resources.GetObject("TextGridW.Enabled"), Boolean)
        Me.TextGridW.Font = CType(resources.GetObject("TextGridW.Font"), System.Drawing.Font)
        Me.TextGridW.ImeMode = CType(resources.GetObject("TextGridW.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextGridW.Location = CType(resources.GetObject("TextGridW.Location"), System.Drawing.Point)
        Me.TextGridW.MaxLength = CType(resources.GetObject("TextGridW.MaxLength"), Integer)
        Me.TextGridW.Multiline = CType(resources.GetObject("TextGridW.Multiline"), Boolean)
        Me.TextGridW.Name = "TextGridW"
        Me.TextGridW.PasswordChar = CType(resources.GetObject("TextGridW.PasswordChar"), Char)
        Me.TextGridW.RightToLeft = CType(resources.GetObject("TextGridW.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextGridW.ScrollBars = CType(resources.GetObject("TextGridW.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextGridW.Size = CType(resources.GetObject("TextGridW.Size"), System.Drawing.Size)
        Me.TextGridW.TabIndex = CType(resources.GetObject("TextGridW.TabIndex"), Integer)
        Me.TextGridW.Text = resources.GetString("TextGridW.Text")
        Me.TextGridW.TextAlign = CType(resources.GetObject("TextGridW.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextGridW, resources.GetString("TextGridW.ToolTip"))
        Me.TextGridW.Visible = CType(resources.GetObject("TextGridW.Visible"), Boolean)
        Me.TextGridW.WordWrap = CType(resources.GetObject("TextGridW.WordWrap"), Boolean)
        '
        'Label23
        '
        Me.Label23.AccessibleDescription = resources.GetString("Label23.AccessibleDescription")
        Me.Label23.AccessibleName = resources.GetString("Label23.AccessibleName")
        Me.Label23.Anchor = CType(resources.GetObject("Label23.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = CType(resources.GetObject("Label23.AutoSize"), Boolean)
        Me.Label23.Dock = CType(resources.GetObject("Label23.Dock"), System.Windows.Forms.DockStyle)
        Me.Label23.Enabled = CType(resources.GetObject("Label23.Enabled"), Boolean)
        Me.Label23.Font = CType(resources.GetObject("Label23.Font"), System.Drawing.Font)
        Me.Label23.Image = CType(resources.GetObject("Label23.Image"), System.Drawing.Image)
        Me.Label23.ImageAlign = CType(resources.GetObject("Label23.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label23.ImageIndex = CType(resources.GetObject("Label23.ImageIndex"), Integer)
        Me.Label23.ImeMode = CType(resources.GetObject("Label23.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label23.Location = CType(resources.GetObject("Label23.Location"), System.Drawing.Point)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = CType(resources.GetObject("Label23.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label23.Size = CType(resources.GetObject("Label23.Size"), System.Drawing.Size)
        Me.Label23.TabIndex = CType(resources.GetObject("Label23.TabIndex"), Integer)
        Me.Label23.Text = resources.GetString("Label23.Text")
        Me.Label23.TextAlign = CType(resources.GetObject("Label23.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        Me.Label23.Visible = CType(resources.GetObject("Label23.Visible"), Boolean)
        '
        'Label24
        '
        Me.Label24.AccessibleDescription = resources.GetString("Label24.AccessibleDescription")
        Me.Label24.AccessibleName = resources.GetString("Label24.AccessibleName")
        Me.Label24.Anchor = CType(resources.GetObject("Label24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = CType(resources.GetObject("Label24.AutoSize"), Boolean)
        Me.Label24.Dock = CType(resources.GetObject("Label24.Dock"), System.Windows.Forms.DockStyle)
        Me.Label24.Enabled = CType(resources.GetObject("Label24.Enabled"), Boolean)
        Me.Label24.Font = CType(resources.GetObject("Label24.Font"), System.Drawing.Font)
        Me.Label24.Image = CType(resources.GetObject("Label24.Image"), System.Drawing.Image)
        Me.Label24.ImageAlign = CType(resources.GetObject("Label24.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label24.ImageIndex = CType(resources.GetObject("Label24.ImageIndex"), Integer)
        Me.Label24.ImeMode = CType(resources.GetObject("Label24.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label24.Location = CType(resources.GetObject("Label24.Location"), System.Drawing.Point)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = CType(resources.GetObject("Label24.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label24.Size = CType(resources.GetObject("Label24.Size"), System.Drawing.Size)
        Me.Label24.TabIndex = CType(resources.GetObject("Label24.TabIndex"), Integer)
        Me.Label24.Text = resources.GetString("Label24.Text")
        Me.Label24.TextAlign = CType(resources.GetObject("Label24.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        Me.Label24.Visible = CType(resources.GetObject("Label24.Visible"), Boolean)
        '
        'Label33
        '
        Me.Label33.AccessibleDescription = resources.GetString("Label33.AccessibleDescription")
        Me.Label33.AccessibleName = resources.GetString("Label33.AccessibleName")
        Me.Label33.Anchor = CType(resources.GetObject("Label33.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label33.AutoSize = CType(resources.GetObject("Label33.AutoSize"), Boolean)
        Me.Label33.Dock = CType(resources.GetObject("Label33.Dock"), System.Windows.Forms.DockStyle)
        Me.Label33.Enabled = CType(resources.GetObject("Label33.Enabled"), Boolean)
        Me.Label33.Font = CType(resources.GetObject("Label33.Font"), System.Drawing.Font)
        Me.Label33.Image = CType(resources.GetObject("Label33.Image"), System.Drawing.Image)
        Me.Label33.ImageAlign = CType(resources.GetObject("Label33.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label33.ImageIndex = CType(resources.GetObject("Label33.ImageIndex"), Integer)
        Me.Label33.ImeMode = CType(resources.GetObject("Label33.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label33.Location = CType(resources.GetObject("Label33.Location"), System.Drawing.Point)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = CType(resources.GetObject("Label33.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label33.Size = CType(resources.GetObject("Label33.Size"), System.Drawing.Size)
        Me.Label33.TabIndex = CType(resources.GetObject("Label33.TabIndex"), Integer)
        Me.Label33.Text = resources.GetString("Label33.Text")
        Me.Label33.TextAlign = CType(resources.GetObject("Label33.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        Me.Label33.Visible = CType(resources.GetObject("Label33.Visible"), Boolean)
        '
        'CheckGridActive
        '
        Me.CheckGridActive.AccessibleDescription = resources.GetString("CheckGridActive.AccessibleDescription")
        Me.CheckGridActive.AccessibleName = resources.GetString("CheckGridActive.AccessibleName")
        Me.CheckGridActive.Anchor = CType(resources.GetObject("CheckGridActive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckGridActive.Appearance = CType(resources.GetObject("CheckGridActive.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckGridActive.BackgroundImage = CType(resources.GetObject("CheckGridActive.BackgroundImage"), System.Drawing.Image)
        Me.CheckGridActive.CheckAlign = CType(resources.GetObject("CheckGridActive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckGridActive.Dock = CType(resources.GetObject("CheckGridActive.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckGridActive.Enabled = CType(resources.GetObject("CheckGridActive.Enabled"), Boolean)
        Me.CheckGridActive.FlatStyle = CType(resources.GetObject("CheckGridActive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckGridActive.Font = CType(resources.GetObject("CheckGridActive.Font"), System.Drawing.Font)
        Me.CheckGridActive.Image = CType(resources.GetObject("CheckGridActive.Image"), System.Drawing.Image)
        Me.CheckGridActive.ImageAlign = CType(resources.GetObject("CheckGridActive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckGridActive.ImageIndex = CType(resources.GetObject("CheckGridActive.ImageIndex"), Integer)
        Me.CheckGridActive.ImeMode = CType(resources.GetObject("CheckGridActive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckGridActive.Location = CType(resources.GetObject("CheckGridActive.Location"), System.Drawing.Point)
        Me.CheckGridActive.Name = "CheckGridActive"
        Me.CheckGridActive.RightToLeft = CType(resources.GetObject("CheckGridActive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckGridActive.Size = CType(resources.GetObject("CheckGridActive.Size"), System.Drawing.Size)
        Me.CheckGridActive.TabIndex = CType(resources.GetObject("CheckGridActive.TabIndex"), Integer)
        Me.CheckGridActive.Text = resources.GetString("CheckGridActive.Text")
        Me.CheckGridActive.TextAlign = CType(resources.GetObject("CheckGridActive.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckGridActive, resources.GetString("CheckGridActive.ToolTip"))
        Me.CheckGridActive.Visible = CType(resources.GetObject("CheckGridActive.Visible"), Boolean)
        '
        'CheckGridVisible
        '
        Me.CheckGridVisible.AccessibleDescription = resources.GetString("CheckGridVisible.AccessibleDescription")
        Me.CheckGridVisible.AccessibleName = resources.GetString("CheckGridVisible.AccessibleName")
        Me.CheckGridVisible.Anchor = CType(resources.GetObject("CheckGridVisible.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckGridVisible.Appearance = CType(resources.GetObject("CheckGridVisible.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckGridVisible.BackgroundImage = CType(resources.GetObject("CheckGridVisible.BackgroundImage"), System.Drawing.Image)
        Me.CheckGridVisible.CheckAlign = CType(resources.GetObject("CheckGridVisible.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckGridVisible.Dock = CType(resources.GetObject("CheckGridVisible.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckGridVisible.Enabled = CType(resources.GetObject("CheckGridVisible.Enabled"), Boolean)
        Me.CheckGridVisible.FlatStyle = CType(resources.GetObject("CheckGridVisible.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckGridVisible.Font = CType(resources.GetObject("CheckGridVisible.Font"), System.Drawing.Font)
        Me.CheckGridVisible.Image = CType(resources.GetObject("CheckGridVisible.Image"), System.Drawing.Image)
        Me.CheckGridVisible.ImageAlign = CType(resources.GetObject("CheckGridVisible.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckGridVisible.ImageIndex = CType(resources.GetObject("CheckGridVisible.ImageIndex"), Integer)
        Me.CheckGridVisible.ImeMode = CType(resources.GetObject("CheckGridVisible.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckGridVisible.Location = CType(resources.GetObject("CheckGridVisible.Location"), System.Drawing.Point)
        Me.CheckGridVisible.Name = "CheckGridVisible"
        Me.CheckGridVisible.RightToLeft = CType(resources.GetObject("CheckGridVisible.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckGridVisible.Size = CType(resources.GetObject("CheckGridVisible.Size"), System.Drawing.Size)
        Me.CheckGridVisible.TabIndex = CType(resources.GetObject("CheckGridVisible.TabIndex"), Integer)
        Me.CheckGridVisible.Text = resources.GetString("CheckGridVisible.Text")
        Me.CheckGridVisible.TextAlign = CType(resources.GetObject("CheckGridVisible.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckGridVisible, resources.GetString("CheckGridVisible.ToolTip"))
        Me.CheckGridVisible.Visible = CType(resources.GetObject("CheckGridVisible.Visible"), Boolean)
        '
        'LmShadowLine5
        '
        Me.LmShadowLine5.AccessibleDescription = resources.GetString("LmShadowLine5.AccessibleDescription")
        Me.LmShadowLine5.AccessibleName = resources.GetString("LmShadowLine5.AccessibleName")
        Me.LmShadowLine5.Anchor = CType(resources.GetObject("LmShadowLine5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine5.AutoScroll = CType(resources.GetObject("LmShadowLine5.AutoScroll"), Boolean)
        Me.LmShadowLine5.AutoScrollMargin = CType(resources.GetObject("LmShadowLine5.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine5.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine5.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine5.BackgroundImage = CType(resources.GetObject("LmShadowLine5.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine5.Dock = CType(resources.GetObject("LmShadowLine5.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine5.Enabled = CType(resources.GetObject("LmShadowLine5.Enabled"), Boolean)
        Me.LmShadowLine5.Font = CType(resources.GetObject("LmShadowLine5.Font"), System.Drawing.Font)
        Me.LmShadowLine5.ImeMode = CType(resources.GetObject("LmShadowLine5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine5.Location = CType(resources.GetObject("LmShadowLine5.Location"), System.Drawing.Point)
        Me.LmShadowLine5.Name = "LmShadowLine5"
        Me.LmShadowLine5.RightToLeft = CType(resources.GetObject("LmShadowLine5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine5.Size = CType(resources.GetObject("LmShadowLine5.Size"), System.Drawing.Size)
        Me.LmShadowLine5.TabIndex = CType(resources.GetObject("LmShadowLine5.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine5, resources.GetString("LmShadowLine5.ToolTip"))
        Me.LmShadowLine5.Visible = CType(resources.GetObject("LmShadowLine5.Visible"), Boolean)
        '
        'LmShadowLine3
        '
        Me.LmShadowLine3.AccessibleDescription = resources.GetString("LmShadowLine3.AccessibleDescription")
        Me.LmShadowLine3.AccessibleName = resources.GetString("LmShadowLine3.AccessibleName")
        Me.LmShadowLine3.Anchor = CType(resources.GetObject("LmShadowLine3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine3.AutoScroll = CType(resources.GetObject("LmShadowLine3.AutoScroll"), Boolean)
        Me.LmShadowLine3.AutoScrollMargin = CType(resources.GetObject("LmShadowLine3.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine3.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine3.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine3.BackgroundImage = CType(resources.GetObject("LmShadowLine3.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine3.Dock = CType(resources.GetObject("LmShadowLine3.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine3.Enabled = CType(resources.GetObject("LmShadowLine3.Enabled"), Boolean)
        Me.LmShadowLine3.Font = CType(resources.GetObject("LmShadowLine3.Font"), System.Drawing.Font)
        Me.LmShadowLine3.ImeMode = CType(resources.GetObject("LmShadowLine3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine3.Location = CType(resources.GetObject("LmShadowLine3.Location"), System.Drawing.Point)
        Me.LmShadowLine3.Name = "LmShadowLine3"
        Me.LmShadowLine3.RightToLeft = CType(resources.GetObject("LmShadowLine3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine3.Size = CType(resources.GetObject("LmShadowLine3.Size"), System.Drawing.Size)
        Me.LmShadowLine3.TabIndex = CType(resources.GetObject("LmShadowLine3.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine3, resources.GetString("LmShadowLine3.ToolTip"))
        Me.LmShadowLine3.Visible = CType(resources.GetObject("LmShadowLine3.Visible"), Boolean)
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
        'TabBrowser
        '
        Me.TabBrowser.AccessibleDescription = resources.GetString("TabBrowser.AccessibleDescription")
        Me.TabBrowser.AccessibleName = resources.GetString("TabBrowser.AccessibleName")
        Me.TabBrowser.Anchor = CType(resources.GetObject("TabBrowser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabBrowser.AutoScroll = CType(resources.GetObject("TabBrowser.AutoScroll"), Boolean)
        Me.TabBrowser.AutoScrollMargin = CType(resources.GetObject("TabBrowser.AutoScrollMargin"), System.Drawing.Size)
        Me.TabBrowser.AutoScrollMinSize = CType(resources.GetObject("TabBrowser.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabBrowser.BackgroundImage = CType(resources.GetObject("TabBrowser.BackgroundImage"), System.Drawing.Image)
        Me.TabBrowser.Controls.Add(Me.TextFireFox)
        Me.TabBrowser.Controls.Add(Me.Label12)
        Me.TabBrowser.Controls.Add(Me.ButFireFox)
        Me.TabBrowser.Controls.Add(Me.TextNetscape4)
        Me.TabBrowser.Controls.Add(Me.ButNetscape4)
        Me.TabBrowser.Controls.Add(Me.Label11)
        Me.TabBrowser.Controls.Add(Me.TextNetscape6)
        Me.TabBrowser.Controls.Add(Me.TextIE)
        Me.TabBrowser.Controls.Add(Me.ButNetscape6)
        Me.TabBrowser.Controls.Add(Me.Label5)
        Me.TabBrowser.Controls.Add(Me.Label4)
        Me.TabBrowser.Controls.Add(Me.butFNSelUp)
        Me.TabBrowser.Dock = CType(resources.GetObject("TabBrowser.Dock"), System.Windows.Forms.DockStyle)
        Me.TabBrowser.Enabled = CType(resources.GetObject("TabBrowser.Enabled"), Boolean)
        Me.TabBrowser.Font = CType(resources.GetObject("TabBrowser.Font"), System.Drawing.Font)
        Me.TabBrowser.ImageIndex = CType(resources.GetObject("TabBrowser.ImageIndex"), Integer)
        Me.TabBrowser.ImeMode = CType(resources.GetObject("TabBrowser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabBrowser.Location = CType(resources.GetObject("TabBrowser.Location"), System.Drawing.Point)
        Me.TabBrowser.Name = "TabBrowser"
        Me.TabBrowser.RightToLeft = CType(resources.GetObject("TabBrowser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabBrowser.Size = CType(resources.GetObject("TabBrowser.Size"), System.Drawing.Size)
        Me.TabBrowser.TabIndex = CType(resources.GetObject("TabBrowser.TabIndex"), Integer)
        Me.TabBrowser.Text = resources.GetString("TabBrowser.Text")
        Me.ToolTip1.SetToolTip(Me.TabBrowser, resources.GetString("TabBrowser.ToolTip"))
        Me.TabBrowser.ToolTipText = resources.GetString("TabBrowser.ToolTipText")
        Me.TabBrowser.Visible = CType(resources.GetObject("TabBrowser.Visible"), Boolean)
        '
        'TextFireFox
        '
        Me.TextFireFox.AccessibleDescription = resources.GetString("TextFireFox.AccessibleDescription")
        Me.TextFireFox.AccessibleName = resources.GetString("TextFireFox.AccessibleName")
        Me.TextFireFox.Anchor = CType(resources.GetObject("TextFireFox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFireFox.AutoScroll = CType(resources.GetObject("TextFireFox.AutoScroll"), Boolean)
        Me.TextFireFox.AutoScrollMargin = CType(resources.GetObject("TextFireFox.AutoScrollMargin"), System.Drawing.Size)
        Me.TextFireFox.AutoScrollMinSize = CType(resources.GetObject("TextFireFox.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextFireFox.BackgroundImage = CType(resources.GetObject("TextFireFox.BackgroundImage"), System.Drawing.Image)
        Me.TextFireFox.Dock = CType(resources.GetObject("TextFireFox.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFireFox.Enabled = CType(resources.GetObject("TextFireFox.Enabled"), Boolean)
        Me.TextFireFox.Font = CType(resources.GetObject("TextFireFox.Font"), System.Drawing.Font)
        Me.TextFireFox.ImeMode = CType(resources.GetObject("TextFireFox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFireFox.Location = CType(resources.GetObject("TextFireFox.Location"), System.Drawing.Point)
        Me.TextFireFox.Name = "TextFireFox"
        Me.TextFireFox.RightToLeft = CType(resources.GetObject("TextFireFox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFireFox.Size = CType(resources.GetObject("TextFireFox.Size"), System.Drawing.Size)
        Me.TextFireFox.TabIndex = CType(resources.GetObject("TextFireFox.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextFireFox, resources.GetString("TextFireFox.ToolTip"))
        Me.TextFireFox.Visible = CType(resources.GetObject("TextFireFox.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
        '
        'ButFireFox
        '
        Me.ButFireFox.AccessibleDescription = resources.GetString("ButFireFox.AccessibleDescription")
        Me.ButFireFox.AccessibleName = resources.GetString("ButFireFox.AccessibleName")
        Me.ButFireFox.Anchor = CType(resources.GetObject("ButFireFox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButFireFox.BackgroundImage = CType(resources.GetObject("ButFireFox.BackgroundImage"), System.Drawing.Image)
        Me.ButFireFox.Dock = CType(resources.GetObject("ButFireFox.Dock"), System.Windows.Forms.DockStyle)
        Me.ButFireFox.Enabled = CType(resources.GetObject("ButFireFox.Enabled"), Boolean)
        Me.ButFireFox.FlatStyle = CType(resources.GetObject("ButFireFox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButFireFox.Font = CType(resources.GetObject("ButFireFox.Font"), System.Drawing.Font)
        Me.ButFireFox.Image = CType(resources.GetObject("ButFireFox.Image"), System.Drawing.Image)
        Me.ButFireFox.ImageAlign = CType(resources.GetObject("ButFireFox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButFireFox.ImageIndex = CType(resources.GetObject("ButFireFox.ImageIndex"), Integer)
        Me.ButFireFox.ImageList = Me.ImageUtilList
        Me.ButFireFox.ImeMode = CType(resources.GetObject("ButFireFox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButFireFox.Location = CType(resources.GetObject("ButFireFox.Location"), System.Drawing.Point)
        Me.ButFireFox.Name = "ButFireFox"
        Me.ButFireFox.RightToLeft = CType(resources.GetObject("ButFireFox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButFireFox.Size = CType(resources.GetObject("ButFireFox.Size"), System.Drawing.Size)
        Me.ButFireFox.TabIndex = CType(resources.GetObject("ButFireFox.TabIndex"), Integer)
        Me.ButFireFox.Text = resources.GetString("ButFireFox.Text")
        Me.ButFireFox.TextAlign = CType(resources.GetObject("ButFireFox.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButFireFox, resources.GetString("ButFireFox.ToolTip"))
        Me.ButFireFox.Visible = CType(resources.GetObject("ButFireFox.Visible"), Boolean)
        '
        'TextNetscape4
        '
        Me.TextNetscape4.AccessibleDescription = resources.GetString("TextNetscape4.AccessibleDescription")
        Me.TextNetscape4.AccessibleName = resources.GetString("TextNetscape4.AccessibleName")
        Me.TextNetscape4.Anchor = CType(resources.GetObject("TextNetscape4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextNetscape4.AutoScroll = CType(resources.GetObject("TextNetscape4.AutoScroll"), Boolean)
        Me.TextNetscape4.AutoScrollMargin = CType(resources.GetObject("TextNetscape4.AutoScrollMargin"), System.Drawing.Size)
        Me.TextNetscape4.AutoScrollMinSize = CType(resources.GetObject("TextNetscape4.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextNetscape4.BackgroundImage = CType(resources.GetObject("TextNetscape4.BackgroundImage"), System.Drawing.Image)
        Me.TextNetscape4.Dock = CType(resources.GetObject("TextNetscape4.Dock"), System.Windows.Forms.DockStyle)
        Me.TextNetscape4.Enabled = CType(resources.GetObject("TextNetscape4.Enabled"), Boolean)
        Me.TextNetscape4.Font = CType(resources.GetObject("TextNetscape4.Font"), System.Drawing.Font)
        Me.TextNetscape4.ImeMode = CType(resources.GetObject("TextNetscape4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextNetscape4.Location = CType(resources.GetObject("TextNetscape4.Location"), System.Drawing.Point)
        Me.TextNetscape4.Name = "TextNetscape4"
        Me.TextNetscape4.RightToLeft = CType(resources.GetObject("TextNetscape4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextNetscape4.Size = CType(resources.GetObject("TextNetscape4.Size"), System.Drawing.Size)
        Me.TextNetscape4.TabIndex = CType(resources.GetObject("TextNetscape4.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextNetscape4, resources.GetString("TextNetscape4.ToolTip"))
        Me.TextNetscape4.Visible = CType(resources.GetObject("TextNetscape4.Visible"), Boolean)
        '
        'ButNetscape4
        '
        Me.ButNetscape4.AccessibleDescription = resources.GetString("ButNetscape4.AccessibleDescription")
        Me.ButNetscape4.AccessibleName = resources.GetString("ButNetscape4.AccessibleName")
        Me.ButNetscape4.Anchor = CType(resources.GetObject("ButNetscape4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButNetscape4.BackgroundImage = CType(resources.GetObject("ButNetscape4.BackgroundImage"), System.Drawing.Image)
        Me.ButNetscape4.Dock = CType(resources.GetObject("ButNetscape4.Dock"), System.Windows.Forms.DockStyle)
        Me.ButNetscape4.Enabled = CType(resources.GetObject("ButNetscape4.Enabled"), Boolean)
        Me.ButNetscape4.FlatStyle = CType(resources.GetObject("ButNetscape4.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButNetscape4.Font = CType(resources.GetObject("ButNetscape4.Font"), System.Drawing.Font)
        Me.ButNetscape4.Image = CType(resources.GetObject("ButNetscape4.Image"), System.Drawing.Image)
        Me.ButNetscape4.ImageAlign = CType(resources.GetObject("ButNetscape4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButNetscape4.ImageIndex = CType(resources.GetObject("ButNetscape4.ImageIndex"), Integer)
        Me.ButNetscape4.ImageList = Me.ImageUtilList
        Me.ButNetscape4.ImeMode = CType(resources.GetObject("ButNetscape4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButNetscape4.Location = CType(resources.GetObject("ButNetscape4.Location"), System.Drawing.Point)
        Me.ButNetscape4.Name = "ButNetscape4"
        Me.ButNetscape4.RightToLeft = CType(resources.GetObject("ButNetscape4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButNetscape4.Size = CType(resources.GetObject("ButNetscape4.Size"), System.Drawing.Size)
        Me.ButNetscape4.TabIndex = CType(resources.GetObject("ButNetscape4.TabIndex"), Integer)
        Me.ButNetscape4.Text = resources.GetString("ButNetscape4.Text")
        Me.ButNetscape4.TextAlign = CType(resources.GetObject("ButNetscape4.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButNetscape4, resources.GetString("ButNetscape4.ToolTip"))
        Me.ButNetscape4.Visible = CType(resources.GetObject("ButNetscape4.Visible"), Boolean)
        '
        'Label11
        '
        Me.Label11.AccessibleDescription = resources.GetString("Label11.AccessibleDescription")
        Me.Label11.AccessibleName = resources.GetString("Label11.AccessibleName")
        Me.Label11.Anchor = CType(resources.GetObject("Label11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = CType(resources.GetObject("Label11.AutoSize"), Boolean)
        Me.Label11.Dock = CType(resources.GetObject("Label11.Dock"), System.Windows.Forms.DockStyle)
        Me.Label11.Enabled = CType(resources.GetObject("Label11.Enabled"), Boolean)
        Me.Label11.Font = CType(resources.GetObject("Label11.Font"), System.Drawing.Font)
        Me.Label11.Image = CType(resources.GetObject("Label11.Image"), System.Drawing.Image)
        Me.Label11.ImageAlign = CType(resources.GetObject("Label11.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label11.ImageIndex = CType(resources.GetObject("Label11.ImageIndex"), Integer)
        Me.Label11.ImeMode = CType(resources.GetObject("Label11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label11.Location = CType(resources.GetObject("Label11.Location"), System.Drawing.Point)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = CType(resources.GetObject("Label11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label11.Size = CType(resources.GetObject("Label11.Size"), System.Drawing.Size)
        Me.Label11.TabIndex = CType(resources.GetObject("Label11.TabIndex"), Integer)
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.TextAlign = CType(resources.GetObject("Label11.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label11, resources.GetString("Label11.ToolTip"))
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
        '
        'TextNetscape6
        '
        Me.TextNetscape6.AccessibleDescription = resources.GetString("TextNetscape6.AccessibleDescription")
        Me.TextNetscape6.AccessibleName = resources.GetString("TextNetscape6.AccessibleName")
        Me.TextNetscape6.Anchor = CType(resources.GetObject("TextNetscape6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextNetscape6.AutoScroll = CType(resources.GetObject("TextNetscape6.AutoScroll"), Boolean)
        Me.TextNetscape6.AutoScrollMargin = CType(resources.GetObject("TextNetscape6.AutoScrollMargin"), System.Drawing.Size)
        Me.TextNetscape6.AutoScrollMinSize = CType(resources.GetObject("TextNetscape6.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextNetscape6.BackgroundImage = CType(resources.GetObject("TextNetscape6.BackgroundImage"), System.Drawing.Image)
        Me.TextNetscape6.Dock = CType(resources.GetObject("TextNetscape6.Dock"), System.Windows.Forms.DockStyle)
        Me.TextNetscape6.Enabled = CType(resources.GetObject("TextNetscape6.Enabled"), Boolean)
        Me.TextNetscape6.Font = CType(resources.GetObject("TextNetscape6.Font"), System.Drawing.Font)
        Me.TextNetscape6.ImeMode = CType(resources.GetObject("TextNetscape6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextNetscape6.Location = CType(resources.GetObject("TextNetscape6.Location"), System.Drawing.Point)
        Me.TextNetscape6.Name = "TextNetscape6"
        Me.TextNetscape6.RightToLeft = CType(resources.GetObject("TextNetscape6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextNetscape6.Size = CType(resources.GetObject("TextNetscape6.Size"), System.Drawing.Size)
        Me.TextNetscape6.TabIndex = CType(resources.GetObject("TextNetscape6.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextNetscape6, resources.GetString("TextNetscape6.ToolTip"))
        Me.TextNetscape6.Visible = CType(resources.GetObject("TextNetscape6.Visible"), Boolean)
        '
        'TextIE
        '
        Me.TextIE.AccessibleDescription = resources.GetString("TextIE.AccessibleDescription")
        Me.TextIE.AccessibleName = resources.GetString("TextIE.AccessibleName")
        Me.TextIE.Anchor = CType(resources.GetObject("TextIE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextIE.AutoScroll = CType(resources.GetObject("TextIE.AutoScroll"), Boolean)
        Me.TextIE.AutoScrollMargin = CType(resources.GetObject("TextIE.AutoScrollMargin"), System.Drawing.Size)
        Me.TextIE.AutoScrollMinSize = CType(resources.GetObject("TextIE.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextIE.BackgroundImage = CType(resources.GetObject("TextIE.BackgroundImage"), System.Drawing.Image)
        Me.TextIE.Dock = CType(resources.GetObject("TextIE.Dock"), System.Windows.Forms.DockStyle)
        Me.TextIE.Enabled = CType(resources.GetObject("TextIE.Enabled"), Boolean)
        Me.TextIE.Font = CType(resources.GetObject("TextIE.Font"), System.Drawing.Font)
        Me.TextIE.ImeMode = CType(resources.GetObject("TextIE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextIE.Location = CType(resources.GetObject("TextIE.Location"), System.Drawing.Point)
        Me.TextIE.Name = "TextIE"
        Me.TextIE.RightToLeft = CType(resources.GetObject("TextIE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextIE.Size = CType(resources.GetObject("TextIE.Size"), System.Drawing.Size)
        Me.TextIE.TabIndex = CType(resources.GetObject("TextIE.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextIE, resources.GetString("TextIE.ToolTip"))
        Me.TextIE.Visible = CType(resources.GetObject("TextIE.Visible"), Boolean)
        '
        'ButNetscape6
        '
        Me.ButNetscape6.AccessibleDescription = resources.GetString("ButNetscape6.AccessibleDescription")
        Me.ButNetscape6.AccessibleName = resources.GetString("ButNetscape6.AccessibleName")
        Me.ButNetscape6.Anchor = CType(resources.GetObject("ButNetscape6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButNetscape6.BackgroundImage = CType(resources.GetObject("ButNetscape6.BackgroundImage"), System.Drawing.Image)
        Me.ButNetscape6.Dock = CType(resources.GetObject("ButNetscape6.Dock"), System.Windows.Forms.DockStyle)
        Me.ButNetscape6.Enabled = CType(resources.GetObject("ButNetscape6.Enabled"), Boolean)
        Me.ButNetscape6.FlatStyle = CType(resources.GetObject("ButNetscape6.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButNetscape6.Font = CType(resources.GetObject("ButNetscape6.Font"), System.Drawing.Font)
        Me.ButNetscape6.Image = CType(resources.GetObject("ButNetscape6.Image"), System.Drawing.Image)
        Me.ButNetscape6.ImageAlign = CType(resources.GetObject("ButNetscape6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButNetscape6.ImageIndex = CType(resources.GetObject("ButNetscape6.ImageIndex"), Integer)
        Me.ButNetscape6.ImageList = Me.ImageUtilList
        Me.ButNetscape6.ImeMode = CType(resources.GetObject("ButNetscape6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButNetscape6.Location = CType(resources.GetObject("ButNetscape6.Location"), System.Drawing.Point)
        Me.ButNetscape6.Name = "ButNetscape6"
        Me.ButNetscape6.RightToLeft = CType(resources.GetObject("ButNetscape6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButNetscape6.Size = CType(resources.GetObject("ButNetscape6.Size"), System.Drawing.Size)
        Me.ButNetscape6.TabIndex = CType(resources.GetObject("ButNetscape6.TabIndex"), Integer)
        Me.ButNetscape6.Text = resources.GetString("ButNetscape6.Text")
        Me.ButNetscape6.TextAlign = CType(resources.GetObject("ButNetscape6.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButNetscape6, resources.GetString("ButNetscape6.ToolTip"))
        Me.ButNetscape6.Visible = CType(resources.GetObject("ButNetscape6.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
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
        'butFNSelUp
        '
        Me.butFNSelUp.AccessibleDescription = resources.GetString("butFNSelUp.AccessibleDescription")
        Me.butFNSelUp.AccessibleName = resources.GetString("butFNSelUp.AccessibleName")
        Me.butFNSelUp.Anchor = CType(resources.GetObject("butFNSelUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butFNSelUp.BackgroundImage = CType(resources.GetObject("butFNSelUp.BackgroundImage"), System.Drawing.Image)
        Me.butFNSelUp.Dock = CType(resources.GetObject("butFNSelUp.Dock"), System.Windows.Forms.DockStyle)
        Me.butFNSelUp.Enabled = CType(resources.GetObject("butFNSelUp.Enabled"), Boolean)
        Me.butFNSelUp.FlatStyle = CType(resources.GetObject("butFNSelUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butFNSelUp.Font = CType(resources.GetObject("butFNSelUp.Font"), System.Drawing.Font)
        Me.butFNSelUp.Image = CType(resources.GetObject("butFNSelUp.Image"), System.Drawing.Image)
        Me.butFNSelUp.ImageAlign = CType(resources.GetObject("butFNSelUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butFNSelUp.ImageIndex = CType(resources.GetObject("butFNSelUp.ImageIndex"), Integer)
        Me.butFNSelUp.ImageList = Me.ImageUtilList
        Me.butFNSelUp.ImeMode = CType(resources.GetObject("butFNSelUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butFNSelUp.Location = CType(resources.GetObject("butFNSelUp.Location"), System.Drawing.Point)
        Me.butFNSelUp.Name = "butFNSelUp"
        Me.butFNSelUp.RightToLeft = CType(resources.GetObject("butFNSelUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butFNSelUp.Size = CType(resources.GetObject("butFNSelUp.Size"), System.Drawing.Size)
        Me.butFNSelUp.TabIndex = CType(resources.GetObject("butFNSelUp.TabIndex"), Integer)
        Me.butFNSelUp.Text = resources.GetString("butFNSelUp.Text")
        Me.butFNSelUp.TextAlign = CType(resources.GetObject("butFNSelUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butFNSelUp, resources.GetString("butFNSelUp.ToolTip"))
        Me.butFNSelUp.Visible = CType(resources.GetObject("butFNSelUp.Visible"), Boolean)
        '
        'TabCompression
        '
        Me.TabCompression.AccessibleDescription = resources.GetString("TabCompression.AccessibleDescription")
        Me.TabCompression.AccessibleName = resources.GetString("TabCompression.AccessibleName")
        Me.TabCompression.Anchor = CType(resources.GetObject("TabCompression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabCompression.AutoScroll = CType(resources.GetObject("TabCompression.AutoScroll"), Boolean)
        Me.TabCompression.AutoScrollMargin = CType(resources.GetObject("TabCompression.AutoScrollMargin"), System.Drawing.Size)
        Me.TabCompression.AutoScrollMinSize = CType(resources.GetObject("TabCompression.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabCompression.BackgroundImage = CType(resources.GetObject("TabCompression.BackgroundImage"), System.Drawing.Image)
        Me.TabCompression.Controls.Add(Me.Label9)
        Me.TabCompression.Controls.Add(Me.Label8)
        Me.TabCompression.Controls.Add(Me.Label7)
        Me.TabCompression.Controls.Add(Me.txtCompression)
        Me.TabCompression.Dock = CType(resources.GetObject("TabCompression.Dock"), System.Windows.Forms.DockStyle)
        Me.TabCompression.Enabled = CType(resources.GetObject("TabCompression.Enabled"), Boolean)
        Me.TabCompression.Font = CType(resources.GetObject("TabCompression.Font"), System.Drawing.Font)
        Me.TabCompression.ImageIndex = CType(resources.GetObject("TabCompression.ImageIndex"), Integer)
        Me.TabCompression.ImeMode = CType(resources.GetObject("TabCompression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabCompression.Location = CType(resources.GetObject("TabCompression.Location"), System.Drawing.Point)
        Me.TabCompression.Name = "TabCompression"
        Me.TabCompression.RightToLeft = CType(resources.GetObject("TabCompression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabCompression.Size = CType(resources.GetObject("TabCompression.Size"), System.Drawing.Size)
        Me.TabCompression.TabIndex = CType(resources.GetObject("TabCompression.TabIndex"), Integer)
        Me.TabCompression.Text = resources.GetString("TabCompression.Text")
        Me.ToolTip1.SetToolTip(Me.TabCompression, resources.GetString("TabCompression.ToolTip"))
        Me.TabCompression.ToolTipText = resources.GetString("TabCompression.ToolTipText")
        Me.TabCompression.Visible = CType(resources.GetObject("TabCompression.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'txtCompression
        '
        Me.txtCompression.AccessibleDescription = resources.GetString("txtCompression.AccessibleDescription")
        Me.txtCompression.AccessibleName = resources.GetString("txtCompression.AccessibleName")
        Me.txtCompression.Anchor = CType(resources.GetObject("txtCompression.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtCompression.AutoSize = CType(resources.GetObject("txtCompression.AutoSize"), Boolean)
        Me.txtCompression.BackgroundImage = CType(resources.GetObject("txtCompression.BackgroundImage"), System.Drawing.Image)
        Me.txtCompression.Dock = CType(resources.GetObject("txtCompression.Dock"), System.Windows.Forms.DockStyle)
        Me.txtCompression.Enabled = CType(resources.GetObject("txtCompression.Enabled"), Boolean)
        Me.txtCompression.Font = CType(resources.GetObject("txtCompression.Font"), System.Drawing.Font)
        Me.txtCompression.ImeMode = CType(resources.GetObject("txtCompression.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtCompression.Location = CType(resources.GetObject("txtCompression.Location"), System.Drawing.Point)
        Me.txtCompression.MaxLength = CType(resources.GetObject("txtCompression.MaxLength"), Integer)
        Me.txtCompression.Multiline = CType(resources.GetObject("txtCompression.Multiline"), Boolean)
        Me.txtCompression.Name = "txtCompression"
        Me.txtCompression.PasswordChar = CType(resources.GetObject("txtCompression.PasswordChar"), Char)
        Me.txtCompression.RightToLeft = CType(resources.GetObject("txtCompression.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtCompression.ScrollBars = CType(resources.GetObject("txtCompression.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtCompression.Size = CType(resources.GetObject("txtCompression.Size"), System.Drawing.Size)
        Me.txtCompression.TabIndex = CType(resources.GetObject("txtCompression.TabIndex"), Integer)
        Me.txtCompression.Text = resources.GetString("txtCompression.Text")
        Me.txtCompression.TextAlign = CType(resources.GetObject("txtCompression.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtCompression, resources.GetString("txtCompression.ToolTip"))
        Me.txtCompression.Visible = CType(resources.GetObject("txtCompression.Visible"), Boolean)
        Me.txtCompression.WordWrap = CType(resources.GetObject("txtCompression.WordWrap"), Boolean)
        '
        'TabControlPreference
        '
        Me.TabControlPreference.AccessibleDescription = resources.GetString("TabControlPreference.AccessibleDescription")
        Me.TabControlPreference.AccessibleName = resources.GetString("TabControlPreference.AccessibleName")
        Me.TabControlPreference.Alignment = CType(resources.GetObject("TabControlPreference.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlPreference.Anchor = CType(resources.GetObject("TabControlPreference.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlPreference.Appearance = CType(resources.GetObject("TabControlPreference.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlPreference.BackgroundImage = CType(resources.GetObject("TabControlPreference.BackgroundImage"), System.Drawing.Image)
        Me.TabControlPreference.Controls.Add(Me.TabGrid)
        Me.TabControlPreference.Controls.Add(Me.TabBrowser)
        Me.TabControlPreference.Controls.Add(Me.TabMiscellaneous)
        Me.TabControlPreference.Controls.Add(Me.TabCompression)
        Me.TabControlPreference.Dock = CType(resources.GetObject("TabControlPreference.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControlPreference.Enabled = CType(resources.GetObject("TabControlPreference.Enabled"), Boolean)
        Me.TabControlPreference.Font = CType(resources.GetObject("TabControlPreference.Font"), System.Drawing.Font)
        Me.TabControlPreference.ImeMode = CType(resources.GetObject("TabControlPreference.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControlPreference.ItemSize = CType(resources.GetObject("TabControlPreference.ItemSize"), System.Drawing.Size)
        Me.TabControlPreference.Location = CType(resources.GetObject("TabControlPreference.Location"), System.Drawing.Point)
        Me.TabControlPreference.Name = "TabControlPreference"
        Me.TabControlPreference.Padding = CType(resources.GetObject("TabControlPreference.Padding"), System.Drawing.Point)
        Me.TabControlPreference.RightToLeft = CType(resources.GetObject("TabControlPreference.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControlPreference.SelectedIndex = 0
        Me.TabControlPreference.ShowToolTips = CType(resources.GetObject("TabControlPreference.ShowToolTips"), Boolean)
        Me.TabControlPreference.Size = CType(resources.GetObject("TabControlPreference.Size"), System.Drawing.Size)
        Me.TabControlPreference.TabIndex = CType(resources.GetObject("TabControlPreference.TabIndex"), Integer)
        Me.TabControlPreference.Text = resources.GetString("TabControlPreference.Text")
        Me.ToolTip1.SetToolTip(Me.TabControlPreference, resources.GetString("TabControlPreference.ToolTip"))
        Me.TabControlPreference.Visible = CType(resources.GetObject("TabControlPreference.Visible"), Boolean)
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
        'FormPreference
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
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.TabControlPreference)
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
        Me.Name = "FormPreference"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabMiscellaneous.ResumeLayout(False)
        Me.TabGrid.ResumeLayout(False)
        Me.TabBrowser.ResumeLayout(False)
        Me.TabCompression.ResumeLayout(False)
        Me.TabControlPreference.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region


End Class
