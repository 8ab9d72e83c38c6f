Partial Class FormProject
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

    Public WithEvents TabControlProject As System.Windows.Forms.TabControl
    Friend WithEvents TabFile As System.Windows.Forms.TabPage
    Friend WithEvents TabMetaTags As System.Windows.Forms.TabPage
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine10 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextSoundName As LMUtilRes6.LMPathBox
    Friend WithEvents TextFirstPage As LMUtilRes6.LMPathBox
    Friend WithEvents ButSoundFile As System.Windows.Forms.Button
    Friend WithEvents ButFirstPageFile As System.Windows.Forms.Button
    Friend WithEvents ButLibSoundFile As System.Windows.Forms.Button
    Friend WithEvents ButDelSoundFile As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine11 As LMUtilRes6.LMShadowLine
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TabDHTML As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents txtFill As System.Windows.Forms.TextBox
    Friend WithEvents radFill As System.Windows.Forms.RadioButton
    Friend WithEvents radNone As System.Windows.Forms.RadioButton
    Friend WithEvents tpProjectPosition As LMUtilRes6.LMTextPos
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents cboStartPage As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMetaTags As System.Windows.Forms.TextBox
    Friend WithEvents ButMetaGenerator As System.Windows.Forms.Button
    Friend WithEvents ImageIcon As System.Windows.Forms.ImageList
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents butPlay As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(LMWebCreatorProjectRes6.FormProject))
        Me.TabControlProject = New System.Windows.Forms.TabControl()
        Me.TabFile = New System.Windows.Forms.TabPage()
        Me.butStop = New System.Windows.Forms.Button()
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.butPlay = New System.Windows.Forms.Button()
        Me.chkLoop = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButDelSoundFile = New System.Windows.Forms.Button()
        Me.ButLibSoundFile = New System.Windows.Forms.Button()
        Me.TextFirstPage = New LMUtilRes6.LMPathBox()
        Me.TextSoundName = New LMUtilRes6.LMPathBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ButSoundFile = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ButFirstPageFile = New System.Windows.Forms.Button()
        Me.LmShadowLine10 = New LMUtilRes6.LMShadowLine()
        Me.LmShadowLine11 = New LMUtilRes6.LMShadowLine()
        Me.TabDHTML = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine()
        Me.cboStartPage = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tpProjectPosition = New LMUtilRes6.LMTextPos()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtFill = New System.Windows.Forms.TextBox()
        Me.radFill = New System.Windows.Forms.RadioButton()
        Me.radNone = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabMetaTags = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButMetaGenerator = New System.Windows.Forms.Button()
        Me.txtMetaTags = New System.Windows.Forms.TextBox()
        Me.ButOk = New System.Windows.Forms.Button()
        Me.ButCancel = New System.Windows.Forms.Button()
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ImageIcon = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabControlProject.SuspendLayout()
        Me.TabFile.SuspendLayout()
        Me.TabDHTML.SuspendLayout()
        Me.TabMetaTags.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControlProject
        '
        Me.TabControlProject.AccessibleDescription = resources.GetString("TabControlProject.AccessibleDescription")
        Me.TabControlProject.AccessibleName = resources.GetString("TabControlProject.AccessibleName")
        Me.TabControlProject.Alignment = CType(resources.GetObject("TabControlProject.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControlProject.Anchor = CType(resources.GetObject("TabControlProject.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControlProject.Appearance = CType(resources.GetObject("TabControlProject.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControlProject.BackgroundImage = CType(resources.GetObject("TabControlProject.BackgroundImage"), System.Drawing.Image)
        Me.TabControlProject.Controls.Add(Me.TabFile)
        Me.TabControlProject.Controls.Add(Me.TabDHTML)
        Me.TabControlProject.Controls.Add(Me.TabMetaTags)
        Me.TabControlProject.Dock = CType(resources.GetObject("TabControlProject.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControlProject.Enabled = CType(resources.GetObject("TabControlProject.Enabled"), Boolean)
        Me.TabControlProject.Font = CType(resources.GetObject("TabControlProject.Font"), System.Drawing.Font)
        Me.TabControlProject.ImeMode = CType(resources.GetObject("TabControlProject.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControlProject.ItemSize = CType(resources.GetObject("TabControlProject.ItemSize"), System.Drawing.Size)
        Me.TabControlProject.Location = CType(resources.GetObject("TabControlProject.Location"), System.Drawing.Point)
        Me.TabControlProject.Name = "TabControlProject"
        Me.TabControlProject.Padding = CType(resources.GetObject("TabControlProject.Padding"), System.Drawing.Point)
        Me.TabControlProject.RightToLeft = CType(resources.GetObject("TabControlProject.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControlProject.SelectedIndex = 0
        Me.TabControlProject.ShowToolTips = CType(resources.GetObject("TabControlProject.ShowToolTips"), Boolean)
        Me.TabControlProject.Size = CType(resources.GetObject("TabControlProject.Size"), System.Drawing.Size)
        Me.TabControlProject.TabIndex = CType(resources.GetObject("TabControlProject.TabIndex"), Integer)
        Me.TabControlProject.Text = resources.GetString("TabControlProject.Text")
        Me.ToolTip1.SetToolTip(Me.TabControlProject, resources.GetString("TabControlProject.ToolTip"))
        Me.TabControlProject.Visible = CType(resources.GetObject("TabControlProject.Visible"), Boolean)
        '
        'TabFile
        '
        Me.TabFile.AccessibleDescription = resources.GetString("TabFile.AccessibleDescription")
        Me.TabFile.AccessibleName = resources.GetString("TabFile.AccessibleName")
        Me.TabFile.Anchor = CType(resources.GetObject("TabFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabFile.AutoScroll = CType(resources.GetObject("TabFile.AutoScroll"), Boolean)
        Me.TabFile.AutoScrollMargin = CType(resources.GetObject("TabFile.AutoScrollMargin"), System.Drawing.Size)
        Me.TabFile.AutoScrollMinSize = CType(resources.GetObject("TabFile.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabFile.BackgroundImage = CType(resources.GetObject("TabFile.BackgroundImage"), System.Drawing.Image)
        Me.TabFile.Controls.Add(Me.butStop)
        Me.TabFile.Controls.Add(Me.butPlay)
        Me.TabFile.Controls.Add(Me.chkLoop)
        Me.TabFile.Controls.Add(Me.Label6)
        Me.TabFile.Controls.Add(Me.ButDelSoundFile)
        Me.TabFile.Controls.Add(Me.ButLibSoundFile)
        Me.TabFile.Controls.Add(Me.TextFirstPage)
        Me.TabFile.Controls.Add(Me.TextSoundName)
        Me.TabFile.Controls.Add(Me.Label34)
        Me.TabFile.Controls.Add(Me.ButSoundFile)
        Me.TabFile.Controls.Add(Me.Label32)
        Me.TabFile.Controls.Add(Me.Label20)
        Me.TabFile.Controls.Add(Me.ButFirstPageFile)
        Me.TabFile.Controls.Add(Me.LmShadowLine10)
        Me.TabFile.Controls.Add(Me.LmShadowLine11)
        Me.TabFile.Dock = CType(resources.GetObject("TabFile.Dock"), System.Windows.Forms.DockStyle)
        Me.TabFile.Enabled = CType(resources.GetObject("TabFile.Enabled"), Boolean)
        Me.TabFile.Font = CType(resources.GetObject("TabFile.Font"), System.Drawing.Font)
        Me.TabFile.ImageIndex = CType(resources.GetObject("TabFile.ImageIndex"), Integer)
        Me.TabFile.ImeMode = CType(resources.GetObject("TabFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabFile.Location = CType(resources.GetObject("TabFile.Location"), System.Drawing.Point)
        Me.TabFile.Name = "TabFile"
        Me.TabFile.RightToLeft = CType(resources.GetObject("TabFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabFile.Size = CType(resources.GetObject("TabFile.Size"), System.Drawing.Size)
        Me.TabFile.TabIndex = CType(resources.GetObject("TabFile.TabIndex"), Integer)
        Me.TabFile.Text = resources.GetString("TabFile.Text")
        Me.ToolTip1.SetToolTip(Me.TabFile, resources.GetString("TabFile.ToolTip"))
        Me.TabFile.ToolTipText = resources.GetString("TabFile.ToolTipText")
        Me.TabFile.Visible = CType(resources.GetObject("TabFile.Visible"), Boolean)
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
        'ButDelSoundFile
        '
        Me.ButDelSoundFile.AccessibleDescription = resources.GetString("ButDelSoundFile.AccessibleDescription")
        Me.ButDelSoundFile.AccessibleName = resources.GetString("ButDelSoundFile.AccessibleName")
        Me.ButDelSoundFile.Anchor = CType(resources.GetObject("ButDelSoundFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButDelSoundFile.BackgroundImage = CType(resources.GetObject("ButDelSoundFile.BackgroundImage"), System.Drawing.Image)
        Me.ButDelSoundFile.Dock = CType(resources.GetObject("ButDelSoundFile.Dock"), System.Windows.Forms.DockStyle)
        Me.ButDelSoundFile.Enabled = CType(resources.GetObject("ButDelSoundFile.Enabled"), Boolean)
        Me.ButDelSoundFile.FlatStyle = CType(resources.GetObject("ButDelSoundFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButDelSoundFile.Font = CType(resources.GetObject("ButDelSoundFile.Font"), System.Drawing.Font)
        Me.ButDelSoundFile.Image = CType(resources.GetObject("ButDelSoundFile.Image"), System.Drawing.Image)
        Me.ButDelSoundFile.ImageAlign = CType(resources.GetObject("ButDelSoundFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButDelSoundFile.ImageIndex = CType(resources.GetObject("ButDelSoundFile.ImageIndex"), Integer)
        Me.ButDelSoundFile.ImageList = Me.ImageUtilList
        Me.ButDelSoundFile.ImeMode = CType(resources.GetObject("ButDelSoundFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButDelSoundFile.Location = CType(resources.GetObject("ButDelSoundFile.Location"), System.Drawing.Point)
        Me.ButDelSoundFile.Name = "ButDelSoundFile"
        Me.ButDelSoundFile.RightToLeft = CType(resources.GetObject("ButDelSoundFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButDelSoundFile.Size = CType(resources.GetObject("ButDelSoundFile.Size"), System.Drawing.Size)
        Me.ButDelSoundFile.TabIndex = CType(resources.GetObject("ButDelSoundFile.TabIndex"), Integer)
        Me.ButDelSoundFile.Text = resources.GetString("ButDelSoundFile.Text")
        Me.ButDelSoundFile.TextAlign = CType(resources.GetObject("ButDelSoundFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButDelSoundFile, resources.GetString("ButDelSoundFile.ToolTip"))
        Me.ButDelSoundFile.Visible = CType(resources.GetObject("ButDelSoundFile.Visible"), Boolean)
        '
        'ButLibSoundFile
        '
        Me.ButLibSoundFile.AccessibleDescription = resources.GetString("ButLibSoundFile.AccessibleDescription")
        Me.ButLibSoundFile.AccessibleName = resources.GetString("ButLibSoundFile.AccessibleName")
        Me.ButLibSoundFile.Anchor = CType(resources.GetObject("ButLibSoundFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButLibSoundFile.BackgroundImage = CType(resources.GetObject("ButLibSoundFile.BackgroundImage"), System.Drawing.Image)
        Me.ButLibSoundFile.Dock = CType(resources.GetObject("ButLibSoundFile.Dock"), System.Windows.Forms.DockStyle)
        Me.ButLibSoundFile.Enabled = CType(resources.GetObject("ButLibSoundFile.Enabled"), Boolean)
        Me.ButLibSoundFile.FlatStyle = CType(resources.GetObject("ButLibSoundFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButLibSoundFile.Font = CType(resources.GetObject("ButLibSoundFile.Font"), System.Drawing.Font)
        Me.ButLibSoundFile.Image = CType(resources.GetObject("ButLibSoundFile.Image"), System.Drawing.Image)
        Me.ButLibSoundFile.ImageAlign = CType(resources.GetObject("ButLibSoundFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButLibSoundFile.ImageIndex = CType(resources.GetObject("ButLibSoundFile.ImageIndex"), Integer)
        Me.ButLibSoundFile.ImageList = Me.ImageUtilList
        Me.ButLibSoundFile.ImeMode = CType(resources.GetObject("ButLibSoundFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButLibSoundFile.Location = CType(resources.GetObject("ButLibSoundFile.Location"), System.Drawing.Point)
        Me.ButLibSoundFile.Name = "ButLibSoundFile"
        Me.ButLibSoundFile.RightToLeft = CType(resources.GetObject("ButLibSoundFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButLibSoundFile.Size = CType(resources.GetObject("ButLibSoundFile.Size"), System.Drawing.Size)
        Me.ButLibSoundFile.TabIndex = CType(resources.GetObject("ButLibSoundFile.TabIndex"), Integer)
        Me.ButLibSoundFile.Text = resources.GetString("ButLibSoundFile.Text")
        Me.ButLibSoundFile.TextAlign = CType(resources.GetObject("ButLibSoundFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButLibSoundFile, resources.GetString("ButLibSoundFile.ToolTip"))
        Me.ButLibSoundFile.Visible = CType(resources.GetObject("ButLibSoundFile.Visible"), Boolean)
        '
        'TextFirstPage
        '
        Me.TextFirstPage.AccessibleDescription = resources.GetString("TextFirstPage.AccessibleDescription")
        Me.TextFirstPage.AccessibleName = resources.GetString("TextFirstPage.AccessibleName")
        Me.TextFirstPage.Anchor = CType(resources.GetObject("TextFirstPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFirstPage.AutoScroll = CType(resources.GetObject("TextFirstPage.AutoScroll"), Boolean)
        Me.TextFirstPage.AutoScrollMargin = CType(resources.GetObject("TextFirstPage.AutoScrollMargin"), System.Drawing.Size)
        Me.TextFirstPage.AutoScrollMinSize = CType(resources.GetObject("TextFirstPage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextFirstPage.BackgroundImage = CType(resources.GetObject("TextFirstPage.BackgroundImage"), System.Drawing.Image)
        Me.TextFirstPage.Dock = CType(resources.GetObject("TextFirstPage.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFirstPage.Enabled = CType(resources.GetObject("TextFirstPage.Enabled"), Boolean)
        Me.TextFirstPage.Font = CType(resources.GetObject("TextFirstPage.Font"), System.Drawing.Font)
        Me.TextFirstPage.ImeMode = CType(resources.GetObject("TextFirstPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFirstPage.Location = CType(resources.GetObject("TextFirstPage.Location"), System.Drawing.Point)
        Me.TextFirstPage.Name = "TextFirstPage"
        Me.TextFirstPage.RightToLeft = CType(resources.GetObject("TextFirstPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFirstPage.Size = CType(resources.GetObject("TextFirstPage.Size"), System.Drawing.Size)
        Me.TextFirstPage.TabIndex = CType(resources.GetObject("TextFirstPage.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextFirstPage, resources.GetString("TextFirstPage.ToolTip"))
        Me.TextFirstPage.Visible = CType(resources.GetObject("TextFirstPage.Visible"), Boolean)
        '
        'TextSoundName
        '
        Me.TextSoundName.AccessibleDescription = resources.GetString("TextSoundName.AccessibleDescription")
        Me.TextSoundName.AccessibleName = resources.GetString("TextSoundName.AccessibleName")
        Me.TextSoundName.Anchor = CType(resources.GetObject("TextSoundName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSoundName.AutoScroll = CType(resources.GetObject("TextSoundName.AutoScroll"), Boolean)
        Me.TextSoundName.AutoScrollMargin = CType(resources.GetObject("TextSoundName.AutoScrollMargin"), System.Drawing.Size)
        Me.TextSoundName.AutoScrollMinSize = CType(resources.GetObject("TextSoundName.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextSoundName.BackgroundImage = CType(resources.GetObject("TextSoundName.BackgroundImage"), System.Drawing.Image)
        Me.TextSoundName.Dock = CType(resources.GetObject("TextSoundName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSoundName.Enabled = CType(resources.GetObject("TextSoundName.Enabled"), Boolean)
        Me.TextSoundName.Font = CType(resources.GetObject("TextSoundName.Font"), System.Drawing.Font)
        Me.TextSoundName.ImeMode = CType(resources.GetObject("TextSoundName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSoundName.Location = CType(resources.GetObject("TextSoundName.Location"), System.Drawing.Point)
        Me.TextSoundName.Name = "TextSoundName"
        Me.TextSoundName.RightToLeft = CType(resources.GetObject("TextSoundName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSoundName.Size = CType(resources.GetObject("TextSoundName.Size"), System.Drawing.Size)
        Me.TextSoundName.TabIndex = CType(resources.GetObject("TextSoundName.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.TextSoundName, resources.GetString("TextSoundName.ToolTip"))
        Me.TextSoundName.Visible = CType(resources.GetObject("TextSoundName.Visible"), Boolean)
        '
        'Label34
        '
        Me.Label34.AccessibleDescription = resources.GetString("Label34.AccessibleDescription")
        Me.Label34.AccessibleName = resources.GetString("Label34.AccessibleName")
        Me.Label34.Anchor = CType(resources.GetObject("Label34.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label34.AutoSize = CType(resources.GetObject("Label34.AutoSize"), Boolean)
        Me.Label34.Dock = CType(resources.GetObject("Label34.Dock"), System.Windows.Forms.DockStyle)
        Me.Label34.Enabled = CType(resources.GetObject("Label34.Enabled"), Boolean)
        Me.Label34.Font = CType(resources.GetObject("Label34.Font"), System.Drawing.Font)
        Me.Label34.Image = CType(resources.GetObject("Label34.Image"), System.Drawing.Image)
        Me.Label34.ImageAlign = CType(resources.GetObject("Label34.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label34.ImageIndex = CType(resources.GetObject("Label34.ImageIndex"), Integer)
        Me.Label34.ImeMode = CType(resources.GetObject("Label34.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label34.Location = CType(resources.GetObject("Label34.Location"), System.Drawing.Point)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = CType(resources.GetObject("Label34.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label34.Size = CType(resources.GetObject("Label34.Size"), System.Drawing.Size)
        Me.Label34.TabIndex = CType(resources.GetObject("Label34.TabIndex"), Integer)
        Me.Label34.Text = resources.GetString("Label34.Text")
        Me.Label34.TextAlign = CType(resources.GetObject("Label34.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
        Me.Label34.Visible = CType(resources.GetObject("Label34.Visible"), Boolean)
        '
        'ButSoundFile
        '
        Me.ButSoundFile.AccessibleDescription = resources.GetString("ButSoundFile.AccessibleDescription")
        Me.ButSoundFile.AccessibleName = resources.GetString("ButSoundFile.AccessibleName")
        Me.ButSoundFile.Anchor = CType(resources.GetObject("ButSoundFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButSoundFile.BackgroundImage = CType(resources.GetObject("ButSoundFile.BackgroundImage"), System.Drawing.Image)
        Me.ButSoundFile.Dock = CType(resources.GetObject("ButSoundFile.Dock"), System.Windows.Forms.DockStyle)
        Me.ButSoundFile.Enabled = CType(resources.GetObject("ButSoundFile.Enabled"), Boolean)
        Me.ButSoundFile.FlatStyle = CType(resources.GetObject("ButSoundFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButSoundFile.Font = CType(resources.GetObject("ButSoundFile.Font"), System.Drawing.Font)
        Me.ButSoundFile.Image = CType(resources.GetObject("ButSoundFile.Image"), System.Drawing.Image)
        Me.ButSoundFile.ImageAlign = CType(resources.GetObject("ButSoundFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButSoundFile.ImageIndex = CType(resources.GetObject("ButSoundFile.ImageIndex"), Integer)
        Me.ButSoundFile.ImageList = Me.ImageUtilList
        Me.ButSoundFile.ImeMode = CType(resources.GetObject("ButSoundFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButSoundFile.Location = CType(resources.GetObject("ButSoundFile.Location"), System.Drawing.Point)
        Me.ButSoundFile.Name = "ButSoundFile"
        Me.ButSoundFile.RightToLeft = CType(resources.GetObject("ButSoundFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButSoundFile.Size = CType(resources.GetObject("ButSoundFile.Size"), System.Drawing.Size)
        Me.ButSoundFile.TabIndex = CType(resources.GetObject("ButSoundFile.TabIndex"), Integer)
        Me.ButSoundFile.Text = resources.GetString("ButSoundFile.Text")
        Me.ButSoundFile.TextAlign = CType(resources.GetObject("ButSoundFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButSoundFile, resources.GetString("ButSoundFile.ToolTip"))
        Me.ButSoundFile.Visible = CType(resources.GetObject("ButSoundFile.Visible"), Boolean)
        '
        'Label32
        '
        Me.Label32.AccessibleDescription = resources.GetString("Label32.AccessibleDescription")
        Me.Label32.AccessibleName = resources.GetString("Label32.AccessibleName")
        Me.Label32.Anchor = CType(resources.GetObject("Label32.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label32.AutoSize = CType(resources.GetObject("Label32.AutoSize"), Boolean)
        Me.Label32.Dock = CType(resources.GetObject("Label32.Dock"), System.Windows.Forms.DockStyle)
        Me.Label32.Enabled = CType(resources.GetObject("Label32.Enabled"), Boolean)
        Me.Label32.Font = CType(resources.GetObject("Label32.Font"), System.Drawing.Font)
        Me.Label32.Image = CType(resources.GetObject("Label32.Image"), System.Drawing.Image)
        Me.Label32.ImageAlign = CType(resources.GetObject("Label32.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label32.ImageIndex = CType(resources.GetObject("Label32.ImageIndex"), Integer)
        Me.Label32.ImeMode = CType(resources.GetObject("Label32.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label32.Location = CType(resources.GetObject("Label32.Location"), System.Drawing.Point)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = CType(resources.GetObject("Label32.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label32.Size = CType(resources.GetObject("Label32.Size"), System.Drawing.Size)
        Me.Label32.TabIndex = CType(resources.GetObject("Label32.TabIndex"), Integer)
        Me.Label32.Text = resources.GetString("Label32.Text")
        Me.Label32.TextAlign = CType(resources.GetObject("Label32.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        Me.Label32.Visible = CType(resources.GetObject("Label32.Visible"), Boolean)
        '
        'Label20
        '
        Me.Label20.AccessibleDescription = resources.GetString("Label20.AccessibleDescription")
        Me.Label20.AccessibleName = resources.GetString("Label20.AccessibleName")
        Me.Label20.Anchor = CType(resources.GetObject("Label20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = CType(resources.GetObject("Label20.AutoSize"), Boolean)
        Me.Label20.Dock = CType(resources.GetObject("Label20.Dock"), System.Windows.Forms.DockStyle)
        Me.Label20.Enabled = CType(resources.GetObject("Label20.Enabled"), Boolean)
        Me.Label20.Font = CType(resources.GetObject("Label20.Font"), System.Drawing.Font)
        Me.Label20.Image = CType(resources.GetObject("Label20.Image"), System.Drawing.Image)
        Me.Label20.ImageAlign = CType(resources.GetObject("Label20.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label20.ImageIndex = CType(resources.GetObject("Label20.ImageIndex"), Integer)
        Me.Label20.ImeMode = CType(resources.GetObject("Label20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label20.Location = CType(resources.GetObject("Label20.Location"), System.Drawing.Point)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = CType(resources.GetObject("Label20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label20.Size = CType(resources.GetObject("Label20.Size"), System.Drawing.Size)
        Me.Label20.TabIndex = CType(resources.GetObject("Label20.TabIndex"), Integer)
        Me.Label20.Text = resources.GetString("Label20.Text")
        Me.Label20.TextAlign = CType(resources.GetObject("Label20.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label20, resources.GetString("Label20.ToolTip"))
        Me.Label20.Visible = CType(resources.GetObject("Label20.Visible"), Boolean)
        '
        'ButFirstPageFile
        '
        Me.ButFirstPageFile.AccessibleDescription = resources.GetString("ButFirstPageFile.AccessibleDescription")
        Me.ButFirstPageFile.AccessibleName = resources.GetString("ButFirstPageFile.AccessibleName")
        Me.ButFirstPageFile.Anchor = CType(resources.GetObject("ButFirstPageFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButFirstPageFile.BackgroundImage = CType(resources.GetObject("ButFirstPageFile.BackgroundImage"), System.Drawing.Image)
        Me.ButFirstPageFile.Dock = CType(resources.GetObject("ButFirstPageFile.Dock"), System.Windows.Forms.DockStyle)
        Me.ButFirstPageFile.Enabled = CType(resources.GetObject("ButFirstPageFile.Enabled"), Boolean)
        Me.ButFirstPageFile.FlatStyle = CType(resources.GetObject("ButFirstPageFile.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButFirstPageFile.Font = CType(resources.GetObject("ButFirstPageFile.Font"), System.Drawing.Font)
        Me.ButFirstPageFile.Image = CType(resources.GetObject("ButFirstPageFile.Image"), System.Drawing.Image)
        Me.ButFirstPageFile.ImageAlign = CType(resources.GetObject("ButFirstPageFile.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButFirstPageFile.ImageIndex = CType(resources.GetObject("ButFirstPageFile.ImageIndex"), Integer)
        Me.ButFirstPageFile.ImageList = Me.ImageUtilList
        Me.ButFirstPageFile.ImeMode = CType(resources.GetObject("ButFirstPageFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButFirstPageFile.Location = CType(resources.GetObject("ButFirstPageFile.Location"), System.Drawing.Point)
        Me.ButFirstPageFile.Name = "ButFirstPageFile"
        Me.ButFirstPageFile.RightToLeft = CType(resources.GetObject("ButFirstPageFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButFirstPageFile.Size = CType(resources.GetObject("ButFirstPageFile.Size"), System.Drawing.Size)
        Me.ButFirstPageFile.TabIndex = CType(resources.GetObject("ButFirstPageFile.TabIndex"), Integer)
        Me.ButFirstPageFile.Text = resources.GetString("ButFirstPageFile.Text")
        Me.ButFirstPageFile.TextAlign = CType(resources.GetObject("ButFirstPageFile.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButFirstPageFile, resources.GetString("ButFirstPageFile.ToolTip"))
        Me.ButFirstPageFile.Visible = CType(resources.GetObject("ButFirstPageFile.Visible"), Boolean)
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
        Me.ToolTip1.SetToolTip(Me.LmShadowLine10, resources.GetString("LmShadowLine10.ToolTip"))
        Me.LmShadowLine10.Visible = CType(resources.GetObject("LmShadowLine10.Visible"), Boolean)
        '
        'LmShadowLine11
        '
        Me.LmShadowLine11.AccessibleDescription = resources.GetString("LmShadowLine11.AccessibleDescription")
        Me.LmShadowLine11.AccessibleName = resources.GetString("LmShadowLine11.AccessibleName")
        Me.LmShadowLine11.Anchor = CType(resources.GetObject("LmShadowLine11.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine11.AutoScroll = CType(resources.GetObject("LmShadowLine11.AutoScroll"), Boolean)
        Me.LmShadowLine11.AutoScrollMargin = CType(resources.GetObject("LmShadowLine11.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine11.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine11.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine11.BackgroundImage = CType(resources.GetObject("LmShadowLine11.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine11.Dock = CType(resources.GetObject("LmShadowLine11.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine11.Enabled = CType(resources.GetObject("LmShadowLine11.Enabled"), Boolean)
        Me.LmShadowLine11.Font = CType(resources.GetObject("LmShadowLine11.Font"), System.Drawing.Font)
        Me.LmShadowLine11.ImeMode = CType(resources.GetObject("LmShadowLine11.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine11.Location = CType(resources.GetObject("LmShadowLine11.Location"), System.Drawing.Point)
        Me.LmShadowLine11.Name = "LmShadowLine11"
        Me.LmShadowLine11.RightToLeft = CType(resources.GetObject("LmShadowLine11.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine11.Size = CType(resources.GetObject("LmShadowLine11.Size"), System.Drawing.Size)
        Me.LmShadowLine11.TabIndex = CType(resources.GetObject("LmShadowLine11.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.LmShadowLine11, resources.GetString("LmShadowLine11.ToolTip"))
        Me.LmShadowLine11.Visible = CType(resources.GetObject("LmShadowLine11.Visible"), Boolean)
        '
        'TabDHTML
        '
        Me.TabDHTML.AccessibleDescription = resources.GetString("TabDHTML.AccessibleDescription")
        Me.TabDHTML.AccessibleName = resources.GetString("TabDHTML.AccessibleName")
        Me.TabDHTML.Anchor = CType(resources.GetObject("TabDHTML.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabDHTML.AutoScroll = CType(resources.GetObject("TabDHTML.AutoScroll"), Boolean)
        Me.TabDHTML.AutoScrollMargin = CType(resources.GetObject("TabDHTML.AutoScrollMargin"), System.Drawing.Size)
        Me.TabDHTML.AutoScrollMinSize = CType(resources.GetObject("TabDHTML.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabDHTML.BackgroundImage = CType(resources.GetObject("TabDHTML.BackgroundImage"), System.Drawing.Image)
        Me.TabDHTML.Controls.Add(Me.Label11)
        Me.TabDHTML.Controls.Add(Me.LmShadowLine4)
        Me.TabDHTML.Controls.Add(Me.cboStartPage)
        Me.TabDHTML.Controls.Add(Me.Label5)
        Me.TabDHTML.Controls.Add(Me.tpProjectPosition)
        Me.TabDHTML.Controls.Add(Me.Label10)
        Me.TabDHTML.Controls.Add(Me.LmShadowLine3)
        Me.TabDHTML.Controls.Add(Me.Label8)
        Me.TabDHTML.Controls.Add(Me.txtFill)
        Me.TabDHTML.Controls.Add(Me.radFill)
        Me.TabDHTML.Controls.Add(Me.radNone)
        Me.TabDHTML.Controls.Add(Me.Label7)
        Me.TabDHTML.Controls.Add(Me.LmShadowLine1)
        Me.TabDHTML.Controls.Add(Me.Label9)
        Me.TabDHTML.Dock = CType(resources.GetObject("TabDHTML.Dock"), System.Windows.Forms.DockStyle)
        Me.TabDHTML.Enabled = CType(resources.GetObject("TabDHTML.Enabled"), Boolean)
        Me.TabDHTML.Font = CType(resources.GetObject("TabDHTML.Font"), System.Drawing.Font)
        Me.TabDHTML.ImageIndex = CType(resources.GetObject("TabDHTML.ImageIndex"), Integer)
        Me.TabDHTML.ImeMode = CType(resources.GetObject("TabDHTML.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabDHTML.Location = CType(resources.GetObject("TabDHTML.Location"), System.Drawing.Point)
        Me.TabDHTML.Name = "TabDHTML"
        Me.TabDHTML.RightToLeft = CType(resources.GetObject("TabDHTML.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabDHTML.Size = CType(resources.GetObject("TabDHTML.Size"), System.Drawing.Size)
        Me.TabDHTML.TabIndex = CType(resources.GetObject("TabDHTML.TabIndex"), Integer)
        Me.TabDHTML.Text = resources.GetString("TabDHTML.Text")
        Me.ToolTip1.SetToolTip(Me.TabDHTML, resources.GetString("TabDHTML.ToolTip"))
        Me.TabDHTML.ToolTipText = resources.GetString("TabDHTML.ToolTipText")
        Me.TabDHTML.Visible = CType(resources.GetObject("TabDHTML.Visible"), Boolean)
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
        'cboStartPage
        '
        Me.cboStartPage.AccessibleDescription = resources.GetString("cboStartPage.AccessibleDescription")
        Me.cboStartPage.AccessibleName = resources.GetString("cboStartPage.AccessibleName")
        Me.cboStartPage.Anchor = CType(resources.GetObject("cboStartPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStartPage.BackgroundImage = CType(resources.GetObject("cboStartPage.BackgroundImage"), System.Drawing.Image)
        Me.cboStartPage.Dock = CType(resources.GetObject("cboStartPage.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStartPage.Enabled = CType(resources.GetObject("cboStartPage.Enabled"), Boolean)
        Me.cboStartPage.Font = CType(resources.GetObject("cboStartPage.Font"), System.Drawing.Font)
        Me.cboStartPage.ImeMode = CType(resources.GetObject("cboStartPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStartPage.IntegralHeight = CType(resources.GetObject("cboStartPage.IntegralHeight"), Boolean)
        Me.cboStartPage.ItemHeight = CType(resources.GetObject("cboStartPage.ItemHeight"), Integer)
        Me.cboStartPage.Items.AddRange(New Object() {resources.GetString("cboStartPage.Items"), resources.GetString("cboStartPage.Items1"), resources.GetString("cboStartPage.Items2"), resources.GetString("cboStartPage.Items3")})
        Me.cboStartPage.Location = CType(resources.GetObject("cboStartPage.Location"), System.Drawing.Point)
        Me.cboStartPage.MaxDropDownItems = CType(resources.GetObject("cboStartPage.MaxDropDownItems"), Integer)
        Me.cboStartPage.MaxLength = CType(resources.GetObject("cboStartPage.MaxLength"), Integer)
        Me.cboStartPage.Name = "cboStartPage"
        Me.cboStartPage.RightToLeft = CType(resources.GetObject("cboStartPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStartPage.Size = CType(resources.GetObject("cboStartPage.Size"), System.Drawing.Size)
        Me.cboStartPage.TabIndex = CType(resources.GetObject("cboStartPage.TabIndex"), Integer)
        Me.cboStartPage.Text = resources.GetString("cboStartPage.Text")
        Me.ToolTip1.SetToolTip(Me.cboStartPage, resources.GetString("cboStartPage.ToolTip"))
        Me.cboStartPage.Visible = CType(resources.GetObject("cboStartPage.Visible"), Boolean)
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
        'tpProjectPosition
        '
        Me.tpProjectPosition.AccessibleDescription = resources.GetString("tpProjectPosition.AccessibleDescription")
        Me.tpProjectPosition.AccessibleName = resources.GetString("tpProjectPosition.AccessibleName")
        Me.tpProjectPosition.Anchor = CType(resources.GetObject("tpProjectPosition.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.tpProjectPosition.AutoScroll = CType(resources.GetObject("tpProjectPosition.AutoScroll"), Boolean)
        Me.tpProjectPosition.AutoScrollMargin = CType(resources.GetObject("tpProjectPosition.AutoScrollMargin"), System.Drawing.Size)
        Me.tpProjectPosition.AutoScrollMinSize = CType(resources.GetObject("tpProjectPosition.AutoScrollMinSize"), System.Drawing.Size)
        Me.tpProjectPosition.BackgroundImage = CType(resources.GetObject("tpProjectPosition.BackgroundImage"), System.Drawing.Image)
        Me.tpProjectPosition.Dock = CType(resources.GetObject("tpProjectPosition.Dock"), System.Windows.Forms.DockStyle)
        Me.tpProjectPosition.Enabled = CType(resources.GetObject("tpProjectPosition.Enabled"), Boolean)
        Me.tpProjectPosition.Font = CType(resources.GetObject("tpProjectPosition.Font"), System.Drawing.Font)
        Me.tpProjectPosition.ImeMode = CType(resources.GetObject("tpProjectPosition.ImeMode"), System.Windows.Forms.ImeMode)
        Me.tpProjectPosition.Location = CType(resources.GetObject("tpProjectPosition.Location"), System.Drawing.Point)
        Me.tpProjectPosition.Name = "tpProjectPosition"
        Me.tpProjectPosition.Position = LMUtilRes6.LMTextPos.Positions.TopLeft
        Me.tpProjectPosition.RightToLeft = CType(resources.GetObject("tpProjectPosition.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.tpProjectPosition.Size = CType(resources.GetObject("tpProjectPosition.Size"), System.Drawing.Size)
        Me.tpProjectPosition.TabIndex = CType(resources.GetObject("tpProjectPosition.TabIndex"), Integer)
        Me.ToolTip1.SetToolTip(Me.tpProjectPosition, resources.GetString("tpProjectPosition.ToolTip"))
        Me.tpProjectPosition.Visible = CType(resources.GetObject("tpProjectPosition.Visible"), Boolean)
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
        'txtFill
        '
        Me.txtFill.AccessibleDescription = resources.GetString("txtFill.AccessibleDescription")
        Me.txtFill.AccessibleName = resources.GetString("txtFill.AccessibleName")
        Me.txtFill.Anchor = CType(resources.GetObject("txtFill.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFill.AutoSize = CType(resources.GetObject("txtFill.AutoSize"), Boolean)
        Me.txtFill.BackgroundImage = CType(resources.GetObject("txtFill.BackgroundImage"), System.Drawing.Image)
        Me.txtFill.Dock = CType(resources.GetObject("txtFill.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFill.Enabled = CType(resources.GetObject("txtFill.Enabled"), Boolean)
        Me.txtFill.Font = CType(resources.GetObject("txtFill.Font"), System.Drawing.Font)
        Me.txtFill.ImeMode = CType(resources.GetObject("txtFill.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFill.Location = CType(resources.GetObject("txtFill.Location"), System.Drawing.Point)
        Me.txtFill.MaxLength = CType(resources.GetObject("txtFill.MaxLength"), Integer)
        Me.txtFill.Multiline = CType(resources.GetObject("txtFill.Multiline"), Boolean)
        Me.txtFill.Name = "txtFill"
        Me.txtFill.PasswordChar = CType(resources.GetObject("txtFill.PasswordChar"), Char)
        Me.txtFill.RightToLeft = CType(resources.GetObject("txtFill.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFill.ScrollBars = CType(resources.GetObject("txtFill.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFill.Size = CType(resources.GetObject("txtFill.Size"), System.Drawing.Size)
        Me.txtFill.TabIndex = CType(resources.GetObject("txtFill.TabIndex"), Integer)
        Me.txtFill.Text = resources.GetString("txtFill.Text")
        Me.txtFill.TextAlign = CType(resources.GetObject("txtFill.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtFill, resources.GetString("txtFill.ToolTip"))
        Me.txtFill.Visible = CType(resources.GetObject("txtFill.Visible"), Boolean)
        Me.txtFill.WordWrap = CType(resources.GetObject("txtFill.WordWrap"), Boolean)
        '
        'radFill
        '
        Me.radFill.AccessibleDescription = resources.GetString("radFill.AccessibleDescription")
        Me.radFill.AccessibleName = resources.GetString("radFill.AccessibleName")
        Me.radFill.Anchor = CType(resources.GetObject("radFill.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radFill.Appearance = CType(resources.GetObject("radFill.Appearance"), System.Windows.Forms.Appearance)
        Me.radFill.BackgroundImage = CType(resources.GetObject("radFill.BackgroundImage"), System.Drawing.Image)
        Me.radFill.CheckAlign = CType(resources.GetObject("radFill.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radFill.Dock = CType(resources.GetObject("radFill.Dock"), System.Windows.Forms.DockStyle)
        Me.radFill.Enabled = CType(resources.GetObject("radFill.Enabled"), Boolean)
        Me.radFill.FlatStyle = CType(resources.GetObject("radFill.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radFill.Font = CType(resources.GetObject("radFill.Font"), System.Drawing.Font)
        Me.radFill.Image = CType(resources.GetObject("radFill.Image"), System.Drawing.Image)
        Me.radFill.ImageAlign = CType(resources.GetObject("radFill.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radFill.ImageIndex = CType(resources.GetObject("radFill.ImageIndex"), Integer)
        Me.radFill.ImeMode = CType(resources.GetObject("radFill.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radFill.Location = CType(resources.GetObject("radFill.Location"), System.Drawing.Point)
        Me.radFill.Name = "radFill"
        Me.radFill.RightToLeft = CType(resources.GetObject("radFill.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radFill.Size = CType(resources.GetObject("radFill.Size"), System.Drawing.Size)
        Me.radFill.TabIndex = CType(resources.GetObject("radFill.TabIndex"), Integer)
        Me.radFill.Text = resources.GetString("radFill.Text")
        Me.radFill.TextAlign = CType(resources.GetObject("radFill.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.radFill, resources.GetString("radFill.ToolTip"))
        Me.radFill.Visible = CType(resources.GetObject("radFill.Visible"), Boolean)
        '
        'radNone
        '
        Me.radNone.AccessibleDescription = resources.GetString("radNone.AccessibleDescription")
        Me.radNone.AccessibleName = resources.GetString("radNone.AccessibleName")
        Me.radNone.Anchor = CType(resources.GetObject("radNone.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radNone.Appearance = CType(resources.GetObject("radNone.Appearance"), System.Windows.Forms.Appearance)
        Me.radNone.BackgroundImage = CType(resources.GetObject("radNone.BackgroundImage"), System.Drawing.Image)
        Me.radNone.CheckAlign = CType(resources.GetObject("radNone.CheckAlign"), System.Drawing.ContentAlignment)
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
        Me.radNone.Text = resources.GetString("radNone.Text")
        Me.radNone.TextAlign = CType(resources.GetObject("radNone.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.radNone, resources.GetString("radNone.ToolTip"))
        Me.radNone.Visible = CType(resources.GetObject("radNone.Visible"), Boolean)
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
        'TabMetaTags
        '
        Me.TabMetaTags.AccessibleDescription = resources.GetString("TabMetaTags.AccessibleDescription")
        Me.TabMetaTags.AccessibleName = resources.GetString("TabMetaTags.AccessibleName")
        Me.TabMetaTags.Anchor = CType(resources.GetObject("TabMetaTags.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabMetaTags.AutoScroll = CType(resources.GetObject("TabMetaTags.AutoScroll"), Boolean)
        Me.TabMetaTags.AutoScrollMargin = CType(resources.GetObject("TabMetaTags.AutoScrollMargin"), System.Drawing.Size)
        Me.TabMetaTags.AutoScrollMinSize = CType(resources.GetObject("TabMetaTags.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabMetaTags.BackgroundImage = CType(resources.GetObject("TabMetaTags.BackgroundImage"), System.Drawing.Image)
        Me.TabMetaTags.Controls.Add(Me.Label1)
        Me.TabMetaTags.Controls.Add(Me.ButMetaGenerator)
        Me.TabMetaTags.Controls.Add(Me.txtMetaTags)
        Me.TabMetaTags.Dock = CType(resources.GetObject("TabMetaTags.Dock"), System.Windows.Forms.DockStyle)
        Me.TabMetaTags.Enabled = CType(resources.GetObject("TabMetaTags.Enabled"), Boolean)
        Me.TabMetaTags.Font = CType(resources.GetObject("TabMetaTags.Font"), System.Drawing.Font)
        Me.TabMetaTags.ImageIndex = CType(resources.GetObject("TabMetaTags.ImageIndex"), Integer)
        Me.TabMetaTags.ImeMode = CType(resources.GetObject("TabMetaTags.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabMetaTags.Location = CType(resources.GetObject("TabMetaTags.Location"), System.Drawing.Point)
        Me.TabMetaTags.Name = "TabMetaTags"
        Me.TabMetaTags.RightToLeft = CType(resources.GetObject("TabMetaTags.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabMetaTags.Size = CType(resources.GetObject("TabMetaTags.Size"), System.Drawing.Size)
        Me.TabMetaTags.TabIndex = CType(resources.GetObject("TabMetaTags.TabIndex"), Integer)
        Me.TabMetaTags.Text = resources.GetString("TabMetaTags.Text")
        Me.ToolTip1.SetToolTip(Me.TabMetaTags, resources.GetString("TabMetaTags.ToolTip"))
        Me.TabMetaTags.ToolTipText = resources.GetString("TabMetaTags.ToolTipText")
        Me.TabMetaTags.Visible = CType(resources.GetObject("TabMetaTags.Visible"), Boolean)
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
        'ButMetaGenerator
        '
        Me.ButMetaGenerator.AccessibleDescription = resources.GetString("ButMetaGenerator.AccessibleDescription")
        Me.ButMetaGenerator.AccessibleName = resources.GetString("ButMetaGenerator.AccessibleName")
        Me.ButMetaGenerator.Anchor = CType(resources.GetObject("ButMetaGenerator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButMetaGenerator.BackgroundImage = CType(resources.GetObject("ButMetaGenerator.BackgroundImage"), System.Drawing.Image)
        Me.ButMetaGenerator.Dock = CType(resources.GetObject("ButMetaGenerator.Dock"), System.Windows.Forms.DockStyle)
        Me.ButMetaGenerator.Enabled = CType(resources.GetObject("ButMetaGenerator.Enabled"), Boolean)
        Me.ButMetaGenerator.FlatStyle = CType(resources.GetObject("ButMetaGenerator.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButMetaGenerator.Font = CType(resources.GetObject("ButMetaGenerator.Font"), System.Drawing.Font)
        Me.ButMetaGenerator.Image = CType(resources.GetObject("ButMetaGenerator.Image"), System.Drawing.Image)
        Me.ButMetaGenerator.ImageAlign = CType(resources.GetObject("ButMetaGenerator.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButMetaGenerator.ImageIndex = CType(resources.GetObject("ButMetaGenerator.ImageIndex"), Integer)
        Me.ButMetaGenerator.ImeMode = CType(resources.GetObject("ButMetaGenerator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButMetaGenerator.Location = CType(resources.GetObject("ButMetaGenerator.Location"), System.Drawing.Point)
        Me.ButMetaGenerator.Name = "ButMetaGenerator"
        Me.ButMetaGenerator.RightToLeft = CType(resources.GetObject("ButMetaGenerator.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButMetaGenerator.Size = CType(resources.GetObject("ButMetaGenerator.Size"), System.Drawing.Size)
        Me.ButMetaGenerator.TabIndex = CType(resources.GetObject("ButMetaGenerator.TabIndex"), Integer)
        Me.ButMetaGenerator.Text = resources.GetString("ButMetaGenerator.Text")
        Me.ButMetaGenerator.TextAlign = CType(resources.GetObject("ButMetaGenerator.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.ButMetaGenerator, resources.GetString("ButMetaGenerator.ToolTip"))
        Me.ButMetaGenerator.Visible = CType(resources.GetObject("ButMetaGenerator.Visible"), Boolean)
        '
        'txtMetaTags
        '
        Me.txtMetaTags.AccessibleDescription = resources.GetString("txtMetaTags.AccessibleDescription")
        Me.txtMetaTags.AccessibleName = resources.GetString("txtMetaTags.AccessibleName")
        Me.txtMetaTags.Anchor = CType(resources.GetObject("txtMetaTags.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMetaTags.AutoSize = CType(resources.GetObject("txtMetaTags.AutoSize"), Boolean)
        Me.txtMetaTags.BackgroundImage = CType(resources.GetObject("txtMetaTags.BackgroundImage"), System.Drawing.Image)
        Me.txtMetaTags.Dock = CType(resources.GetObject("txtMetaTags.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMetaTags.Enabled = CType(resources.GetObject("txtMetaTags.Enabled"), Boolean)
        Me.txtMetaTags.Font = CType(resources.GetObject("txtMetaTags.Font"), System.Drawing.Font)
        Me.txtMetaTags.ImeMode = CType(resources.GetObject("txtMetaTags.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMetaTags.Location = CType(resources.GetObject("txtMetaTags.Location"), System.Drawing.Point)
        Me.txtMetaTags.MaxLength = CType(resources.GetObject("txtMetaTags.MaxLength"), Integer)
        Me.txtMetaTags.Multiline = CType(resources.GetObject("txtMetaTags.Multiline"), Boolean)
        Me.txtMetaTags.Name = "txtMetaTags"
        Me.txtMetaTags.PasswordChar = CType(resources.GetObject("txtMetaTags.PasswordChar"), Char)
        Me.txtMetaTags.RightToLeft = CType(resources.GetObject("txtMetaTags.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMetaTags.ScrollBars = CType(resources.GetObject("txtMetaTags.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMetaTags.Size = CType(resources.GetObject("txtMetaTags.Size"), System.Drawing.Size)
        Me.txtMetaTags.TabIndex = CType(resources.GetObject("txtMetaTags.TabIndex"), Integer)
        Me.txtMetaTags.Text = resources.GetString("txtMetaTags.Text")
        Me.txtMetaTags.TextAlign = CType(resources.GetObject("txtMetaTags.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ToolTip1.SetToolTip(Me.txtMetaTags, resources.GetString("txtMetaTags.ToolTip"))
        Me.txtMetaTags.Visible = CType(resources.GetObject("txtMetaTags.Visible"), Boolean)
        Me.txtMetaTags.WordWrap = CType(resources.GetObject("txtMetaTags.WordWrap"), Boolean)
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
        'ImageIcon
        '
        Me.ImageIcon.ImageSize = CType(resources.GetObject("ImageIcon.ImageSize"), System.Drawing.Size)
        Me.ImageIcon.ImageStream = CType(resources.GetObject("ImageIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageIcon.TransparentColor = System.Drawing.Color.Magenta
        '
        'FormProject
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.TabControlProject)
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
        Me.Name = "FormProject"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.TabControlProject.ResumeLayout(False)
        Me.TabFile.ResumeLayout(False)
        Me.TabDHTML.ResumeLayout(False)
        Me.TabMetaTags.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
