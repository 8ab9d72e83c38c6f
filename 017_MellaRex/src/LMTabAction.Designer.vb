<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LMTabAction
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
#Region " Dispose "
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
#Region " Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMTabAction))
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label42 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.PanelToolTip = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtSoundName = New LMUtilRes6.LMPathBox
        Me.butDelSound = New System.Windows.Forms.Button
        Me.butOpenSound = New System.Windows.Forms.Button
        Me.butSoundFromLib = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtDelay = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.butColor = New System.Windows.Forms.Button
        Me.butFont = New System.Windows.Forms.Button
        Me.txtToolTip = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbRollOver = New MellaRex.LMCheckedListBox
        Me.lblTitreRollOVer = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.Label9 = New System.Windows.Forms.Label
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine
        Me.PanelRollOver = New System.Windows.Forms.Panel
        Me.UcEventAction21 = New MellaRex.UCEventAction2
        Me.PanelEventAction = New System.Windows.Forms.Panel
        Me.PanelToolTip.SuspendLayout()
        Me.PanelRollOver.SuspendLayout()
        Me.PanelEventAction.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'Label42
        '
        Me.Label42.AccessibleDescription = resources.GetString("Label42.AccessibleDescription")
        Me.Label42.AccessibleName = resources.GetString("Label42.AccessibleName")
        Me.Label42.Anchor = CType(resources.GetObject("Label42.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label42.AutoSize = CType(resources.GetObject("Label42.AutoSize"), Boolean)
        Me.Label42.Dock = CType(resources.GetObject("Label42.Dock"), System.Windows.Forms.DockStyle)
        Me.Label42.Enabled = CType(resources.GetObject("Label42.Enabled"), Boolean)
        Me.Label42.Font = CType(resources.GetObject("Label42.Font"), System.Drawing.Font)
        Me.Label42.Image = CType(resources.GetObject("Label42.Image"), System.Drawing.Image)
        Me.Label42.ImageAlign = CType(resources.GetObject("Label42.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label42.ImageIndex = CType(resources.GetObject("Label42.ImageIndex"), Integer)
        Me.Label42.ImeMode = CType(resources.GetObject("Label42.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label42.Location = CType(resources.GetObject("Label42.Location"), System.Drawing.Point)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = CType(resources.GetObject("Label42.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label42.Size = CType(resources.GetObject("Label42.Size"), System.Drawing.Size)
        Me.Label42.TabIndex = CType(resources.GetObject("Label42.TabIndex"), Integer)
        Me.Label42.Text = resources.GetString("Label42.Text")
        Me.Label42.TextAlign = CType(resources.GetObject("Label42.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label42.Visible = CType(resources.GetObject("Label42.Visible"), Boolean)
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
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
        '
        'PanelToolTip
        '
        Me.PanelToolTip.AccessibleDescription = resources.GetString("PanelToolTip.AccessibleDescription")
        Me.PanelToolTip.AccessibleName = resources.GetString("PanelToolTip.AccessibleName")
        Me.PanelToolTip.Anchor = CType(resources.GetObject("PanelToolTip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelToolTip.AutoScroll = CType(resources.GetObject("PanelToolTip.AutoScroll"), Boolean)
        Me.PanelToolTip.AutoScrollMargin = CType(resources.GetObject("PanelToolTip.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelToolTip.AutoScrollMinSize = CType(resources.GetObject("PanelToolTip.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelToolTip.BackgroundImage = CType(resources.GetObject("PanelToolTip.BackgroundImage"), System.Drawing.Image)
        Me.PanelToolTip.Controls.Add(Me.Label4)
        Me.PanelToolTip.Controls.Add(Me.Label5)
        Me.PanelToolTip.Controls.Add(Me.txtSoundName)
        Me.PanelToolTip.Controls.Add(Me.butDelSound)
        Me.PanelToolTip.Controls.Add(Me.butOpenSound)
        Me.PanelToolTip.Controls.Add(Me.butSoundFromLib)
        Me.PanelToolTip.Controls.Add(Me.Label3)
        Me.PanelToolTip.Controls.Add(Me.txtDelay)
        Me.PanelToolTip.Controls.Add(Me.Label2)
        Me.PanelToolTip.Controls.Add(Me.butColor)
        Me.PanelToolTip.Controls.Add(Me.butFont)
        Me.PanelToolTip.Controls.Add(Me.txtToolTip)
        Me.PanelToolTip.Controls.Add(Me.Label1)
        Me.PanelToolTip.Dock = CType(resources.GetObject("PanelToolTip.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelToolTip.Enabled = CType(resources.GetObject("PanelToolTip.Enabled"), Boolean)
        Me.PanelToolTip.Font = CType(resources.GetObject("PanelToolTip.Font"), System.Drawing.Font)
        Me.PanelToolTip.ImeMode = CType(resources.GetObject("PanelToolTip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelToolTip.Location = CType(resources.GetObject("PanelToolTip.Location"), System.Drawing.Point)
        Me.PanelToolTip.Name = "PanelToolTip"
        Me.PanelToolTip.RightToLeft = CType(resources.GetObject("PanelToolTip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelToolTip.Size = CType(resources.GetObject("PanelToolTip.Size"), System.Drawing.Size)
        Me.PanelToolTip.TabIndex = CType(resources.GetObject("PanelToolTip.TabIndex"), Integer)
        Me.PanelToolTip.Text = resources.GetString("PanelToolTip.Text")
        Me.PanelToolTip.Visible = CType(resources.GetObject("PanelToolTip.Visible"), Boolean)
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
        'txtSoundName
        '
        Me.txtSoundName.AccessibleDescription = resources.GetString("txtSoundName.AccessibleDescription")
        Me.txtSoundName.AccessibleName = resources.GetString("txtSoundName.AccessibleName")
        Me.txtSoundName.Anchor = CType(resources.GetObject("txtSoundName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSoundName.AutoScroll = CType(resources.GetObject("txtSoundName.AutoScroll"), Boolean)
        Me.txtSoundName.AutoScrollMargin = CType(resources.GetObject("txtSoundName.AutoScrollMargin"), System.Drawing.Size)
        Me.txtSoundName.AutoScrollMinSize = CType(resources.GetObject("txtSoundName.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtSoundName.BackgroundImage = CType(resources.GetObject("txtSoundName.BackgroundImage"), System.Drawing.Image)
        Me.txtSoundName.Dock = CType(resources.GetObject("txtSoundName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSoundName.Enabled = CType(resources.GetObject("txtSoundName.Enabled"), Boolean)
        Me.txtSoundName.Font = CType(resources.GetObject("txtSoundName.Font"), System.Drawing.Font)
        Me.txtSoundName.ImeMode = CType(resources.GetObject("txtSoundName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSoundName.Location = CType(resources.GetObject("txtSoundName.Location"), System.Drawing.Point)
        Me.txtSoundName.Name = "txtSoundName"
        Me.txtSoundName.RightToLeft = CType(resources.GetObject("txtSoundName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSoundName.Size = CType(resources.GetObject("txtSoundName.Size"), System.Drawing.Size)
        Me.txtSoundName.TabIndex = CType(resources.GetObject("txtSoundName.TabIndex"), Integer)
        Me.txtSoundName.Visible = CType(resources.GetObject("txtSoundName.Visible"), Boolean)
        '
        'butDelSound
        '
        Me.butDelSound.AccessibleDescription = resources.GetString("butDelSound.AccessibleDescription")
        Me.butDelSound.AccessibleName = resources.GetString("butDelSound.AccessibleName")
        Me.butDelSound.Anchor = CType(resources.GetObject("butDelSound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDelSound.BackgroundImage = CType(resources.GetObject("butDelSound.BackgroundImage"), System.Drawing.Image)
        Me.butDelSound.Dock = CType(resources.GetObject("butDelSound.Dock"), System.Windows.Forms.DockStyle)
        Me.butDelSound.Enabled = CType(resources.GetObject("butDelSound.Enabled"), Boolean)
        Me.butDelSound.FlatStyle = CType(resources.GetObject("butDelSound.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butDelSound.Font = CType(resources.GetObject("butDelSound.Font"), System.Drawing.Font)
        Me.butDelSound.Image = CType(resources.GetObject("butDelSound.Image"), System.Drawing.Image)
        Me.butDelSound.ImageAlign = CType(resources.GetObject("butDelSound.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butDelSound.ImageIndex = CType(resources.GetObject("butDelSound.ImageIndex"), Integer)
        Me.butDelSound.ImageList = Me.ImageUtilList
        Me.butDelSound.ImeMode = CType(resources.GetObject("butDelSound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDelSound.Location = CType(resources.GetObject("butDelSound.Location"), System.Drawing.Point)
        Me.butDelSound.Name = "butDelSound"
        Me.butDelSound.RightToLeft = CType(resources.GetObject("butDelSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDelSound.Size = CType(resources.GetObject("butDelSound.Size"), System.Drawing.Size)
        Me.butDelSound.TabIndex = CType(resources.GetObject("butDelSound.TabIndex"), Integer)
        Me.butDelSound.Text = resources.GetString("butDelSound.Text")
        Me.butDelSound.TextAlign = CType(resources.GetObject("butDelSound.TextAlign"), System.Drawing.ContentAlignment)
        Me.butDelSound.Visible = CType(resources.GetObject("butDelSound.Visible"), Boolean)
        '
        'butOpenSound
        '
        Me.butOpenSound.AccessibleDescription = resources.GetString("butOpenSound.AccessibleDescription")
        Me.butOpenSound.AccessibleName = resources.GetString("butOpenSound.AccessibleName")
        Me.butOpenSound.Anchor = CType(resources.GetObject("butOpenSound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOpenSound.BackgroundImage = CType(resources.GetObject("butOpenSound.BackgroundImage"), System.Drawing.Image)
        Me.butOpenSound.Dock = CType(resources.GetObject("butOpenSound.Dock"), System.Windows.Forms.DockStyle)
        Me.butOpenSound.Enabled = CType(resources.GetObject("butOpenSound.Enabled"), Boolean)
        Me.butOpenSound.FlatStyle = CType(resources.GetObject("butOpenSound.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOpenSound.Font = CType(resources.GetObject("butOpenSound.Font"), System.Drawing.Font)
        Me.butOpenSound.Image = CType(resources.GetObject("butOpenSound.Image"), System.Drawing.Image)
        Me.butOpenSound.ImageAlign = CType(resources.GetObject("butOpenSound.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOpenSound.ImageIndex = CType(resources.GetObject("butOpenSound.ImageIndex"), Integer)
        Me.butOpenSound.ImageList = Me.ImageUtilList
        Me.butOpenSound.ImeMode = CType(resources.GetObject("butOpenSound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOpenSound.Location = CType(resources.GetObject("butOpenSound.Location"), System.Drawing.Point)
        Me.butOpenSound.Name = "butOpenSound"
        Me.butOpenSound.RightToLeft = CType(resources.GetObject("butOpenSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOpenSound.Size = CType(resources.GetObject("butOpenSound.Size"), System.Drawing.Size)
        Me.butOpenSound.TabIndex = CType(resources.GetObject("butOpenSound.TabIndex"), Integer)
        Me.butOpenSound.Text = resources.GetString("butOpenSound.Text")
        Me.butOpenSound.TextAlign = CType(resources.GetObject("butOpenSound.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOpenSound.Visible = CType(resources.GetObject("butOpenSound.Visible"), Boolean)
        '
        'butSoundFromLib
        '
        Me.butSoundFromLib.AccessibleDescription = resources.GetString("butSoundFromLib.AccessibleDescription")
        Me.butSoundFromLib.AccessibleName = resources.GetString("butSoundFromLib.AccessibleName")
        Me.butSoundFromLib.Anchor = CType(resources.GetObject("butSoundFromLib.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butSoundFromLib.BackgroundImage = CType(resources.GetObject("butSoundFromLib.BackgroundImage"), System.Drawing.Image)
        Me.butSoundFromLib.Dock = CType(resources.GetObject("butSoundFromLib.Dock"), System.Windows.Forms.DockStyle)
        Me.butSoundFromLib.Enabled = CType(resources.GetObject("butSoundFromLib.Enabled"), Boolean)
        Me.butSoundFromLib.FlatStyle = CType(resources.GetObject("butSoundFromLib.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butSoundFromLib.Font = CType(resources.GetObject("butSoundFromLib.Font"), System.Drawing.Font)
        Me.butSoundFromLib.Image = CType(resources.GetObject("butSoundFromLib.Image"), System.Drawing.Image)
        Me.butSoundFromLib.ImageAlign = CType(resources.GetObject("butSoundFromLib.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromLib.ImageIndex = CType(resources.GetObject("butSoundFromLib.ImageIndex"), Integer)
        Me.butSoundFromLib.ImageList = Me.ImageUtilList
        Me.butSoundFromLib.ImeMode = CType(resources.GetObject("butSoundFromLib.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butSoundFromLib.Location = CType(resources.GetObject("butSoundFromLib.Location"), System.Drawing.Point)
        Me.butSoundFromLib.Name = "butSoundFromLib"
        Me.butSoundFromLib.RightToLeft = CType(resources.GetObject("butSoundFromLib.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butSoundFromLib.Size = CType(resources.GetObject("butSoundFromLib.Size"), System.Drawing.Size)
        Me.butSoundFromLib.TabIndex = CType(resources.GetObject("butSoundFromLib.TabIndex"), Integer)
        Me.butSoundFromLib.Text = resources.GetString("butSoundFromLib.Text")
        Me.butSoundFromLib.TextAlign = CType(resources.GetObject("butSoundFromLib.TextAlign"), System.Drawing.ContentAlignment)
        Me.butSoundFromLib.Visible = CType(resources.GetObject("butSoundFromLib.Visible"), Boolean)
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
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'txtDelay
        '
        Me.txtDelay.AccessibleDescription = resources.GetString("txtDelay.AccessibleDescription")
        Me.txtDelay.AccessibleName = resources.GetString("txtDelay.AccessibleName")
        Me.txtDelay.Anchor = CType(resources.GetObject("txtDelay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDelay.AutoSize = CType(resources.GetObject("txtDelay.AutoSize"), Boolean)
        Me.txtDelay.BackgroundImage = CType(resources.GetObject("txtDelay.BackgroundImage"), System.Drawing.Image)
        Me.txtDelay.Dock = CType(resources.GetObject("txtDelay.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDelay.Enabled = CType(resources.GetObject("txtDelay.Enabled"), Boolean)
        Me.txtDelay.Font = CType(resources.GetObject("txtDelay.Font"), System.Drawing.Font)
        Me.txtDelay.ImeMode = CType(resources.GetObject("txtDelay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDelay.Location = CType(resources.GetObject("txtDelay.Location"), System.Drawing.Point)
        Me.txtDelay.MaxLength = CType(resources.GetObject("txtDelay.MaxLength"), Integer)
        Me.txtDelay.Multiline = CType(resources.GetObject("txtDelay.Multiline"), Boolean)
        Me.txtDelay.Name = "txtDelay"
        Me.txtDelay.PasswordChar = CType(resources.GetObject("txtDelay.PasswordChar"), Char)
        Me.txtDelay.RightToLeft = CType(resources.GetObject("txtDelay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDelay.ScrollBars = CType(resources.GetObject("txtDelay.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDelay.Size = CType(resources.GetObject("txtDelay.Size"), System.Drawing.Size)
        Me.txtDelay.TabIndex = CType(resources.GetObject("txtDelay.TabIndex"), Integer)
        Me.txtDelay.Text = resources.GetString("txtDelay.Text")
        Me.txtDelay.TextAlign = CType(resources.GetObject("txtDelay.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDelay.Visible = CType(resources.GetObject("txtDelay.Visible"), Boolean)
        Me.txtDelay.WordWrap = CType(resources.GetObject("txtDelay.WordWrap"), Boolean)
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
        'butColor
        '
        Me.butColor.AccessibleDescription = resources.GetString("butColor.AccessibleDescription")
        Me.butColor.AccessibleName = resources.GetString("butColor.AccessibleName")
        Me.butColor.Anchor = CType(resources.GetObject("butColor.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butColor.BackgroundImage = CType(resources.GetObject("butColor.BackgroundImage"), System.Drawing.Image)
        Me.butColor.Dock = CType(resources.GetObject("butColor.Dock"), System.Windows.Forms.DockStyle)
        Me.butColor.Enabled = CType(resources.GetObject("butColor.Enabled"), Boolean)
        Me.butColor.FlatStyle = CType(resources.GetObject("butColor.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butColor.Font = CType(resources.GetObject("butColor.Font"), System.Drawing.Font)
        Me.butColor.Image = CType(resources.GetObject("butColor.Image"), System.Drawing.Image)
        Me.butColor.ImageAlign = CType(resources.GetObject("butColor.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butColor.ImageIndex = CType(resources.GetObject("butColor.ImageIndex"), Integer)
        Me.butColor.ImageList = Me.ImageUtilList
        Me.butColor.ImeMode = CType(resources.GetObject("butColor.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butColor.Location = CType(resources.GetObject("butColor.Location"), System.Drawing.Point)
        Me.butColor.Name = "butColor"
        Me.butColor.RightToLeft = CType(resources.GetObject("butColor.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butColor.Size = CType(resources.GetObject("butColor.Size"), System.Drawing.Size)
        Me.butColor.TabIndex = CType(resources.GetObject("butColor.TabIndex"), Integer)
        Me.butColor.Text = resources.GetString("butColor.Text")
        Me.butColor.TextAlign = CType(resources.GetObject("butColor.TextAlign"), System.Drawing.ContentAlignment)
        Me.butColor.Visible = CType(resources.GetObject("butColor.Visible"), Boolean)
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
        Me.butFont.ForeColor = System.Drawing.SystemColors.ControlText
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
        'txtToolTip
        '
        Me.txtToolTip.AccessibleDescription = resources.GetString("txtToolTip.AccessibleDescription")
        Me.txtToolTip.AccessibleName = resources.GetString("txtToolTip.AccessibleName")
        Me.txtToolTip.Anchor = CType(resources.GetObject("txtToolTip.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtToolTip.AutoSize = CType(resources.GetObject("txtToolTip.AutoSize"), Boolean)
        Me.txtToolTip.BackColor = System.Drawing.Color.FromArgb(CType(255, Byte), CType(255, Byte), CType(225, Byte))
        Me.txtToolTip.BackgroundImage = CType(resources.GetObject("txtToolTip.BackgroundImage"), System.Drawing.Image)
        Me.txtToolTip.Dock = CType(resources.GetObject("txtToolTip.Dock"), System.Windows.Forms.DockStyle)
        Me.txtToolTip.Enabled = CType(resources.GetObject("txtToolTip.Enabled"), Boolean)
        Me.txtToolTip.Font = CType(resources.GetObject("txtToolTip.Font"), System.Drawing.Font)
        Me.txtToolTip.ImeMode = CType(resources.GetObject("txtToolTip.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtToolTip.Location = CType(resources.GetObject("txtToolTip.Location"), System.Drawing.Point)
        Me.txtToolTip.MaxLength = CType(resources.GetObject("txtToolTip.MaxLength"), Integer)
        Me.txtToolTip.Multiline = CType(resources.GetObject("txtToolTip.Multiline"), Boolean)
        Me.txtToolTip.Name = "txtToolTip"
        Me.txtToolTip.PasswordChar = CType(resources.GetObject("txtToolTip.PasswordChar"), Char)
        Me.txtToolTip.RightToLeft = CType(resources.GetObject("txtToolTip.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtToolTip.ScrollBars = CType(resources.GetObject("txtToolTip.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtToolTip.Size = CType(resources.GetObject("txtToolTip.Size"), System.Drawing.Size)
        Me.txtToolTip.TabIndex = CType(resources.GetObject("txtToolTip.TabIndex"), Integer)
        Me.txtToolTip.Text = resources.GetString("txtToolTip.Text")
        Me.txtToolTip.TextAlign = CType(resources.GetObject("txtToolTip.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtToolTip.Visible = CType(resources.GetObject("txtToolTip.Visible"), Boolean)
        Me.txtToolTip.WordWrap = CType(resources.GetObject("txtToolTip.WordWrap"), Boolean)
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
        'lbRollOver
        '
        Me.lbRollOver.AccessibleDescription = resources.GetString("lbRollOver.AccessibleDescription")
        Me.lbRollOver.AccessibleName = resources.GetString("lbRollOver.AccessibleName")
        Me.lbRollOver.Anchor = CType(resources.GetObject("lbRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbRollOver.BackgroundImage = CType(resources.GetObject("lbRollOver.BackgroundImage"), System.Drawing.Image)
        Me.lbRollOver.CheckOnClick = True
        Me.lbRollOver.ColumnWidth = CType(resources.GetObject("lbRollOver.ColumnWidth"), Integer)
        Me.lbRollOver.Dock = CType(resources.GetObject("lbRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.lbRollOver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbRollOver.Enabled = CType(resources.GetObject("lbRollOver.Enabled"), Boolean)
        Me.lbRollOver.Font = CType(resources.GetObject("lbRollOver.Font"), System.Drawing.Font)
        Me.lbRollOver.HorizontalExtent = CType(resources.GetObject("lbRollOver.HorizontalExtent"), Integer)
        Me.lbRollOver.HorizontalScrollbar = CType(resources.GetObject("lbRollOver.HorizontalScrollbar"), Boolean)
        Me.lbRollOver.ImeMode = CType(resources.GetObject("lbRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbRollOver.IntegralHeight = CType(resources.GetObject("lbRollOver.IntegralHeight"), Boolean)
        Me.lbRollOver.ItemHeight = CType(resources.GetObject("lbRollOver.ItemHeight"), Integer)
        Me.lbRollOver.Location = CType(resources.GetObject("lbRollOver.Location"), System.Drawing.Point)
        Me.lbRollOver.Name = "lbRollOver"
        Me.lbRollOver.RightToLeft = CType(resources.GetObject("lbRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbRollOver.ScrollAlwaysVisible = CType(resources.GetObject("lbRollOver.ScrollAlwaysVisible"), Boolean)
        Me.lbRollOver.Size = CType(resources.GetObject("lbRollOver.Size"), System.Drawing.Size)
        Me.lbRollOver.TabIndex = CType(resources.GetObject("lbRollOver.TabIndex"), Integer)
        Me.lbRollOver.Visible = CType(resources.GetObject("lbRollOver.Visible"), Boolean)
        '
        'lblTitreRollOVer
        '
        Me.lblTitreRollOVer.AccessibleDescription = resources.GetString("lblTitreRollOVer.AccessibleDescription")
        Me.lblTitreRollOVer.AccessibleName = resources.GetString("lblTitreRollOVer.AccessibleName")
        Me.lblTitreRollOVer.Anchor = CType(resources.GetObject("lblTitreRollOVer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTitreRollOVer.AutoSize = CType(resources.GetObject("lblTitreRollOVer.AutoSize"), Boolean)
        Me.lblTitreRollOVer.Dock = CType(resources.GetObject("lblTitreRollOVer.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTitreRollOVer.Enabled = CType(resources.GetObject("lblTitreRollOVer.Enabled"), Boolean)
        Me.lblTitreRollOVer.Font = CType(resources.GetObject("lblTitreRollOVer.Font"), System.Drawing.Font)
        Me.lblTitreRollOVer.Image = CType(resources.GetObject("lblTitreRollOVer.Image"), System.Drawing.Image)
        Me.lblTitreRollOVer.ImageAlign = CType(resources.GetObject("lblTitreRollOVer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.ImageIndex = CType(resources.GetObject("lblTitreRollOVer.ImageIndex"), Integer)
        Me.lblTitreRollOVer.ImeMode = CType(resources.GetObject("lblTitreRollOVer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTitreRollOVer.Location = CType(resources.GetObject("lblTitreRollOVer.Location"), System.Drawing.Point)
        Me.lblTitreRollOVer.Name = "lblTitreRollOVer"
        Me.lblTitreRollOVer.RightToLeft = CType(resources.GetObject("lblTitreRollOVer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTitreRollOVer.Size = CType(resources.GetObject("lblTitreRollOVer.Size"), System.Drawing.Size)
        Me.lblTitreRollOVer.TabIndex = CType(resources.GetObject("lblTitreRollOVer.TabIndex"), Integer)
        Me.lblTitreRollOVer.Text = resources.GetString("lblTitreRollOVer.Text")
        Me.lblTitreRollOVer.TextAlign = CType(resources.GetObject("lblTitreRollOVer.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.Visible = CType(resources.GetObject("lblTitreRollOVer.Visible"), Boolean)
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
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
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
        Me.LmShadowLine1.Visible = CType(resources.GetObject("LmShadowLine1.Visible"), Boolean)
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
        Me.LmShadowLine3.Visible = CType(resources.GetObject("LmShadowLine3.Visible"), Boolean)
        '
        'PanelRollOver
        '
        Me.PanelRollOver.AccessibleDescription = resources.GetString("PanelRollOver.AccessibleDescription")
        Me.PanelRollOver.AccessibleName = resources.GetString("PanelRollOver.AccessibleName")
        Me.PanelRollOver.Anchor = CType(resources.GetObject("PanelRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelRollOver.AutoScroll = CType(resources.GetObject("PanelRollOver.AutoScroll"), Boolean)
        Me.PanelRollOver.AutoScrollMargin = CType(resources.GetObject("PanelRollOver.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelRollOver.AutoScrollMinSize = CType(resources.GetObject("PanelRollOver.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelRollOver.BackgroundImage = CType(resources.GetObject("PanelRollOver.BackgroundImage"), System.Drawing.Image)
        Me.PanelRollOver.Controls.Add(Me.lbRollOver)
        Me.PanelRollOver.Controls.Add(Me.lblTitreRollOVer)
        Me.PanelRollOver.Dock = CType(resources.GetObject("PanelRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelRollOver.Enabled = CType(resources.GetObject("PanelRollOver.Enabled"), Boolean)
        Me.PanelRollOver.Font = CType(resources.GetObject("PanelRollOver.Font"), System.Drawing.Font)
        Me.PanelRollOver.ImeMode = CType(resources.GetObject("PanelRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelRollOver.Location = CType(resources.GetObject("PanelRollOver.Location"), System.Drawing.Point)
        Me.PanelRollOver.Name = "PanelRollOver"
        Me.PanelRollOver.RightToLeft = CType(resources.GetObject("PanelRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelRollOver.Size = CType(resources.GetObject("PanelRollOver.Size"), System.Drawing.Size)
        Me.PanelRollOver.TabIndex = CType(resources.GetObject("PanelRollOver.TabIndex"), Integer)
        Me.PanelRollOver.Text = resources.GetString("PanelRollOver.Text")
        Me.PanelRollOver.Visible = CType(resources.GetObject("PanelRollOver.Visible"), Boolean)
        '
        'UcEventAction21
        '
        Me.UcEventAction21.AccessibleDescription = resources.GetString("UcEventAction21.AccessibleDescription")
        Me.UcEventAction21.AccessibleName = resources.GetString("UcEventAction21.AccessibleName")
        Me.UcEventAction21.Anchor = CType(resources.GetObject("UcEventAction21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.UcEventAction21.AutoScroll = CType(resources.GetObject("UcEventAction21.AutoScroll"), Boolean)
        Me.UcEventAction21.AutoScrollMargin = CType(resources.GetObject("UcEventAction21.AutoScrollMargin"), System.Drawing.Size)
        Me.UcEventAction21.AutoScrollMinSize = CType(resources.GetObject("UcEventAction21.AutoScrollMinSize"), System.Drawing.Size)
        Me.UcEventAction21.BackgroundImage = CType(resources.GetObject("UcEventAction21.BackgroundImage"), System.Drawing.Image)
        Me.UcEventAction21.Dock = CType(resources.GetObject("UcEventAction21.Dock"), System.Windows.Forms.DockStyle)
        Me.UcEventAction21.Enabled = CType(resources.GetObject("UcEventAction21.Enabled"), Boolean)
        Me.UcEventAction21.Font = CType(resources.GetObject("UcEventAction21.Font"), System.Drawing.Font)
        Me.UcEventAction21.ImeMode = CType(resources.GetObject("UcEventAction21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.UcEventAction21.Location = CType(resources.GetObject("UcEventAction21.Location"), System.Drawing.Point)
        Me.UcEventAction21.Name = "UcEventAction21"
        Me.UcEventAction21.RightToLeft = CType(resources.GetObject("UcEventAction21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.UcEventAction21.Size = CType(resources.GetObject("UcEventAction21.Size"), System.Drawing.Size)
        Me.UcEventAction21.TabIndex = CType(resources.GetObject("UcEventAction21.TabIndex"), Integer)
        Me.UcEventAction21.Visible = CType(resources.GetObject("UcEventAction21.Visible"), Boolean)
        '
        'PanelEventAction
        '
        Me.PanelEventAction.AccessibleDescription = resources.GetString("PanelEventAction.AccessibleDescription")
        Me.PanelEventAction.AccessibleName = resources.GetString("PanelEventAction.AccessibleName")
        Me.PanelEventAction.Anchor = CType(resources.GetObject("PanelEventAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelEventAction.AutoScroll = CType(resources.GetObject("PanelEventAction.AutoScroll"), Boolean)
        Me.PanelEventAction.AutoScrollMargin = CType(resources.GetObject("PanelEventAction.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelEventAction.AutoScrollMinSize = CType(resources.GetObject("PanelEventAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelEventAction.BackgroundImage = CType(resources.GetObject("PanelEventAction.BackgroundImage"), System.Drawing.Image)
        Me.PanelEventAction.Controls.Add(Me.UcEventAction21)
        Me.PanelEventAction.Dock = CType(resources.GetObject("PanelEventAction.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelEventAction.Enabled = CType(resources.GetObject("PanelEventAction.Enabled"), Boolean)
        Me.PanelEventAction.Font = CType(resources.GetObject("PanelEventAction.Font"), System.Drawing.Font)
        Me.PanelEventAction.ImeMode = CType(resources.GetObject("PanelEventAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelEventAction.Location = CType(resources.GetObject("PanelEventAction.Location"), System.Drawing.Point)
        Me.PanelEventAction.Name = "PanelEventAction"
        Me.PanelEventAction.RightToLeft = CType(resources.GetObject("PanelEventAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelEventAction.Size = CType(resources.GetObject("PanelEventAction.Size"), System.Drawing.Size)
        Me.PanelEventAction.TabIndex = CType(resources.GetObject("PanelEventAction.TabIndex"), Integer)
        Me.PanelEventAction.Text = resources.GetString("PanelEventAction.Text")
        Me.PanelEventAction.Visible = CType(resources.GetObject("PanelEventAction.Visible"), Boolean)
        '
        'LMTabAction
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.LmShadowLine3)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Controls.Add(Me.PanelToolTip)
        Me.Controls.Add(Me.LmShadowLine2)
        Me.Controls.Add(Me.PanelRollOver)
        Me.Controls.Add(Me.PanelEventAction)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "LMTabAction"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.PanelToolTip.ResumeLayout(False)
        Me.PanelRollOver.ResumeLayout(False)
        Me.PanelEventAction.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


#End Region
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelToolTip As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtSoundName As LMUtilRes6.LMPathBox
    Friend WithEvents butDelSound As System.Windows.Forms.Button
    Friend WithEvents butSoundFromLib As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butColor As System.Windows.Forms.Button
    Friend WithEvents butFont As System.Windows.Forms.Button
    Friend WithEvents txtToolTip As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbRollOver As LMCheckedListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents lblTitreRollOVer As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelRollOver As System.Windows.Forms.Panel
    Friend WithEvents UcEventAction21 As MellaRex.UCEventAction2
    Friend WithEvents PanelEventAction As System.Windows.Forms.Panel
    Friend WithEvents butOpenSound As System.Windows.Forms.Button

End Class
