Partial Public Class FormField
	Inherits System.Windows.Forms.Form
	'NOTE: the following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormField))
        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'CheckBoxCheck
        '
        Me.CheckBoxCheck.AccessibleDescription = resources.GetString("CheckBoxCheck.AccessibleDescription")
        Me.CheckBoxCheck.AccessibleName = resources.GetString("CheckBoxCheck.AccessibleName")
        Me.CheckBoxCheck.Anchor = CType(resources.GetObject("CheckBoxCheck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.CheckBoxCheck.Appearance = CType(resources.GetObject("CheckBoxCheck.Appearance"), System.Windows.Forms.Appearance)
        Me.CheckBoxCheck.BackgroundImage = CType(resources.GetObject("CheckBoxCheck.BackgroundImage"), System.Drawing.Image)
        Me.CheckBoxCheck.CheckAlign = CType(resources.GetObject("CheckBoxCheck.CheckAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxCheck.Dock = CType(resources.GetObject("CheckBoxCheck.Dock"), System.Windows.Forms.DockStyle)
        Me.CheckBoxCheck.Enabled = CType(resources.GetObject("CheckBoxCheck.Enabled"), Boolean)
        Me.CheckBoxCheck.FlatStyle = CType(resources.GetObject("CheckBoxCheck.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.CheckBoxCheck.Font = CType(resources.GetObject("CheckBoxCheck.Font"), System.Drawing.Font)
        Me.CheckBoxCheck.Image = CType(resources.GetObject("CheckBoxCheck.Image"), System.Drawing.Image)
        Me.CheckBoxCheck.ImageAlign = CType(resources.GetObject("CheckBoxCheck.ImageAlign"), System.Drawing.ContentAlignment)
        Me.CheckBoxCheck.ImageIndex = CType(resources.GetObject("CheckBoxCheck.ImageIndex"), Integer)
        Me.CheckBoxCheck.ImeMode = CType(resources.GetObject("CheckBoxCheck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.CheckBoxCheck.Location = CType(resources.GetObject("CheckBoxCheck.Location"), System.Drawing.Point)
        Me.CheckBoxCheck.Name = "CheckBoxCheck"
        Me.CheckBoxCheck.RightToLeft = CType(resources.GetObject("CheckBoxCheck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.CheckBoxCheck.Size = CType(resources.GetObject("CheckBoxCheck.Size"), System.Drawing.Size)
        Me.CheckBoxCheck.TabIndex = CType(resources.GetObject("CheckBoxCheck.TabIndex"), Integer)
        Me.CheckBoxCheck.Text = resources.GetString("CheckBoxCheck.Text")
        Me.CheckBoxCheck.TextAlign = CType(resources.GetObject("CheckBoxCheck.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.CheckBoxCheck, resources.GetString("CheckBoxCheck.ToolTip"))
        Me.CheckBoxCheck.Visible = CType(resources.GetObject("CheckBoxCheck.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.TabGeneral, resources.GetString("TabGeneral.ToolTip"))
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
        Me.ToolTip1.SetToolTip(Me.LmTabGeneral1, resources.GetString("LmTabGeneral1.ToolTip"))
        Me.LmTabGeneral1.Visible = CType(resources.GetObject("LmTabGeneral1.Visible"), Boolean)
        '
        'ToolTip1
        '
        Me.ToolTip1.ShowAlways = True
        '
        'FormField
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
        Me.Name = "FormField"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabForm.ResumeLayout(False)
        Me.PanelTextField.ResumeLayout(False)
        Me.PanelButtonField.ResumeLayout(False)
        Me.PanelHiddenField.ResumeLayout(False)
        Me.PanelListField.ResumeLayout(False)
        Me.PanelComboField.ResumeLayout(False)
        Me.PanelRadioField.ResumeLayout(False)
        Me.PanelCheckField.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
