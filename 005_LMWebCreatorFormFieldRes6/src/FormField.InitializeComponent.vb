Partial Public Class FormField
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form.
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormField))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabForm = New System.Windows.Forms.TabPage
        Me.Label35 = New System.Windows.Forms.Label
        Me.RadioButton = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.RadioCombo = New System.Windows.Forms.RadioButton
        Me.RadioCheck = New System.Windows.Forms.RadioButton
        Me.RadioHidden = New System.Windows.Forms.RadioButton
        Me.RadioText = New System.Windows.Forms.RadioButton
        Me.RadioList = New System.Windows.Forms.RadioButton
        Me.RadioRadio = New System.Windows.Forms.RadioButton
        Me.ComboBoxVariable = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBoxOwnerForm = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
        Me.CheckBoxEnable = New System.Windows.Forms.CheckBox
        Me.PanelTextField = New System.Windows.Forms.Panel
        Me.CheckBoxValidMail = New System.Windows.Forms.CheckBox
        Me.CheckBoxValidAlpha = New System.Windows.Forms.CheckBox
        Me.CheckBoxValidDigit = New System.Windows.Forms.CheckBox
        Me.CheckBoxValidRequired = New System.Windows.Forms.CheckBox
        Me.TextBoxRows = New System.Windows.Forms.TextBox
        Me.LabelWrap = New System.Windows.Forms.Label
        Me.TextBoxMax = New System.Windows.Forms.TextBox
        Me.TextBoxSize = New System.Windows.Forms.TextBox
        Me.RadioTextPassword = New System.Windows.Forms.RadioButton
        Me.RadioTextMultiLines = New System.Windows.Forms.RadioButton
        Me.RadioText1Line = New System.Windows.Forms.RadioButton
        Me.TextBoxInputText = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelRows = New System.Windows.Forms.Label
        Me.LabelCols = New System.Windows.Forms.Label
        Me.TextBoxCols = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelSize = New System.Windows.Forms.Label
        Me.LabelMax = New System.Windows.Forms.Label
        Me.TextBoxInputMultiLinesText = New System.Windows.Forms.TextBox
        Me.ComboTextWrap = New System.Windows.Forms.ComboBox
        Me.PanelButtonField = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.RadioBoxReset = New System.Windows.Forms.RadioButton
        Me.RadioBoxSubmit = New System.Windows.Forms.RadioButton
        Me.TextBoxInputButton = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.PanelHiddenField = New System.Windows.Forms.Panel
        Me.TextBoxHidden = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PanelListField = New System.Windows.Forms.Panel
        Me.Label11 = New System.Windows.Forms.Label
        Me.ButListBoxDown = New System.Windows.Forms.Button
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.ButListBoxUp = New System.Windows.Forms.Button
        Me.TextBoxListSize = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.CheckBoxListMultipleSelection = New System.Windows.Forms.CheckBox
        Me.ButModItemListbox = New System.Windows.Forms.Button
        Me.ButDelItemListbox = New System.Windows.Forms.Button
        Me.ButAddItemListbox = New System.Windows.Forms.Button
        Me.CheckedListBoxListBox = New System.Windows.Forms.CheckedListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PanelComboField = New System.Windows.Forms.Panel
        Me.ButComboBoxDown = New System.Windows.Forms.Button
        Me.ButComboBoxUp = New System.Windows.Forms.Button
        Me.ButModItemCombobox = New System.Windows.Forms.Button
        Me.ButDelItemCombobox = New System.Windows.Forms.Button
        Me.ButAddItemCombobox = New System.Windows.Forms.Button
        Me.CheckedListBoxCombo = New System.Windows.Forms.CheckedListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelRadioField = New System.Windows.Forms.Panel
        Me.TextBoxInputRadio = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckBoxRadio = New System.Windows.Forms.CheckBox
        Me.PanelCheckField = New System.Windows.Forms.Panel
        Me.TextBoxInputCheck = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.CheckBoxCheck = New System.Windows.Forms.CheckBox
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.LmTabGeneral1 = New MellaRex.LMTabGeneral
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabForm.SuspendLayout()
        Me.PanelTextField.SuspendLayout()
        Me.PanelButtonField.SuspendLayout()
        Me.PanelHiddenField.SuspendLayout()
        Me.PanelListField.SuspendLayout()
        Me.PanelComboField.SuspendLayout()
        Me.PanelRadioField.SuspendLayout()
        Me.PanelCheckField.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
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
        Me.Panel1.Controls.Add(Me.Label12)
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
        Me.TabControl1.Controls.Add(Me.TabForm)
        Me.TabControl1.Controls.Add(Me.TabGeneral)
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
        'TabForm
        '
        Me.TabForm.AccessibleDescription = resources.GetString("TabForm.AccessibleDescription")
        Me.TabForm.AccessibleName = resources.GetString("TabForm.AccessibleName")
        Me.TabForm.Anchor = CType(resources.GetObject("TabForm.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabForm.AutoScroll = CType(resources.GetObject("TabForm.AutoScroll"), Boolean)
        Me.TabForm.AutoScrollMargin = CType(resources.GetObject("TabForm.AutoScrollMargin"), System.Drawing.Size)
        Me.TabForm.AutoScrollMinSize = CType(resources.GetObject("TabForm.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabForm.BackgroundImage = CType(resources.GetObject("TabForm.BackgroundImage"), System.Drawing.Image)
        Me.TabForm.Controls.Add(Me.Label35)
        Me.TabForm.Controls.Add(Me.RadioButton)
        Me.TabForm.Controls.Add(Me.Label13)
        Me.TabForm.Controls.Add(Me.LmShadowLine1)
        Me.TabForm.Controls.Add(Me.RadioCombo)
        Me.TabForm.Controls.Add(Me.RadioCheck)
        Me.TabForm.Controls.Add(Me.RadioHidden)
        Me.TabForm.Controls.Add(Me.RadioText)
        Me.TabForm.Controls.Add(Me.RadioList)
        Me.TabForm.Controls.Add(Me.RadioRadio)
        Me.TabForm.Controls.Add(Me.ComboBoxVariable)
        Me.TabForm.Controls.Add(Me.Label5)
        Me.TabForm.Controls.Add(Me.ComboBoxOwnerForm)
        Me.TabForm.Controls.Add(Me.Label2)
        Me.TabForm.Controls.Add(Me.LmShadowLine6)
        Me.TabForm.Controls.Add(Me.CheckBoxEnable)
        Me.TabForm.Controls.Add(Me.PanelTextField)
        Me.TabForm.Controls.Add(Me.PanelButtonField)
        Me.TabForm.Controls.Add(Me.PanelHiddenField)
        Me.TabForm.Controls.Add(Me.PanelListField)
        Me.TabForm.Controls.Add(Me.PanelComboField)
        Me.TabForm.Controls.Add(Me.PanelRadioField)
        Me.TabForm.Controls.Add(Me.PanelCheckField)
        Me.TabForm.Dock = CType(resources.GetObject("TabForm.Dock"), System.Windows.Forms.DockStyle)
        Me.TabForm.Enabled = CType(resources.GetObject("TabForm.Enabled"), Boolean)
        Me.TabForm.Font = CType(resources.GetObject("TabForm.Font"), System.Drawing.Font)
        Me.TabForm.ImageIndex = CType(resources.GetObject("TabForm.ImageIndex"), Integer)
        Me.TabForm.ImeMode = CType(resources.GetObject("TabForm.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabForm.Location = CType(resources.GetObject("TabForm.Location"), System.Drawing.Point)
        Me.TabForm.Name = "TabForm"
        Me.TabForm.RightToLeft = CType(resources.GetObject("TabForm.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabForm.Size = CType(resources.GetObject("TabForm.Size"), System.Drawing.Size)
        Me.TabForm.TabIndex = CType(resources.GetObject("TabForm.TabIndex"), Integer)
        Me.TabForm.Text = resources.GetString("TabForm.Text")
        Me.ToolTip1.SetToolTip(Me.TabForm, resources.GetString("TabForm.ToolTip"))
        Me.TabForm.ToolTipText = resources.GetString("TabForm.ToolTipText")
        Me.TabForm.Visible = CType(resources.GetObject("TabForm.Visible"), Boolean)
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
        'RadioButton
        '
        Me.RadioButton.AccessibleDescription = resources.GetString("RadioButton.AccessibleDescription")
        Me.RadioButton.AccessibleName = resources.GetString("RadioButton.AccessibleName")
        Me.RadioButton.Anchor = CType(resources.GetObject("RadioButton.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioButton.Appearance = CType(resources.GetObject("RadioButton.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioButton.BackgroundImage = CType(resources.GetObject("RadioButton.BackgroundImage"), System.Drawing.Image)
        Me.RadioButton.CheckAlign = CType(resources.GetObject("RadioButton.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton.Dock = CType(resources.GetObject("RadioButton.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioButton.Enabled = CType(resources.GetObject("RadioButton.Enabled"), Boolean)
        Me.RadioButton.FlatStyle = CType(resources.GetObject("RadioButton.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioButton.Font = CType(resources.GetObject("RadioButton.Font"), System.Drawing.Font)
        Me.RadioButton.Image = CType(resources.GetObject("RadioButton.Image"), System.Drawing.Image)
        Me.RadioButton.ImageAlign = CType(resources.GetObject("RadioButton.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioButton.ImageIndex = CType(resources.GetObject("RadioButton.ImageIndex"), Integer)
        Me.RadioButton.ImeMode = CType(resources.GetObject("RadioButton.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioButton.Location = CType(resources.GetObject("RadioButton.Location"), System.Drawing.Point)
        Me.RadioButton.Name = "RadioButton"
        Me.RadioButton.RightToLeft = CType(resources.GetObject("RadioButton.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioButton.Size = CType(resources.GetObject("RadioButton.Size"), System.Drawing.Size)
        Me.RadioButton.TabIndex = CType(resources.GetObject("RadioButton.TabIndex"), Integer)
        Me.RadioButton.Text = resources.GetString("RadioButton.Text")
        Me.RadioButton.TextAlign = CType(resources.GetObject("RadioButton.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioButton, resources.GetString("RadioButton.ToolTip"))
        Me.RadioButton.Visible = CType(resources.GetObject("RadioButton.Visible"), Boolean)
        '
        'Label13
        '
        Me.Label13.AccessibleDescription = resources.GetString("Label13.AccessibleDescription")
        Me.Label13.AccessibleName = resources.GetString("Label13.AccessibleName")
        Me.Label13.Anchor = CType(resources.GetObject("Label13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = CType(resources.GetObject("Label13.AutoSize"), Boolean)
        Me.Label13.Dock = CType(resources.GetObject("Label13.Dock"), System.Windows.Forms.DockStyle)
        Me.Label13.Enabled = CType(resources.GetObject("Label13.Enabled"), Boolean)
        Me.Label13.Font = CType(resources.GetObject("Label13.Font"), System.Drawing.Font)
        Me.Label13.Image = CType(resources.GetObject("Label13.Image"), System.Drawing.Image)
        Me.Label13.ImageAlign = CType(resources.GetObject("Label13.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label13.ImageIndex = CType(resources.GetObject("Label13.ImageIndex"), Integer)
        Me.Label13.ImeMode = CType(resources.GetObject("Label13.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label13.Location = CType(resources.GetObject("Label13.Location"), System.Drawing.Point)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = CType(resources.GetObject("Label13.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label13.Size = CType(resources.GetObject("Label13.Size"), System.Drawing.Size)
        Me.Label13.TabIndex = CType(resources.GetObject("Label13.TabIndex"), Integer)
        Me.Label13.Text = resources.GetString("Label13.Text")
        Me.Label13.TextAlign = CType(resources.GetObject("Label13.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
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
        'RadioCombo
        '
        Me.RadioCombo.AccessibleDescription = resources.GetString("RadioCombo.AccessibleDescription")
        Me.RadioCombo.AccessibleName = resources.GetString("RadioCombo.AccessibleName")
        Me.RadioCombo.Anchor = CType(resources.GetObject("RadioCombo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioCombo.Appearance = CType(resources.GetObject("RadioCombo.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioCombo.BackgroundImage = CType(resources.GetObject("RadioCombo.BackgroundImage"), System.Drawing.Image)
        Me.RadioCombo.CheckAlign = CType(resources.GetObject("RadioCombo.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioCombo.Dock = CType(resources.GetObject("RadioCombo.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioCombo.Enabled = CType(resources.GetObject("RadioCombo.Enabled"), Boolean)
        Me.RadioCombo.FlatStyle = CType(resources.GetObject("RadioCombo.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioCombo.Font = CType(resources.GetObject("RadioCombo.Font"), System.Drawing.Font)
        Me.RadioCombo.Image = CType(resources.GetObject("RadioCombo.Image"), System.Drawing.Image)
        Me.RadioCombo.ImageAlign = CType(resources.GetObject("RadioCombo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioCombo.ImageIndex = CType(resources.GetObject("RadioCombo.ImageIndex"), Integer)
        Me.RadioCombo.ImeMode = CType(resources.GetObject("RadioCombo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioCombo.Location = CType(resources.GetObject("RadioCombo.Location"), System.Drawing.Point)
        Me.RadioCombo.Name = "RadioCombo"
        Me.RadioCombo.RightToLeft = CType(resources.GetObject("RadioCombo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioCombo.Size = CType(resources.GetObject("RadioCombo.Size"), System.Drawing.Size)
        Me.RadioCombo.TabIndex = CType(resources.GetObject("RadioCombo.TabIndex"), Integer)
        Me.RadioCombo.Text = resources.GetString("RadioCombo.Text")
        Me.RadioCombo.TextAlign = CType(resources.GetObject("RadioCombo.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioCombo, resources.GetString("RadioCombo.ToolTip"))
        Me.RadioCombo.Visible = CType(resources.GetObject("RadioCombo.Visible"), Boolean)
        '
        'RadioCheck
        '
        Me.RadioCheck.AccessibleDescription = resources.GetString("RadioCheck.AccessibleDescription")
        Me.RadioCheck.AccessibleName = resources.GetString("RadioCheck.AccessibleName")
        Me.RadioCheck.Anchor = CType(resources.GetObject("RadioCheck.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioCheck.Appearance = CType(resources.GetObject("RadioCheck.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioCheck.BackgroundImage = CType(resources.GetObject("RadioCheck.BackgroundImage"), System.Drawing.Image)
        Me.RadioCheck.CheckAlign = CType(resources.GetObject("RadioCheck.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioCheck.Dock = CType(resources.GetObject("RadioCheck.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioCheck.Enabled = CType(resources.GetObject("RadioCheck.Enabled"), Boolean)
        Me.RadioCheck.FlatStyle = CType(resources.GetObject("RadioCheck.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioCheck.Font = CType(resources.GetObject("RadioCheck.Font"), System.Drawing.Font)
        Me.RadioCheck.Image = CType(resources.GetObject("RadioCheck.Image"), System.Drawing.Image)
        Me.RadioCheck.ImageAlign = CType(resources.GetObject("RadioCheck.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioCheck.ImageIndex = CType(resources.GetObject("RadioCheck.ImageIndex"), Integer)
        Me.RadioCheck.ImeMode = CType(resources.GetObject("RadioCheck.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioCheck.Location = CType(resources.GetObject("RadioCheck.Location"), System.Drawing.Point)
        Me.RadioCheck.Name = "RadioCheck"
        Me.RadioCheck.RightToLeft = CType(resources.GetObject("RadioCheck.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioCheck.Size = CType(resources.GetObject("RadioCheck.Size"), System.Drawing.Size)
        Me.RadioCheck.TabIndex = CType(resources.GetObject("RadioCheck.TabIndex"), Integer)
        Me.RadioCheck.Text = resources.GetString("RadioCheck.Text")
        Me.RadioCheck.TextAlign = CType(resources.GetObject("RadioCheck.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioCheck, resources.GetString("RadioCheck.ToolTip"))
        Me.RadioCheck.Visible = CType(resources.GetObject("RadioCheck.Visible"), Boolean)
        '
        'RadioHidden
        '
        Me.RadioHidden.AccessibleDescription = resources.GetString("RadioHidden.AccessibleDescription")
        Me.RadioHidden.AccessibleName = resources.GetString("RadioHidden.AccessibleName")
        Me.RadioHidden.Anchor = CType(resources.GetObject("RadioHidden.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioHidden.Appearance = CType(resources.GetObject("RadioHidden.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioHidden.BackgroundImage = CType(resources.GetObject("RadioHidden.BackgroundImage"), System.Drawing.Image)
        Me.RadioHidden.CheckAlign = CType(resources.GetObject("RadioHidden.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioHidden.Dock = CType(resources.GetObject("RadioHidden.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioHidden.Enabled = CType(resources.GetObject("RadioHidden.Enabled"), Boolean)
        Me.RadioHidden.FlatStyle = CType(resources.GetObject("RadioHidden.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioHidden.Font = CType(resources.GetObject("RadioHidden.Font"), System.Drawing.Font)
        Me.RadioHidden.Image = CType(resources.GetObject("RadioHidden.Image"), System.Drawing.Image)
        Me.RadioHidden.ImageAlign = CType(resources.GetObject("RadioHidden.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioHidden.ImageIndex = CType(resources.GetObject("RadioHidden.ImageIndex"), Integer)
        Me.RadioHidden.ImeMode = CType(resources.GetObject("RadioHidden.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioHidden.Location = CType(resources.GetObject("RadioHidden.Location"), System.Drawing.Point)
        Me.RadioHidden.Name = "RadioHidden"
        Me.RadioHidden.RightToLeft = CType(resources.GetObject("RadioHidden.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioHidden.Size = CType(resources.GetObject("RadioHidden.Size"), System.Drawing.Size)
        Me.RadioHidden.TabIndex = CType(resources.GetObject("RadioHidden.TabIndex"), Integer)
        Me.RadioHidden.Text = resources.GetString("RadioHidden.Text")
        Me.RadioHidden.TextAlign = CType(resources.GetObject("RadioHidden.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioHidden, resources.GetString("RadioHidden.ToolTip"))
        Me.RadioHidden.Visible = CType(resources.GetObject("RadioHidden.Visible"), Boolean)
        '
        'RadioText
        '
        Me.RadioText.AccessibleDescription = resources.GetString("RadioText.AccessibleDescription")
        Me.RadioText.AccessibleName = resources.GetString("RadioText.AccessibleName")
        Me.RadioText.Anchor = CType(resources.GetObject("RadioText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.RadioText.Appearance = CType(resources.GetObject("RadioText.Appearance"), System.Windows.Forms.Appearance)
        Me.RadioText.BackgroundImage = CType(resources.GetObject("RadioText.BackgroundImage"), System.Drawing.Image)
        Me.RadioText.CheckAlign = CType(resources.GetObject("RadioText.CheckAlign"), System.Drawing.ContentAlignment)
        Me.RadioText.Dock = CType(resources.GetObject("RadioText.Dock"), System.Windows.Forms.DockStyle)
        Me.RadioText.Enabled = CType(resources.GetObject("RadioText.Enabled"), Boolean)
        Me.RadioText.FlatStyle = CType(resources.GetObject("RadioText.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.RadioText.Font = CType(resources.GetObject("RadioText.Font"), System.Drawing.Font)
        Me.RadioText.Image = CType(resources.GetObject("RadioText.Image"), System.Drawing.Image)
        Me.RadioText.ImageAlign = CType(resources.GetObject("RadioText.ImageAlign"), System.Drawing.ContentAlignment)
        Me.RadioText.ImageIndex = CType(resources.GetObject("RadioText.ImageIndex"), Integer)
        Me.RadioText.ImeMode = CType(resources.GetObject("RadioText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.RadioText.Location = CType(resources.GetObject("RadioText.Location"), System.Drawing.Point)
        Me.RadioText.Name = "RadioText"
        Me.RadioText.RightToLeft = CType(resources.GetObject("RadioText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.RadioText.Size = CType(resources.GetObject("RadioText.Size"), System.Drawing.Size)
        Me.RadioText.TabIndex = CType(resources.GetObject("RadioText.TabIndex"), Integer)
        Me.RadioText.Text = resources.GetString("RadioText.Text")
        Me.RadioText.TextAlign = CType(resources.GetObject("RadioText.TextAlign"), System.Drawing.ContentAlignment)
        Me.ToolTip1.SetToolTip(Me.RadioText, resources.GetString("RadioText.ToolTip"))
        Me.RadioText.Visible = CType(resources.GetObject("RadioText.Visible"), Boolean)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
    End Sub

#End Region

End Class
