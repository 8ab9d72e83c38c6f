Partial Class FormGroup
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requis par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TabGroup As System.Windows.Forms.TabPage
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelInitialState As System.Windows.Forms.Label
    Friend WithEvents chkDisplayAppear As System.Windows.Forms.CheckBox
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents RadioShowNotUse As System.Windows.Forms.RadioButton
    Friend WithEvents RadioShowAll As System.Windows.Forms.RadioButton
    Friend WithEvents lbElements As MellaRex.LMCheckedListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormGroup))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabGroup = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.RadioShowNotUse = New System.Windows.Forms.RadioButton
        Me.RadioShowAll = New System.Windows.Forms.RadioButton
        Me.LabelInitialState = New System.Windows.Forms.Label
        Me.chkDisplayAppear = New System.Windows.Forms.CheckBox
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbElements = New MellaRex.LMCheckedListBox
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.Label3 = New System.Windows.Forms.Label
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabGroup.SuspendLayout()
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
        Me.TabControl1.Controls.Add(Me.TabGroup)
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
        'TabGroup
        '
        Me.TabGroup.AccessibleDescription = resources.GetString("TabGroup.AccessibleDescription")
        Me.TabGroup.AccessibleName = resources.GetString("TabGroup.AccessibleName")
        Me.TabGroup.Anchor = CType(resources.GetObject("TabGroup.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabGroup.AutoScroll = CType(resources.GetObject("TabGroup.AutoScroll"), Boolean)
        Me.TabGroup.AutoScrollMargin = CType(resources.GetObject("TabGroup.AutoScrollMargin"), System.Drawing.Size)
        Me.TabGroup.AutoScrollMinSize = CType(resources.GetObject("TabGroup.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabGroup.BackgroundImage = CType(resources.GetObject("TabGroup.BackgroundImage"), System.Drawing.Image)
        Me.TabGroup.Controls.Add(Me.Label4)
        Me.TabGroup.Controls.Add(Me.RadioShowNotUse)
        Me.TabGroup.Controls.Add(Me.RadioShowAll)
        Me.TabGroup.Controls.Add(Me.LabelInitialState)
        Me.TabGroup.Controls.Add(Me.chkDisplayAppear)
        Me.TabGroup.Controls.Add(Me.LmShadowLine4)
        Me.TabGroup.Controls.Add(Me.txtName)
        Me.TabGroup.Controls.Add(Me.Label2)
        Me.TabGroup.Controls.Add(Me.Label1)
        Me.TabGroup.Controls.Add(Me.lbElements)
        Me.TabGroup.Controls.Add(Me.LmShadowLine1)
        Me.TabGroup.Controls.Add(Me.Label3)
        Me.TabGroup.Dock = CType(resources.GetObject("TabGroup.Dock"), System.Windows.Forms.DockStyle)
        Me.TabGroup.Enabled = CType(resources.GetObject("TabGroup.Enabled"), Boolean)
        Me.TabGroup.Font = CType(resources.GetObject("TabGroup.Font"), System.Drawing.Font)
        Me.TabGroup.ImageIndex = CType(resources.GetObject("TabGroup.ImageIndex"), Integer)
        Me.TabGroup.ImeMode = CType(resources.GetObject("TabGroup.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabGroup.Location = CType(resources.GetObject("TabGroup.Location"), System.Drawing.Point)
        Me.TabGroup.Name = "TabGroup"
        Me.TabGroup.RightToLeft = CType(resources.GetObject("TabGroup.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabGroup.Size = CType(resources.GetObject("TabGroup.Size"), System.Drawing.Size)
        Me.TabGroup.TabIndex = CType(resources.GetObject("TabGroup.TabIndex"), Integer)
        Me.TabGroup.Text = resources.GetString("TabGroup.Text")
        Me.TabGroup.ToolTipText = resources.GetString("TabGroup.ToolTipText")
        Me.TabGroup.Visible = CType(resources.GetObject("TabGroup.Visible"), Boolean)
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
        'RadioShowNotUse
        '
        Me.RadioShowNotUse.AccessibleDescription = resources.GetString("RadioShowNotUse.AccessibleDescription")
        Me.RadioShowNotUse.AccessibleName = resources.GetString("RadioShowNotUse.AccessibleName")
        Me.RadioShowNotUse.Anchor = CType(resources.GetObject("RadioShowNotUse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioShowNotUse.Appearance = CType(resources.GetObject("RadioShowNotUse.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioShowNotUse.BackgroundImage = CType(resources.GetObject("RadioShowNotUse.BackgroundImage"), System.Drawing.Image)
        Me.RadioShowNotUse.CheckAlign = CType(resources.GetObject("RadioShowNotUse.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowNotUse.Dock = CType(resources.GetObject("RadioShowNotUse.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioShowNotUse.Enabled = CType(resources.GetObject("RadioShowNotUse.Enabled"), Boolean)
        Me.RadioShowNotUse.FlatStyle = CType(resources.GetObject("RadioShowNotUse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioShowNotUse.Font = CType(resources.GetObject("RadioShowNotUse.Font"), System.Drawing.Font)
        Me.RadioShowNotUse.Image = CType(resources.GetObject("RadioShowNotUse.Image"), System.Drawing.Image)
        Me.RadioShowNotUse.ImageAlign = CType(resources.GetObject("RadioShowNotUse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowNotUse.ImageIndex = CType(resources.GetObject("RadioShowNotUse.ImageIndex"), Integer)
        Me.RadioShowNotUse.ImeMode = CType(resources.GetObject("RadioShowNotUse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioShowNotUse.Location = CType(resources.GetObject("RadioShowNotUse.Location"), System.Drawing.Point)
        Me.RadioShowNotUse.Name = "RadioShowNotUse"
        Me.RadioShowNotUse.RightToLeft = CType(resources.GetObject("RadioShowNotUse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioShowNotUse.Size = CType(resources.GetObject("RadioShowNotUse.Size"), System.Drawing.Size)
        Me.RadioShowNotUse.TabIndex = CType(resources.GetObject("RadioShowNotUse.TabIndex"), Integer)
        Me.RadioShowNotUse.Text = resources.GetString("RadioShowNotUse.Text")
        Me.RadioShowNotUse.TextAlign = CType(resources.GetObject("RadioShowNotUse.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowNotUse.Visible = CType(resources.GetObject("RadioShowNotUse.Visible"), Boolean)
        '
        'RadioShowAll
        '
        Me.RadioShowAll.AccessibleDescription = resources.GetString("RadioShowAll.AccessibleDescription")
        Me.RadioShowAll.AccessibleName = resources.GetString("RadioShowAll.AccessibleName")
        Me.RadioShowAll.Anchor = CType(resources.GetObject("RadioShowAll.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioShowAll.Appearance = CType(resources.GetObject("RadioShowAll.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioShowAll.BackgroundImage = CType(resources.GetObject("RadioShowAll.BackgroundImage"), System.Drawing.Image)
        Me.RadioShowAll.CheckAlign = CType(resources.GetObject("RadioShowAll.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowAll.Dock = CType(resources.GetObject("RadioShowAll.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioShowAll.Enabled = CType(resources.GetObject("RadioShowAll.Enabled"), Boolean)
        Me.RadioShowAll.FlatStyle = CType(resources.GetObject("RadioShowAll.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioShowAll.Font = CType(resources.GetObject("RadioShowAll.Font"), System.Drawing.Font)
        Me.RadioShowAll.Image = CType(resources.GetObject("RadioShowAll.Image"), System.Drawing.Image)
        Me.RadioShowAll.ImageAlign = CType(resources.GetObject("RadioShowAll.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowAll.ImageIndex = CType(resources.GetObject("RadioShowAll.ImageIndex"), Integer)
        Me.RadioShowAll.ImeMode = CType(resources.GetObject("RadioShowAll.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioShowAll.Location = CType(resources.GetObject("RadioShowAll.Location"), System.Drawing.Point)
        Me.RadioShowAll.Name = "RadioShowAll"
        Me.RadioShowAll.RightToLeft = CType(resources.GetObject("RadioShowAll.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioShowAll.Size = CType(resources.GetObject("RadioShowAll.Size"), System.Drawing.Size)
        Me.RadioShowAll.TabIndex = CType(resources.GetObject("RadioShowAll.TabIndex"), Integer)
        Me.RadioShowAll.Text = resources.GetString("RadioShowAll.Text")
        Me.RadioShowAll.TextAlign = CType(resources.GetObject("RadioShowAll.TextAlign"), System.Drawing.ContentAlignment)
        Me.RadioShowAll.Visible = CType(resources.GetObject("RadioShowAll.Visible"), Boolean)
        '
        'LabelInitialState
        '
        Me.LabelInitialState.AccessibleDescription = resources.GetString("LabelInitialState.AccessibleDescription")
        Me.LabelInitialState.AccessibleName = resources.GetString("LabelInitialState.AccessibleName")
        Me.LabelInitialState.Anchor = CType(resources.GetObject("LabelInitialState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelInitialState.AutoSize = CType(resources.GetObject("LabelInitialState.AutoSize"), Boolean)
        Me.LabelInitialState.Dock = CType(resources.GetObject("LabelInitialState.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelInitialState.Enabled = CType(resources.GetObject("LabelInitialState.Enabled"), Boolean)
        Me.LabelInitialState.Font = CType(resources.GetObject("LabelInitialState.Font"), System.Drawing.Font)
        Me.LabelInitialState.Image = CType(resources.GetObject("LabelInitialState.Image"), System.Drawing.Image)
        Me.LabelInitialState.ImageAlign = CType(resources.GetObject("LabelInitialState.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.ImageIndex = CType(resources.GetObject("LabelInitialState.ImageIndex"), Integer)
        Me.LabelInitialState.ImeMode = CType(resources.GetObject("LabelInitialState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelInitialState.Location = CType(resources.GetObject("LabelInitialState.Location"), System.Drawing.Point)
        Me.LabelInitialState.Name = "LabelInitialState"
        Me.LabelInitialState.RightToLeft = CType(resources.GetObject("LabelInitialState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelInitialState.Size = CType(resources.GetObject("LabelInitialState.Size"), System.Drawing.Size)
        Me.LabelInitialState.TabIndex = CType(resources.GetObject("LabelInitialState.TabIndex"), Integer)
        Me.LabelInitialState.Text = resources.GetString("LabelInitialState.Text")
        Me.LabelInitialState.TextAlign = CType(resources.GetObject("LabelInitialState.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.Visible = CType(resources.GetObject("LabelInitialState.Visible"), Boolean)
        '
        'chkDisplayAppear
        '
        Me.chkDisplayAppear.AccessibleDescription = resources.GetString("chkDisplayAppear.AccessibleDescription")
        Me.chkDisplayAppear.AccessibleName = resources.GetString("chkDisplayAppear.AccessibleName")
        Me.chkDisplayAppear.Anchor = CType(resources.GetObject("chkDisplayAppear.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDisplayAppear.Appearance = CType(resources.GetObject("chkDisplayAppear.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDisplayAppear.BackgroundImage = CType(resources.GetObject("chkDisplayAppear.BackgroundImage"), System.Drawing.Image)
        Me.chkDisplayAppear.CheckAlign = CType(resources.GetObject("chkDisplayAppear.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.Dock = CType(resources.GetObject("chkDisplayAppear.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDisplayAppear.Enabled = CType(resources.GetObject("chkDisplayAppear.Enabled"), Boolean)
        Me.chkDisplayAppear.FlatStyle = CType(resources.GetObject("chkDisplayAppear.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDisplayAppear.Font = CType(resources.GetObject("chkDisplayAppear.Font"), System.Drawing.Font)
        Me.chkDisplayAppear.Image = CType(resources.GetObject("chkDisplayAppear.Image"), System.Drawing.Image)
        Me.chkDisplayAppear.ImageAlign = CType(resources.GetObject("chkDisplayAppear.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.ImageIndex = CType(resources.GetObject("chkDisplayAppear.ImageIndex"), Integer)
        Me.chkDisplayAppear.ImeMode = CType(resources.GetObject("chkDisplayAppear.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDisplayAppear.Location = CType(resources.GetObject("chkDisplayAppear.Location"), System.Drawing.Point)
        Me.chkDisplayAppear.Name = "chkDisplayAppear"
        Me.chkDisplayAppear.RightToLeft = CType(resources.GetObject("chkDisplayAppear.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDisplayAppear.Size = CType(resources.GetObject("chkDisplayAppear.Size"), System.Drawing.Size)
        Me.chkDisplayAppear.TabIndex = CType(resources.GetObject("chkDisplayAppear.TabIndex"), Integer)
        Me.chkDisplayAppear.Text = resources.GetString("chkDisplayAppear.Text")
        Me.chkDisplayAppear.TextAlign = CType(resources.GetObject("chkDisplayAppear.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkDisplayAppear.Visible = CType(resources.GetObject("chkDisplayAppear.Visible"), Boolean)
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
        Me.LmShadowLine4.Visible = CType(resources.GetObject("LmShadowLine4.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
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
        'lbElements
        '
        Me.lbElements.AccessibleDescription = resources.GetString("lbElements.AccessibleDescription")
        Me.lbElements.AccessibleName = resources.GetString("lbElements.AccessibleName")
        Me.lbElements.Anchor = CType(resources.GetObject("lbElements.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbElements.BackgroundImage = CType(resources.GetObject("lbElements.BackgroundImage"), System.Drawing.Image)
        Me.lbElements.CheckOnClick = True
        Me.lbElements.ColumnWidth = CType(resources.GetObject("lbElements.ColumnWidth"), Integer)
        Me.lbElements.Dock = CType(resources.GetObject("lbElements.Dock"), System.Windows.Forms.DockStyle)
        Me.lbElements.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbElements.Enabled = CType(resources.GetObject("lbElements.Enabled"), Boolean)
        Me.lbElements.Font = CType(resources.GetObject("lbElements.Font"), System.Drawing.Font)
        Me.lbElements.HorizontalExtent = CType(resources.GetObject("lbElements.HorizontalExtent"), Integer)
        Me.lbElements.HorizontalScrollbar = CType(resources.GetObject("lbElements.HorizontalScrollbar"), Boolean)
        Me.lbElements.ImeMode = CType(resources.GetObject("lbElements.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbElements.IntegralHeight = CType(resources.GetObject("lbElements.IntegralHeight"), Boolean)
        Me.lbElements.ItemHeight = CType(resources.GetObject("lbElements.ItemHeight"), Integer)
        Me.lbElements.Location = CType(resources.GetObject("lbElements.Location"), System.Drawing.Point)
        Me.lbElements.Name = "lbElements"
        Me.lbElements.RightToLeft = CType(resources.GetObject("lbElements.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbElements.ScrollAlwaysVisible = CType(resources.GetObject("lbElements.ScrollAlwaysVisible"), Boolean)
        Me.lbElements.Size = CType(resources.GetObject("lbElements.Size"), System.Drawing.Size)
        Me.lbElements.TabIndex = CType(resources.GetObject("lbElements.TabIndex"), Integer)
        Me.lbElements.Visible = CType(resources.GetObject("lbElements.Visible"), Boolean)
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
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'FormGroup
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
        Me.Name = "FormGroup"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
