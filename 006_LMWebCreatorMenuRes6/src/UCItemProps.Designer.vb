<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCItemProps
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine9 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine10 As LMUtilRes6.LMShadowLine
    Friend WithEvents UCLabelPropsNormal As UCLabelProps
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents UCLabelPropsMouseOver As UCLabelProps
    Friend WithEvents LmShadowLine5 As LMUtilRes6.LMShadowLine
    Friend WithEvents UCTextPropsNormal As UCTextProps
    Friend WithEvents UCImagePropsNormal As UCImageProps
    Friend WithEvents UCTextPropsMouseOver As UCTextProps
    Friend WithEvents UCImagePropsMouseOver As UCImageProps
    Friend WithEvents chkSameStyle As System.Windows.Forms.CheckBox
    Friend WithEvents chkSameLook As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCItemProps))
        Me.TabControl2 = New System.Windows.Forms.TabControl
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.LmShadowLine9 = New LMUtilRes6.LMShadowLine
        Me.Label5 = New System.Windows.Forms.Label
        Me.LmShadowLine10 = New LMUtilRes6.LMShadowLine
        Me.UCLabelPropsNormal = New UCLabelProps
        Me.UCImagePropsNormal = New UCImageProps
        Me.UCTextPropsNormal = New UCTextProps
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.chkSameLook = New System.Windows.Forms.CheckBox
        Me.chkSameStyle = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
        Me.Label36 = New System.Windows.Forms.Label
        Me.UCLabelPropsMouseOver = New UCLabelProps
        Me.LmShadowLine5 = New LMUtilRes6.LMShadowLine
        Me.UCImagePropsMouseOver = New UCImageProps
        Me.UCTextPropsMouseOver = New UCTextProps
        Me.TabControl2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl2
        '
        Me.TabControl2.AccessibleDescription = resources.GetString("TabControl2.AccessibleDescription")
        Me.TabControl2.AccessibleName = resources.GetString("TabControl2.AccessibleName")
        Me.TabControl2.Alignment = CType(resources.GetObject("TabControl2.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl2.Anchor = CType(resources.GetObject("TabControl2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl2.Appearance = CType(resources.GetObject("TabControl2.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl2.BackgroundImage = CType(resources.GetObject("TabControl2.BackgroundImage"), System.Drawing.Image)
        Me.TabControl2.Controls.Add(Me.TabPage6)
        Me.TabControl2.Controls.Add(Me.TabPage7)
        Me.TabControl2.Dock = CType(resources.GetObject("TabControl2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl2.Enabled = CType(resources.GetObject("TabControl2.Enabled"), Boolean)
        Me.TabControl2.Font = CType(resources.GetObject("TabControl2.Font"), System.Drawing.Font)
        Me.TabControl2.ImeMode = CType(resources.GetObject("TabControl2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl2.ItemSize = CType(resources.GetObject("TabControl2.ItemSize"), System.Drawing.Size)
        Me.TabControl2.Location = CType(resources.GetObject("TabControl2.Location"), System.Drawing.Point)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Padding = CType(resources.GetObject("TabControl2.Padding"), System.Drawing.Point)
        Me.TabControl2.RightToLeft = CType(resources.GetObject("TabControl2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.ShowToolTips = CType(resources.GetObject("TabControl2.ShowToolTips"), Boolean)
        Me.TabControl2.Size = CType(resources.GetObject("TabControl2.Size"), System.Drawing.Size)
        Me.TabControl2.TabIndex = CType(resources.GetObject("TabControl2.TabIndex"), Integer)
        Me.TabControl2.Text = resources.GetString("TabControl2.Text")
        Me.TabControl2.Visible = CType(resources.GetObject("TabControl2.Visible"), Boolean)
        '
        'TabPage6
        '
        Me.TabPage6.AccessibleDescription = resources.GetString("TabPage6.AccessibleDescription")
        Me.TabPage6.AccessibleName = resources.GetString("TabPage6.AccessibleName")
        Me.TabPage6.Anchor = CType(resources.GetObject("TabPage6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage6.AutoScroll = CType(resources.GetObject("TabPage6.AutoScroll"), Boolean)
        Me.TabPage6.AutoScrollMargin = CType(resources.GetObject("TabPage6.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage6.AutoScrollMinSize = CType(resources.GetObject("TabPage6.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage6.BackgroundImage = CType(resources.GetObject("TabPage6.BackgroundImage"), System.Drawing.Image)
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.LmShadowLine9)
        Me.TabPage6.Controls.Add(Me.Label5)
        Me.TabPage6.Controls.Add(Me.LmShadowLine10)
        Me.TabPage6.Controls.Add(Me.UCLabelPropsNormal)
        Me.TabPage6.Controls.Add(Me.UCImagePropsNormal)
        Me.TabPage6.Controls.Add(Me.UCTextPropsNormal)
        Me.TabPage6.Dock = CType(resources.GetObject("TabPage6.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage6.Enabled = CType(resources.GetObject("TabPage6.Enabled"), Boolean)
        Me.TabPage6.Font = CType(resources.GetObject("TabPage6.Font"), System.Drawing.Font)
        Me.TabPage6.ImageIndex = CType(resources.GetObject("TabPage6.ImageIndex"), Integer)
        Me.TabPage6.ImeMode = CType(resources.GetObject("TabPage6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage6.Location = CType(resources.GetObject("TabPage6.Location"), System.Drawing.Point)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.RightToLeft = CType(resources.GetObject("TabPage6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage6.Size = CType(resources.GetObject("TabPage6.Size"), System.Drawing.Size)
        Me.TabPage6.TabIndex = CType(resources.GetObject("TabPage6.TabIndex"), Integer)
        Me.TabPage6.Text = resources.GetString("TabPage6.Text")
        Me.TabPage6.ToolTipText = resources.GetString("TabPage6.ToolTipText")
        Me.TabPage6.Visible = CType(resources.GetObject("TabPage6.Visible"), Boolean)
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
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'LmShadowLine9
        '
        Me.LmShadowLine9.AccessibleDescription = resources.GetString("LmShadowLine9.AccessibleDescription")
        Me.LmShadowLine9.AccessibleName = resources.GetString("LmShadowLine9.AccessibleName")
        Me.LmShadowLine9.Anchor = CType(resources.GetObject("LmShadowLine9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine9.AutoScroll = CType(resources.GetObject("LmShadowLine9.AutoScroll"), Boolean)
        Me.LmShadowLine9.AutoScrollMargin = CType(resources.GetObject("LmShadowLine9.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine9.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine9.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine9.BackgroundImage = CType(resources.GetObject("LmShadowLine9.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine9.Dock = CType(resources.GetObject("LmShadowLine9.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine9.Enabled = CType(resources.GetObject("LmShadowLine9.Enabled"), Boolean)
        Me.LmShadowLine9.Font = CType(resources.GetObject("LmShadowLine9.Font"), System.Drawing.Font)
        Me.LmShadowLine9.ImeMode = CType(resources.GetObject("LmShadowLine9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine9.Location = CType(resources.GetObject("LmShadowLine9.Location"), System.Drawing.Point)
        Me.LmShadowLine9.Name = "LmShadowLine9"
        Me.LmShadowLine9.RightToLeft = CType(resources.GetObject("LmShadowLine9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine9.Size = CType(resources.GetObject("LmShadowLine9.Size"), System.Drawing.Size)
        Me.LmShadowLine9.TabIndex = CType(resources.GetObject("LmShadowLine9.TabIndex"), Integer)
        Me.LmShadowLine9.TabStop = False
        Me.LmShadowLine9.Visible = CType(resources.GetObject("LmShadowLine9.Visible"), Boolean)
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
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'LmShadowLine10
        '
        Me.LmShadowLine10.AccessibleDescription = resources.GetString("LmShadowLine10.AccessibleDescription")
        Me.LmShadowLine10.AccessibleName = resources.GetString("LmShadowLine10.AccessibleName")
        Me.LmShadowLine10.Anchor = CType(resources.GetObject("LmShadowLine10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine10.AutoScroll = CType(resources.GetObject("LmShadowLine10.AutoScroll"), Boolean)
        Me.LmShadowLine10.AutoScrollMargin = CType(resources.GetObject("LmShadowLine10.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine10.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine10.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine10.BackgroundImage = CType(resources.GetObject("LmShadowLine10.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine10.Dock = CType(resources.GetObject("LmShadowLine10.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine10.Enabled = CType(resources.GetObject("LmShadowLine10.Enabled"), Boolean)
        Me.LmShadowLine10.Font = CType(resources.GetObject("LmShadowLine10.Font"), System.Drawing.Font)
        Me.LmShadowLine10.ImeMode = CType(resources.GetObject("LmShadowLine10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine10.Location = CType(resources.GetObject("LmShadowLine10.Location"), System.Drawing.Point)
        Me.LmShadowLine10.Name = "LmShadowLine10"
        Me.LmShadowLine10.RightToLeft = CType(resources.GetObject("LmShadowLine10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine10.Size = CType(resources.GetObject("LmShadowLine10.Size"), System.Drawing.Size)
        Me.LmShadowLine10.TabIndex = CType(resources.GetObject("LmShadowLine10.TabIndex"), Integer)
        Me.LmShadowLine10.TabStop = False
        Me.LmShadowLine10.Visible = CType(resources.GetObject("LmShadowLine10.Visible"), Boolean)
        '
        'UCLabelPropsNormal
        '
        Me.UCLabelPropsNormal.AccessibleDescription = resources.GetString("UCLabelPropsNormal.AccessibleDescription")
        Me.UCLabelPropsNormal.AccessibleName = resources.GetString("UCLabelPropsNormal.AccessibleName")
        Me.UCLabelPropsNormal.Anchor = CType(resources.GetObject("UCLabelPropsNormal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCLabelPropsNormal.AutoScroll = CType(resources.GetObject("UCLabelPropsNormal.AutoScroll"), Boolean)
        Me.UCLabelPropsNormal.AutoScrollMargin = CType(resources.GetObject("UCLabelPropsNormal.AutoScrollMargin"), System.Drawing.Size)
        Me.UCLabelPropsNormal.AutoScrollMinSize = CType(resources.GetObject("UCLabelPropsNormal.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCLabelPropsNormal.BackgroundImage = CType(resources.GetObject("UCLabelPropsNormal.BackgroundImage"), System.Drawing.Image)
        Me.UCLabelPropsNormal.Dock = CType(resources.GetObject("UCLabelPropsNormal.Dock"), System.Windows.Forms.DockStyle)
        Me.UCLabelPropsNormal.Enabled = CType(resources.GetObject("UCLabelPropsNormal.Enabled"), Boolean)
        Me.UCLabelPropsNormal.Font = CType(resources.GetObject("UCLabelPropsNormal.Font"), System.Drawing.Font)
        Me.UCLabelPropsNormal.ImeMode = CType(resources.GetObject("UCLabelPropsNormal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCLabelPropsNormal.Location = CType(resources.GetObject("UCLabelPropsNormal.Location"), System.Drawing.Point)
        Me.UCLabelPropsNormal.Name = "UCLabelPropsNormal"
        Me.UCLabelPropsNormal.RightToLeft = CType(resources.GetObject("UCLabelPropsNormal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCLabelPropsNormal.Size = CType(resources.GetObject("UCLabelPropsNormal.Size"), System.Drawing.Size)
        Me.UCLabelPropsNormal.TabIndex = CType(resources.GetObject("UCLabelPropsNormal.TabIndex"), Integer)
        Me.UCLabelPropsNormal.Visible = CType(resources.GetObject("UCLabelPropsNormal.Visible"), Boolean)
        '
        'UCImagePropsNormal
        '
        Me.UCImagePropsNormal.AccessibleDescription = resources.GetString("UCImagePropsNormal.AccessibleDescription")
        Me.UCImagePropsNormal.AccessibleName = resources.GetString("UCImagePropsNormal.AccessibleName")
        Me.UCImagePropsNormal.Anchor = CType(resources.GetObject("UCImagePropsNormal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCImagePropsNormal.AutoScroll = CType(resources.GetObject("UCImagePropsNormal.AutoScroll"), Boolean)
        Me.UCImagePropsNormal.AutoScrollMargin = CType(resources.GetObject("UCImagePropsNormal.AutoScrollMargin"), System.Drawing.Size)
        Me.UCImagePropsNormal.AutoScrollMinSize = CType(resources.GetObject("UCImagePropsNormal.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCImagePropsNormal.BackgroundImage = CType(resources.GetObject("UCImagePropsNormal.BackgroundImage"), System.Drawing.Image)
        Me.UCImagePropsNormal.Dock = CType(resources.GetObject("UCImagePropsNormal.Dock"), System.Windows.Forms.DockStyle)
        Me.UCImagePropsNormal.Enabled = CType(resources.GetObject("UCImagePropsNormal.Enabled"), Boolean)
        Me.UCImagePropsNormal.Font = CType(resources.GetObject("UCImagePropsNormal.Font"), System.Drawing.Font)
        Me.UCImagePropsNormal.ImeMode = CType(resources.GetObject("UCImagePropsNormal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCImagePropsNormal.Location = CType(resources.GetObject("UCImagePropsNormal.Location"), System.Drawing.Point)
        Me.UCImagePropsNormal.Name = "UCImagePropsNormal"
        Me.UCImagePropsNormal.RightToLeft = CType(resources.GetObject("UCImagePropsNormal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCImagePropsNormal.Size = CType(resources.GetObject("UCImagePropsNormal.Size"), System.Drawing.Size)
        Me.UCImagePropsNormal.TabIndex = CType(resources.GetObject("UCImagePropsNormal.TabIndex"), Integer)
        Me.UCImagePropsNormal.Visible = CType(resources.GetObject("UCImagePropsNormal.Visible"), Boolean)
        '
        'UCTextPropsNormal
        '
        Me.UCTextPropsNormal.AccessibleDescription = resources.GetString("UCTextPropsNormal.AccessibleDescription")
        Me.UCTextPropsNormal.AccessibleName = resources.GetString("UCTextPropsNormal.AccessibleName")
        Me.UCTextPropsNormal.Anchor = CType(resources.GetObject("UCTextPropsNormal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCTextPropsNormal.AutoScroll = CType(resources.GetObject("UCTextPropsNormal.AutoScroll"), Boolean)
        Me.UCTextPropsNormal.AutoScrollMargin = CType(resources.GetObject("UCTextPropsNormal.AutoScrollMargin"), System.Drawing.Size)
        Me.UCTextPropsNormal.AutoScrollMinSize = CType(resources.GetObject("UCTextPropsNormal.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCTextPropsNormal.BackgroundImage = CType(resources.GetObject("UCTextPropsNormal.BackgroundImage"), System.Drawing.Image)
        Me.UCTextPropsNormal.Dock = CType(resources.GetObject("UCTextPropsNormal.Dock"), System.Windows.Forms.DockStyle)
        Me.UCTextPropsNormal.Enabled = CType(resources.GetObject("UCTextPropsNormal.Enabled"), Boolean)
        Me.UCTextPropsNormal.Font = CType(resources.GetObject("UCTextPropsNormal.Font"), System.Drawing.Font)
        Me.UCTextPropsNormal.ImeMode = CType(resources.GetObject("UCTextPropsNormal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCTextPropsNormal.Location = CType(resources.GetObject("UCTextPropsNormal.Location"), System.Drawing.Point)
        Me.UCTextPropsNormal.Name = "UCTextPropsNormal"
        Me.UCTextPropsNormal.RightToLeft = CType(resources.GetObject("UCTextPropsNormal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCTextPropsNormal.Size = CType(resources.GetObject("UCTextPropsNormal.Size"), System.Drawing.Size)
        Me.UCTextPropsNormal.TabIndex = CType(resources.GetObject("UCTextPropsNormal.TabIndex"), Integer)
        Me.UCTextPropsNormal.Visible = CType(resources.GetObject("UCTextPropsNormal.Visible"), Boolean)
        '
        'TabPage7
        '
        Me.TabPage7.AccessibleDescription = resources.GetString("TabPage7.AccessibleDescription")
        Me.TabPage7.AccessibleName = resources.GetString("TabPage7.AccessibleName")
        Me.TabPage7.Anchor = CType(resources.GetObject("TabPage7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage7.AutoScroll = CType(resources.GetObject("TabPage7.AutoScroll"), Boolean)
        Me.TabPage7.AutoScrollMargin = CType(resources.GetObject("TabPage7.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage7.AutoScrollMinSize = CType(resources.GetObject("TabPage7.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage7.BackgroundImage = CType(resources.GetObject("TabPage7.BackgroundImage"), System.Drawing.Image)
        Me.TabPage7.Controls.Add(Me.chkSameLook)
        Me.TabPage7.Controls.Add(Me.chkSameStyle)
        Me.TabPage7.Controls.Add(Me.Label1)
        Me.TabPage7.Controls.Add(Me.LmShadowLine6)
        Me.TabPage7.Controls.Add(Me.Label36)
        Me.TabPage7.Controls.Add(Me.UCLabelPropsMouseOver)
        Me.TabPage7.Controls.Add(Me.LmShadowLine5)
        Me.TabPage7.Controls.Add(Me.UCImagePropsMouseOver)
        Me.TabPage7.Controls.Add(Me.UCTextPropsMouseOver)
        Me.TabPage7.Dock = CType(resources.GetObject("TabPage7.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage7.Enabled = CType(resources.GetObject("TabPage7.Enabled"), Boolean)
        Me.TabPage7.Font = CType(resources.GetObject("TabPage7.Font"), System.Drawing.Font)
        Me.TabPage7.ImageIndex = CType(resources.GetObject("TabPage7.ImageIndex"), Integer)
        Me.TabPage7.ImeMode = CType(resources.GetObject("TabPage7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage7.Location = CType(resources.GetObject("TabPage7.Location"), System.Drawing.Point)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.RightToLeft = CType(resources.GetObject("TabPage7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage7.Size = CType(resources.GetObject("TabPage7.Size"), System.Drawing.Size)
        Me.TabPage7.TabIndex = CType(resources.GetObject("TabPage7.TabIndex"), Integer)
        Me.TabPage7.Text = resources.GetString("TabPage7.Text")
        Me.TabPage7.ToolTipText = resources.GetString("TabPage7.ToolTipText")
        Me.TabPage7.Visible = CType(resources.GetObject("TabPage7.Visible"), Boolean)
        '
        'chkSameLook
        '
        Me.chkSameLook.AccessibleDescription = resources.GetString("chkSameLook.AccessibleDescription")
        Me.chkSameLook.AccessibleName = resources.GetString("chkSameLook.AccessibleName")
        Me.chkSameLook.Anchor = CType(resources.GetObject("chkSameLook.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkSameLook.Appearance = CType(resources.GetObject("chkSameLook.Appearance"), System.Windows.Forms.Appearance)
        Me.chkSameLook.BackgroundImage = CType(resources.GetObject("chkSameLook.BackgroundImage"), System.Drawing.Image)
        Me.chkSameLook.CheckAlign = CType(resources.GetObject("chkSameLook.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkSameLook.Checked = True
        Me.chkSameLook.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSameLook.Dock = CType(resources.GetObject("chkSameLook.Dock"), System.Windows.Forms.DockStyle)
        Me.chkSameLook.Enabled = CType(resources.GetObject("chkSameLook.Enabled"), Boolean)
        Me.chkSameLook.FlatStyle = CType(resources.GetObject("chkSameLook.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkSameLook.Font = CType(resources.GetObject("chkSameLook.Font"), System.Drawing.Font)
        Me.chkSameLook.Image = CType(resources.GetObject("chkSameLook.Image"), System.Drawing.Image)
        Me.chkSameLook.ImageAlign = CType(resources.GetObject("chkSameLook.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkSameLook.ImageIndex = CType(resources.GetObject("chkSameLook.ImageIndex"), Integer)
        Me.chkSameLook.ImeMode = CType(resources.GetObject("chkSameLook.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkSameLook.Location = CType(resources.GetObject("chkSameLook.Location"), System.Drawing.Point)
        Me.chkSameLook.Name = "chkSameLook"
        Me.chkSameLook.RightToLeft = CType(resources.GetObject("chkSameLook.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkSameLook.Size = CType(resources.GetObject("chkSameLook.Size"), System.Drawing.Size)
        Me.chkSameLook.TabIndex = CType(resources.GetObject("chkSameLook.TabIndex"), Integer)
        Me.chkSameLook.Text = resources.GetString("chkSameLook.Text")
        Me.chkSameLook.TextAlign = CType(resources.GetObject("chkSameLook.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkSameLook.Visible = CType(resources.GetObject("chkSameLook.Visible"), Boolean)
        '
        'chkSameStyle
        '
        Me.chkSameStyle.AccessibleDescription = resources.GetString("chkSameStyle.AccessibleDescription")
        Me.chkSameStyle.AccessibleName = resources.GetString("chkSameStyle.AccessibleName")
        Me.chkSameStyle.Anchor = CType(resources.GetObject("chkSameStyle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkSameStyle.Appearance = CType(resources.GetObject("chkSameStyle.Appearance"), System.Windows.Forms.Appearance)
        Me.chkSameStyle.BackgroundImage = CType(resources.GetObject("chkSameStyle.BackgroundImage"), System.Drawing.Image)
        Me.chkSameStyle.CheckAlign = CType(resources.GetObject("chkSameStyle.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkSameStyle.Checked = True
        Me.chkSameStyle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkSameStyle.Dock = CType(resources.GetObject("chkSameStyle.Dock"), System.Windows.Forms.DockStyle)
        Me.chkSameStyle.Enabled = CType(resources.GetObject("chkSameStyle.Enabled"), Boolean)
        Me.chkSameStyle.FlatStyle = CType(resources.GetObject("chkSameStyle.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkSameStyle.Font = CType(resources.GetObject("chkSameStyle.Font"), System.Drawing.Font)
        Me.chkSameStyle.Image = CType(resources.GetObject("chkSameStyle.Image"), System.Drawing.Image)
        Me.chkSameStyle.ImageAlign = CType(resources.GetObject("chkSameStyle.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkSameStyle.ImageIndex = CType(resources.GetObject("chkSameStyle.ImageIndex"), Integer)
        Me.chkSameStyle.ImeMode = CType(resources.GetObject("chkSameStyle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkSameStyle.Location = CType(resources.GetObject("chkSameStyle.Location"), System.Drawing.Point)
        Me.chkSameStyle.Name = "chkSameStyle"
        Me.chkSameStyle.RightToLeft = CType(resources.GetObject("chkSameStyle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkSameStyle.Size = CType(resources.GetObject("chkSameStyle.Size"), System.Drawing.Size)
        Me.chkSameStyle.TabIndex = CType(resources.GetObject("chkSameStyle.TabIndex"), Integer)
        Me.chkSameStyle.Text = resources.GetString("chkSameStyle.Text")
        Me.chkSameStyle.TextAlign = CType(resources.GetObject("chkSameStyle.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkSameStyle.Visible = CType(resources.GetObject("chkSameStyle.Visible"), Boolean)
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
        Me.LmShadowLine6.TabStop = False
        Me.LmShadowLine6.Visible = CType(resources.GetObject("LmShadowLine6.Visible"), Boolean)
        '
        'Label36
        '
        Me.Label36.AccessibleDescription = resources.GetString("Label36.AccessibleDescription")
        Me.Label36.AccessibleName = resources.GetString("Label36.AccessibleName")
        Me.Label36.Anchor = CType(resources.GetObject("Label36.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label36.AutoSize = CType(resources.GetObject("Label36.AutoSize"), Boolean)
        Me.Label36.Dock = CType(resources.GetObject("Label36.Dock"), System.Windows.Forms.DockStyle)
        Me.Label36.Enabled = CType(resources.GetObject("Label36.Enabled"), Boolean)
        Me.Label36.Font = CType(resources.GetObject("Label36.Font"), System.Drawing.Font)
        Me.Label36.Image = CType(resources.GetObject("Label36.Image"), System.Drawing.Image)
        Me.Label36.ImageAlign = CType(resources.GetObject("Label36.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label36.ImageIndex = CType(resources.GetObject("Label36.ImageIndex"), Integer)
        Me.Label36.ImeMode = CType(resources.GetObject("Label36.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label36.Location = CType(resources.GetObject("Label36.Location"), System.Drawing.Point)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = CType(resources.GetObject("Label36.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label36.Size = CType(resources.GetObject("Label36.Size"), System.Drawing.Size)
        Me.Label36.TabIndex = CType(resources.GetObject("Label36.TabIndex"), Integer)
        Me.Label36.Text = resources.GetString("Label36.Text")
        Me.Label36.TextAlign = CType(resources.GetObject("Label36.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label36.Visible = CType(resources.GetObject("Label36.Visible"), Boolean)
        '
        'UCLabelPropsMouseOver
        '
        Me.UCLabelPropsMouseOver.AccessibleDescription = resources.GetString("UCLabelPropsMouseOver.AccessibleDescription")
        Me.UCLabelPropsMouseOver.AccessibleName = resources.GetString("UCLabelPropsMouseOver.AccessibleName")
        Me.UCLabelPropsMouseOver.Anchor = CType(resources.GetObject("UCLabelPropsMouseOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCLabelPropsMouseOver.AutoScroll = CType(resources.GetObject("UCLabelPropsMouseOver.AutoScroll"), Boolean)
        Me.UCLabelPropsMouseOver.AutoScrollMargin = CType(resources.GetObject("UCLabelPropsMouseOver.AutoScrollMargin"), System.Drawing.Size)
        Me.UCLabelPropsMouseOver.AutoScrollMinSize = CType(resources.GetObject("UCLabelPropsMouseOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCLabelPropsMouseOver.BackgroundImage = CType(resources.GetObject("UCLabelPropsMouseOver.BackgroundImage"), System.Drawing.Image)
        Me.UCLabelPropsMouseOver.Dock = CType(resources.GetObject("UCLabelPropsMouseOver.Dock"), System.Windows.Forms.DockStyle)
        Me.UCLabelPropsMouseOver.Enabled = CType(resources.GetObject("UCLabelPropsMouseOver.Enabled"), Boolean)
        Me.UCLabelPropsMouseOver.Font = CType(resources.GetObject("UCLabelPropsMouseOver.Font"), System.Drawing.Font)
        Me.UCLabelPropsMouseOver.ImeMode = CType(resources.GetObject("UCLabelPropsMouseOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCLabelPropsMouseOver.Location = CType(resources.GetObject("UCLabelPropsMouseOver.Location"), System.Drawing.Point)
        Me.UCLabelPropsMouseOver.Name = "UCLabelPropsMouseOver"
        Me.UCLabelPropsMouseOver.RightToLeft = CType(resources.GetObject("UCLabelPropsMouseOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCLabelPropsMouseOver.Size = CType(resources.GetObject("UCLabelPropsMouseOver.Size"), System.Drawing.Size)
        Me.UCLabelPropsMouseOver.TabIndex = CType(resources.GetObject("UCLabelPropsMouseOver.TabIndex"), Integer)
        Me.UCLabelPropsMouseOver.Visible = CType(resources.GetObject("UCLabelPropsMouseOver.Visible"), Boolean)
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
        Me.LmShadowLine5.TabStop = False
        Me.LmShadowLine5.Visible = CType(resources.GetObject("LmShadowLine5.Visible"), Boolean)
        '
        'UCImagePropsMouseOver
        '
        Me.UCImagePropsMouseOver.AccessibleDescription = resources.GetString("UCImagePropsMouseOver.AccessibleDescription")
        Me.UCImagePropsMouseOver.AccessibleName = resources.GetString("UCImagePropsMouseOver.AccessibleName")
        Me.UCImagePropsMouseOver.Anchor = CType(resources.GetObject("UCImagePropsMouseOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCImagePropsMouseOver.AutoScroll = CType(resources.GetObject("UCImagePropsMouseOver.AutoScroll"), Boolean)
        Me.UCImagePropsMouseOver.AutoScrollMargin = CType(resources.GetObject("UCImagePropsMouseOver.AutoScrollMargin"), System.Drawing.Size)
        Me.UCImagePropsMouseOver.AutoScrollMinSize = CType(resources.GetObject("UCImagePropsMouseOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCImagePropsMouseOver.BackgroundImage = CType(resources.GetObject("UCImagePropsMouseOver.BackgroundImage"), System.Drawing.Image)
        Me.UCImagePropsMouseOver.Dock = CType(resources.GetObject("UCImagePropsMouseOver.Dock"), System.Windows.Forms.DockStyle)
        Me.UCImagePropsMouseOver.Enabled = CType(resources.GetObject("UCImagePropsMouseOver.Enabled"), Boolean)
        Me.UCImagePropsMouseOver.Font = CType(resources.GetObject("UCImagePropsMouseOver.Font"), System.Drawing.Font)
        Me.UCImagePropsMouseOver.ImeMode = CType(resources.GetObject("UCImagePropsMouseOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCImagePropsMouseOver.Location = CType(resources.GetObject("UCImagePropsMouseOver.Location"), System.Drawing.Point)
        Me.UCImagePropsMouseOver.Name = "UCImagePropsMouseOver"
        Me.UCImagePropsMouseOver.RightToLeft = CType(resources.GetObject("UCImagePropsMouseOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCImagePropsMouseOver.Size = CType(resources.GetObject("UCImagePropsMouseOver.Size"), System.Drawing.Size)
        Me.UCImagePropsMouseOver.TabIndex = CType(resources.GetObject("UCImagePropsMouseOver.TabIndex"), Integer)
        Me.UCImagePropsMouseOver.Visible = CType(resources.GetObject("UCImagePropsMouseOver.Visible"), Boolean)
        '
        'UCTextPropsMouseOver
        '
        Me.UCTextPropsMouseOver.AccessibleDescription = resources.GetString("UCTextPropsMouseOver.AccessibleDescription")
        Me.UCTextPropsMouseOver.AccessibleName = resources.GetString("UCTextPropsMouseOver.AccessibleName")
        Me.UCTextPropsMouseOver.Anchor = CType(resources.GetObject("UCTextPropsMouseOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UCTextPropsMouseOver.AutoScroll = CType(resources.GetObject("UCTextPropsMouseOver.AutoScroll"), Boolean)
        Me.UCTextPropsMouseOver.AutoScrollMargin = CType(resources.GetObject("UCTextPropsMouseOver.AutoScrollMargin"), System.Drawing.Size)
        Me.UCTextPropsMouseOver.AutoScrollMinSize = CType(resources.GetObject("UCTextPropsMouseOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.UCTextPropsMouseOver.BackgroundImage = CType(resources.GetObject("UCTextPropsMouseOver.BackgroundImage"), System.Drawing.Image)
        Me.UCTextPropsMouseOver.Dock = CType(resources.GetObject("UCTextPropsMouseOver.Dock"), System.Windows.Forms.DockStyle)
        Me.UCTextPropsMouseOver.Enabled = CType(resources.GetObject("UCTextPropsMouseOver.Enabled"), Boolean)
        Me.UCTextPropsMouseOver.Font = CType(resources.GetObject("UCTextPropsMouseOver.Font"), System.Drawing.Font)
        Me.UCTextPropsMouseOver.ImeMode = CType(resources.GetObject("UCTextPropsMouseOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UCTextPropsMouseOver.Location = CType(resources.GetObject("UCTextPropsMouseOver.Location"), System.Drawing.Point)
        Me.UCTextPropsMouseOver.Name = "UCTextPropsMouseOver"
        Me.UCTextPropsMouseOver.RightToLeft = CType(resources.GetObject("UCTextPropsMouseOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UCTextPropsMouseOver.Size = CType(resources.GetObject("UCTextPropsMouseOver.Size"), System.Drawing.Size)
        Me.UCTextPropsMouseOver.TabIndex = CType(resources.GetObject("UCTextPropsMouseOver.TabIndex"), Integer)
        Me.UCTextPropsMouseOver.Visible = CType(resources.GetObject("UCTextPropsMouseOver.Visible"), Boolean)
        '
        'UCItemProps
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.TabControl2)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCItemProps"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
