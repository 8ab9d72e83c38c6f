#Region "Option, Import"

Imports MellaRex

#End Region 'Option, Import

Partial Public Class FormField
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormField))
        '
        'RadioBoxSubmit
        '
        Me.RadioBoxSubmit.AccessibleDescription = resources.GetString("RadioBoxSubmit.AccessibleDescription")
        Me.RadioBoxSubmit.AccessibleName = resources.GetString("RadioBoxSubmit.AccessibleName")
        Me.RadioBoxSubmit.Anchor = CType(resources.GetObject("RadioBoxSubmit.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioBoxSubmit.Appearance = CType(resources.GetObject("RadioBoxSubmit.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioBoxSubmit.BackgroundImage = CType(resources.GetObject("RadioBoxSubmit.BackgroundImage"), System.Drawing.Image)
        Me.RadioBoxSubmit.CheckAlign = CType(resources.GetObject("RadioBoxSubmit.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioBoxSubmit.Checked = True
        Me.RadioBoxSubmit.Dock = CType(resources.GetObject("RadioBoxSubmit.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioBoxSubmit.Enabled = CType(resources.GetObject("RadioBoxSubmit.Enabled"), Boolean)
        Me.RadioBoxSubmit.FlatStyle = CType(resources.GetObject("RadioBoxSubmit.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioBoxSubmit.Font = CType(resources.GetObject("RadioBoxSubmit.Font"), System.Drawing.Font)
        Me.RadioBoxSubmit.Image = CType(resources.GetObject("RadioBoxSubmit.Image"), System.Drawing.Image)
        Me.RadioBoxSubmit.ImageAlign = CType(resources.GetObject("RadioBoxSubmit.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioBoxSubmit.ImageIndex = CType(resources.GetObject("RadioBoxSubmit.ImageIndex"), Integer)
        Me.RadioBoxSubmit.ImeMode = CType(resources.GetObject("RadioBoxSubmit.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioBoxSubmit.Location = CType(resources.GetObject("RadioBoxSubmit.Location"), System.Drawing.Point)
        Me.RadioBoxSubmit.Name = "RadioBoxSubmit"
        Me.RadioBoxSubmit.RightToLeft = CType(resources.GetObject("RadioBoxSubmit.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioBoxSubmit.Size = CType(resources.GetObject("RadioBoxSubmit.Size"), System.Drawing.Size)
        Me.RadioBoxSubmit.TabIndex = CType(resources.GetObject("RadioBoxSubmit.TabIndex"), Integer)
        Me.RadioBoxSubmit.TabStop = True
        Me.RadioBoxSubmit.Text = resources.GetString("RadioBoxSubmit.Text")
        Me.RadioBoxSubmit.TextAlign = CType(resources.GetObject("RadioBoxSubmit.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioBoxSubmit, resources.GetString("RadioBoxSubmit.ToolTip"))
        Me.RadioBoxSubmit.Visible = CType(resources.GetObject("RadioBoxSubmit.Visible"), Boolean)
        '
        'TextBoxInputButton
        '
        Me.TextBoxInputButton.AccessibleDescription = resources.GetString("TextBoxInputButton.AccessibleDescription")
        Me.TextBoxInputButton.AccessibleName = resources.GetString("TextBoxInputButton.AccessibleName")
        Me.TextBoxInputButton.Anchor = CType(resources.GetObject("TextBoxInputButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxInputButton.AutoSize = CType(resources.GetObject("TextBoxInputButton.AutoSize"), Boolean)
        Me.TextBoxInputButton.BackgroundImage = CType(resources.GetObject("TextBoxInputButton.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxInputButton.Dock = CType(resources.GetObject("TextBoxInputButton.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxInputButton.Enabled = CType(resources.GetObject("TextBoxInputButton.Enabled"), Boolean)
        Me.TextBoxInputButton.Font = CType(resources.GetObject("TextBoxInputButton.Font"), System.Drawing.Font)
        Me.TextBoxInputButton.ImeMode = CType(resources.GetObject("TextBoxInputButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxInputButton.Location = CType(resources.GetObject("TextBoxInputButton.Location"), System.Drawing.Point)
        Me.TextBoxInputButton.MaxLength = CType(resources.GetObject("TextBoxInputButton.MaxLength"), Integer)
        Me.TextBoxInputButton.Multiline = CType(resources.GetObject("TextBoxInputButton.Multiline"), Boolean)
        Me.TextBoxInputButton.Name = "TextBoxInputButton"
        Me.TextBoxInputButton.PasswordChar = CType(resources.GetObject("TextBoxInputButton.PasswordChar"), Char)
        Me.TextBoxInputButton.RightToLeft = CType(resources.GetObject("TextBoxInputButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxInputButton.ScrollBars = CType(resources.GetObject("TextBoxInputButton.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxInputButton.Size = CType(resources.GetObject("TextBoxInputButton.Size"), System.Drawing.Size)
        Me.TextBoxInputButton.TabIndex = CType(resources.GetObject("TextBoxInputButton.TabIndex"), Integer)
        Me.TextBoxInputButton.Text = resources.GetString("TextBoxInputButton.Text")
        Me.TextBoxInputButton.TextAlign = CType(resources.GetObject("TextBoxInputButton.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBoxInputButton, resources.GetString("TextBoxInputButton.ToolTip"))
        Me.TextBoxInputButton.Visible = CType(resources.GetObject("TextBoxInputButton.Visible"), Boolean)
        Me.TextBoxInputButton.WordWrap = CType(resources.GetObject("TextBoxInputButton.WordWrap"), Boolean)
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
        'PanelHiddenField
        '
        Me.PanelHiddenField.AccessibleDescription = resources.GetString("PanelHiddenField.AccessibleDescription")
        Me.PanelHiddenField.AccessibleName = resources.GetString("PanelHiddenField.AccessibleName")
        Me.PanelHiddenField.Anchor = CType(resources.GetObject("PanelHiddenField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelHiddenField.AutoScroll = CType(resources.GetObject("PanelHiddenField.AutoScroll"), Boolean)
        Me.PanelHiddenField.AutoScrollMargin = CType(resources.GetObject("PanelHiddenField.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelHiddenField.AutoScrollMinSize = CType(resources.GetObject("PanelHiddenField.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelHiddenField.BackgroundImage = CType(resources.GetObject("PanelHiddenField.BackgroundImage"), System.Drawing.Image)
        Me.PanelHiddenField.Controls.Add(Me.TextBoxHidden)
        Me.PanelHiddenField.Controls.Add(Me.Label3)
        Me.PanelHiddenField.Dock = CType(resources.GetObject("PanelHiddenField.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelHiddenField.Enabled = CType(resources.GetObject("PanelHiddenField.Enabled"), Boolean)
        Me.PanelHiddenField.Font = CType(resources.GetObject("PanelHiddenField.Font"), System.Drawing.Font)
        Me.PanelHiddenField.ImeMode = CType(resources.GetObject("PanelHiddenField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelHiddenField.Location = CType(resources.GetObject("PanelHiddenField.Location"), System.Drawing.Point)
        Me.PanelHiddenField.Name = "PanelHiddenField"
        Me.PanelHiddenField.RightToLeft = CType(resources.GetObject("PanelHiddenField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelHiddenField.Size = CType(resources.GetObject("PanelHiddenField.Size"), System.Drawing.Size)
        Me.PanelHiddenField.TabIndex = CType(resources.GetObject("PanelHiddenField.TabIndex"), Integer)
        Me.PanelHiddenField.Text = resources.GetString("PanelHiddenField.Text")
        Me.ToolTip1.SetToolTip(Me.PanelHiddenField, resources.GetString("PanelHiddenField.ToolTip"))
        Me.PanelHiddenField.Visible = CType(resources.GetObject("PanelHiddenField.Visible"), Boolean)
        '
        'TextBoxHidden
        '
        Me.TextBoxHidden.AccessibleDescription = resources.GetString("TextBoxHidden.AccessibleDescription")
        Me.TextBoxHidden.AccessibleName = resources.GetString("TextBoxHidden.AccessibleName")
        Me.TextBoxHidden.Anchor = CType(resources.GetObject("TextBoxHidden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxHidden.AutoSize = CType(resources.GetObject("TextBoxHidden.AutoSize"), Boolean)
        Me.TextBoxHidden.BackgroundImage = CType(resources.GetObject("TextBoxHidden.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxHidden.Dock = CType(resources.GetObject("TextBoxHidden.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxHidden.Enabled = CType(resources.GetObject("TextBoxHidden.Enabled"), Boolean)
        Me.TextBoxHidden.Font = CType(resources.GetObject("TextBoxHidden.Font"), System.Drawing.Font)
        Me.TextBoxHidden.ImeMode = CType(resources.GetObject("TextBoxHidden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxHidden.Location = CType(resources.GetObject("TextBoxHidden.Location"), System.Drawing.Point)
        Me.TextBoxHidden.MaxLength = CType(resources.GetObject("TextBoxHidden.MaxLength"), Integer)
        Me.TextBoxHidden.Multiline = CType(resources.GetObject("TextBoxHidden.Multiline"), Boolean)
        Me.TextBoxHidden.Name = "TextBoxHidden"
        Me.TextBoxHidden.PasswordChar = CType(resources.GetObject("TextBoxHidden.PasswordChar"), Char)
        Me.TextBoxHidden.RightToLeft = CType(resources.GetObject("TextBoxHidden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxHidden.ScrollBars = CType(resources.GetObject("TextBoxHidden.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxHidden.Size = CType(resources.GetObject("TextBoxHidden.Size"), System.Drawing.Size)
        Me.TextBoxHidden.TabIndex = CType(resources.GetObject("TextBoxHidden.TabIndex"), Integer)
        Me.TextBoxHidden.Text = resources.GetString("TextBoxHidden.Text")
        Me.TextBoxHidden.TextAlign = CType(resources.GetObject("TextBoxHidden.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBoxHidden, resources.GetString("TextBoxHidden.ToolTip"))
        Me.TextBoxHidden.Visible = CType(resources.GetObject("TextBoxHidden.Visible"), Boolean)
        Me.TextBoxHidden.WordWrap = CType(resources.GetObject("TextBoxHidden.WordWrap"), Boolean)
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
        'PanelListField
        '
        Me.PanelListField.AccessibleDescription = resources.GetString("PanelListField.AccessibleDescription")
        Me.PanelListField.AccessibleName = resources.GetString("PanelListField.AccessibleName")
        Me.PanelListField.Anchor = CType(resources.GetObject("PanelListField.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelListField.AutoScroll = CType(resources.GetObject("PanelListField.AutoScroll"), Boolean)
        Me.PanelListField.AutoScrollMargin = CType(resources.GetObject("PanelListField.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelListField.AutoScrollMinSize = CType(resources.GetObject("PanelListField.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelListField.BackgroundImage = CType(resources.GetObject("PanelListField.BackgroundImage"), System.Drawing.Image)
        Me.PanelListField.Controls.Add(Me.Label11)
        Me.PanelListField.Controls.Add(Me.ButListBoxDown)
        Me.PanelListField.Controls.Add(Me.ButListBoxUp)
        Me.PanelListField.Controls.Add(Me.TextBoxListSize)
        Me.PanelListField.Controls.Add(Me.Label10)
        Me.PanelListField.Controls.Add(Me.CheckBoxListMultipleSelection)
        Me.PanelListField.Controls.Add(Me.ButModItemListbox)
        Me.PanelListField.Controls.Add(Me.ButDelItemListbox)
        Me.PanelListField.Controls.Add(Me.ButAddItemListbox)
        Me.PanelListField.Controls.Add(Me.CheckedListBoxListBox)
        Me.PanelListField.Controls.Add(Me.Label7)
        Me.PanelListField.Dock = CType(resources.GetObject("PanelListField.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelListField.Enabled = CType(resources.GetObject("PanelListField.Enabled"), Boolean)
        Me.PanelListField.Font = CType(resources.GetObject("PanelListField.Font"), System.Drawing.Font)
        Me.PanelListField.ImeMode = CType(resources.GetObject("PanelListField.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelListField.Location = CType(resources.GetObject("PanelListField.Location"), System.Drawing.Point)
        Me.PanelListField.Name = "PanelListField"
        Me.PanelListField.RightToLeft = CType(resources.GetObject("PanelListField.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelListField.Size = CType(resources.GetObject("PanelListField.Size"), System.Drawing.Size)
        Me.PanelListField.TabIndex = CType(resources.GetObject("PanelListField.TabIndex"), Integer)
        Me.PanelListField.Text = resources.GetString("PanelListField.Text")
        Me.ToolTip1.SetToolTip(Me.PanelListField, resources.GetString("PanelListField.ToolTip"))
        Me.PanelListField.Visible = CType(resources.GetObject("PanelListField.Visible"), Boolean)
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
        'ButListBoxDown
        '
        Me.ButListBoxDown.AccessibleDescription = resources.GetString("ButListBoxDown.AccessibleDescription")
        Me.ButListBoxDown.AccessibleName = resources.GetString("ButListBoxDown.AccessibleName")
        Me.ButListBoxDown.Anchor = CType(resources.GetObject("ButListBoxDown.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButListBoxDown.BackgroundImage = CType(resources.GetObject("ButListBoxDown.BackgroundImage"), System.Drawing.Image)
        Me.ButListBoxDown.Dock = CType(resources.GetObject("ButListBoxDown.Dock"), System.Windows.Forms.DockStyle)
        Me.ButListBoxDown.Enabled = CType(resources.GetObject("ButListBoxDown.Enabled"), Boolean)
        Me.ButListBoxDown.FlatStyle = CType(resources.GetObject("ButListBoxDown.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButListBoxDown.Font = CType(resources.GetObject("ButListBoxDown.Font"), System.Drawing.Font)
        Me.ButListBoxDown.Image = CType(resources.GetObject("ButListBoxDown.Image"), System.Drawing.Image)
        Me.ButListBoxDown.ImageAlign = CType(resources.GetObject("ButListBoxDown.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButListBoxDown.ImageIndex = CType(resources.GetObject("ButListBoxDown.ImageIndex"), Integer)
        Me.ButListBoxDown.ImageList = Me.ImageUtilList
        Me.ButListBoxDown.ImeMode = CType(resources.GetObject("ButListBoxDown.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButListBoxDown.Location = CType(resources.GetObject("ButListBoxDown.Location"), System.Drawing.Point)
        Me.ButListBoxDown.Name = "ButListBoxDown"
        Me.ButListBoxDown.RightToLeft = CType(resources.GetObject("ButListBoxDown.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButListBoxDown.Size = CType(resources.GetObject("ButListBoxDown.Size"), System.Drawing.Size)
        Me.ButListBoxDown.TabIndex = CType(resources.GetObject("ButListBoxDown.TabIndex"), Integer)
        Me.ButListBoxDown.Text = resources.GetString("ButListBoxDown.Text")
        Me.ButListBoxDown.TextAlign = CType(resources.GetObject("ButListBoxDown.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButListBoxDown, resources.GetString("ButListBoxDown.ToolTip"))
        Me.ButListBoxDown.Visible = CType(resources.GetObject("ButListBoxDown.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'ButListBoxUp
        '
        Me.ButListBoxUp.AccessibleDescription = resources.GetString("ButListBoxUp.AccessibleDescription")
        Me.ButListBoxUp.AccessibleName = resources.GetString("ButListBoxUp.AccessibleName")
        Me.ButListBoxUp.Anchor = CType(resources.GetObject("ButListBoxUp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButListBoxUp.BackgroundImage = CType(resources.GetObject("ButListBoxUp.BackgroundImage"), System.Drawing.Image)
        Me.ButListBoxUp.Dock = CType(resources.GetObject("ButListBoxUp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButListBoxUp.Enabled = CType(resources.GetObject("ButListBoxUp.Enabled"), Boolean)
        Me.ButListBoxUp.FlatStyle = CType(resources.GetObject("ButListBoxUp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButListBoxUp.Font = CType(resources.GetObject("ButListBoxUp.Font"), System.Drawing.Font)
        Me.ButListBoxUp.Image = CType(resources.GetObject("ButListBoxUp.Image"), System.Drawing.Image)
        Me.ButListBoxUp.ImageAlign = CType(resources.GetObject("ButListBoxUp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButListBoxUp.ImageIndex = CType(resources.GetObject("ButListBoxUp.ImageIndex"), Integer)
        Me.ButListBoxUp.ImageList = Me.ImageUtilList
        Me.ButListBoxUp.ImeMode = CType(resources.GetObject("ButListBoxUp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButListBoxUp.Location = CType(resources.GetObject("ButListBoxUp.Location"), System.Drawing.Point)
        Me.ButListBoxUp.Name = "ButListBoxUp"
        Me.ButListBoxUp.RightToLeft = CType(resources.GetObject("ButListBoxUp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButListBoxUp.Size = CType(resources.GetObject("ButListBoxUp.Size"), System.Drawing.Size)
        Me.ButListBoxUp.TabIndex = CType(resources.GetObject("ButListBoxUp.TabIndex"), Integer)
        Me.ButListBoxUp.Text = resources.GetString("ButListBoxUp.Text")
        Me.ButListBoxUp.TextAlign = CType(resources.GetObject("ButListBoxUp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButListBoxUp, resources.GetString("ButListBoxUp.ToolTip"))
        Me.ButListBoxUp.Visible = CType(resources.GetObject("ButListBoxUp.Visible"), Boolean)
        '
        'TextBoxListSize
        '
        Me.TextBoxListSize.AccessibleDescription = resources.GetString("TextBoxListSize.AccessibleDescription")
        Me.TextBoxListSize.AccessibleName = resources.GetString("TextBoxListSize.AccessibleName")
        Me.TextBoxListSize.Anchor = CType(resources.GetObject("TextBoxListSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextBoxListSize.AutoSize = CType(resources.GetObject("TextBoxListSize.AutoSize"), Boolean)
        Me.TextBoxListSize.BackgroundImage = CType(resources.GetObject("TextBoxListSize.BackgroundImage"), System.Drawing.Image)
        Me.TextBoxListSize.Dock = CType(resources.GetObject("TextBoxListSize.Dock"), System.Windows.Forms.DockStyle)
        Me.TextBoxListSize.Enabled = CType(resources.GetObject("TextBoxListSize.Enabled"), Boolean)
        Me.TextBoxListSize.Font = CType(resources.GetObject("TextBoxListSize.Font"), System.Drawing.Font)
        Me.TextBoxListSize.ImeMode = CType(resources.GetObject("TextBoxListSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextBoxListSize.Location = CType(resources.GetObject("TextBoxListSize.Location"), System.Drawing.Point)
        Me.TextBoxListSize.MaxLength = CType(resources.GetObject("TextBoxListSize.MaxLength"), Integer)
        Me.TextBoxListSize.Multiline = CType(resources.GetObject("TextBoxListSize.Multiline"), Boolean)
        Me.TextBoxListSize.Name = "TextBoxListSize"
        Me.TextBoxListSize.PasswordChar = CType(resources.GetObject("TextBoxListSize.PasswordChar"), Char)
        Me.TextBoxListSize.RightToLeft = CType(resources.GetObject("TextBoxListSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextBoxListSize.ScrollBars = CType(resources.GetObject("TextBoxListSize.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextBoxListSize.Size = CType(resources.GetObject("TextBoxListSize.Size"), System.Drawing.Size)
        Me.TextBoxListSize.TabIndex = CType(resources.GetObject("TextBoxListSize.TabIndex"), Integer)
        Me.TextBoxListSize.Text = resources.GetString("TextBoxListSize.Text")
        Me.TextBoxListSize.TextAlign = CType(resources.GetObject("TextBoxListSize.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.TextBoxListSize, resources.GetString("TextBoxListSize.ToolTip"))
        Me.TextBoxListSize.Visible = CType(resources.GetObject("TextBoxListSize.Visible"), Boolean)
        Me.TextBoxListSize.WordWrap = CType(resources.GetObject("TextBoxListSize.WordWrap"), Boolean)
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
        'CheckBoxListMultipleSelection
        '
        Me.CheckBoxListMultipleSelection.AccessibleDescription = resources.GetString("CheckBoxListMultipleSelection.AccessibleDescription")
        Me.CheckBoxListMultipleSelection.AccessibleName = resources.GetString("CheckBoxListMultipleSelection.AccessibleName")
        Me.CheckBoxListMultipleSelection.Anchor = CType(resources.GetObject("CheckBoxListMultipleSelection.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxListMultipleSelection.Appearance = CType(resources.GetObject("CheckBoxListMultipleSelection.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxListMultipleSelection.BackgroundImage = CType(resources.GetObject("CheckBoxListMultipleSelection.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxListMultipleSelection.CheckAlign = CType(resources.GetObject("CheckBoxListMultipleSelection.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxListMultipleSelection.Dock = CType(resources.GetObject("CheckBoxListMultipleSelection.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxListMultipleSelection.Enabled = CType(resources.GetObject("CheckBoxListMultipleSelection.Enabled"), Boolean)
        Me.CheckBoxListMultipleSelection.FlatStyle = CType(resources.GetObject("CheckBoxListMultipleSelection.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxListMultipleSelection.Font = CType(resources.GetObject("CheckBoxListMultipleSelection.Font"), System.Drawing.Font)
        Me.CheckBoxListMultipleSelection.Image = CType(resources.GetObject("CheckBoxListMultipleSelection.Image"), System.Drawing.Image)
        Me.CheckBoxListMultipleSelection.ImageAlign = CType(resources.GetObject("CheckBoxListMultipleSelection.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxListMultipleSelection.ImageIndex = CType(resources.GetObject("CheckBoxListMultipleSelection.ImageIndex"), Integer)
        Me.CheckBoxListMultipleSelection.ImeMode = CType(resources.GetObject("CheckBoxListMultipleSelection.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxListMultipleSelection.Location = CType(resources.GetObject("CheckBoxListMultipleSelection.Location"), System.Drawing.Point)
        Me.CheckBoxListMultipleSelection.Name = "CheckBoxListMultipleSelection"
        Me.CheckBoxListMultipleSelection.RightToLeft = CType(resources.GetObject("CheckBoxListMultipleSelection.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxListMultipleSelection.Size = CType(resources.GetObject("CheckBoxListMultipleSelection.Size"), System.Drawing.Size)
        Me.CheckBoxListMultipleSelection.TabIndex = CType(resources.GetObject("CheckBoxListMultipleSelection.TabIndex"), Integer)
        Me.CheckBoxListMultipleSelection.Text = resources.GetString("CheckBoxListMultipleSelection.Text")
        Me.CheckBoxListMultipleSelection.TextAlign = CType(resources.GetObject("CheckBoxListMultipleSelection.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckBoxListMultipleSelection, resources.GetString("CheckBoxListMultipleSelection.ToolTip"))
        Me.CheckBoxListMultipleSelection.Visible = CType(resources.GetObject("CheckBoxListMultipleSelection.Visible"), Boolean)
        '
        'ButModItemListbox
        '
        Me.ButModItemListbox.AccessibleDescription = resources.GetString("ButModItemListbox.AccessibleDescription")
        Me.ButModItemListbox.AccessibleName = resources.GetString("ButModItemListbox.AccessibleName")
        Me.ButModItemListbox.Anchor = CType(resources.GetObject("ButModItemListbox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButModItemListbox.BackgroundImage = CType(resources.GetObject("ButModItemListbox.BackgroundImage"), System.Drawing.Image)
        Me.ButModItemListbox.Dock = CType(resources.GetObject("ButModItemListbox.Dock"), System.Windows.Forms.DockStyle)
        Me.ButModItemListbox.Enabled = CType(resources.GetObject("ButModItemListbox.Enabled"), Boolean)
        Me.ButModItemListbox.FlatStyle = CType(resources.GetObject("ButModItemListbox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButModItemListbox.Font = CType(resources.GetObject("ButModItemListbox.Font"), System.Drawing.Font)
        Me.ButModItemListbox.Image = CType(resources.GetObject("ButModItemListbox.Image"), System.Drawing.Image)
        Me.ButModItemListbox.ImageAlign = CType(resources.GetObject("ButModItemListbox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButModItemListbox.ImageIndex = CType(resources.GetObject("ButModItemListbox.ImageIndex"), Integer)
        Me.ButModItemListbox.ImageList = Me.ImageUtilList
        Me.ButModItemListbox.ImeMode = CType(resources.GetObject("ButModItemListbox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButModItemListbox.Location = CType(resources.GetObject("ButModItemListbox.Location"), System.Drawing.Point)
        Me.ButModItemListbox.Name = "ButModItemListbox"
        Me.ButModItemListbox.RightToLeft = CType(resources.GetObject("ButModItemListbox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButModItemListbox.Size = CType(resources.GetObject("ButModItemListbox.Size"), System.Drawing.Size)
        Me.ButModItemListbox.TabIndex = CType(resources.GetObject("ButModItemListbox.TabIndex"), Integer)
        Me.ButModItemListbox.Text = resources.GetString("ButModItemListbox.Text")
        Me.ButModItemListbox.TextAlign = CType(resources.GetObject("ButModItemListbox.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButModItemListbox, resources.GetString("ButModItemListbox.ToolTip"))
        Me.ButModItemListbox.Visible = CType(resources.GetObject("ButModItemListbox.Visible"), Boolean)
        '
        'ButDelItemListbox
        '
        Me.ButDelItemListbox.AccessibleDescription = resources.GetString("ButDelItemListbox.AccessibleDescription")
        Me.ButDelItemListbox.AccessibleName = resources.GetString("ButDelItemListbox.AccessibleName")
        Me.ButDelItemListbox.Anchor = CType(resources.GetObject("ButDelItemListbox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButDelItemListbox.BackgroundImage = CType(resources.GetObject("ButDelItemListbox.BackgroundImage"), System.Drawing.Image)
        Me.ButDelItemListbox.Dock = CType(resources.GetObject("ButDelItemListbox.Dock"), System.Windows.Forms.DockStyle)
        Me.ButDelItemListbox.Enabled = CType(resources.GetObject("ButDelItemListbox.Enabled"), Boolean)
        Me.ButDelItemListbox.FlatStyle = CType(resources.GetObject("ButDelItemListbox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButDelItemListbox.Font = CType(resources.GetObject("ButDelItemListbox.Font"), System.Drawing.Font)
        Me.ButDelItemListbox.Image = CType(resources.GetObject("ButDelItemListbox.Image"), System.Drawing.Image)
        Me.ButDelItemListbox.ImageAlign = CType(resources.GetObject("ButDelItemListbox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButDelItemListbox.ImageIndex = CType(resources.GetObject("ButDelItemListbox.ImageIndex"), Integer)
        Me.ButDelItemListbox.ImageList = Me.ImageUtilList
        Me.ButDelItemListbox.ImeMode = CType(resources.GetObject("ButDelItemListbox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButDelItemListbox.Location = CType(resources.GetObject("ButDelItemListbox.Location"), System.Drawing.Point)
        Me.ButDelItemListbox.Name = "ButDelItemListbox"
        Me.ButDelItemListbox.RightToLeft = CType(resources.GetObject("ButDelItemListbox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButDelItemListbox.Size = CType(resources.GetObject("ButDelItemListbox.Size"), System.Drawing.Size)
        Me.ButDelItemListbox.TabIndex = CType(resources.GetObject("ButDelItemListbox.TabIndex"), Integer)
        Me.ButDelItemListbox.Text = resources.GetString("ButDelItemListbox.Text")
        Me.ButDelItemListbox.TextAlign = CType(resources.GetObject("ButDelItemListbox.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButDelItemListbox, resources.GetString("ButDelItemListbox.ToolTip"))
        Me.ButDelItemListbox.Visible = CType(resources.GetObject("ButDelItemListbox.Visible"), Boolean)
        '
        'ButAddItemListbox
        '
        Me.ButAddItemListbox.AccessibleDescription = resources.GetString("ButAddItemListbox.AccessibleDescription")
        Me.ButAddItemListbox.AccessibleName = resources.GetString("ButAddItemListbox.AccessibleName")
        Me.ButAddItemListbox.Anchor = CType(resources.GetObject("ButAddItemListbox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButAddItemListbox.BackgroundImage = CType(resources.GetObject("ButAddItemListbox.BackgroundImage"), System.Drawing.Image)
        Me.ButAddItemListbox.Dock = CType(resources.GetObject("ButAddItemListbox.Dock"), System.Windows.Forms.DockStyle)
        Me.ButAddItemListbox.Enabled = CType(resources.GetObject("ButAddItemListbox.Enabled"), Boolean)
        Me.ButAddItemListbox.FlatStyle = CType(resources.GetObject("ButAddItemListbox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButAddItemListbox.Font = CType(resources.GetObject("ButAddItemListbox.Font"), System.Drawing.Font)
        Me.ButAddItemListbox.Image = CType(resources.GetObject("ButAddItemListbox.Image"), System.Drawing.Image)
        Me.ButAddItemListbox.ImageAlign = CType(resources.GetObject("ButAddItemListbox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButAddItemListbox.ImageIndex = CType(resources.GetObject("ButAddItemListbox.ImageIndex"), Integer)
        Me.ButAddItemListbox.ImageList = Me.ImageUtilList
        Me.ButAddItemListbox.ImeMode = CType(resources.GetObject("ButAddItemListbox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButAddItemListbox.Location = CType(resources.GetObject("ButAddItemListbox.Location"), System.Drawing.Point)
        Me.ButAddItemListbox.Name = "ButAddItemListbox"
        Me.ButAddItemListbox.RightToLeft = CType(resources.GetObject("ButAddItemListbox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButAddItemListbox.Size = CType(resources.GetObject("ButAddItemListbox.Size"), System.Drawing.Size)
        Me.ButAddItemListbox.TabIndex = CType(resources.GetObject("ButAddItemListbox.TabIndex"), Integer)
        Me.ButAddItemListbox.Text = resources.GetString("ButAddItemListbox.Text")
        Me.ButAddItemListbox.TextAlign = CType(resources.GetObject("ButAddItemListbox.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButAddItemListbox, resources.GetString("ButAddItemListbox.ToolTip"))
        Me.ButAddItemListbox.Visible = CType(resources.GetObject("ButAddItemListbox.Visible"), Boolean)
        '
        'CheckedListBoxListBox
        '
        Me.CheckedListBoxListBox.AccessibleDescription = resources.GetString("CheckedListBoxListBox.AccessibleDescription")
        Me.CheckedListBoxListBox.AccessibleName = resources.GetString("CheckedListBoxListBox.AccessibleName")
    End Sub

#End Region 'Windows Form Designer generated code

End Class
