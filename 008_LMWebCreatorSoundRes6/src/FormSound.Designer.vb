Partial Public Class FormSound
    Inherits System.Windows.Forms.Form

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
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabSound As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents butPlay As System.Windows.Forms.Button
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents txtNLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblNloops2 As System.Windows.Forms.Label
    Friend WithEvents lblNloops1 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormSound))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabSound = New System.Windows.Forms.TabPage
        Me.lblTime = New System.Windows.Forms.Label
        Me.lblSize = New System.Windows.Forms.Label
        Me.txtFilename = New LMUtilRes6.LMPathBox
        Me.chkLoop = New System.Windows.Forms.CheckBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.butStop = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butPlay = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnSelFromLib = New System.Windows.Forms.Button
        Me.butFNSelUp = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.TabAction = New System.Windows.Forms.TabPage
        Me.LmTabAction = New MellaRex.LMTabAction
        Me.TabLink = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblNloops2 = New System.Windows.Forms.Label
        Me.txtNLoop = New System.Windows.Forms.TextBox
        Me.lblNloops1 = New System.Windows.Forms.Label
        Me.LmTabBranch1 = New MellaRex.LMTabBranch
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabSound.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.TabAction.SuspendLayout()
        Me.TabLink.SuspendLayout()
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
        Me.ToolTip1.SetToolTip(Me.Panel1, resources.GetString("Panel1.ToolTip"))
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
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
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabSound)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
        Me.TabControl1.Controls.Add(Me.TabAction)
        Me.TabControl1.Controls.Add(Me.TabLink)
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
        Me.ToolTip1.SetToolTip(Me.TabControl1, resources.GetString("TabControl1.ToolTip"))
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabSound
        '
        Me.TabSound.AccessibleDescription = resources.GetString("TabSound.AccessibleDescription")
        Me.TabSound.AccessibleName = resources.GetString("TabSound.AccessibleName")
        Me.TabSound.Anchor = CType(resources.GetObject("TabSound.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabSound.AutoScroll = CType(resources.GetObject("TabSound.AutoScroll"), Boolean)
        Me.TabSound.AutoScrollMargin = CType(resources.GetObject("TabSound.AutoScrollMargin"), System.Drawing.Size)
        Me.TabSound.AutoScrollMinSize = CType(resources.GetObject("TabSound.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabSound.BackgroundImage = CType(resources.GetObject("TabSound.BackgroundImage"), System.Drawing.Image)
        Me.TabSound.Controls.Add(Me.lblTime)
        Me.TabSound.Controls.Add(Me.lblSize)
        Me.TabSound.Controls.Add(Me.txtFilename)
        Me.TabSound.Controls.Add(Me.chkLoop)
        Me.TabSound.Controls.Add(Me.Label35)
        Me.TabSound.Controls.Add(Me.butStop)
        Me.TabSound.Controls.Add(Me.butPlay)
        Me.TabSound.Controls.Add(Me.Label10)
        Me.TabSound.Controls.Add(Me.Label6)
        Me.TabSound.Controls.Add(Me.Label40)
        Me.TabSound.Controls.Add(Me.GroupBox13)
        Me.TabSound.Controls.Add(Me.btnSelFromLib)
        Me.TabSound.Controls.Add(Me.butFNSelUp)
        Me.TabSound.Controls.Add(Me.Label1)
        Me.TabSound.Controls.Add(Me.GroupBox7)
        Me.TabSound.Dock = CType(resources.GetObject("TabSound.Dock"), System.Windows.Forms.DockStyle)
        Me.TabSound.Enabled = CType(resources.GetObject("TabSound.Enabled"), Boolean)
        Me.TabSound.Font = CType(resources.GetObject("TabSound.Font"), System.Drawing.Font)
        Me.TabSound.ImageIndex = CType(resources.GetObject("TabSound.ImageIndex"), Integer)
        Me.TabSound.ImeMode = CType(resources.GetObject("TabSound.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabSound.Location = CType(resources.GetObject("TabSound.Location"), System.Drawing.Point)
        Me.TabSound.Name = "TabSound"
        Me.TabSound.RightToLeft = CType(resources.GetObject("TabSound.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabSound.Size = CType(resources.GetObject("TabSound.Size"), System.Drawing.Size)
        Me.TabSound.TabIndex = CType(resources.GetObject("TabSound.TabIndex"), Integer)
        Me.TabSound.Text = resources.GetString("TabSound.Text")
        Me.ToolTip1.SetToolTip(Me.TabSound, resources.GetString("TabSound.ToolTip"))
        Me.TabSound.ToolTipText = resources.GetString("TabSound.ToolTipText")
        Me.TabSound.Visible = CType(resources.GetObject("TabSound.Visible"), Boolean)
        '
        'lblTime
        '
        Me.lblTime.AccessibleDescription = resources.GetString("lblTime.AccessibleDescription")
        Me.lblTime.AccessibleName = resources.GetString("lblTime.AccessibleName")
        Me.lblTime.Anchor = CType(resources.GetObject("lblTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTime.AutoSize = CType(resources.GetObject("lblTime.AutoSize"), Boolean)
        Me.lblTime.Dock = CType(resources.GetObject("lblTime.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTime.Enabled = CType(resources.GetObject("lblTime.Enabled"), Boolean)
        Me.lblTime.Font = CType(resources.GetObject("lblTime.Font"), System.Drawing.Font)
        Me.lblTime.Image = CType(resources.GetObject("lblTime.Image"), System.Drawing.Image)
        Me.lblTime.ImageAlign = CType(resources.GetObject("lblTime.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTime.ImageIndex = CType(resources.GetObject("lblTime.ImageIndex"), Integer)
        Me.lblTime.ImeMode = CType(resources.GetObject("lblTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTime.Location = CType(resources.GetObject("lblTime.Location"), System.Drawing.Point)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.RightToLeft = CType(resources.GetObject("lblTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTime.Size = CType(resources.GetObject("lblTime.Size"), System.Drawing.Size)
        Me.lblTime.TabIndex = CType(resources.GetObject("lblTime.TabIndex"), Integer)
        Me.lblTime.Text = resources.GetString("lblTime.Text")
        Me.lblTime.TextAlign = CType(resources.GetObject("lblTime.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblTime, resources.GetString("lblTime.ToolTip"))
        Me.lblTime.Visible = CType(resources.GetObject("lblTime.Visible"), Boolean)
        '
        'lblSize
        '
        Me.lblSize.AccessibleDescription = resources.GetString("lblSize.AccessibleDescription")
        Me.lblSize.AccessibleName = resources.GetString("lblSize.AccessibleName")
        Me.lblSize.Anchor = CType(resources.GetObject("lblSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblSize.AutoSize = CType(resources.GetObject("lblSize.AutoSize"), Boolean)
        Me.lblSize.Dock = CType(resources.GetObject("lblSize.Dock"), System.Windows.Forms.DockStyle)
        Me.lblSize.Enabled = CType(resources.GetObject("lblSize.Enabled"), Boolean)
        Me.lblSize.Font = CType(resources.GetObject("lblSize.Font"), System.Drawing.Font)
        Me.lblSize.Image = CType(resources.GetObject("lblSize.Image"), System.Drawing.Image)
        Me.lblSize.ImageAlign = CType(resources.GetObject("lblSize.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblSize.ImageIndex = CType(resources.GetObject("lblSize.ImageIndex"), Integer)
        Me.lblSize.ImeMode = CType(resources.GetObject("lblSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblSize.Location = CType(resources.GetObject("lblSize.Location"), System.Drawing.Point)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.RightToLeft = CType(resources.GetObject("lblSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblSize.Size = CType(resources.GetObject("lblSize.Size"), System.Drawing.Size)
        Me.lblSize.TabIndex = CType(resources.GetObject("lblSize.TabIndex"), Integer)
        Me.lblSize.Text = resources.GetString("lblSize.Text")
        Me.lblSize.TextAlign = CType(resources.GetObject("lblSize.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblSize, resources.GetString("lblSize.ToolTip"))
        Me.lblSize.Visible = CType(resources.GetObject("lblSize.Visible"), Boolean)
        '
        'txtFilename
        '
        Me.txtFilename.AccessibleDescription = resources.GetString("txtFilename.AccessibleDescription")
        Me.txtFilename.AccessibleName = resources.GetString("txtFilename.AccessibleName")
        Me.txtFilename.Anchor = CType(resources.GetObject("txtFilename.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFilename.AutoScroll = CType(resources.GetObject("txtFilename.AutoScroll"), Boolean)
        Me.txtFilename.AutoScrollMargin = CType(resources.GetObject("txtFilename.AutoScrollMargin"), System.Drawing.Size)
        Me.txtFilename.AutoScrollMinSize = CType(resources.GetObject("txtFilename.AutoScrollMinSize"), System.Drawing.Size)
        Me.txtFilename.BackgroundImage = CType(resources.GetObject("txtFilename.BackgroundImage"), System.Drawing.Image)
        Me.txtFilename.Dock = CType(resources.GetObject("txtFilename.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFilename.Enabled = CType(resources.GetObject("txtFilename.Enabled"), Boolean)
        Me.txtFilename.Font = CType(resources.GetObject("txtFilename.Font"), System.Drawing.Font)
        Me.txtFilename.ImeMode = CType(resources.GetObject("txtFilename.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFilename.Location = CType(resources.GetObject("txtFilename.Location"), System.Drawing.Point)
        Me.txtFilename.Name = "txtFilename"
        Me.txtFilename.RightToLeft = CType(resources.GetObject("txtFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFilename.Size = CType(resources.GetObject("txtFilename.Size"), System.Drawing.Size)
        Me.txtFilename.TabIndex = CType(resources.GetObject("txtFilename.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.txtFilename, resources.GetString("txtFilename.ToolTip"))
        Me.txtFilename.Visible = CType(resources.GetObject("txtFilename.Visible"), Boolean)
        '
        'chkLoop
        '
        Me.chkLoop.AccessibleDescription = resources.GetString("chkLoop.AccessibleDescription")
        Me.chkLoop.AccessibleName = resources.GetString("chkLoop.AccessibleName")
        Me.chkLoop.Anchor = CType(resources.GetObject("chkLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkLoop.Appearance = CType(resources.GetObject("chkLoop.Appearance"), System.Windows.Forms.Appearance)
        Me.chkLoop.BackgroundImage = CType(resources.GetObject("chkLoop.BackgroundImage"), System.Drawing.Image)
        Me.chkLoop.CheckAlign = CType(resources.GetObject("chkLoop.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.Dock = CType(resources.GetObject("chkLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.chkLoop.Enabled = CType(resources.GetObject("chkLoop.Enabled"), Boolean)
        Me.chkLoop.FlatStyle = CType(resources.GetObject("chkLoop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkLoop.Font = CType(resources.GetObject("chkLoop.Font"), System.Drawing.Font)
        Me.chkLoop.Image = CType(resources.GetObject("chkLoop.Image"), System.Drawing.Image)
        Me.chkLoop.ImageAlign = CType(resources.GetObject("chkLoop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkLoop.ImageIndex = CType(resources.GetObject("chkLoop.ImageIndex"), Integer)
        Me.chkLoop.ImeMode = CType(resources.GetObject("chkLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkLoop.Location = CType(resources.GetObject("chkLoop.Location"), System.Drawing.Point)
        Me.chkLoop.Name = "chkLoop"
        Me.chkLoop.RightToLeft = CType(resources.GetObject("chkLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkLoop.Size = CType(resources.GetObject("chkLoop.Size"), System.Drawing.Size)
        Me.chkLoop.TabIndex = CType(resources.GetObject("chkLoop.TabIndex"), Integer)
        Me.chkLoop.Text = resources.GetString("chkLoop.Text")
        Me.chkLoop.TextAlign = CType(resources.GetObject("chkLoop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.chkLoop, resources.GetString("chkLoop.ToolTip"))
        Me.chkLoop.Visible = CType(resources.GetObject("chkLoop.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        Me.Label35.Visible = CType(resources.GetObject("Label35.Visible"), Boolean)
        '
        'butStop
        '
        Me.butStop.AccessibleDescription = resources.GetString("butStop.AccessibleDescription")
        Me.butStop.AccessibleName = resources.GetString("butStop.AccessibleName")
        Me.butStop.Anchor = CType(resources.GetObject("butStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butStop.BackgroundImage = CType(resources.GetObject("butStop.BackgroundImage"), System.Drawing.Image)
        Me.butStop.Dock = CType(resources.GetObject("butStop.Dock"), System.Windows.Forms.DockStyle)
        Me.butStop.Enabled = CType(resources.GetObject("butStop.Enabled"), Boolean)
        Me.butStop.FlatStyle = CType(resources.GetObject("butStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butStop.Font = CType(resources.GetObject("butStop.Font"), System.Drawing.Font)
        Me.butStop.Image = CType(resources.GetObject("butStop.Image"), System.Drawing.Image)
        Me.butStop.ImageAlign = CType(resources.GetObject("butStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butStop.ImageIndex = CType(resources.GetObject("butStop.ImageIndex"), Integer)
        Me.butStop.ImageList = Me.ImageUtilList
        Me.butStop.ImeMode = CType(resources.GetObject("butStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butStop.Location = CType(resources.GetObject("butStop.Location"), System.Drawing.Point)
        Me.butStop.Name = "butStop"
        Me.butStop.RightToLeft = CType(resources.GetObject("butStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butStop.Size = CType(resources.GetObject("butStop.Size"), System.Drawing.Size)
        Me.butStop.TabIndex = CType(resources.GetObject("butStop.TabIndex"), Integer)
        Me.butStop.Text = resources.GetString("butStop.Text")
        Me.butStop.TextAlign = CType(resources.GetObject("butStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butStop, resources.GetString("butStop.ToolTip"))
        Me.butStop.Visible = CType(resources.GetObject("butStop.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'butPlay
        '
        Me.butPlay.AccessibleDescription = resources.GetString("butPlay.AccessibleDescription")
        Me.butPlay.AccessibleName = resources.GetString("butPlay.AccessibleName")
        Me.butPlay.Anchor = CType(resources.GetObject("butPlay.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butPlay.BackgroundImage = CType(resources.GetObject("butPlay.BackgroundImage"), System.Drawing.Image)
        Me.butPlay.Dock = CType(resources.GetObject("butPlay.Dock"), System.Windows.Forms.DockStyle)
        Me.butPlay.Enabled = CType(resources.GetObject("butPlay.Enabled"), Boolean)
        Me.butPlay.FlatStyle = CType(resources.GetObject("butPlay.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butPlay.Font = CType(resources.GetObject("butPlay.Font"), System.Drawing.Font)
        Me.butPlay.Image = CType(resources.GetObject("butPlay.Image"), System.Drawing.Image)
        Me.butPlay.ImageAlign = CType(resources.GetObject("butPlay.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butPlay.ImageIndex = CType(resources.GetObject("butPlay.ImageIndex"), Integer)
        Me.butPlay.ImageList = Me.ImageUtilList
        Me.butPlay.ImeMode = CType(resources.GetObject("butPlay.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butPlay.Location = CType(resources.GetObject("butPlay.Location"), System.Drawing.Point)
        Me.butPlay.Name = "butPlay"
        Me.butPlay.RightToLeft = CType(resources.GetObject("butPlay.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butPlay.Size = CType(resources.GetObject("butPlay.Size"), System.Drawing.Size)
        Me.butPlay.TabIndex = CType(resources.GetObject("butPlay.TabIndex"), Integer)
        Me.butPlay.Text = resources.GetString("butPlay.Text")
        Me.butPlay.TextAlign = CType(resources.GetObject("butPlay.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.butPlay, resources.GetString("butPlay.ToolTip"))
        Me.butPlay.Visible = CType(resources.GetObject("butPlay.Visible"), Boolean)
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
        'Label40
        '
        Me.Label40.AccessibleDescription = resources.GetString("Label40.AccessibleDescription")
        Me.Label40.AccessibleName = resources.GetString("Label40.AccessibleName")
        Me.Label40.Anchor = CType(resources.GetObject("Label40.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label40.AutoSize = CType(resources.GetObject("Label40.AutoSize"), Boolean)
        Me.Label40.Dock = CType(resources.GetObject("Label40.Dock"), System.Windows.Forms.DockStyle)
        Me.Label40.Enabled = CType(resources.GetObject("Label40.Enabled"), Boolean)
        Me.Label40.Font = CType(resources.GetObject("Label40.Font"), System.Drawing.Font)
        Me.Label40.Image = CType(resources.GetObject("Label40.Image"), System.Drawing.Image)
        Me.Label40.ImageAlign = CType(resources.GetObject("Label40.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label40.ImageIndex = CType(resources.GetObject("Label40.ImageIndex"), Integer)
        Me.Label40.ImeMode = CType(resources.GetObject("Label40.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label40.Location = CType(resources.GetObject("Label40.Location"), System.Drawing.Point)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = CType(resources.GetObject("Label40.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label40.Size = CType(resources.GetObject("Label40.Size"), System.Drawing.Size)
        Me.Label40.TabIndex = CType(resources.GetObject("Label40.TabIndex"), Integer)
        Me.Label40.Text = resources.GetString("Label40.Text")
        Me.Label40.TextAlign = CType(resources.GetObject("Label40.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        Me.Label40.Visible = CType(resources.GetObject("Label40.Visible"), Boolean)
        '
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = resources.GetString("GroupBox13.AccessibleDescription")
        Me.GroupBox13.AccessibleName = resources.GetString("GroupBox13.AccessibleName")
        Me.GroupBox13.Anchor = CType(resources.GetObject("GroupBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackgroundImage = CType(resources.GetObject("GroupBox13.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox13.Controls.Add(Me.GroupBox5)
        Me.GroupBox13.Controls.Add(Me.GroupBox3)
        Me.GroupBox13.Controls.Add(Me.GroupBox1)
        Me.GroupBox13.Dock = CType(resources.GetObject("GroupBox13.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox13.Enabled = CType(resources.GetObject("GroupBox13.Enabled"), Boolean)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox13.Font = CType(resources.GetObject("GroupBox13.Font"), System.Drawing.Font)
        Me.GroupBox13.ImeMode = CType(resources.GetObject("GroupBox13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox13.Location = CType(resources.GetObject("GroupBox13.Location"), System.Drawing.Point)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.RightToLeft = CType(resources.GetObject("GroupBox13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox13.Size = CType(resources.GetObject("GroupBox13.Size"), System.Drawing.Size)
        Me.GroupBox13.TabIndex = CType(resources.GetObject("GroupBox13.TabIndex"), Integer)
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = resources.GetString("GroupBox13.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox13, resources.GetString("GroupBox13.ToolTip"))
        Me.GroupBox13.Visible = CType(resources.GetObject("GroupBox13.Visible"), Boolean)
        '
        'GroupBox5
        '
        Me.GroupBox5.AccessibleDescription = resources.GetString("GroupBox5.AccessibleDescription")
        Me.GroupBox5.AccessibleName = resources.GetString("GroupBox5.AccessibleName")
        Me.GroupBox5.Anchor = CType(resources.GetObject("GroupBox5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.BackgroundImage = CType(resources.GetObject("GroupBox5.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox5.Controls.Add(Me.GroupBox6)
        Me.GroupBox5.Dock = CType(resources.GetObject("GroupBox5.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox5.Enabled = CType(resources.GetObject("GroupBox5.Enabled"), Boolean)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox5.Font = CType(resources.GetObject("GroupBox5.Font"), System.Drawing.Font)
        Me.GroupBox5.ImeMode = CType(resources.GetObject("GroupBox5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox5.Location = CType(resources.GetObject("GroupBox5.Location"), System.Drawing.Point)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.RightToLeft = CType(resources.GetObject("GroupBox5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox5.Size = CType(resources.GetObject("GroupBox5.Size"), System.Drawing.Size)
        Me.GroupBox5.TabIndex = CType(resources.GetObject("GroupBox5.TabIndex"), Integer)
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = resources.GetString("GroupBox5.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox5, resources.GetString("GroupBox5.ToolTip"))
        Me.GroupBox5.Visible = CType(resources.GetObject("GroupBox5.Visible"), Boolean)
        '
        'GroupBox6
        '
        Me.GroupBox6.AccessibleDescription = resources.GetString("GroupBox6.AccessibleDescription")
        Me.GroupBox6.AccessibleName = resources.GetString("GroupBox6.AccessibleName")
        Me.GroupBox6.Anchor = CType(resources.GetObject("GroupBox6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.BackgroundImage = CType(resources.GetObject("GroupBox6.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox6.Dock = CType(resources.GetObject("GroupBox6.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox6.Enabled = CType(resources.GetObject("GroupBox6.Enabled"), Boolean)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox6.Font = CType(resources.GetObject("GroupBox6.Font"), System.Drawing.Font)
        Me.GroupBox6.ImeMode = CType(resources.GetObject("GroupBox6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox6.Location = CType(resources.GetObject("GroupBox6.Location"), System.Drawing.Point)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.RightToLeft = CType(resources.GetObject("GroupBox6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox6.Size = CType(resources.GetObject("GroupBox6.Size"), System.Drawing.Size)
        Me.GroupBox6.TabIndex = CType(resources.GetObject("GroupBox6.TabIndex"), Integer)
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = resources.GetString("GroupBox6.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox6, resources.GetString("GroupBox6.ToolTip"))
        Me.GroupBox6.Visible = CType(resources.GetObject("GroupBox6.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = resources.GetString("GroupBox3.AccessibleDescription")
        Me.GroupBox3.AccessibleName = resources.GetString("GroupBox3.AccessibleName")
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.Add(Me.GroupBox4)
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox3, resources.GetString("GroupBox3.ToolTip"))
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'GroupBox4
        '
        Me.GroupBox4.AccessibleDescription = resources.GetString("GroupBox4.AccessibleDescription")
        Me.GroupBox4.AccessibleName = resources.GetString("GroupBox4.AccessibleName")
        Me.GroupBox4.Anchor = CType(resources.GetObject("GroupBox4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackgroundImage = CType(resources.GetObject("GroupBox4.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox4.Dock = CType(resources.GetObject("GroupBox4.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox4.Enabled = CType(resources.GetObject("GroupBox4.Enabled"), Boolean)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox4.Font = CType(resources.GetObject("GroupBox4.Font"), System.Drawing.Font)
        Me.GroupBox4.ImeMode = CType(resources.GetObject("GroupBox4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox4.Location = CType(resources.GetObject("GroupBox4.Location"), System.Drawing.Point)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.RightToLeft = CType(resources.GetObject("GroupBox4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox4.Size = CType(resources.GetObject("GroupBox4.Size"), System.Drawing.Size)
        Me.GroupBox4.TabIndex = CType(resources.GetObject("GroupBox4.TabIndex"), Integer)
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = resources.GetString("GroupBox4.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        Me.GroupBox4.Visible = CType(resources.GetObject("GroupBox4.Visible"), Boolean)
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = resources.GetString("GroupBox1.AccessibleDescription")
        Me.GroupBox1.AccessibleName = resources.GetString("GroupBox1.AccessibleName")
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox1, resources.GetString("GroupBox1.ToolTip"))
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'btnSelFromLib
        '
        Me.btnSelFromLib.AccessibleDescription = resources.GetString("btnSelFromLib.AccessibleDescription")
        Me.btnSelFromLib.AccessibleName = resources.GetString("btnSelFromLib.AccessibleName")
        Me.btnSelFromLib.Anchor = CType(resources.GetObject("btnSelFromLib.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.btnSelFromLib.BackgroundImage = CType(resources.GetObject("btnSelFromLib.BackgroundImage"), System.Drawing.Image)
        Me.btnSelFromLib.Dock = CType(resources.GetObject("btnSelFromLib.Dock"), System.Windows.Forms.DockStyle)
        Me.btnSelFromLib.Enabled = CType(resources.GetObject("btnSelFromLib.Enabled"), Boolean)
        Me.btnSelFromLib.FlatStyle = CType(resources.GetObject("btnSelFromLib.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.btnSelFromLib.Font = CType(resources.GetObject("btnSelFromLib.Font"), System.Drawing.Font)
        Me.btnSelFromLib.Image = CType(resources.GetObject("btnSelFromLib.Image"), System.Drawing.Image)
        Me.btnSelFromLib.ImageAlign = CType(resources.GetObject("btnSelFromLib.ImageAlign"), System.Drawing.ContentAlignment)
        Me.btnSelFromLib.ImageIndex = CType(resources.GetObject("btnSelFromLib.ImageIndex"), Integer)
        Me.btnSelFromLib.ImageList = Me.ImageUtilList
        Me.btnSelFromLib.ImeMode = CType(resources.GetObject("btnSelFromLib.ImeMode"), System.Windows.Forms.ImeMode)
        Me.btnSelFromLib.Location = CType(resources.GetObject("btnSelFromLib.Location"), System.Drawing.Point)
        Me.btnSelFromLib.Name = "btnSelFromLib"
        Me.btnSelFromLib.RightToLeft = CType(resources.GetObject("btnSelFromLib.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.btnSelFromLib.Size = CType(resources.GetObject("btnSelFromLib.Size"), System.Drawing.Size)
        Me.btnSelFromLib.TabIndex = CType(resources.GetObject("btnSelFromLib.TabIndex"), Integer)
        Me.btnSelFromLib.Text = resources.GetString("btnSelFromLib.Text")
        Me.btnSelFromLib.TextAlign = CType(resources.GetObject("btnSelFromLib.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.btnSelFromLib, resources.GetString("btnSelFromLib.ToolTip"))
        Me.btnSelFromLib.Visible = CType(resources.GetObject("btnSelFromLib.Visible"), Boolean)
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
        'GroupBox7
        '
        Me.GroupBox7.AccessibleDescription = resources.GetString("GroupBox7.AccessibleDescription")
        Me.GroupBox7.AccessibleName = resources.GetString("GroupBox7.AccessibleName")
        Me.GroupBox7.Anchor = CType(resources.GetObject("GroupBox7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox7.BackgroundImage = CType(resources.GetObject("GroupBox7.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox7.Controls.Add(Me.GroupBox8)
        Me.GroupBox7.Dock = CType(resources.GetObject("GroupBox7.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox7.Enabled = CType(resources.GetObject("GroupBox7.Enabled"), Boolean)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox7.Font = CType(resources.GetObject("GroupBox7.Font"), System.Drawing.Font)
        Me.GroupBox7.ImeMode = CType(resources.GetObject("GroupBox7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox7.Location = CType(resources.GetObject("GroupBox7.Location"), System.Drawing.Point)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.RightToLeft = CType(resources.GetObject("GroupBox7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox7.Size = CType(resources.GetObject("GroupBox7.Size"), System.Drawing.Size)
        Me.GroupBox7.TabIndex = CType(resources.GetObject("GroupBox7.TabIndex"), Integer)
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = resources.GetString("GroupBox7.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox7, resources.GetString("GroupBox7.ToolTip"))
        Me.GroupBox7.Visible = CType(resources.GetObject("GroupBox7.Visible"), Boolean)
        '
        'GroupBox8
        '
        Me.GroupBox8.AccessibleDescription = resources.GetString("GroupBox8.AccessibleDescription")
        Me.GroupBox8.AccessibleName = resources.GetString("GroupBox8.AccessibleName")
        Me.GroupBox8.Anchor = CType(resources.GetObject("GroupBox8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox8.BackgroundImage = CType(resources.GetObject("GroupBox8.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox8.Dock = CType(resources.GetObject("GroupBox8.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox8.Enabled = CType(resources.GetObject("GroupBox8.Enabled"), Boolean)
        Me.GroupBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox8.Font = CType(resources.GetObject("GroupBox8.Font"), System.Drawing.Font)
        Me.GroupBox8.ImeMode = CType(resources.GetObject("GroupBox8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox8.Location = CType(resources.GetObject("GroupBox8.Location"), System.Drawing.Point)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.RightToLeft = CType(resources.GetObject("GroupBox8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox8.Size = CType(resources.GetObject("GroupBox8.Size"), System.Drawing.Size)
        Me.GroupBox8.TabIndex = CType(resources.GetObject("GroupBox8.TabIndex"), Integer)
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = resources.GetString("GroupBox8.Text")
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        Me.GroupBox8.Visible = CType(resources.GetObject("GroupBox8.Visible"), Boolean)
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
        'TabAction
        '
        Me.TabAction.AccessibleDescription = resources.GetString("TabAction.AccessibleDescription")
        Me.TabAction.AccessibleName = resources.GetString("TabAction.AccessibleName")
        Me.TabAction.Anchor = CType(resources.GetObject("TabAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabAction.AutoScroll = CType(resources.GetObject("TabAction.AutoScroll"), Boolean)
        Me.TabAction.AutoScrollMargin = CType(resources.GetObject("TabAction.AutoScrollMargin"), System.Drawing.Size)
        Me.TabAction.AutoScrollMinSize = CType(resources.GetObject("TabAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabAction.BackgroundImage = CType(resources.GetObject("TabAction.BackgroundImage"), System.Drawing.Image)
        Me.TabAction.Controls.Add(Me.LmTabAction)
        Me.TabAction.Dock = CType(resources.GetObject("TabAction.Dock"), System.Windows.Forms.DockStyle)
        Me.TabAction.Enabled = CType(resources.GetObject("TabAction.Enabled"), Boolean)
        Me.TabAction.Font = CType(resources.GetObject("TabAction.Font"), System.Drawing.Font)
        Me.TabAction.ImageIndex = CType(resources.GetObject("TabAction.ImageIndex"), Integer)
        Me.TabAction.ImeMode = CType(resources.GetObject("TabAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabAction.Location = CType(resources.GetObject("TabAction.Location"), System.Drawing.Point)
        Me.TabAction.Name = "TabAction"
        Me.TabAction.RightToLeft = CType(resources.GetObject("TabAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabAction.Size = CType(resources.GetObject("TabAction.Size"), System.Drawing.Size)
        Me.TabAction.TabIndex = CType(resources.GetObject("TabAction.TabIndex"), Integer)
        Me.TabAction.Text = resources.GetString("TabAction.Text")
        Me.ToolTip1.SetToolTip(Me.TabAction, resources.GetString("TabAction.ToolTip"))
        Me.TabAction.ToolTipText = resources.GetString("TabAction.ToolTipText")
        Me.TabAction.Visible = CType(resources.GetObject("TabAction.Visible"), Boolean)
        '
        'LmTabAction
        '
        Me.LmTabAction.AccessibleDescription = resources.GetString("LmTabAction.AccessibleDescription")
        Me.LmTabAction.AccessibleName = resources.GetString("LmTabAction.AccessibleName")
        Me.LmTabAction.Anchor = CType(resources.GetObject("LmTabAction.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabAction.AutoScroll = CType(resources.GetObject("LmTabAction.AutoScroll"), Boolean)
        Me.LmTabAction.AutoScrollMargin = CType(resources.GetObject("LmTabAction.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabAction.AutoScrollMinSize = CType(resources.GetObject("LmTabAction.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabAction.BackgroundImage = CType(resources.GetObject("LmTabAction.BackgroundImage"), System.Drawing.Image)
        Me.LmTabAction.Dock = CType(resources.GetObject("LmTabAction.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabAction.Enabled = CType(resources.GetObject("LmTabAction.Enabled"), Boolean)
        Me.LmTabAction.Font = CType(resources.GetObject("LmTabAction.Font"), System.Drawing.Font)
        Me.LmTabAction.ImeMode = CType(resources.GetObject("LmTabAction.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabAction.Location = CType(resources.GetObject("LmTabAction.Location"), System.Drawing.Point)
        Me.LmTabAction.Name = "LmTabAction"
        Me.LmTabAction.RightToLeft = CType(resources.GetObject("LmTabAction.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabAction.Size = CType(resources.GetObject("LmTabAction.Size"), System.Drawing.Size)
        Me.LmTabAction.TabIndex = CType(resources.GetObject("LmTabAction.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmTabAction, resources.GetString("LmTabAction.ToolTip"))
        Me.LmTabAction.Visible = CType(resources.GetObject("LmTabAction.Visible"), Boolean)
        '
        'TabLink
        '
        Me.TabLink.AccessibleDescription = resources.GetString("TabLink.AccessibleDescription")
        Me.TabLink.AccessibleName = resources.GetString("TabLink.AccessibleName")
        Me.TabLink.Anchor = CType(resources.GetObject("TabLink.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabLink.AutoScroll = CType(resources.GetObject("TabLink.AutoScroll"), Boolean)
        Me.TabLink.AutoScrollMargin = CType(resources.GetObject("TabLink.AutoScrollMargin"), System.Drawing.Size)
        Me.TabLink.AutoScrollMinSize = CType(resources.GetObject("TabLink.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabLink.BackgroundImage = CType(resources.GetObject("TabLink.BackgroundImage"), System.Drawing.Image)
        Me.TabLink.Controls.Add(Me.Label4)
        Me.TabLink.Controls.Add(Me.lblNloops2)
        Me.TabLink.Controls.Add(Me.txtNLoop)
        Me.TabLink.Controls.Add(Me.lblNloops1)
        Me.TabLink.Controls.Add(Me.LmTabBranch1)
        Me.TabLink.Controls.Add(Me.LmShadowLine1)
        Me.TabLink.Dock = CType(resources.GetObject("TabLink.Dock"), System.Windows.Forms.DockStyle)
        Me.TabLink.Enabled = CType(resources.GetObject("TabLink.Enabled"), Boolean)
        Me.TabLink.Font = CType(resources.GetObject("TabLink.Font"), System.Drawing.Font)
        Me.TabLink.ImageIndex = CType(resources.GetObject("TabLink.ImageIndex"), Integer)
        Me.TabLink.ImeMode = CType(resources.GetObject("TabLink.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabLink.Location = CType(resources.GetObject("TabLink.Location"), System.Drawing.Point)
        Me.TabLink.Name = "TabLink"
        Me.TabLink.RightToLeft = CType(resources.GetObject("TabLink.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabLink.Size = CType(resources.GetObject("TabLink.Size"), System.Drawing.Size)
        Me.TabLink.TabIndex = CType(resources.GetObject("TabLink.TabIndex"), Integer)
        Me.TabLink.Text = resources.GetString("TabLink.Text")
        Me.ToolTip1.SetToolTip(Me.TabLink, resources.GetString("TabLink.ToolTip"))
        Me.TabLink.ToolTipText = resources.GetString("TabLink.ToolTipText")
        Me.TabLink.Visible = CType(resources.GetObject("TabLink.Visible"), Boolean)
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
        'lblNloops2
        '
        Me.lblNloops2.AccessibleDescription = resources.GetString("lblNloops2.AccessibleDescription")
        Me.lblNloops2.AccessibleName = resources.GetString("lblNloops2.AccessibleName")
        Me.lblNloops2.Anchor = CType(resources.GetObject("lblNloops2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNloops2.AutoSize = CType(resources.GetObject("lblNloops2.AutoSize"), Boolean)
        Me.lblNloops2.Dock = CType(resources.GetObject("lblNloops2.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNloops2.Enabled = CType(resources.GetObject("lblNloops2.Enabled"), Boolean)
        Me.lblNloops2.Font = CType(resources.GetObject("lblNloops2.Font"), System.Drawing.Font)
        Me.lblNloops2.Image = CType(resources.GetObject("lblNloops2.Image"), System.Drawing.Image)
        Me.lblNloops2.ImageAlign = CType(resources.GetObject("lblNloops2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNloops2.ImageIndex = CType(resources.GetObject("lblNloops2.ImageIndex"), Integer)
        Me.lblNloops2.ImeMode = CType(resources.GetObject("lblNloops2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNloops2.Location = CType(resources.GetObject("lblNloops2.Location"), System.Drawing.Point)
        Me.lblNloops2.Name = "lblNloops2"
        Me.lblNloops2.RightToLeft = CType(resources.GetObject("lblNloops2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNloops2.Size = CType(resources.GetObject("lblNloops2.Size"), System.Drawing.Size)
        Me.lblNloops2.TabIndex = CType(resources.GetObject("lblNloops2.TabIndex"), Integer)
        Me.lblNloops2.Text = resources.GetString("lblNloops2.Text")
        Me.lblNloops2.TextAlign = CType(resources.GetObject("lblNloops2.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblNloops2, resources.GetString("lblNloops2.ToolTip"))
        Me.lblNloops2.Visible = CType(resources.GetObject("lblNloops2.Visible"), Boolean)
        '
        'txtNLoop
        '
        Me.txtNLoop.AccessibleDescription = resources.GetString("txtNLoop.AccessibleDescription")
        Me.txtNLoop.AccessibleName = resources.GetString("txtNLoop.AccessibleName")
        Me.txtNLoop.Anchor = CType(resources.GetObject("txtNLoop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtNLoop.AutoSize = CType(resources.GetObject("txtNLoop.AutoSize"), Boolean)
        Me.txtNLoop.BackgroundImage = CType(resources.GetObject("txtNLoop.BackgroundImage"), System.Drawing.Image)
        Me.txtNLoop.Dock = CType(resources.GetObject("txtNLoop.Dock"), System.Windows.Forms.DockStyle)
        Me.txtNLoop.Enabled = CType(resources.GetObject("txtNLoop.Enabled"), Boolean)
        Me.txtNLoop.Font = CType(resources.GetObject("txtNLoop.Font"), System.Drawing.Font)
        Me.txtNLoop.ImeMode = CType(resources.GetObject("txtNLoop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtNLoop.Location = CType(resources.GetObject("txtNLoop.Location"), System.Drawing.Point)
        Me.txtNLoop.MaxLength = CType(resources.GetObject("txtNLoop.MaxLength"), Integer)
        Me.txtNLoop.Multiline = CType(resources.GetObject("txtNLoop.Multiline"), Boolean)
        Me.txtNLoop.Name = "txtNLoop"
        Me.txtNLoop.PasswordChar = CType(resources.GetObject("txtNLoop.PasswordChar"), Char)
        Me.txtNLoop.RightToLeft = CType(resources.GetObject("txtNLoop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtNLoop.ScrollBars = CType(resources.GetObject("txtNLoop.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtNLoop.Size = CType(resources.GetObject("txtNLoop.Size"), System.Drawing.Size)
        Me.txtNLoop.TabIndex = CType(resources.GetObject("txtNLoop.TabIndex"), Integer)
        Me.txtNLoop.Text = resources.GetString("txtNLoop.Text")
        Me.txtNLoop.TextAlign = CType(resources.GetObject("txtNLoop.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtNLoop, resources.GetString("txtNLoop.ToolTip"))
        Me.txtNLoop.Visible = CType(resources.GetObject("txtNLoop.Visible"), Boolean)
        Me.txtNLoop.WordWrap = CType(resources.GetObject("txtNLoop.WordWrap"), Boolean)
        '
        'lblNloops1
        '
        Me.lblNloops1.AccessibleDescription = resources.GetString("lblNloops1.AccessibleDescription")
        Me.lblNloops1.AccessibleName = resources.GetString("lblNloops1.AccessibleName")
        Me.lblNloops1.Anchor = CType(resources.GetObject("lblNloops1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblNloops1.AutoSize = CType(resources.GetObject("lblNloops1.AutoSize"), Boolean)
        Me.lblNloops1.Dock = CType(resources.GetObject("lblNloops1.Dock"), System.Windows.Forms.DockStyle)
        Me.lblNloops1.Enabled = CType(resources.GetObject("lblNloops1.Enabled"), Boolean)
        Me.lblNloops1.Font = CType(resources.GetObject("lblNloops1.Font"), System.Drawing.Font)
        Me.lblNloops1.Image = CType(resources.GetObject("lblNloops1.Image"), System.Drawing.Image)
        Me.lblNloops1.ImageAlign = CType(resources.GetObject("lblNloops1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblNloops1.ImageIndex = CType(resources.GetObject("lblNloops1.ImageIndex"), Integer)
        Me.lblNloops1.ImeMode = CType(resources.GetObject("lblNloops1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblNloops1.Location = CType(resources.GetObject("lblNloops1.Location"), System.Drawing.Point)
        Me.lblNloops1.Name = "lblNloops1"
        Me.lblNloops1.RightToLeft = CType(resources.GetObject("lblNloops1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblNloops1.Size = CType(resources.GetObject("lblNloops1.Size"), System.Drawing.Size)
        Me.lblNloops1.TabIndex = CType(resources.GetObject("lblNloops1.TabIndex"), Integer)
        Me.lblNloops1.Text = resources.GetString("lblNloops1.Text")
        Me.lblNloops1.TextAlign = CType(resources.GetObject("lblNloops1.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.lblNloops1, resources.GetString("lblNloops1.ToolTip"))
        Me.lblNloops1.Visible = CType(resources.GetObject("lblNloops1.Visible"), Boolean)
        '
        'LmTabBranch1
        '
        Me.LmTabBranch1.AccessibleDescription = resources.GetString("LmTabBranch1.AccessibleDescription")
        Me.LmTabBranch1.AccessibleName = resources.GetString("LmTabBranch1.AccessibleName")
        Me.LmTabBranch1.Anchor = CType(resources.GetObject("LmTabBranch1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmTabBranch1.AutoScroll = CType(resources.GetObject("LmTabBranch1.AutoScroll"), Boolean)
        Me.LmTabBranch1.AutoScrollMargin = CType(resources.GetObject("LmTabBranch1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmTabBranch1.AutoScrollMinSize = CType(resources.GetObject("LmTabBranch1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmTabBranch1.BackgroundImage = CType(resources.GetObject("LmTabBranch1.BackgroundImage"), System.Drawing.Image)
        Me.LmTabBranch1.Dock = CType(resources.GetObject("LmTabBranch1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmTabBranch1.Enabled = CType(resources.GetObject("LmTabBranch1.Enabled"), Boolean)
        Me.LmTabBranch1.Font = CType(resources.GetObject("LmTabBranch1.Font"), System.Drawing.Font)
        Me.LmTabBranch1.ImeMode = CType(resources.GetObject("LmTabBranch1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmTabBranch1.Location = CType(resources.GetObject("LmTabBranch1.Location"), System.Drawing.Point)
        Me.LmTabBranch1.Name = "LmTabBranch1"
        Me.LmTabBranch1.RightToLeft = CType(resources.GetObject("LmTabBranch1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmTabBranch1.Size = CType(resources.GetObject("LmTabBranch1.Size"), System.Drawing.Size)
        Me.LmTabBranch1.TabIndex = CType(resources.GetObject("LmTabBranch1.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmTabBranch1, resources.GetString("LmTabBranch1.ToolTip"))
        Me.LmTabBranch1.Visible = CType(resources.GetObject("LmTabBranch1.Visible"), Boolean)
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
        'FormSound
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
        Me.Name = "FormSound"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabSound.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabAction.ResumeLayout(False)
        Me.TabLink.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
