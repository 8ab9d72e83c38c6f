Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

#Region " Codigo generado por el Diseñador de Windows Forms "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Dim Res As New System.Resources.ResourceManager(GetType(FormDocument))
		Dim config As New System.Configuration.AppSettingsReader
        '
        'Label16
        '
		Me.Label16.Image = CType(Res.GetObject("Label16.Image"), System.Drawing.Image)
		Me.Label16.ImageAlign = CType(Res.GetObject("Label16.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label16.ImageIndex = CType(Res.GetObject("Label16.ImageIndex"), Integer)
		Me.Label16.ImeMode = CType(Res.GetObject("Label16.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label16.Location = CType(Res.GetObject("Label16.Location"), System.Drawing.Point)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = CType(Res.GetObject("Label16.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label16.Size = CType(Res.GetObject("Label16.Size"), System.Drawing.Size)
		Me.Label16.TabIndex = CType(Res.GetObject("Label16.TabIndex"), Integer)
		Me.Label16.Text = Res.GetString("Label16.Text")
		Me.Label16.TextAlign = CType(Res.GetObject("Label16.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label16.Visible = CType(Res.GetObject("Label16.Visible"), Boolean)
		'
		'Label15
		'
		Me.Label15.AccessibleDescription = Res.GetString("Label15.AccessibleDescription")
		Me.Label15.AccessibleName = Res.GetString("Label15.AccessibleName")
		Me.Label15.Anchor = CType(Res.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label15.AutoSize = CType(Res.GetObject("Label15.AutoSize"), Boolean)
		Me.Label15.Dock = CType(Res.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
		Me.Label15.Enabled = CType(Res.GetObject("Label15.Enabled"), Boolean)
		Me.Label15.Font = CType(Res.GetObject("Label15.Font"), System.Drawing.Font)
		Me.Label15.Image = CType(Res.GetObject("Label15.Image"), System.Drawing.Image)
		Me.Label15.ImageAlign = CType(Res.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label15.ImageIndex = CType(Res.GetObject("Label15.ImageIndex"), Integer)
		Me.Label15.ImeMode = CType(Res.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label15.Location = CType(Res.GetObject("Label15.Location"), System.Drawing.Point)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = CType(Res.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label15.Size = CType(Res.GetObject("Label15.Size"), System.Drawing.Size)
		Me.Label15.TabIndex = CType(Res.GetObject("Label15.TabIndex"), Integer)
		Me.Label15.Text = Res.GetString("Label15.Text")
		Me.Label15.TextAlign = CType(Res.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label15.Visible = CType(Res.GetObject("Label15.Visible"), Boolean)
		'
		'Label12
		'
		Me.Label12.AccessibleDescription = Res.GetString("Label12.AccessibleDescription")
		Me.Label12.AccessibleName = Res.GetString("Label12.AccessibleName")
		Me.Label12.Anchor = CType(Res.GetObject("Label12.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label12.AutoSize = CType(Res.GetObject("Label12.AutoSize"), Boolean)
		Me.Label12.Dock = CType(Res.GetObject("Label12.Dock"), System.Windows.Forms.DockStyle)
		Me.Label12.Enabled = CType(Res.GetObject("Label12.Enabled"), Boolean)
		Me.Label12.Font = CType(Res.GetObject("Label12.Font"), System.Drawing.Font)
		Me.Label12.Image = CType(Res.GetObject("Label12.Image"), System.Drawing.Image)
		Me.Label12.ImageAlign = CType(Res.GetObject("Label12.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label12.ImageIndex = CType(Res.GetObject("Label12.ImageIndex"), Integer)
		Me.Label12.ImeMode = CType(Res.GetObject("Label12.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label12.Location = CType(Res.GetObject("Label12.Location"), System.Drawing.Point)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = CType(Res.GetObject("Label12.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label12.Size = CType(Res.GetObject("Label12.Size"), System.Drawing.Size)
		Me.Label12.TabIndex = CType(Res.GetObject("Label12.TabIndex"), Integer)
		Me.Label12.Text = Res.GetString("Label12.Text")
		Me.Label12.TextAlign = CType(Res.GetObject("Label12.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label12.Visible = CType(Res.GetObject("Label12.Visible"), Boolean)
		'
		'Label13
		'
		Me.Label13.AccessibleDescription = Res.GetString("Label13.AccessibleDescription")
		Me.Label13.AccessibleName = Res.GetString("Label13.AccessibleName")
		Me.Label13.Anchor = CType(Res.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label13.AutoSize = CType(Res.GetObject("Label13.AutoSize"), Boolean)
		Me.Label13.Dock = CType(Res.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
		Me.Label13.Enabled = CType(Res.GetObject("Label13.Enabled"), Boolean)
		Me.Label13.Font = CType(Res.GetObject("Label13.Font"), System.Drawing.Font)
		Me.Label13.Image = CType(Res.GetObject("Label13.Image"), System.Drawing.Image)
		Me.Label13.ImageAlign = CType(Res.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label13.ImageIndex = CType(Res.GetObject("Label13.ImageIndex"), Integer)
		Me.Label13.ImeMode = CType(Res.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label13.Location = CType(Res.GetObject("Label13.Location"), System.Drawing.Point)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = CType(Res.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label13.Size = CType(Res.GetObject("Label13.Size"), System.Drawing.Size)
		Me.Label13.TabIndex = CType(Res.GetObject("Label13.TabIndex"), Integer)
		Me.Label13.Text = Res.GetString("Label13.Text")
		Me.Label13.TextAlign = CType(Res.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label13.Visible = CType(Res.GetObject("Label13.Visible"), Boolean)
		'
		'Label14
		'
		Me.Label14.AccessibleDescription = Res.GetString("Label14.AccessibleDescription")
		Me.Label14.AccessibleName = Res.GetString("Label14.AccessibleName")
		Me.Label14.Anchor = CType(Res.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label14.AutoSize = CType(Res.GetObject("Label14.AutoSize"), Boolean)
		Me.Label14.Dock = CType(Res.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
		Me.Label14.Enabled = CType(Res.GetObject("Label14.Enabled"), Boolean)
		Me.Label14.Font = CType(Res.GetObject("Label14.Font"), System.Drawing.Font)
		Me.Label14.Image = CType(Res.GetObject("Label14.Image"), System.Drawing.Image)
		Me.Label14.ImageAlign = CType(Res.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label14.ImageIndex = CType(Res.GetObject("Label14.ImageIndex"), Integer)
		Me.Label14.ImeMode = CType(Res.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label14.Location = CType(Res.GetObject("Label14.Location"), System.Drawing.Point)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = CType(Res.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label14.Size = CType(Res.GetObject("Label14.Size"), System.Drawing.Size)
		Me.Label14.TabIndex = CType(Res.GetObject("Label14.TabIndex"), Integer)
		Me.Label14.Text = Res.GetString("Label14.Text")
		Me.Label14.TextAlign = CType(Res.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label14.Visible = CType(Res.GetObject("Label14.Visible"), Boolean)
		'
		'Label3
		'
		Me.Label3.AccessibleDescription = Res.GetString("Label3.AccessibleDescription")
		Me.Label3.AccessibleName = Res.GetString("Label3.AccessibleName")
		Me.Label3.Anchor = CType(Res.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Label3.AutoSize = CType(Res.GetObject("Label3.AutoSize"), Boolean)
		Me.Label3.Dock = CType(Res.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
		Me.Label3.Enabled = CType(Res.GetObject("Label3.Enabled"), Boolean)
		Me.Label3.Font = CType(Res.GetObject("Label3.Font"), System.Drawing.Font)
		Me.Label3.Image = CType(Res.GetObject("Label3.Image"), System.Drawing.Image)
		Me.Label3.ImageAlign = CType(Res.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
		Me.Label3.ImageIndex = CType(Res.GetObject("Label3.ImageIndex"), Integer)
		Me.Label3.ImeMode = CType(Res.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Label3.Location = CType(Res.GetObject("Label3.Location"), System.Drawing.Point)
		Me.Label3.Name = "Label3"
		Me.Label3.RightToLeft = CType(Res.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Label3.Size = CType(Res.GetObject("Label3.Size"), System.Drawing.Size)
		Me.Label3.TabIndex = CType(Res.GetObject("Label3.TabIndex"), Integer)
		Me.Label3.Text = Res.GetString("Label3.Text")
		Me.Label3.TextAlign = CType(Res.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
		Me.Label3.Visible = CType(Res.GetObject("Label3.Visible"), Boolean)
		'
		'tabIE
		'
		Me.tabIE.AccessibleDescription = Res.GetString("tabIE.AccessibleDescription")
		Me.tabIE.AccessibleName = Res.GetString("tabIE.AccessibleName")
		Me.tabIE.Anchor = CType(Res.GetObject("tabIE.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.tabIE.AutoScroll = CType(Res.GetObject("tabIE.AutoScroll"), Boolean)
		Me.tabIE.AutoScrollMargin = CType(Res.GetObject("tabIE.AutoScrollMargin"), System.Drawing.Size)
		Me.tabIE.AutoScrollMinSize = CType(Res.GetObject("tabIE.AutoScrollMinSize"), System.Drawing.Size)
		Me.tabIE.BackgroundImage = CType(Res.GetObject("tabIE.BackgroundImage"), System.Drawing.Image)
		Me.tabIE.Controls.Add(Me.HideIE)
		Me.tabIE.Controls.Add(Me.AxWebBrowser)
		Me.tabIE.Dock = CType(Res.GetObject("tabIE.Dock"), System.Windows.Forms.DockStyle)
		Me.tabIE.Enabled = CType(Res.GetObject("tabIE.Enabled"), Boolean)
		Me.tabIE.Font = CType(Res.GetObject("tabIE.Font"), System.Drawing.Font)
		Me.tabIE.ImageIndex = CType(Res.GetObject("tabIE.ImageIndex"), Integer)
		Me.tabIE.ImeMode = CType(Res.GetObject("tabIE.ImeMode"), System.Windows.Forms.ImeMode)
		Me.tabIE.Location = CType(Res.GetObject("tabIE.Location"), System.Drawing.Point)
		Me.tabIE.Name = "tabIE"
		Me.tabIE.RightToLeft = CType(Res.GetObject("tabIE.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.tabIE.Size = CType(Res.GetObject("tabIE.Size"), System.Drawing.Size)
		Me.tabIE.TabIndex = CType(Res.GetObject("tabIE.TabIndex"), Integer)
		Me.tabIE.Text = Res.GetString("tabIE.Text")
		Me.tabIE.ToolTipText = Res.GetString("tabIE.ToolTipText")
		Me.tabIE.Visible = CType(Res.GetObject("tabIE.Visible"), Boolean)
		'
		'HideIE
		'
		Me.HideIE.AccessibleDescription = Res.GetString("HideIE.AccessibleDescription")
		Me.HideIE.AccessibleName = Res.GetString("HideIE.AccessibleName")
		Me.HideIE.Anchor = CType(Res.GetObject("HideIE.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.HideIE.AutoScroll = CType(Res.GetObject("HideIE.AutoScroll"), Boolean)
		Me.HideIE.AutoScrollMargin = CType(Res.GetObject("HideIE.AutoScrollMargin"), System.Drawing.Size)
		Me.HideIE.AutoScrollMinSize = CType(Res.GetObject("HideIE.AutoScrollMinSize"), System.Drawing.Size)
		Me.HideIE.BackColor = System.Drawing.Color.White
		Me.HideIE.BackgroundImage = CType(Res.GetObject("HideIE.BackgroundImage"), System.Drawing.Image)
		Me.HideIE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.HideIE.Dock = CType(Res.GetObject("HideIE.Dock"), System.Windows.Forms.DockStyle)
		Me.HideIE.Enabled = CType(Res.GetObject("HideIE.Enabled"), Boolean)
		Me.HideIE.Font = CType(Res.GetObject("HideIE.Font"), System.Drawing.Font)
		Me.HideIE.ImeMode = CType(Res.GetObject("HideIE.ImeMode"), System.Windows.Forms.ImeMode)
		Me.HideIE.Location = CType(Res.GetObject("HideIE.Location"), System.Drawing.Point)
		Me.HideIE.Name = "HideIE"
		Me.HideIE.RightToLeft = CType(Res.GetObject("HideIE.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.HideIE.Size = CType(Res.GetObject("HideIE.Size"), System.Drawing.Size)
		Me.HideIE.TabIndex = CType(Res.GetObject("HideIE.TabIndex"), Integer)
		Me.HideIE.Text = Res.GetString("HideIE.Text")
		Me.HideIE.Visible = CType(Res.GetObject("HideIE.Visible"), Boolean)
		'
		'AxWebBrowser
		'
		Me.AxWebBrowser.AccessibleDescription = Res.GetString("AxWebBrowser.AccessibleDescription")
		Me.AxWebBrowser.AccessibleName = Res.GetString("AxWebBrowser.AccessibleName")
		Me.AxWebBrowser.Anchor = CType(Res.GetObject("AxWebBrowser.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.AxWebBrowser.BackgroundImage = CType(Res.GetObject("AxWebBrowser.BackgroundImage"), System.Drawing.Image)
		Me.AxWebBrowser.ContainingControl = Me
		Me.AxWebBrowser.Dock = CType(Res.GetObject("AxWebBrowser.Dock"), System.Windows.Forms.DockStyle)
		Me.AxWebBrowser.Enabled = CType(Res.GetObject("AxWebBrowser.Enabled"), Boolean)
		Me.AxWebBrowser.Font = CType(Res.GetObject("AxWebBrowser.Font"), System.Drawing.Font)
		Me.AxWebBrowser.ImeMode = CType(Res.GetObject("AxWebBrowser.ImeMode"), System.Windows.Forms.ImeMode)
		Me.AxWebBrowser.Location = CType(Res.GetObject("AxWebBrowser.Location"), System.Drawing.Point)
		Me.AxWebBrowser.OcxState = CType(Res.GetObject("AxWebBrowser.OcxState"), System.Windows.Forms.AxHost.State)
		Me.AxWebBrowser.RightToLeft = CType(Res.GetObject("AxWebBrowser.RightToLeft"), Boolean)
		Me.AxWebBrowser.Size = CType(Res.GetObject("AxWebBrowser.Size"), System.Drawing.Size)
		Me.AxWebBrowser.TabIndex = CType(Res.GetObject("AxWebBrowser.TabIndex"), Integer)
		Me.AxWebBrowser.Text = Res.GetString("AxWebBrowser.Text")
		Me.AxWebBrowser.Visible = CType(Res.GetObject("AxWebBrowser.Visible"), Boolean)
		'
		'ImageList
		'
		Me.ImageList.ImageSize = CType(Res.GetObject("ImageList.ImageSize"), System.Drawing.Size)
		Me.ImageList.ImageStream = CType(Res.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
		Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
		'
		'C1CmdHolder
		'
		Me.C1CmdHolder.Commands.Add(Me.C1MnuFile)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNewProject)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNewPage)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdOpen)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdClose)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdSave)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdSaveAs)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdProjectProp)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdDistributeProject)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdPrint)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdPreferences)
		Me.C1CmdHolder.Commands.Add(Me.C1SubRecent)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdExit)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuEdit)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdUndo)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdCut)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdCopy)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdPaste)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdDelete)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdSelectAll)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdLink)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdProperties)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuView)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdIE)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNetscape6)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNetscape4)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdOutline)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdShowGrid)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdActivateGrid)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdRefresh)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuInsert)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdButton)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdImage)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdText)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAnim)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdSound)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdFlash)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdMenu)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdCounter)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdForm)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdFormField)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdPassword)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdEstat)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuFormat)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdToFront)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdToBack)
		Me.C1CmdHolder.Commands.Add(Me.C1SubAlign)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignTop)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignBottom)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignLeft)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignRight)
		Me.C1CmdHolder.Commands.Add(Me.C1SubEnlarge)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeTop)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeBottom)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeLeft)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeRight)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuWindow)
		Me.C1CmdHolder.Commands.Add(Me.C1SubArrange)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdTileHorz)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdTileVert)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdCascade)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdIcons)
		Me.C1CmdHolder.Commands.Add(Me.C1SubMdi)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHelp)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdDidact)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdFAQ)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowTemplates)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowForm)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowHTML)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdUpdate)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowUploadSite)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowHostSite)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdHowStats)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdWC3Online)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdAbout)
		Me.C1CmdHolder.Commands.Add(Me.C1MnuHelp)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNoop)
		Me.C1CmdHolder.Commands.Add(Me.C1ContextMenuDoc)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdRemoveFromGroup)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdNewGroup)
		Me.C1CmdHolder.Commands.Add(Me.C1SubAddGroup)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdGroup)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdMessage)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdMetaProject)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdMetaPage)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdRemoveGroup)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdGroupSelectAll)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdRefreshObjects)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdFollowLink)
		Me.C1CmdHolder.Commands.Add(Me.C1CmdUpgrade)
		Me.C1CmdHolder.ImageList = Me.ImageIcons
		Me.C1CmdHolder.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.C1CmdHolder.Layout = CType(config.GetValue("C1CmdHolder.Layout", GetType(String)), String)
		Me.C1CmdHolder.LayoutKeyName = "C1CmdHolder.Layout"
		Me.C1CmdHolder.Owner = Me
		Me.C1CmdHolder.SmoothImages = False
		Me.C1CmdHolder.UIStrings.Content = CType(Res.GetObject("C1CmdHolder.UIStrings.Content"), String())
		'
		'C1MnuFile
		'
        C1MnuFile.Category = Res.GetString("C1MnuFile.Category")
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink2)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink16)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink17)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink18)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink19)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink20)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink21)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink22)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink23)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink24)
        Me.C1MnuFile.CommandLinks.Add(Me.C1LinkRecent)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink27)
		Me.C1MnuFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        C1MnuFile.Name = "C1MnuFile"
        C1MnuFile.Shortcut = CType(Res.GetObject("C1MnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        C1MnuFile.Text = Res.GetString("C1MnuFile.Text")
        C1MnuFile.ToolTipText = Res.GetString("C1MnuFile.ToolTipText")
		'
		'C1CommandLink2
		'
        C1CommandLink2.Text = Res.GetString("C1CommandLink2.Text")
		'
		'C1CommandLink16
		'
        C1CommandLink16.Command = Me.C1CmdOpen
        C1CommandLink16.Text = Res.GetString("C1CommandLink16.Text")
		'
		'C1CmdOpen
		'
        C1CmdOpen.Category = Res.GetString("C1CmdOpen.Category")
        C1CmdOpen.ImageIndex = 11
        C1CmdOpen.Name = "C1CmdOpen"
        C1CmdOpen.Shortcut = CType(Res.GetObject("C1CmdOpen.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdOpen.Text = Res.GetString("C1CmdOpen.Text")
        C1CmdOpen.ToolTipText = Res.GetString("C1CmdOpen.ToolTipText")
		'
		'C1CommandLink17
		'
        C1CommandLink17.Command = Me.C1CmdClose
        C1CommandLink17.Text = Res.GetString("C1CommandLink17.Text")
		'
		'C1CmdClose
		'
        C1CmdClose.Category = Res.GetString("C1CmdClose.Category")
        C1CmdClose.Name = "C1CmdClose"
        C1CmdClose.Shortcut = CType(Res.GetObject("C1CmdClose.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdClose.Text = Res.GetString("C1CmdClose.Text")
        C1CmdClose.ToolTipText = Res.GetString("C1CmdClose.ToolTipText")
		'
		'C1CommandLink18
		'
        C1CommandLink18.Command = Me.C1CmdSave
        C1CommandLink18.Delimiter = True
        C1CommandLink18.Text = Res.GetString("C1CommandLink18.Text")
		'
		'C1CmdSave
		'
        C1CmdSave.Category = Res.GetString("C1CmdSave.Category")
        C1CmdSave.ImageIndex = 12
        C1CmdSave.Name = "C1CmdSave"
        C1CmdSave.Shortcut = CType(Res.GetObject("C1CmdSave.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdSave.Text = Res.GetString("C1CmdSave.Text")
        C1CmdSave.ToolTipText = Res.GetString("C1CmdSave.ToolTipText")
		'
		'C1CommandLink19
		'
        C1CommandLink19.Command = Me.C1CmdSaveAs
        C1CommandLink19.Text = Res.GetString("C1CommandLink19.Text")
		'
		'C1CmdSaveAs
		'
        C1CmdSaveAs.Category = Res.GetString("C1CmdSaveAs.Category")
        C1CmdSaveAs.Name = "C1CmdSaveAs"
        C1CmdSaveAs.Shortcut = CType(Res.GetObject("C1CmdSaveAs.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdSaveAs.Text = Res.GetString("C1CmdSaveAs.Text")
        C1CmdSaveAs.ToolTipText = Res.GetString("C1CmdSaveAs.ToolTipText")
		'
		'C1CommandLink20
		'
        C1CommandLink20.Command = Me.C1CmdProjectProp
        C1CommandLink20.Delimiter = True
        C1CommandLink20.Text = Res.GetString("C1CommandLink20.Text")
		'
		'C1CmdProjectProp
		'
        C1CmdProjectProp.Category = Res.GetString("C1CmdProjectProp.Category")
        C1CmdProjectProp.Name = "C1CmdProjectProp"
        C1CmdProjectProp.Shortcut = CType(Res.GetObject("C1CmdProjectProp.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdProjectProp.Text = Res.GetString("C1CmdProjectProp.Text")
        C1CmdProjectProp.ToolTipText = Res.GetString("C1CmdProjectProp.ToolTipText")
		'
		'C1CommandLink21
		'
        C1CommandLink21.Command = Me.C1CmdDistributeProject
        C1CommandLink21.Text = Res.GetString("C1CommandLink21.Text")
		'
		'C1CmdDistributeProject
		'
        C1CmdDistributeProject.Category = Res.GetString("C1CmdDistributeProject.Category")
        C1CmdDistributeProject.ImageIndex = 23
        C1CmdDistributeProject.Name = "C1CmdDistributeProject"
        C1CmdDistributeProject.Shortcut = CType(Res.GetObject("C1CmdDistributeProject.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdDistributeProject.Text = Res.GetString("C1CmdDistributeProject.Text")
        C1CmdDistributeProject.ToolTipText = Res.GetString("C1CmdDistributeProject.ToolTipText")
		'
		'C1CommandLink22
		'
        C1CommandLink22.Command = Me.C1CmdPrint
        C1CommandLink22.Delimiter = True
        C1CommandLink22.Text = Res.GetString("C1CommandLink22.Text")
		'
		'C1CmdPrint
		'
        C1CmdPrint.Category = Res.GetString("C1CmdPrint.Category")
        C1CmdPrint.ImageIndex = 9
        C1CmdPrint.Name = "C1CmdPrint"
        C1CmdPrint.Shortcut = CType(Res.GetObject("C1CmdPrint.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdPrint.Text = Res.GetString("C1CmdPrint.Text")
        C1CmdPrint.ToolTipText = Res.GetString("C1CmdPrint.ToolTipText")
		'
		'C1CommandLink23
		'
        C1CommandLink23.Command = Me.C1CmdPreferences
        C1CommandLink23.Delimiter = True
        C1CommandLink23.Text = Res.GetString("C1CommandLink23.Text")
		'
		'C1CmdPreferences
		'
        C1CmdPreferences.Category = Res.GetString("C1CmdPreferences.Category")
        C1CmdPreferences.Name = "C1CmdPreferences"
        C1CmdPreferences.Shortcut = CType(Res.GetObject("C1CmdPreferences.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdPreferences.Text = Res.GetString("C1CmdPreferences.Text")
        C1CmdPreferences.ToolTipText = Res.GetString("C1CmdPreferences.ToolTipText")
		'
		'C1CommandLink24
		'
        C1CommandLink24.Text = Res.GetString("C1CommandLink24.Text")
		'
		'C1LinkRecent
		'
        C1LinkRecent.Command = Me.C1SubRecent
        C1LinkRecent.Delimiter = True
        C1LinkRecent.Text = Res.GetString("C1LinkRecent.Text")
		'
		'C1SubRecent
		'
        C1SubRecent.Category = Res.GetString("C1SubRecent.Category")
		Me.C1SubRecent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        C1SubRecent.Name = "C1SubRecent"
        C1SubRecent.Shortcut = CType(Res.GetObject("C1SubRecent.Shortcut"), System.Windows.Forms.Shortcut)
        C1SubRecent.Text = Res.GetString("C1SubRecent.Text")
        C1SubRecent.ToolTipText = Res.GetString("C1SubRecent.ToolTipText")
		'
		'C1CommandLink27
		'
        C1CommandLink27.Command = Me.C1CmdExit
        C1CommandLink27.Delimiter = True
        C1CommandLink27.Text = Res.GetString("C1CommandLink27.Text")
		'
		'C1CmdExit
		'
        C1CmdExit.Category = Res.GetString("C1CmdExit.Category")
        C1CmdExit.Name = "C1CmdExit"
        C1CmdExit.Shortcut = CType(Res.GetObject("C1CmdExit.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdExit.Text = Res.GetString("C1CmdExit.Text")
        C1CmdExit.ToolTipText = Res.GetString("C1CmdExit.ToolTipText")
		'
		'C1CmdNewProject
		'
        C1CmdNewProject.Category = Res.GetString("C1CmdNewProject.Category")
        C1CmdNewProject.Name = "C1CmdNewProject"
        C1CmdNewProject.Shortcut = CType(Res.GetObject("C1CmdNewProject.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdNewProject.Text = Res.GetString("C1CmdNewProject.Text")
        C1CmdNewProject.ToolTipText = Res.GetString("C1CmdNewProject.ToolTipText")
		'
		'C1CmdNewPage
		'
        C1CmdNewPage.Category = Res.GetString("C1CmdNewPage.Category")
        C1CmdNewPage.Name = "C1CmdNewPage"
        C1CmdNewPage.Shortcut = CType(Res.GetObject("C1CmdNewPage.Shortcut"), System.Windows.Forms.Shortcut)
        C1CmdNewPage.Text = Res.GetString("C1CmdNewPage.Text")
        C1CmdNewPage.ToolTipText = Res.GetString("C1CmdNewPage.ToolTipText")
		'
		'C1MnuEdit
		'
		C1MnuEdit.Category = Res.GetString("C1MnuEdit.Category")
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink4)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink26)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink29)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink30)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink31)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink32)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink33)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink35)
		Me.C1MnuEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
		C1MnuEdit.Name = "C1MnuEdit"
		C1MnuEdit.Shortcut = CType(Res.GetObject("C1MnuEdit.Shortcut"), System.Windows.Forms.Shortcut)
		C1MnuEdit.Text = Res.GetString("C1MnuEdit.Text")
		C1MnuEdit.ToolTipText = Res.GetString("C1MnuEdit.ToolTipText")
		'
		'C1CommandLink4
		'
        C1CommandLink4.Command = Me.C1CmdUndo
        C1CommandLink4.Text = Res.GetString("C1CommandLink4.Text")
		'
		'C1CmdUndo
		'
        C1CmdUndo.Category = Res.GetString("C1CmdUndo.Category")
		C1CmdUndo.ImageIndex = 3
		C1CmdUndo.Name = "C1CmdUndo"
		C1CmdUndo.Shortcut = CType(Res.GetObject("C1CmdUndo.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdUndo.Text = Res.GetString("C1CmdUndo.Text")
		C1CmdUndo.ToolTipText = Res.GetString("C1CmdUndo.ToolTipText")
		'
		'C1CommandLink26
		'
        C1CommandLink26.Command = Me.C1CmdCut
        C1CommandLink26.Delimiter = True
        C1CommandLink26.Text = Res.GetString("C1CommandLink26.Text")
		'
		'C1CmdCut
		'
        C1CmdCut.Category = Res.GetString("C1CmdCut.Category")
		C1CmdCut.ImageIndex = 4
		C1CmdCut.Name = "C1CmdCut"
		C1CmdCut.Shortcut = CType(Res.GetObject("C1CmdCut.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdCut.Text = Res.GetString("C1CmdCut.Text")
		C1CmdCut.ToolTipText = Res.GetString("C1CmdCut.ToolTipText")
		'
		'C1CommandLink29
		'
        C1CommandLink29.Command = Me.C1CmdCopy
        C1CommandLink29.Text = Res.GetString("C1CommandLink29.Text")
		'
		'C1CmdCopy
		'
        C1CmdCopy.Category = Res.GetString("C1CmdCopy.Category")
		C1CmdCopy.ImageIndex = 5
		C1CmdCopy.Name = "C1CmdCopy"
		C1CmdCopy.Shortcut = CType(Res.GetObject("C1CmdCopy.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdCopy.Text = Res.GetString("C1CmdCopy.Text")
		C1CmdCopy.ToolTipText = Res.GetString("C1CmdCopy.ToolTipText")
		'
		'C1CommandLink30
		'
        C1CommandLink30.Command = Me.C1CmdPaste
        C1CommandLink30.Text = Res.GetString("C1CommandLink30.Text")
		'
		'C1CmdPaste
		'
        C1CmdPaste.Category = Res.GetString("C1CmdPaste.Category")
		C1CmdPaste.ImageIndex = 6
		C1CmdPaste.Name = "C1CmdPaste"
		C1CmdPaste.Shortcut = CType(Res.GetObject("C1CmdPaste.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdPaste.Text = Res.GetString("C1CmdPaste.Text")
		C1CmdPaste.ToolTipText = Res.GetString("C1CmdPaste.ToolTipText")
		'
		'C1CommandLink31
		'
        C1CommandLink31.Command = Me.C1CmdDelete
        C1CommandLink31.Text = Res.GetString("C1CommandLink31.Text")
		'
		'C1CmdDelete
		'
        C1CmdDelete.Category = Res.GetString("C1CmdDelete.Category")
		C1CmdDelete.ImageIndex = 7
		C1CmdDelete.Name = "C1CmdDelete"
		C1CmdDelete.Shortcut = CType(Res.GetObject("C1CmdDelete.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdDelete.Text = Res.GetString("C1CmdDelete.Text")
		C1CmdDelete.ToolTipText = Res.GetString("C1CmdDelete.ToolTipText")
		'
		'C1CommandLink32
		'
        C1CommandLink32.Command = Me.C1CmdSelectAll
        C1CommandLink32.Delimiter = True
        C1CommandLink32.Text = Res.GetString("C1CommandLink32.Text")
		'
		'C1CmdSelectAll
		'
        C1CmdSelectAll.Category = Res.GetString("C1CmdSelectAll.Category")
		C1CmdSelectAll.Name = "C1CmdSelectAll"
		C1CmdSelectAll.Shortcut = CType(Res.GetObject("C1CmdSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdSelectAll.Text = Res.GetString("C1CmdSelectAll.Text")
		C1CmdSelectAll.ToolTipText = Res.GetString("C1CmdSelectAll.ToolTipText")
		'
		'C1CommandLink33
		'
        C1CommandLink33.Command = Me.C1CmdLink
        C1CommandLink33.Delimiter = True
        C1CommandLink33.Text = Res.GetString("C1CommandLink33.Text")
		'
		'C1CmdLink
		'
        C1CmdLink.Category = Res.GetString("C1CmdLink.Category")
		C1CmdLink.ImageIndex = 8
		C1CmdLink.Name = "C1CmdLink"
		C1CmdLink.Shortcut = CType(Res.GetObject("C1CmdLink.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdLink.Text = Res.GetString("C1CmdLink.Text")
		C1CmdLink.ToolTipText = Res.GetString("C1CmdLink.ToolTipText")
		'
		'C1CommandLink35
		'
        C1CommandLink35.Command = Me.C1CmdProperties
        C1CommandLink35.Text = Res.GetString("C1CommandLink35.Text")
		'
		'C1CmdProperties
		'
        C1CmdProperties.Category = Res.GetString("C1CmdProperties.Category")
		C1CmdProperties.ImageIndex = 2
		C1CmdProperties.Name = "C1CmdProperties"
		C1CmdProperties.Shortcut = CType(Res.GetObject("C1CmdProperties.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdProperties.Text = Res.GetString("C1CmdProperties.Text")
		C1CmdProperties.ToolTipText = Res.GetString("C1CmdProperties.ToolTipText")
		'
		'C1MnuView
		'
		C1MnuView.Category = Res.GetString("C1MnuView.Category")
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink6)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink36)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink37)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink38)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink39)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink40)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink41)
        Me.C1MnuView.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
		C1MnuView.Name = "C1MnuView"
		C1MnuView.Shortcut = CType(Res.GetObject("C1MnuView.Shortcut"), System.Windows.Forms.Shortcut)
		C1MnuView.Text = Res.GetString("C1MnuView.Text")
		C1MnuView.ToolTipText = Res.GetString("C1MnuView.ToolTipText")
		'
		'C1CommandLink6
		'
        C1CommandLink6.Command = Me.C1CmdIE
        C1CommandLink6.Text = Res.GetString("C1CommandLink6.Text")
		'
		'C1CmdIE
		'
        C1CmdIE.Category = Res.GetString("C1CmdIE.Category")
		C1CmdIE.Name = "C1CmdIE"
		C1CmdIE.Shortcut = CType(Res.GetObject("C1CmdIE.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdIE.Text = Res.GetString("C1CmdIE.Text")
		C1CmdIE.ToolTipText = Res.GetString("C1CmdIE.ToolTipText")
		'
		'C1CommandLink36
		'
        C1CommandLink36.Command = Me.C1CmdNetscape6
        C1CommandLink36.Text = Res.GetString("C1CommandLink36.Text")
		'
		'C1CmdNetscape6
		'
        C1CmdNetscape6.Category = Res.GetString("C1CmdNetscape6.Category")
		C1CmdNetscape6.Name = "C1CmdNetscape6"
		C1CmdNetscape6.Shortcut = CType(Res.GetObject("C1CmdNetscape6.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdNetscape6.Text = Res.GetString("C1CmdNetscape6.Text")
		C1CmdNetscape6.ToolTipText = Res.GetString("C1CmdNetscape6.ToolTipText")
		'
		'C1CommandLink37
		'
        C1CommandLink37.Command = Me.C1CmdNetscape4
        C1CommandLink37.Text = Res.GetString("C1CommandLink37.Text")
		'
		'C1CmdNetscape4
		'
        C1CmdNetscape4.Category = Res.GetString("C1CmdNetscape4.Category")
		C1CmdNetscape4.Name = "C1CmdNetscape4"
		C1CmdNetscape4.Shortcut = CType(Res.GetObject("C1CmdNetscape4.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdNetscape4.Text = Res.GetString("C1CmdNetscape4.Text")
		C1CmdNetscape4.ToolTipText = Res.GetString("C1CmdNetscape4.ToolTipText")
		'
		'C1CommandLink38
		'
        C1CommandLink38.Command = Me.C1CmdOutline
        C1CommandLink38.Delimiter = True
        C1CommandLink38.Text = Res.GetString("C1CommandLink38.Text")
		'
		'C1CmdOutline
		'
        C1CmdOutline.Category = Res.GetString("C1CmdOutline.Category")
		C1CmdOutline.CheckAutoToggle = True
		C1CmdOutline.Name = "C1CmdOutline"
		C1CmdOutline.Shortcut = CType(Res.GetObject("C1CmdOutline.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdOutline.Text = Res.GetString("C1CmdOutline.Text")
		C1CmdOutline.ToolTipText = Res.GetString("C1CmdOutline.ToolTipText")
		'
		'C1CommandLink39
		'
        C1CommandLink39.Command = Me.C1CmdShowGrid
        C1CommandLink39.Delimiter = True
        C1CommandLink39.Text = Res.GetString("C1CommandLink39.Text")
		'
		'C1CmdShowGrid
		'
        C1CmdShowGrid.Category = Res.GetString("C1CmdShowGrid.Category")
		C1CmdShowGrid.CheckAutoToggle = True
		C1CmdShowGrid.Name = "C1CmdShowGrid"
		C1CmdShowGrid.Shortcut = CType(Res.GetObject("C1CmdShowGrid.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdShowGrid.Text = Res.GetString("C1CmdShowGrid.Text")
		C1CmdShowGrid.ToolTipText = Res.GetString("C1CmdShowGrid.ToolTipText")
		'
		'C1CommandLink40
		'
        C1CommandLink40.Command = Me.C1CmdActivateGrid
        C1CommandLink40.Text = Res.GetString("C1CommandLink40.Text")
		'
		'C1CmdActivateGrid
		'
        C1CmdActivateGrid.Category = Res.GetString("C1CmdActivateGrid.Category")
		C1CmdActivateGrid.CheckAutoToggle = True
		C1CmdActivateGrid.Name = "C1CmdActivateGrid"
		C1CmdActivateGrid.Shortcut = CType(Res.GetObject("C1CmdActivateGrid.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdActivateGrid.Text = Res.GetString("C1CmdActivateGrid.Text")
		C1CmdActivateGrid.ToolTipText = Res.GetString("C1CmdActivateGrid.ToolTipText")
		'
		'C1CommandLink41
		'
        C1CommandLink41.Command = Me.C1CmdRefresh
        C1CommandLink41.Delimiter = True
        C1CommandLink41.Text = Res.GetString("C1CommandLink41.Text")
		'
		'C1CmdRefresh
		'
        C1CmdRefresh.Category = Res.GetString("C1CmdRefresh.Category")
		C1CmdRefresh.ImageIndex = 10
		C1CmdRefresh.Name = "C1CmdRefresh"
		C1CmdRefresh.Shortcut = CType(Res.GetObject("C1CmdRefresh.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdRefresh.Text = Res.GetString("C1CmdRefresh.Text")
		C1CmdRefresh.ToolTipText = Res.GetString("C1CmdRefresh.ToolTipText")
		'
		'C1MnuInsert
		'
		C1MnuInsert.Category = Res.GetString("C1MnuInsert.Category")
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink43)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink42)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink8)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink46)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink1)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink44)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink45)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink11)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink50)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink48)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink49)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink13)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink12)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink47)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink51)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink9)
		Me.C1MnuInsert.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
		C1MnuInsert.Name = "C1MnuInsert"
		C1MnuInsert.Shortcut = CType(Res.GetObject("C1MnuInsert.Shortcut"), System.Windows.Forms.Shortcut)
		C1MnuInsert.Text = Res.GetString("C1MnuInsert.Text")
		C1MnuInsert.ToolTipText = Res.GetString("C1MnuInsert.ToolTipText")
		'
		'C1CommandLink43
		'
        C1CommandLink43.Command = Me.C1CmdText
        C1CommandLink43.Text = Res.GetString("C1CommandLink43.Text")
		'
		'C1CmdText
		'
        C1CmdText.Category = Res.GetString("C1CmdText.Category")
		C1CmdText.ImageIndex = 15
		C1CmdText.Name = "C1CmdText"
		C1CmdText.Shortcut = CType(Res.GetObject("C1CmdText.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdText.Text = Res.GetString("C1CmdText.Text")
		C1CmdText.ToolTipText = Res.GetString("C1CmdText.ToolTipText")
		'
		'C1CommandLink42
		'
        C1CommandLink42.Command = Me.C1CmdImage
        C1CommandLink42.Text = Res.GetString("C1CommandLink42.Text")
		'
		'C1CmdImage
		'
        C1CmdImage.Category = Res.GetString("C1CmdImage.Category")
		C1CmdImage.ImageIndex = 14
		C1CmdImage.Name = "C1CmdImage"
		C1CmdImage.Shortcut = CType(Res.GetObject("C1CmdImage.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdImage.Text = Res.GetString("C1CmdImage.Text")
		C1CmdImage.ToolTipText = Res.GetString("C1CmdImage.ToolTipText")
		'
		'C1CommandLink8
		'
        C1CommandLink8.Command = Me.C1CmdButton
        C1CommandLink8.Text = Res.GetString("C1CommandLink8.Text")
		'
		'C1CmdButton
		'
        C1CmdButton.Category = Res.GetString("C1CmdButton.Category")
		C1CmdButton.ImageIndex = 13
		C1CmdButton.Name = "C1CmdButton"
		C1CmdButton.Shortcut = CType(Res.GetObject("C1CmdButton.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdButton.Text = Res.GetString("C1CmdButton.Text")
		C1CmdButton.ToolTipText = Res.GetString("C1CmdButton.ToolTipText")
		'
		'C1CommandLink46
		'
        C1CommandLink46.Command = Me.C1CmdFlash
        C1CommandLink46.Text = Res.GetString("C1CommandLink46.Text")
		'
		'C1CmdFlash
		'
        C1CmdFlash.Category = Res.GetString("C1CmdFlash.Category")
		C1CmdFlash.ImageIndex = 24
		C1CmdFlash.Name = "C1CmdFlash"
		C1CmdFlash.Shortcut = CType(Res.GetObject("C1CmdFlash.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdFlash.Text = Res.GetString("C1CmdFlash.Text")
		C1CmdFlash.ToolTipText = Res.GetString("C1CmdFlash.ToolTipText")
		'
		'C1CommandLink1
		'
        C1CommandLink1.Command = Me.C1CmdMenu
        C1CommandLink1.Text = Res.GetString("C1CommandLink1.Text")
		'
		'C1CmdMenu
		'
        C1CmdMenu.Category = Res.GetString("C1CmdMenu.Category")
		C1CmdMenu.ImageIndex = 31
		C1CmdMenu.Name = "C1CmdMenu"
		C1CmdMenu.Shortcut = CType(Res.GetObject("C1CmdMenu.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdMenu.Text = Res.GetString("C1CmdMenu.Text")
		C1CmdMenu.ToolTipText = Res.GetString("C1CmdMenu.ToolTipText")
		'
		'C1CommandLink44
		'
        C1CommandLink44.Command = Me.C1CmdAnim
        C1CommandLink44.Text = Res.GetString("C1CommandLink44.Text")
		'
		'C1CmdAnim
		'
        C1CmdAnim.Category = Res.GetString("C1CmdAnim.Category")
		C1CmdAnim.ImageIndex = 16
		C1CmdAnim.Name = "C1CmdAnim"
		C1CmdAnim.Shortcut = CType(Res.GetObject("C1CmdAnim.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdAnim.Text = Res.GetString("C1CmdAnim.Text")
		C1CmdAnim.ToolTipText = Res.GetString("C1CmdAnim.ToolTipText")
		'
		'C1CommandLink45
		'
        C1CommandLink45.Command = Me.C1CmdSound
        C1CommandLink45.Text = Res.GetString("C1CommandLink45.Text")
		'
		'C1CmdSound
		'
        C1CmdSound.Category = Res.GetString("C1CmdSound.Category")
		C1CmdSound.ImageIndex = 17
		C1CmdSound.Name = "C1CmdSound"
		C1CmdSound.Shortcut = CType(Res.GetObject("C1CmdSound.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdSound.Text = Res.GetString("C1CmdSound.Text")
		C1CmdSound.ToolTipText = Res.GetString("C1CmdSound.ToolTipText")
		'
		'C1CommandLink11
		'
        C1CommandLink11.Command = Me.C1CmdMessage
        C1CommandLink11.Text = Res.GetString("C1CommandLink11.Text")
		'
		'C1CmdMessage
		'
        C1CmdMessage.Category = Res.GetString("C1CmdMessage.Category")
		C1CmdMessage.ImageIndex = 30
		C1CmdMessage.Name = "C1CmdMessage"
		C1CmdMessage.Shortcut = CType(Res.GetObject("C1CmdMessage.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdMessage.Text = Res.GetString("C1CmdMessage.Text")
		C1CmdMessage.ToolTipText = Res.GetString("C1CmdMessage.ToolTipText")
		'
		'C1CommandLink50
		'
        C1CommandLink50.Command = Me.C1CmdPassword
        C1CommandLink50.Delimiter = True
        C1CommandLink50.Text = Res.GetString("C1CommandLink50.Text")
		'
		'C1CmdPassword
		'
        C1CmdPassword.Category = Res.GetString("C1CmdPassword.Category")
		C1CmdPassword.ImageIndex = 26
		C1CmdPassword.Name = "C1CmdPassword"
		C1CmdPassword.Shortcut = CType(Res.GetObject("C1CmdPassword.Shortcut"), System.Windows.Forms.Shortcut)
		C1CmdPassword.Text = Res.GetString("C1CmdPassword.Text")
		C1CmdPassword.ToolTipText = Res.GetString("C1CmdPassword.ToolTipText")
		'
		'C1CommandLink48
		'
        C1CommandLink48.Command = Me.C1CmdForm
        C1CommandLink48.Text = Res.GetString("C1CommandLink48.Text")
		'
		'C1CmdForm
		'
        C1CmdForm.Category = Res.GetString("C1CmdForm.Category")
		C1CmdForm.ImageIndex = 21
		C1CmdForm.Name = "C1CmdForm"

    End Sub

#End Region

End Class
