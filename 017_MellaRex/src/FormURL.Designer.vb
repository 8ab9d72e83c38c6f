Partial Class FormURL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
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
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtURL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelNewBrowser As System.Windows.Forms.Panel
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkDimension As System.Windows.Forms.CheckBox
    Friend WithEvents radNewWindow As System.Windows.Forms.RadioButton
    Friend WithEvents radSameWindow As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkScrollbars As System.Windows.Forms.CheckBox
    Friend WithEvents chkMenuBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkResizable As System.Windows.Forms.CheckBox
    Friend WithEvents chkToolBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatusBar As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtWindowName As System.Windows.Forms.TextBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormURL))
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.txtURL = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.PanelNewBrowser = New System.Windows.Forms.Panel
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.chkScrollbars = New System.Windows.Forms.CheckBox
        Me.chkMenuBar = New System.Windows.Forms.CheckBox
        Me.chkDimension = New System.Windows.Forms.CheckBox
        Me.chkResizable = New System.Windows.Forms.CheckBox
        Me.chkToolBar = New System.Windows.Forms.CheckBox
        Me.chkStatusBar = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtWindowName = New System.Windows.Forms.TextBox
        Me.radNewWindow = New System.Windows.Forms.RadioButton
        Me.radSameWindow = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.ButHelp = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.PanelNewBrowser.SuspendLayout()
        Me.SuspendLayout()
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
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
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
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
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
        'TabPage1
        '
        Me.TabPage1.AccessibleDescription = resources.GetString("TabPage1.AccessibleDescription")
        Me.TabPage1.AccessibleName = resources.GetString("TabPage1.AccessibleName")
        Me.TabPage1.Anchor = CType(resources.GetObject("TabPage1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage1.AutoScroll = CType(resources.GetObject("TabPage1.AutoScroll"), Boolean)
        Me.TabPage1.AutoScrollMargin = CType(resources.GetObject("TabPage1.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage1.AutoScrollMinSize = CType(resources.GetObject("TabPage1.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage1.BackgroundImage = CType(resources.GetObject("TabPage1.BackgroundImage"), System.Drawing.Image)
        Me.TabPage1.Controls.Add(Me.txtURL)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Dock = CType(resources.GetObject("TabPage1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage1.Enabled = CType(resources.GetObject("TabPage1.Enabled"), Boolean)
        Me.TabPage1.Font = CType(resources.GetObject("TabPage1.Font"), System.Drawing.Font)
        Me.TabPage1.ImageIndex = CType(resources.GetObject("TabPage1.ImageIndex"), Integer)
        Me.TabPage1.ImeMode = CType(resources.GetObject("TabPage1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage1.Location = CType(resources.GetObject("TabPage1.Location"), System.Drawing.Point)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.RightToLeft = CType(resources.GetObject("TabPage1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage1.Size = CType(resources.GetObject("TabPage1.Size"), System.Drawing.Size)
        Me.TabPage1.TabIndex = CType(resources.GetObject("TabPage1.TabIndex"), Integer)
        Me.TabPage1.Text = resources.GetString("TabPage1.Text")
        Me.TabPage1.ToolTipText = resources.GetString("TabPage1.ToolTipText")
        Me.TabPage1.Visible = CType(resources.GetObject("TabPage1.Visible"), Boolean)
        '
        'txtURL
        '
        Me.txtURL.AccessibleDescription = resources.GetString("txtURL.AccessibleDescription")
        Me.txtURL.AccessibleName = resources.GetString("txtURL.AccessibleName")
        Me.txtURL.Anchor = CType(resources.GetObject("txtURL.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtURL.AutoSize = CType(resources.GetObject("txtURL.AutoSize"), Boolean)
        Me.txtURL.BackgroundImage = CType(resources.GetObject("txtURL.BackgroundImage"), System.Drawing.Image)
        Me.txtURL.Dock = CType(resources.GetObject("txtURL.Dock"), System.Windows.Forms.DockStyle)
        Me.txtURL.Enabled = CType(resources.GetObject("txtURL.Enabled"), Boolean)
        Me.txtURL.Font = CType(resources.GetObject("txtURL.Font"), System.Drawing.Font)
        Me.txtURL.ImeMode = CType(resources.GetObject("txtURL.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtURL.Location = CType(resources.GetObject("txtURL.Location"), System.Drawing.Point)
        Me.txtURL.MaxLength = CType(resources.GetObject("txtURL.MaxLength"), Integer)
        Me.txtURL.Multiline = CType(resources.GetObject("txtURL.Multiline"), Boolean)
        Me.txtURL.Name = "txtURL"
        Me.txtURL.PasswordChar = CType(resources.GetObject("txtURL.PasswordChar"), Char)
        Me.txtURL.RightToLeft = CType(resources.GetObject("txtURL.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtURL.ScrollBars = CType(resources.GetObject("txtURL.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtURL.Size = CType(resources.GetObject("txtURL.Size"), System.Drawing.Size)
        Me.txtURL.TabIndex = CType(resources.GetObject("txtURL.TabIndex"), Integer)
        Me.txtURL.Text = resources.GetString("txtURL.Text")
        Me.txtURL.TextAlign = CType(resources.GetObject("txtURL.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtURL.Visible = CType(resources.GetObject("txtURL.Visible"), Boolean)
        Me.txtURL.WordWrap = CType(resources.GetObject("txtURL.WordWrap"), Boolean)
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
        'TabPage2
        '
        Me.TabPage2.AccessibleDescription = resources.GetString("TabPage2.AccessibleDescription")
        Me.TabPage2.AccessibleName = resources.GetString("TabPage2.AccessibleName")
        Me.TabPage2.Anchor = CType(resources.GetObject("TabPage2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabPage2.AutoScroll = CType(resources.GetObject("TabPage2.AutoScroll"), Boolean)
        Me.TabPage2.AutoScrollMargin = CType(resources.GetObject("TabPage2.AutoScrollMargin"), System.Drawing.Size)
        Me.TabPage2.AutoScrollMinSize = CType(resources.GetObject("TabPage2.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabPage2.BackgroundImage = CType(resources.GetObject("TabPage2.BackgroundImage"), System.Drawing.Image)
        Me.TabPage2.Controls.Add(Me.PanelNewBrowser)
        Me.TabPage2.Controls.Add(Me.radNewWindow)
        Me.TabPage2.Controls.Add(Me.radSameWindow)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Dock = CType(resources.GetObject("TabPage2.Dock"), System.Windows.Forms.DockStyle)
        Me.TabPage2.Enabled = CType(resources.GetObject("TabPage2.Enabled"), Boolean)
        Me.TabPage2.Font = CType(resources.GetObject("TabPage2.Font"), System.Drawing.Font)
        Me.TabPage2.ImageIndex = CType(resources.GetObject("TabPage2.ImageIndex"), Integer)
        Me.TabPage2.ImeMode = CType(resources.GetObject("TabPage2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabPage2.Location = CType(resources.GetObject("TabPage2.Location"), System.Drawing.Point)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.RightToLeft = CType(resources.GetObject("TabPage2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabPage2.Size = CType(resources.GetObject("TabPage2.Size"), System.Drawing.Size)
        Me.TabPage2.TabIndex = CType(resources.GetObject("TabPage2.TabIndex"), Integer)
        Me.TabPage2.Text = resources.GetString("TabPage2.Text")
        Me.TabPage2.ToolTipText = resources.GetString("TabPage2.ToolTipText")
        Me.TabPage2.Visible = CType(resources.GetObject("TabPage2.Visible"), Boolean)
        '
        'PanelNewBrowser
        '
        Me.PanelNewBrowser.AccessibleDescription = resources.GetString("PanelNewBrowser.AccessibleDescription")
        Me.PanelNewBrowser.AccessibleName = resources.GetString("PanelNewBrowser.AccessibleName")
        Me.PanelNewBrowser.Anchor = CType(resources.GetObject("PanelNewBrowser.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelNewBrowser.AutoScroll = CType(resources.GetObject("PanelNewBrowser.AutoScroll"), Boolean)
        Me.PanelNewBrowser.AutoScrollMargin = CType(resources.GetObject("PanelNewBrowser.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelNewBrowser.AutoScrollMinSize = CType(resources.GetObject("PanelNewBrowser.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelNewBrowser.BackgroundImage = CType(resources.GetObject("PanelNewBrowser.BackgroundImage"), System.Drawing.Image)
        Me.PanelNewBrowser.Controls.Add(Me.txtWidth)
        Me.PanelNewBrowser.Controls.Add(Me.txtHeight)
        Me.PanelNewBrowser.Controls.Add(Me.Label4)
        Me.PanelNewBrowser.Controls.Add(Me.Label3)
        Me.PanelNewBrowser.Controls.Add(Me.chkScrollbars)
        Me.PanelNewBrowser.Controls.Add(Me.chkMenuBar)
        Me.PanelNewBrowser.Controls.Add(Me.chkDimension)
        Me.PanelNewBrowser.Controls.Add(Me.chkResizable)
        Me.PanelNewBrowser.Controls.Add(Me.chkToolBar)
        Me.PanelNewBrowser.Controls.Add(Me.chkStatusBar)
        Me.PanelNewBrowser.Controls.Add(Me.Label5)
        Me.PanelNewBrowser.Controls.Add(Me.txtWindowName)
        Me.PanelNewBrowser.Dock = CType(resources.GetObject("PanelNewBrowser.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelNewBrowser.Enabled = CType(resources.GetObject("PanelNewBrowser.Enabled"), Boolean)
        Me.PanelNewBrowser.Font = CType(resources.GetObject("PanelNewBrowser.Font"), System.Drawing.Font)
        Me.PanelNewBrowser.ImeMode = CType(resources.GetObject("PanelNewBrowser.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelNewBrowser.Location = CType(resources.GetObject("PanelNewBrowser.Location"), System.Drawing.Point)
        Me.PanelNewBrowser.Name = "PanelNewBrowser"
        Me.PanelNewBrowser.RightToLeft = CType(resources.GetObject("PanelNewBrowser.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelNewBrowser.Size = CType(resources.GetObject("PanelNewBrowser.Size"), System.Drawing.Size)
        Me.PanelNewBrowser.TabIndex = CType(resources.GetObject("PanelNewBrowser.TabIndex"), Integer)
        Me.PanelNewBrowser.Text = resources.GetString("PanelNewBrowser.Text")
        Me.PanelNewBrowser.Visible = CType(resources.GetObject("PanelNewBrowser.Visible"), Boolean)
        '
        'txtWidth
        '
        Me.txtWidth.AccessibleDescription = resources.GetString("txtWidth.AccessibleDescription")
        Me.txtWidth.AccessibleName = resources.GetString("txtWidth.AccessibleName")
        Me.txtWidth.Anchor = CType(resources.GetObject("txtWidth.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtWidth.AutoSize = CType(resources.GetObject("txtWidth.AutoSize"), Boolean)
        Me.txtWidth.BackgroundImage = CType(resources.GetObject("txtWidth.BackgroundImage"), System.Drawing.Image)
        Me.txtWidth.Dock = CType(resources.GetObject("txtWidth.Dock"), System.Windows.Forms.DockStyle)
        Me.txtWidth.Enabled = CType(resources.GetObject("txtWidth.Enabled"), Boolean)
        Me.txtWidth.Font = CType(resources.GetObject("txtWidth.Font"), System.Drawing.Font)
        Me.txtWidth.ImeMode = CType(resources.GetObject("txtWidth.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtWidth.Location = CType(resources.GetObject("txtWidth.Location"), System.Drawing.Point)
        Me.txtWidth.MaxLength = CType(resources.GetObject("txtWidth.MaxLength"), Integer)
        Me.txtWidth.Multiline = CType(resources.GetObject("txtWidth.Multiline"), Boolean)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.PasswordChar = CType(resources.GetObject("txtWidth.PasswordChar"), Char)
        Me.txtWidth.RightToLeft = CType(resources.GetObject("txtWidth.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtWidth.ScrollBars = CType(resources.GetObject("txtWidth.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtWidth.Size = CType(resources.GetObject("txtWidth.Size"), System.Drawing.Size)
        Me.txtWidth.TabIndex = CType(resources.GetObject("txtWidth.TabIndex"), Integer)
        Me.txtWidth.Text = resources.GetString("txtWidth.Text")
        Me.txtWidth.TextAlign = CType(resources.GetObject("txtWidth.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtWidth.Visible = CType(resources.GetObject("txtWidth.Visible"), Boolean)
        Me.txtWidth.WordWrap = CType(resources.GetObject("txtWidth.WordWrap"), Boolean)
        '
        'txtHeight
        '
        Me.txtHeight.AccessibleDescription = resources.GetString("txtHeight.AccessibleDescription")
        Me.txtHeight.AccessibleName = resources.GetString("txtHeight.AccessibleName")
        Me.txtHeight.Anchor = CType(resources.GetObject("txtHeight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHeight.AutoSize = CType(resources.GetObject("txtHeight.AutoSize"), Boolean)
        Me.txtHeight.BackgroundImage = CType(resources.GetObject("txtHeight.BackgroundImage"), System.Drawing.Image)
        Me.txtHeight.Dock = CType(resources.GetObject("txtHeight.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHeight.Enabled = CType(resources.GetObject("txtHeight.Enabled"), Boolean)
        Me.txtHeight.Font = CType(resources.GetObject("txtHeight.Font"), System.Drawing.Font)
        Me.txtHeight.ImeMode = CType(resources.GetObject("txtHeight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHeight.Location = CType(resources.GetObject("txtHeight.Location"), System.Drawing.Point)
        Me.txtHeight.MaxLength = CType(resources.GetObject("txtHeight.MaxLength"), Integer)
        Me.txtHeight.Multiline = CType(resources.GetObject("txtHeight.Multiline"), Boolean)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.PasswordChar = CType(resources.GetObject("txtHeight.PasswordChar"), Char)
        Me.txtHeight.RightToLeft = CType(resources.GetObject("txtHeight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHeight.ScrollBars = CType(resources.GetObject("txtHeight.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHeight.Size = CType(resources.GetObject("txtHeight.Size"), System.Drawing.Size)
        Me.txtHeight.TabIndex = CType(resources.GetObject("txtHeight.TabIndex"), Integer)
        Me.txtHeight.Text = resources.GetString("txtHeight.Text")
        Me.txtHeight.TextAlign = CType(resources.GetObject("txtHeight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHeight.Visible = CType(resources.GetObject("txtHeight.Visible"), Boolean)
        Me.txtHeight.WordWrap = CType(resources.GetObject("txtHeight.WordWrap"), Boolean)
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
        'chkScrollbars
        '
        Me.chkScrollbars.AccessibleDescription = resources.GetString("chkScrollbars.AccessibleDescription")
        Me.chkScrollbars.AccessibleName = resources.GetString("chkScrollbars.AccessibleName")
        Me.chkScrollbars.Anchor = CType(resources.GetObject("chkScrollbars.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkScrollbars.Appearance = CType(resources.GetObject("chkScrollbars.Appearance"), System.Windows.Forms.Appearance)
        Me.chkScrollbars.BackgroundImage = CType(resources.GetObject("chkScrollbars.BackgroundImage"), System.Drawing.Image)
        Me.chkScrollbars.CheckAlign = CType(resources.GetObject("chkScrollbars.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkScrollbars.Checked = True
        Me.chkScrollbars.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkScrollbars.Dock = CType(resources.GetObject("chkScrollbars.Dock"), System.Windows.Forms.DockStyle)
        Me.chkScrollbars.Enabled = CType(resources.GetObject("chkScrollbars.Enabled"), Boolean)
        Me.chkScrollbars.FlatStyle = CType(resources.GetObject("chkScrollbars.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkScrollbars.Font = CType(resources.GetObject("chkScrollbars.Font"), System.Drawing.Font)
        Me.chkScrollbars.Image = CType(resources.GetObject("chkScrollbars.Image"), System.Drawing.Image)
        Me.chkScrollbars.ImageAlign = CType(resources.GetObject("chkScrollbars.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkScrollbars.ImageIndex = CType(resources.GetObject("chkScrollbars.ImageIndex"), Integer)
        Me.chkScrollbars.ImeMode = CType(resources.GetObject("chkScrollbars.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkScrollbars.Location = CType(resources.GetObject("chkScrollbars.Location"), System.Drawing.Point)
        Me.chkScrollbars.Name = "chkScrollbars"
        Me.chkScrollbars.RightToLeft = CType(resources.GetObject("chkScrollbars.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkScrollbars.Size = CType(resources.GetObject("chkScrollbars.Size"), System.Drawing.Size)
        Me.chkScrollbars.TabIndex = CType(resources.GetObject("chkScrollbars.TabIndex"), Integer)
        Me.chkScrollbars.Text = resources.GetString("chkScrollbars.Text")
        Me.chkScrollbars.TextAlign = CType(resources.GetObject("chkScrollbars.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkScrollbars.Visible = CType(resources.GetObject("chkScrollbars.Visible"), Boolean)
        '
        'chkMenuBar
        '
        Me.chkMenuBar.AccessibleDescription = resources.GetString("chkMenuBar.AccessibleDescription")
        Me.chkMenuBar.AccessibleName = resources.GetString("chkMenuBar.AccessibleName")
        Me.chkMenuBar.Anchor = CType(resources.GetObject("chkMenuBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkMenuBar.Appearance = CType(resources.GetObject("chkMenuBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkMenuBar.BackgroundImage = CType(resources.GetObject("chkMenuBar.BackgroundImage"), System.Drawing.Image)
        Me.chkMenuBar.CheckAlign = CType(resources.GetObject("chkMenuBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkMenuBar.Checked = True
        Me.chkMenuBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMenuBar.Dock = CType(resources.GetObject("chkMenuBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkMenuBar.Enabled = CType(resources.GetObject("chkMenuBar.Enabled"), Boolean)
        Me.chkMenuBar.FlatStyle = CType(resources.GetObject("chkMenuBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkMenuBar.Font = CType(resources.GetObject("chkMenuBar.Font"), System.Drawing.Font)
        Me.chkMenuBar.Image = CType(resources.GetObject("chkMenuBar.Image"), System.Drawing.Image)
        Me.chkMenuBar.ImageAlign = CType(resources.GetObject("chkMenuBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkMenuBar.ImageIndex = CType(resources.GetObject("chkMenuBar.ImageIndex"), Integer)
        Me.chkMenuBar.ImeMode = CType(resources.GetObject("chkMenuBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkMenuBar.Location = CType(resources.GetObject("chkMenuBar.Location"), System.Drawing.Point)
        Me.chkMenuBar.Name = "chkMenuBar"
        Me.chkMenuBar.RightToLeft = CType(resources.GetObject("chkMenuBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkMenuBar.Size = CType(resources.GetObject("chkMenuBar.Size"), System.Drawing.Size)
        Me.chkMenuBar.TabIndex = CType(resources.GetObject("chkMenuBar.TabIndex"), Integer)
        Me.chkMenuBar.Text = resources.GetString("chkMenuBar.Text")
        Me.chkMenuBar.TextAlign = CType(resources.GetObject("chkMenuBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkMenuBar.Visible = CType(resources.GetObject("chkMenuBar.Visible"), Boolean)
        '
        'chkDimension
        '
        Me.chkDimension.AccessibleDescription = resources.GetString("chkDimension.AccessibleDescription")
        Me.chkDimension.AccessibleName = resources.GetString("chkDimension.AccessibleName")
        Me.chkDimension.Anchor = CType(resources.GetObject("chkDimension.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDimension.Appearance = CType(resources.GetObject("chkDimension.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDimension.BackgroundImage = CType(resources.GetObject("chkDimension.BackgroundImage"), System.Drawing.Image)
        Me.chkDimension.CheckAlign = CType(resources.GetObject("chkDimension.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDimension.Dock = CType(resources.GetObject("chkDimension.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDimension.Enabled = CType(resources.GetObject("chkDimension.Enabled"), Boolean)
        Me.chkDimension.FlatStyle = CType(resources.GetObject("chkDimension.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDimension.Font = CType(resources.GetObject("chkDimension.Font"), System.Drawing.Font)
        Me.chkDimension.Image = CType(resources.GetObject("chkDimension.Image"), System.Drawing.Image)
        Me.chkDimension.ImageAlign = CType(resources.GetObject("chkDimension.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDimension.ImageIndex = CType(resources.GetObject("chkDimension.ImageIndex"), Integer)
        Me.chkDimension.ImeMode = CType(resources.GetObject("chkDimension.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDimension.Location = CType(resources.GetObject("chkDimension.Location"), System.Drawing.Point)
        Me.chkDimension.Name = "chkDimension"
        Me.chkDimension.RightToLeft = CType(resources.GetObject("chkDimension.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDimension.Size = CType(resources.GetObject("chkDimension.Size"), System.Drawing.Size)
        Me.chkDimension.TabIndex = CType(resources.GetObject("chkDimension.TabIndex"), Integer)
        Me.chkDimension.Text = resources.GetString("chkDimension.Text")
        Me.chkDimension.TextAlign = CType(resources.GetObject("chkDimension.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkDimension.Visible = CType(resources.GetObject("chkDimension.Visible"), Boolean)
        '
        'chkResizable
        '
        Me.chkResizable.AccessibleDescription = resources.GetString("chkResizable.AccessibleDescription")
        Me.chkResizable.AccessibleName = resources.GetString("chkResizable.AccessibleName")
        Me.chkResizable.Anchor = CType(resources.GetObject("chkResizable.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkResizable.Appearance = CType(resources.GetObject("chkResizable.Appearance"), System.Windows.Forms.Appearance)
        Me.chkResizable.BackgroundImage = CType(resources.GetObject("chkResizable.BackgroundImage"), System.Drawing.Image)
        Me.chkResizable.CheckAlign = CType(resources.GetObject("chkResizable.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkResizable.Checked = True
        Me.chkResizable.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkResizable.Dock = CType(resources.GetObject("chkResizable.Dock"), System.Windows.Forms.DockStyle)
        Me.chkResizable.Enabled = CType(resources.GetObject("chkResizable.Enabled"), Boolean)
        Me.chkResizable.FlatStyle = CType(resources.GetObject("chkResizable.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkResizable.Font = CType(resources.GetObject("chkResizable.Font"), System.Drawing.Font)
        Me.chkResizable.Image = CType(resources.GetObject("chkResizable.Image"), System.Drawing.Image)
        Me.chkResizable.ImageAlign = CType(resources.GetObject("chkResizable.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkResizable.ImageIndex = CType(resources.GetObject("chkResizable.ImageIndex"), Integer)
        Me.chkResizable.ImeMode = CType(resources.GetObject("chkResizable.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkResizable.Location = CType(resources.GetObject("chkResizable.Location"), System.Drawing.Point)
        Me.chkResizable.Name = "chkResizable"
        Me.chkResizable.RightToLeft = CType(resources.GetObject("chkResizable.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkResizable.Size = CType(resources.GetObject("chkResizable.Size"), System.Drawing.Size)
        Me.chkResizable.TabIndex = CType(resources.GetObject("chkResizable.TabIndex"), Integer)
        Me.chkResizable.Text = resources.GetString("chkResizable.Text")
        Me.chkResizable.TextAlign = CType(resources.GetObject("chkResizable.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkResizable.Visible = CType(resources.GetObject("chkResizable.Visible"), Boolean)
        '
        'chkToolBar
        '
        Me.chkToolBar.AccessibleDescription = resources.GetString("chkToolBar.AccessibleDescription")
        Me.chkToolBar.AccessibleName = resources.GetString("chkToolBar.AccessibleName")
        Me.chkToolBar.Anchor = CType(resources.GetObject("chkToolBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkToolBar.Appearance = CType(resources.GetObject("chkToolBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkToolBar.BackgroundImage = CType(resources.GetObject("chkToolBar.BackgroundImage"), System.Drawing.Image)
        Me.chkToolBar.CheckAlign = CType(resources.GetObject("chkToolBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkToolBar.Checked = True
        Me.chkToolBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkToolBar.Dock = CType(resources.GetObject("chkToolBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkToolBar.Enabled = CType(resources.GetObject("chkToolBar.Enabled"), Boolean)
        Me.chkToolBar.FlatStyle = CType(resources.GetObject("chkToolBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkToolBar.Font = CType(resources.GetObject("chkToolBar.Font"), System.Drawing.Font)
        Me.chkToolBar.Image = CType(resources.GetObject("chkToolBar.Image"), System.Drawing.Image)
        Me.chkToolBar.ImageAlign = CType(resources.GetObject("chkToolBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkToolBar.ImageIndex = CType(resources.GetObject("chkToolBar.ImageIndex"), Integer)
        Me.chkToolBar.ImeMode = CType(resources.GetObject("chkToolBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkToolBar.Location = CType(resources.GetObject("chkToolBar.Location"), System.Drawing.Point)
        Me.chkToolBar.Name = "chkToolBar"
        Me.chkToolBar.RightToLeft = CType(resources.GetObject("chkToolBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkToolBar.Size = CType(resources.GetObject("chkToolBar.Size"), System.Drawing.Size)
        Me.chkToolBar.TabIndex = CType(resources.GetObject("chkToolBar.TabIndex"), Integer)
        Me.chkToolBar.Text = resources.GetString("chkToolBar.Text")
        Me.chkToolBar.TextAlign = CType(resources.GetObject("chkToolBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkToolBar.Visible = CType(resources.GetObject("chkToolBar.Visible"), Boolean)
        '
        'chkStatusBar
        '
        Me.chkStatusBar.AccessibleDescription = resources.GetString("chkStatusBar.AccessibleDescription")
        Me.chkStatusBar.AccessibleName = resources.GetString("chkStatusBar.AccessibleName")
        Me.chkStatusBar.Anchor = CType(resources.GetObject("chkStatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkStatusBar.Appearance = CType(resources.GetObject("chkStatusBar.Appearance"), System.Windows.Forms.Appearance)
        Me.chkStatusBar.BackgroundImage = CType(resources.GetObject("chkStatusBar.BackgroundImage"), System.Drawing.Image)
        Me.chkStatusBar.CheckAlign = CType(resources.GetObject("chkStatusBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkStatusBar.Checked = True
        Me.chkStatusBar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkStatusBar.Dock = CType(resources.GetObject("chkStatusBar.Dock"), System.Windows.Forms.DockStyle)
        Me.chkStatusBar.Enabled = CType(resources.GetObject("chkStatusBar.Enabled"), Boolean)
        Me.chkStatusBar.FlatStyle = CType(resources.GetObject("chkStatusBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkStatusBar.Font = CType(resources.GetObject("chkStatusBar.Font"), System.Drawing.Font)
        Me.chkStatusBar.Image = CType(resources.GetObject("chkStatusBar.Image"), System.Drawing.Image)
        Me.chkStatusBar.ImageAlign = CType(resources.GetObject("chkStatusBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkStatusBar.ImageIndex = CType(resources.GetObject("chkStatusBar.ImageIndex"), Integer)
        Me.chkStatusBar.ImeMode = CType(resources.GetObject("chkStatusBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkStatusBar.Location = CType(resources.GetObject("chkStatusBar.Location"), System.Drawing.Point)
        Me.chkStatusBar.Name = "chkStatusBar"
        Me.chkStatusBar.RightToLeft = CType(resources.GetObject("chkStatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkStatusBar.Size = CType(resources.GetObject("chkStatusBar.Size"), System.Drawing.Size)
        Me.chkStatusBar.TabIndex = CType(resources.GetObject("chkStatusBar.TabIndex"), Integer)
        Me.chkStatusBar.Text = resources.GetString("chkStatusBar.Text")
        Me.chkStatusBar.TextAlign = CType(resources.GetObject("chkStatusBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkStatusBar.Visible = CType(resources.GetObject("chkStatusBar.Visible"), Boolean)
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
        'txtWindowName
        '
        Me.txtWindowName.AccessibleDescription = resources.GetString("txtWindowName.AccessibleDescription")
        Me.txtWindowName.AccessibleName = resources.GetString("txtWindowName.AccessibleName")
        Me.txtWindowName.Anchor = CType(resources.GetObject("txtWindowName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtWindowName.AutoSize = CType(resources.GetObject("txtWindowName.AutoSize"), Boolean)
        Me.txtWindowName.BackgroundImage = CType(resources.GetObject("txtWindowName.BackgroundImage"), System.Drawing.Image)
        Me.txtWindowName.Dock = CType(resources.GetObject("txtWindowName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtWindowName.Enabled = CType(resources.GetObject("txtWindowName.Enabled"), Boolean)
        Me.txtWindowName.Font = CType(resources.GetObject("txtWindowName.Font"), System.Drawing.Font)
        Me.txtWindowName.ImeMode = CType(resources.GetObject("txtWindowName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtWindowName.Location = CType(resources.GetObject("txtWindowName.Location"), System.Drawing.Point)
        Me.txtWindowName.MaxLength = CType(resources.GetObject("txtWindowName.MaxLength"), Integer)
        Me.txtWindowName.Multiline = CType(resources.GetObject("txtWindowName.Multiline"), Boolean)
        Me.txtWindowName.Name = "txtWindowName"
        Me.txtWindowName.PasswordChar = CType(resources.GetObject("txtWindowName.PasswordChar"), Char)
        Me.txtWindowName.RightToLeft = CType(resources.GetObject("txtWindowName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtWindowName.ScrollBars = CType(resources.GetObject("txtWindowName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtWindowName.Size = CType(resources.GetObject("txtWindowName.Size"), System.Drawing.Size)
        Me.txtWindowName.TabIndex = CType(resources.GetObject("txtWindowName.TabIndex"), Integer)
        Me.txtWindowName.Text = resources.GetString("txtWindowName.Text")
        Me.txtWindowName.TextAlign = CType(resources.GetObject("txtWindowName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtWindowName.Visible = CType(resources.GetObject("txtWindowName.Visible"), Boolean)
        Me.txtWindowName.WordWrap = CType(resources.GetObject("txtWindowName.WordWrap"), Boolean)
        '
        'radNewWindow
        '
        Me.radNewWindow.AccessibleDescription = resources.GetString("radNewWindow.AccessibleDescription")
        Me.radNewWindow.AccessibleName = resources.GetString("radNewWindow.AccessibleName")
        Me.radNewWindow.Anchor = CType(resources.GetObject("radNewWindow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radNewWindow.Appearance = CType(resources.GetObject("radNewWindow.Appearance"), System.Windows.Forms.Appearance)
        Me.radNewWindow.BackgroundImage = CType(resources.GetObject("radNewWindow.BackgroundImage"), System.Drawing.Image)
        Me.radNewWindow.CheckAlign = CType(resources.GetObject("radNewWindow.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radNewWindow.Dock = CType(resources.GetObject("radNewWindow.Dock"), System.Windows.Forms.DockStyle)
        Me.radNewWindow.Enabled = CType(resources.GetObject("radNewWindow.Enabled"), Boolean)
        Me.radNewWindow.FlatStyle = CType(resources.GetObject("radNewWindow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radNewWindow.Font = CType(resources.GetObject("radNewWindow.Font"), System.Drawing.Font)
        Me.radNewWindow.Image = CType(resources.GetObject("radNewWindow.Image"), System.Drawing.Image)
        Me.radNewWindow.ImageAlign = CType(resources.GetObject("radNewWindow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radNewWindow.ImageIndex = CType(resources.GetObject("radNewWindow.ImageIndex"), Integer)
        Me.radNewWindow.ImeMode = CType(resources.GetObject("radNewWindow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radNewWindow.Location = CType(resources.GetObject("radNewWindow.Location"), System.Drawing.Point)
        Me.radNewWindow.Name = "radNewWindow"
        Me.radNewWindow.RightToLeft = CType(resources.GetObject("radNewWindow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radNewWindow.Size = CType(resources.GetObject("radNewWindow.Size"), System.Drawing.Size)
        Me.radNewWindow.TabIndex = CType(resources.GetObject("radNewWindow.TabIndex"), Integer)
        Me.radNewWindow.Text = resources.GetString("radNewWindow.Text")
        Me.radNewWindow.TextAlign = CType(resources.GetObject("radNewWindow.TextAlign"), System.Drawing.ContentAlignment)
        Me.radNewWindow.Visible = CType(resources.GetObject("radNewWindow.Visible"), Boolean)
        '
        'radSameWindow
        '
        Me.radSameWindow.AccessibleDescription = resources.GetString("radSameWindow.AccessibleDescription")
        Me.radSameWindow.AccessibleName = resources.GetString("radSameWindow.AccessibleName")
        Me.radSameWindow.Anchor = CType(resources.GetObject("radSameWindow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radSameWindow.Appearance = CType(resources.GetObject("radSameWindow.Appearance"), System.Windows.Forms.Appearance)
        Me.radSameWindow.BackgroundImage = CType(resources.GetObject("radSameWindow.BackgroundImage"), System.Drawing.Image)
        Me.radSameWindow.CheckAlign = CType(resources.GetObject("radSameWindow.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radSameWindow.Checked = True
        Me.radSameWindow.Dock = CType(resources.GetObject("radSameWindow.Dock"), System.Windows.Forms.DockStyle)
        Me.radSameWindow.Enabled = CType(resources.GetObject("radSameWindow.Enabled"), Boolean)
        Me.radSameWindow.FlatStyle = CType(resources.GetObject("radSameWindow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radSameWindow.Font = CType(resources.GetObject("radSameWindow.Font"), System.Drawing.Font)
        Me.radSameWindow.Image = CType(resources.GetObject("radSameWindow.Image"), System.Drawing.Image)
        Me.radSameWindow.ImageAlign = CType(resources.GetObject("radSameWindow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radSameWindow.ImageIndex = CType(resources.GetObject("radSameWindow.ImageIndex"), Integer)
        Me.radSameWindow.ImeMode = CType(resources.GetObject("radSameWindow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radSameWindow.Location = CType(resources.GetObject("radSameWindow.Location"), System.Drawing.Point)
        Me.radSameWindow.Name = "radSameWindow"
        Me.radSameWindow.RightToLeft = CType(resources.GetObject("radSameWindow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radSameWindow.Size = CType(resources.GetObject("radSameWindow.Size"), System.Drawing.Size)
        Me.radSameWindow.TabIndex = CType(resources.GetObject("radSameWindow.TabIndex"), Integer)
        Me.radSameWindow.TabStop = True
        Me.radSameWindow.Text = resources.GetString("radSameWindow.Text")
        Me.radSameWindow.TextAlign = CType(resources.GetObject("radSameWindow.TextAlign"), System.Drawing.ContentAlignment)
        Me.radSameWindow.Visible = CType(resources.GetObject("radSameWindow.Visible"), Boolean)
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
        'FormURL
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
        Me.Controls.Add(Me.TabControl1)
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
        Me.Name = "FormURL"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.PanelNewBrowser.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
