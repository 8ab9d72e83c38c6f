<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FormTab
	Inherits System.Windows.Forms.Form

	'La routine substituteOverload remplace celle de la classe de base pour nettoyer la liste des composants.
	 
  Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing Then
      If Not (components Is Nothing) Then
        components.Dispose()
      End If
    End If
    MyBase.Dispose(disposing)
  End Sub
	Private components As System.ComponentModel.IContainer
	Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
	Friend WithEvents Label5 As System.Windows.Forms.Label
	Friend WithEvents Label4 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
	Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents ButClear As System.Windows.Forms.Button
	Friend WithEvents RadioCenter As System.Windows.Forms.RadioButton
	Friend WithEvents ListBoxTab As System.Windows.Forms.ListBox
	Friend WithEvents TextTab As System.Windows.Forms.TextBox
	Friend WithEvents ButOk As System.Windows.Forms.Button
	Friend WithEvents ButClearAll As System.Windows.Forms.Button
	Friend WithEvents ButSet As System.Windows.Forms.Button
	Friend WithEvents RadioDecimal As System.Windows.Forms.RadioButton
	Friend WithEvents RadioRight As System.Windows.Forms.RadioButton
	Friend WithEvents RadioLeft As System.Windows.Forms.RadioButton
	Friend WithEvents NUDTabDefault As System.Windows.Forms.NumericUpDown
	Friend WithEvents ButCancel As System.Windows.Forms.Button
	Friend WithEvents CheckRuler As System.Windows.Forms.CheckBox
	Friend WithEvents RadioL4 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioL2 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioL1 As System.Windows.Forms.RadioButton
	Friend WithEvents RadioL3 As System.Windows.Forms.RadioButton
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
	'Elle peut être modifiée à  l'aide du Concepteur Windows Form.  
	'Ne la modifiez pas à  l'aide de l'éditeur de code.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTab))
		Me.GroupBox2 = New System.Windows.Forms.GroupBox()
		Me.GroupBox7 = New System.Windows.Forms.GroupBox()
		Me.GroupBox8 = New System.Windows.Forms.GroupBox()
		Me.GroupBox9 = New System.Windows.Forms.GroupBox()
		Me.GroupBox10 = New System.Windows.Forms.GroupBox()
		Me.GroupBox11 = New System.Windows.Forms.GroupBox()
		Me.ButClear = New System.Windows.Forms.Button()
		Me.RadioCenter = New System.Windows.Forms.RadioButton()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.ListBoxTab = New System.Windows.Forms.ListBox()
		Me.TextTab = New System.Windows.Forms.TextBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.ButCancel = New System.Windows.Forms.Button()
		Me.ButOk = New System.Windows.Forms.Button()
		Me.GroupBox12 = New System.Windows.Forms.GroupBox()
		Me.GroupBox14 = New System.Windows.Forms.GroupBox()
		Me.GroupBox15 = New System.Windows.Forms.GroupBox()
		Me.GroupBox16 = New System.Windows.Forms.GroupBox()
		Me.GroupBox17 = New System.Windows.Forms.GroupBox()
		Me.GroupBox18 = New System.Windows.Forms.GroupBox()
		Me.GroupBox13 = New System.Windows.Forms.GroupBox()
		Me.GroupBox5 = New System.Windows.Forms.GroupBox()
		Me.GroupBox6 = New System.Windows.Forms.GroupBox()
		Me.GroupBox3 = New System.Windows.Forms.GroupBox()
		Me.GroupBox4 = New System.Windows.Forms.GroupBox()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.ButClearAll = New System.Windows.Forms.Button()
		Me.ButSet = New System.Windows.Forms.Button()
		Me.RadioDecimal = New System.Windows.Forms.RadioButton()
		Me.RadioRight = New System.Windows.Forms.RadioButton()
		Me.RadioLeft = New System.Windows.Forms.RadioButton()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.NUDTabDefault = New System.Windows.Forms.NumericUpDown()
		Me.CheckRuler = New System.Windows.Forms.CheckBox()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.RadioL4 = New System.Windows.Forms.RadioButton()
		Me.RadioL2 = New System.Windows.Forms.RadioButton()
		Me.RadioL1 = New System.Windows.Forms.RadioButton()
		Me.RadioL3 = New System.Windows.Forms.RadioButton()
		Me.GroupBox2.SuspendLayout()
		Me.GroupBox7.SuspendLayout()
		Me.GroupBox9.SuspendLayout()
		Me.GroupBox12.SuspendLayout()
		Me.GroupBox14.SuspendLayout()
		Me.GroupBox16.SuspendLayout()
		Me.GroupBox13.SuspendLayout()
		Me.GroupBox5.SuspendLayout()
		Me.GroupBox3.SuspendLayout()
		CType(Me.NUDTabDefault, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'GroupBox2
		'
		Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
		Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
		Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox2.Controls.Add(Me.GroupBox7)
		Me.GroupBox2.Controls.Add(Me.GroupBox9)
		Me.GroupBox2.Controls.Add(Me.GroupBox11)
		Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
		Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
		Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
		Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
		Me.GroupBox2.TabStop = False
		Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
		Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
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
		Me.GroupBox8.Visible = CType(resources.GetObject("GroupBox8.Visible"), Boolean)
		'
		'GroupBox9
		'
		Me.GroupBox9.AccessibleDescription = resources.GetString("GroupBox9.AccessibleDescription")
		Me.GroupBox9.AccessibleName = resources.GetString("GroupBox9.AccessibleName")
		Me.GroupBox9.Anchor = CType(resources.GetObject("GroupBox9.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox9.BackgroundImage = CType(resources.GetObject("GroupBox9.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox9.Controls.Add(Me.GroupBox10)
		Me.GroupBox9.Dock = CType(resources.GetObject("GroupBox9.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox9.Enabled = CType(resources.GetObject("GroupBox9.Enabled"), Boolean)
		Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox9.Font = CType(resources.GetObject("GroupBox9.Font"), System.Drawing.Font)
		Me.GroupBox9.ImeMode = CType(resources.GetObject("GroupBox9.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox9.Location = CType(resources.GetObject("GroupBox9.Location"), System.Drawing.Point)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.RightToLeft = CType(resources.GetObject("GroupBox9.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox9.Size = CType(resources.GetObject("GroupBox9.Size"), System.Drawing.Size)
		Me.GroupBox9.TabIndex = CType(resources.GetObject("GroupBox9.TabIndex"), Integer)
		Me.GroupBox9.TabStop = False
		Me.GroupBox9.Text = resources.GetString("GroupBox9.Text")
		Me.GroupBox9.Visible = CType(resources.GetObject("GroupBox9.Visible"), Boolean)
		'
		'GroupBox10
		'
		Me.GroupBox10.AccessibleDescription = resources.GetString("GroupBox10.AccessibleDescription")
		Me.GroupBox10.AccessibleName = resources.GetString("GroupBox10.AccessibleName")
		Me.GroupBox10.Anchor = CType(resources.GetObject("GroupBox10.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox10.BackgroundImage = CType(resources.GetObject("GroupBox10.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox10.Dock = CType(resources.GetObject("GroupBox10.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox10.Enabled = CType(resources.GetObject("GroupBox10.Enabled"), Boolean)
		Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox10.Font = CType(resources.GetObject("GroupBox10.Font"), System.Drawing.Font)
		Me.GroupBox10.ImeMode = CType(resources.GetObject("GroupBox10.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox10.Location = CType(resources.GetObject("GroupBox10.Location"), System.Drawing.Point)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.RightToLeft = CType(resources.GetObject("GroupBox10.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox10.Size = CType(resources.GetObject("GroupBox10.Size"), System.Drawing.Size)
		Me.GroupBox10.TabIndex = CType(resources.GetObject("GroupBox10.TabIndex"), Integer)
		Me.GroupBox10.TabStop = False
		Me.GroupBox10.Text = resources.GetString("GroupBox10.Text")
		Me.GroupBox10.Visible = CType(resources.GetObject("GroupBox10.Visible"), Boolean)
		'
		'GroupBox11
		'
		Me.GroupBox11.AccessibleDescription = resources.GetString("GroupBox11.AccessibleDescription")
		Me.GroupBox11.AccessibleName = resources.GetString("GroupBox11.AccessibleName")
		Me.GroupBox11.Anchor = CType(resources.GetObject("GroupBox11.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox11.BackgroundImage = CType(resources.GetObject("GroupBox11.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox11.Dock = CType(resources.GetObject("GroupBox11.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox11.Enabled = CType(resources.GetObject("GroupBox11.Enabled"), Boolean)
		Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox11.Font = CType(resources.GetObject("GroupBox11.Font"), System.Drawing.Font)
		Me.GroupBox11.ImeMode = CType(resources.GetObject("GroupBox11.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox11.Location = CType(resources.GetObject("GroupBox11.Location"), System.Drawing.Point)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.RightToLeft = CType(resources.GetObject("GroupBox11.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox11.Size = CType(resources.GetObject("GroupBox11.Size"), System.Drawing.Size)
		Me.GroupBox11.TabIndex = CType(resources.GetObject("GroupBox11.TabIndex"), Integer)
		Me.GroupBox11.TabStop = False
		Me.GroupBox11.Text = resources.GetString("GroupBox11.Text")
		Me.GroupBox11.Visible = CType(resources.GetObject("GroupBox11.Visible"), Boolean)
		'
		'ButClear
		'
		Me.ButClear.AccessibleDescription = resources.GetString("ButClear.AccessibleDescription")
		Me.ButClear.AccessibleName = resources.GetString("ButClear.AccessibleName")
		Me.ButClear.Anchor = CType(resources.GetObject("ButClear.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ButClear.BackgroundImage = CType(resources.GetObject("ButClear.BackgroundImage"), System.Drawing.Image)
		Me.ButClear.Dock = CType(resources.GetObject("ButClear.Dock"), System.Windows.Forms.DockStyle)
		Me.ButClear.Enabled = CType(resources.GetObject("ButClear.Enabled"), Boolean)
		Me.ButClear.FlatStyle = CType(resources.GetObject("ButClear.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.ButClear.Font = CType(resources.GetObject("ButClear.Font"), System.Drawing.Font)
		Me.ButClear.Image = CType(resources.GetObject("ButClear.Image"), System.Drawing.Image)
		Me.ButClear.ImageAlign = CType(resources.GetObject("ButClear.ImageAlign"), System.Drawing.ContentAlignment)
		Me.ButClear.ImageIndex = CType(resources.GetObject("ButClear.ImageIndex"), Integer)
		Me.ButClear.ImeMode = CType(resources.GetObject("ButClear.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ButClear.Location = CType(resources.GetObject("ButClear.Location"), System.Drawing.Point)
		Me.ButClear.Name = "ButClear"
		Me.ButClear.RightToLeft = CType(resources.GetObject("ButClear.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ButClear.Size = CType(resources.GetObject("ButClear.Size"), System.Drawing.Size)
		Me.ButClear.TabIndex = CType(resources.GetObject("ButClear.TabIndex"), Integer)
		Me.ButClear.Text = resources.GetString("ButClear.Text")
		Me.ButClear.TextAlign = CType(resources.GetObject("ButClear.TextAlign"), System.Drawing.ContentAlignment)
		Me.ButClear.Visible = CType(resources.GetObject("ButClear.Visible"), Boolean)
		'
		'RadioCenter
		'
		Me.RadioCenter.AccessibleDescription = resources.GetString("RadioCenter.AccessibleDescription")
		Me.RadioCenter.AccessibleName = resources.GetString("RadioCenter.AccessibleName")
		Me.RadioCenter.Anchor = CType(resources.GetObject("RadioCenter.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioCenter.Appearance = CType(resources.GetObject("RadioCenter.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioCenter.BackgroundImage = CType(resources.GetObject("RadioCenter.BackgroundImage"), System.Drawing.Image)
		Me.RadioCenter.CheckAlign = CType(resources.GetObject("RadioCenter.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioCenter.Dock = CType(resources.GetObject("RadioCenter.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioCenter.Enabled = CType(resources.GetObject("RadioCenter.Enabled"), Boolean)
		Me.RadioCenter.FlatStyle = CType(resources.GetObject("RadioCenter.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioCenter.Font = CType(resources.GetObject("RadioCenter.Font"), System.Drawing.Font)
		Me.RadioCenter.Image = CType(resources.GetObject("RadioCenter.Image"), System.Drawing.Image)
		Me.RadioCenter.ImageAlign = CType(resources.GetObject("RadioCenter.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioCenter.ImageIndex = CType(resources.GetObject("RadioCenter.ImageIndex"), Integer)
		Me.RadioCenter.ImeMode = CType(resources.GetObject("RadioCenter.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioCenter.Location = CType(resources.GetObject("RadioCenter.Location"), System.Drawing.Point)
		Me.RadioCenter.Name = "RadioCenter"
		Me.RadioCenter.RightToLeft = CType(resources.GetObject("RadioCenter.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioCenter.Size = CType(resources.GetObject("RadioCenter.Size"), System.Drawing.Size)
		Me.RadioCenter.TabIndex = CType(resources.GetObject("RadioCenter.TabIndex"), Integer)
		Me.RadioCenter.Text = resources.GetString("RadioCenter.Text")
		Me.RadioCenter.TextAlign = CType(resources.GetObject("RadioCenter.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioCenter.Visible = CType(resources.GetObject("RadioCenter.Visible"), Boolean)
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
		'ListBoxTab
		'
		Me.ListBoxTab.AccessibleDescription = resources.GetString("ListBoxTab.AccessibleDescription")
		Me.ListBoxTab.AccessibleName = resources.GetString("ListBoxTab.AccessibleName")
		Me.ListBoxTab.Anchor = CType(resources.GetObject("ListBoxTab.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ListBoxTab.BackgroundImage = CType(resources.GetObject("ListBoxTab.BackgroundImage"), System.Drawing.Image)
		Me.ListBoxTab.ColumnWidth = CType(resources.GetObject("ListBoxTab.ColumnWidth"), Integer)
		Me.ListBoxTab.Dock = CType(resources.GetObject("ListBoxTab.Dock"), System.Windows.Forms.DockStyle)
		Me.ListBoxTab.Enabled = CType(resources.GetObject("ListBoxTab.Enabled"), Boolean)
		Me.ListBoxTab.Font = CType(resources.GetObject("ListBoxTab.Font"), System.Drawing.Font)
		Me.ListBoxTab.HorizontalExtent = CType(resources.GetObject("ListBoxTab.HorizontalExtent"), Integer)
		Me.ListBoxTab.HorizontalScrollbar = CType(resources.GetObject("ListBoxTab.HorizontalScrollbar"), Boolean)
		Me.ListBoxTab.ImeMode = CType(resources.GetObject("ListBoxTab.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ListBoxTab.IntegralHeight = CType(resources.GetObject("ListBoxTab.IntegralHeight"), Boolean)
		Me.ListBoxTab.ItemHeight = CType(resources.GetObject("ListBoxTab.ItemHeight"), Integer)
		Me.ListBoxTab.Location = CType(resources.GetObject("ListBoxTab.Location"), System.Drawing.Point)
		Me.ListBoxTab.Name = "ListBoxTab"
		Me.ListBoxTab.RightToLeft = CType(resources.GetObject("ListBoxTab.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ListBoxTab.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxTab.ScrollAlwaysVisible"), Boolean)
		Me.ListBoxTab.Size = CType(resources.GetObject("ListBoxTab.Size"), System.Drawing.Size)
		Me.ListBoxTab.TabIndex = CType(resources.GetObject("ListBoxTab.TabIndex"), Integer)
		Me.ListBoxTab.Visible = CType(resources.GetObject("ListBoxTab.Visible"), Boolean)
		'
		'TextTab
		'
		Me.TextTab.AccessibleDescription = resources.GetString("TextTab.AccessibleDescription")
		Me.TextTab.AccessibleName = resources.GetString("TextTab.AccessibleName")
		Me.TextTab.Anchor = CType(resources.GetObject("TextTab.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.TextTab.AutoSize = CType(resources.GetObject("TextTab.AutoSize"), Boolean)
		Me.TextTab.BackgroundImage = CType(resources.GetObject("TextTab.BackgroundImage"), System.Drawing.Image)
		Me.TextTab.Dock = CType(resources.GetObject("TextTab.Dock"), System.Windows.Forms.DockStyle)
		Me.TextTab.Enabled = CType(resources.GetObject("TextTab.Enabled"), Boolean)
		Me.TextTab.Font = CType(resources.GetObject("TextTab.Font"), System.Drawing.Font)
		Me.TextTab.ImeMode = CType(resources.GetObject("TextTab.ImeMode"), System.Windows.Forms.ImeMode)
		Me.TextTab.Location = CType(resources.GetObject("TextTab.Location"), System.Drawing.Point)
		Me.TextTab.MaxLength = CType(resources.GetObject("TextTab.MaxLength"), Integer)
		Me.TextTab.Multiline = CType(resources.GetObject("TextTab.Multiline"), Boolean)
		Me.TextTab.Name = "TextTab"
		Me.TextTab.PasswordChar = CType(resources.GetObject("TextTab.PasswordChar"), Char)
		Me.TextTab.RightToLeft = CType(resources.GetObject("TextTab.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.TextTab.ScrollBars = CType(resources.GetObject("TextTab.ScrollBars"), System.Windows.Forms.ScrollBars)
		Me.TextTab.Size = CType(resources.GetObject("TextTab.Size"), System.Drawing.Size)
		Me.TextTab.TabIndex = CType(resources.GetObject("TextTab.TabIndex"), Integer)
		Me.TextTab.Text = resources.GetString("TextTab.Text")
		Me.TextTab.TextAlign = CType(resources.GetObject("TextTab.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.TextTab.Visible = CType(resources.GetObject("TextTab.Visible"), Boolean)
		Me.TextTab.WordWrap = CType(resources.GetObject("TextTab.WordWrap"), Boolean)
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
		Me.ButOk.Visible = CType(resources.GetObject("ButOk.Visible"), Boolean)
		'
		'GroupBox12
		'
		Me.GroupBox12.AccessibleDescription = resources.GetString("GroupBox12.AccessibleDescription")
		Me.GroupBox12.AccessibleName = resources.GetString("GroupBox12.AccessibleName")
		Me.GroupBox12.Anchor = CType(resources.GetObject("GroupBox12.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox12.BackgroundImage = CType(resources.GetObject("GroupBox12.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox12.Controls.Add(Me.GroupBox14)
		Me.GroupBox12.Controls.Add(Me.GroupBox16)
		Me.GroupBox12.Controls.Add(Me.GroupBox18)
		Me.GroupBox12.Dock = CType(resources.GetObject("GroupBox12.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox12.Enabled = CType(resources.GetObject("GroupBox12.Enabled"), Boolean)
		Me.GroupBox12.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox12.Font = CType(resources.GetObject("GroupBox12.Font"), System.Drawing.Font)
		Me.GroupBox12.ImeMode = CType(resources.GetObject("GroupBox12.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox12.Location = CType(resources.GetObject("GroupBox12.Location"), System.Drawing.Point)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.RightToLeft = CType(resources.GetObject("GroupBox12.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox12.Size = CType(resources.GetObject("GroupBox12.Size"), System.Drawing.Size)
		Me.GroupBox12.TabIndex = CType(resources.GetObject("GroupBox12.TabIndex"), Integer)
		Me.GroupBox12.TabStop = False
		Me.GroupBox12.Text = resources.GetString("GroupBox12.Text")
		Me.GroupBox12.Visible = CType(resources.GetObject("GroupBox12.Visible"), Boolean)
		'
		'GroupBox14
		'
		Me.GroupBox14.AccessibleDescription = resources.GetString("GroupBox14.AccessibleDescription")
		Me.GroupBox14.AccessibleName = resources.GetString("GroupBox14.AccessibleName")
		Me.GroupBox14.Anchor = CType(resources.GetObject("GroupBox14.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox14.BackgroundImage = CType(resources.GetObject("GroupBox14.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox14.Controls.Add(Me.GroupBox15)
		Me.GroupBox14.Dock = CType(resources.GetObject("GroupBox14.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox14.Enabled = CType(resources.GetObject("GroupBox14.Enabled"), Boolean)
		Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox14.Font = CType(resources.GetObject("GroupBox14.Font"), System.Drawing.Font)
		Me.GroupBox14.ImeMode = CType(resources.GetObject("GroupBox14.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox14.Location = CType(resources.GetObject("GroupBox14.Location"), System.Drawing.Point)
		Me.GroupBox14.Name = "GroupBox14"
		Me.GroupBox14.RightToLeft = CType(resources.GetObject("GroupBox14.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox14.Size = CType(resources.GetObject("GroupBox14.Size"), System.Drawing.Size)
		Me.GroupBox14.TabIndex = CType(resources.GetObject("GroupBox14.TabIndex"), Integer)
		Me.GroupBox14.TabStop = False
		Me.GroupBox14.Text = resources.GetString("GroupBox14.Text")
		Me.GroupBox14.Visible = CType(resources.GetObject("GroupBox14.Visible"), Boolean)
		'
		'GroupBox15
		'
		Me.GroupBox15.AccessibleDescription = resources.GetString("GroupBox15.AccessibleDescription")
		Me.GroupBox15.AccessibleName = resources.GetString("GroupBox15.AccessibleName")
		Me.GroupBox15.Anchor = CType(resources.GetObject("GroupBox15.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox15.BackgroundImage = CType(resources.GetObject("GroupBox15.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox15.Dock = CType(resources.GetObject("GroupBox15.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox15.Enabled = CType(resources.GetObject("GroupBox15.Enabled"), Boolean)
		Me.GroupBox15.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox15.Font = CType(resources.GetObject("GroupBox15.Font"), System.Drawing.Font)
		Me.GroupBox15.ImeMode = CType(resources.GetObject("GroupBox15.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox15.Location = CType(resources.GetObject("GroupBox15.Location"), System.Drawing.Point)
		Me.GroupBox15.Name = "GroupBox15"
		Me.GroupBox15.RightToLeft = CType(resources.GetObject("GroupBox15.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox15.Size = CType(resources.GetObject("GroupBox15.Size"), System.Drawing.Size)
		Me.GroupBox15.TabIndex = CType(resources.GetObject("GroupBox15.TabIndex"), Integer)
		Me.GroupBox15.TabStop = False
		Me.GroupBox15.Text = resources.GetString("GroupBox15.Text")
		Me.GroupBox15.Visible = CType(resources.GetObject("GroupBox15.Visible"), Boolean)
		'
		'GroupBox16
		'
		Me.GroupBox16.AccessibleDescription = resources.GetString("GroupBox16.AccessibleDescription")
		Me.GroupBox16.AccessibleName = resources.GetString("GroupBox16.AccessibleName")
		Me.GroupBox16.Anchor = CType(resources.GetObject("GroupBox16.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox16.BackgroundImage = CType(resources.GetObject("GroupBox16.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox16.Controls.Add(Me.GroupBox17)
		Me.GroupBox16.Dock = CType(resources.GetObject("GroupBox16.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox16.Enabled = CType(resources.GetObject("GroupBox16.Enabled"), Boolean)
		Me.GroupBox16.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox16.Font = CType(resources.GetObject("GroupBox16.Font"), System.Drawing.Font)
		Me.GroupBox16.ImeMode = CType(resources.GetObject("GroupBox16.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox16.Location = CType(resources.GetObject("GroupBox16.Location"), System.Drawing.Point)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.RightToLeft = CType(resources.GetObject("GroupBox16.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox16.Size = CType(resources.GetObject("GroupBox16.Size"), System.Drawing.Size)
		Me.GroupBox16.TabIndex = CType(resources.GetObject("GroupBox16.TabIndex"), Integer)
		Me.GroupBox16.TabStop = False
		Me.GroupBox16.Text = resources.GetString("GroupBox16.Text")
		Me.GroupBox16.Visible = CType(resources.GetObject("GroupBox16.Visible"), Boolean)
		'
		'GroupBox17
		'
		Me.GroupBox17.AccessibleDescription = resources.GetString("GroupBox17.AccessibleDescription")
		Me.GroupBox17.AccessibleName = resources.GetString("GroupBox17.AccessibleName")
		Me.GroupBox17.Anchor = CType(resources.GetObject("GroupBox17.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox17.BackgroundImage = CType(resources.GetObject("GroupBox17.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox17.Dock = CType(resources.GetObject("GroupBox17.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox17.Enabled = CType(resources.GetObject("GroupBox17.Enabled"), Boolean)
		Me.GroupBox17.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox17.Font = CType(resources.GetObject("GroupBox17.Font"), System.Drawing.Font)
		Me.GroupBox17.ImeMode = CType(resources.GetObject("GroupBox17.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox17.Location = CType(resources.GetObject("GroupBox17.Location"), System.Drawing.Point)
		Me.GroupBox17.Name = "GroupBox17"
		Me.GroupBox17.RightToLeft = CType(resources.GetObject("GroupBox17.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox17.Size = CType(resources.GetObject("GroupBox17.Size"), System.Drawing.Size)
		Me.GroupBox17.TabIndex = CType(resources.GetObject("GroupBox17.TabIndex"), Integer)
		Me.GroupBox17.TabStop = False
		Me.GroupBox17.Text = resources.GetString("GroupBox17.Text")
		Me.GroupBox17.Visible = CType(resources.GetObject("GroupBox17.Visible"), Boolean)
		'
		'GroupBox18
		'
		Me.GroupBox18.AccessibleDescription = resources.GetString("GroupBox18.AccessibleDescription")
		Me.GroupBox18.AccessibleName = resources.GetString("GroupBox18.AccessibleName")
		Me.GroupBox18.Anchor = CType(resources.GetObject("GroupBox18.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox18.BackgroundImage = CType(resources.GetObject("GroupBox18.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox18.Dock = CType(resources.GetObject("GroupBox18.Dock"), System.Windows.Forms.DockStyle)
		Me.GroupBox18.Enabled = CType(resources.GetObject("GroupBox18.Enabled"), Boolean)
		Me.GroupBox18.FlatStyle = System.Windows.Forms.FlatStyle.System
		Me.GroupBox18.Font = CType(resources.GetObject("GroupBox18.Font"), System.Drawing.Font)
		Me.GroupBox18.ImeMode = CType(resources.GetObject("GroupBox18.ImeMode"), System.Windows.Forms.ImeMode)
		Me.GroupBox18.Location = CType(resources.GetObject("GroupBox18.Location"), System.Drawing.Point)
		Me.GroupBox18.Name = "GroupBox18"
		Me.GroupBox18.RightToLeft = CType(resources.GetObject("GroupBox18.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.GroupBox18.Size = CType(resources.GetObject("GroupBox18.Size"), System.Drawing.Size)
		Me.GroupBox18.TabIndex = CType(resources.GetObject("GroupBox18.TabIndex"), Integer)
		Me.GroupBox18.TabStop = False
		Me.GroupBox18.Text = resources.GetString("GroupBox18.Text")
		Me.GroupBox18.Visible = CType(resources.GetObject("GroupBox18.Visible"), Boolean)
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
		Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
		'
		'ButClearAll
		'
		Me.ButClearAll.AccessibleDescription = resources.GetString("ButClearAll.AccessibleDescription")
		Me.ButClearAll.AccessibleName = resources.GetString("ButClearAll.AccessibleName")
		Me.ButClearAll.Anchor = CType(resources.GetObject("ButClearAll.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ButClearAll.BackgroundImage = CType(resources.GetObject("ButClearAll.BackgroundImage"), System.Drawing.Image)
		Me.ButClearAll.Dock = CType(resources.GetObject("ButClearAll.Dock"), System.Windows.Forms.DockStyle)
		Me.ButClearAll.Enabled = CType(resources.GetObject("ButClearAll.Enabled"), Boolean)
		Me.ButClearAll.FlatStyle = CType(resources.GetObject("ButClearAll.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.ButClearAll.Font = CType(resources.GetObject("ButClearAll.Font"), System.Drawing.Font)
		Me.ButClearAll.Image = CType(resources.GetObject("ButClearAll.Image"), System.Drawing.Image)
		Me.ButClearAll.ImageAlign = CType(resources.GetObject("ButClearAll.ImageAlign"), System.Drawing.ContentAlignment)
		Me.ButClearAll.ImageIndex = CType(resources.GetObject("ButClearAll.ImageIndex"), Integer)
		Me.ButClearAll.ImeMode = CType(resources.GetObject("ButClearAll.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ButClearAll.Location = CType(resources.GetObject("ButClearAll.Location"), System.Drawing.Point)
		Me.ButClearAll.Name = "ButClearAll"
		Me.ButClearAll.RightToLeft = CType(resources.GetObject("ButClearAll.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ButClearAll.Size = CType(resources.GetObject("ButClearAll.Size"), System.Drawing.Size)
		Me.ButClearAll.TabIndex = CType(resources.GetObject("ButClearAll.TabIndex"), Integer)
		Me.ButClearAll.Text = resources.GetString("ButClearAll.Text")
		Me.ButClearAll.TextAlign = CType(resources.GetObject("ButClearAll.TextAlign"), System.Drawing.ContentAlignment)
		Me.ButClearAll.Visible = CType(resources.GetObject("ButClearAll.Visible"), Boolean)
		'
		'ButSet
		'
		Me.ButSet.AccessibleDescription = resources.GetString("ButSet.AccessibleDescription")
		Me.ButSet.AccessibleName = resources.GetString("ButSet.AccessibleName")
		Me.ButSet.Anchor = CType(resources.GetObject("ButSet.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ButSet.BackgroundImage = CType(resources.GetObject("ButSet.BackgroundImage"), System.Drawing.Image)
		Me.ButSet.Dock = CType(resources.GetObject("ButSet.Dock"), System.Windows.Forms.DockStyle)
		Me.ButSet.Enabled = CType(resources.GetObject("ButSet.Enabled"), Boolean)
		Me.ButSet.FlatStyle = CType(resources.GetObject("ButSet.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.ButSet.Font = CType(resources.GetObject("ButSet.Font"), System.Drawing.Font)
		Me.ButSet.Image = CType(resources.GetObject("ButSet.Image"), System.Drawing.Image)
		Me.ButSet.ImageAlign = CType(resources.GetObject("ButSet.ImageAlign"), System.Drawing.ContentAlignment)
		Me.ButSet.ImageIndex = CType(resources.GetObject("ButSet.ImageIndex"), Integer)
		Me.ButSet.ImeMode = CType(resources.GetObject("ButSet.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ButSet.Location = CType(resources.GetObject("ButSet.Location"), System.Drawing.Point)
		Me.ButSet.Name = "ButSet"
		Me.ButSet.RightToLeft = CType(resources.GetObject("ButSet.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ButSet.Size = CType(resources.GetObject("ButSet.Size"), System.Drawing.Size)
		Me.ButSet.TabIndex = CType(resources.GetObject("ButSet.TabIndex"), Integer)
		Me.ButSet.Text = resources.GetString("ButSet.Text")
		Me.ButSet.TextAlign = CType(resources.GetObject("ButSet.TextAlign"), System.Drawing.ContentAlignment)
		Me.ButSet.Visible = CType(resources.GetObject("ButSet.Visible"), Boolean)
		'
		'RadioDecimal
		'
		Me.RadioDecimal.AccessibleDescription = resources.GetString("RadioDecimal.AccessibleDescription")
		Me.RadioDecimal.AccessibleName = resources.GetString("RadioDecimal.AccessibleName")
		Me.RadioDecimal.Anchor = CType(resources.GetObject("RadioDecimal.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioDecimal.Appearance = CType(resources.GetObject("RadioDecimal.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioDecimal.BackgroundImage = CType(resources.GetObject("RadioDecimal.BackgroundImage"), System.Drawing.Image)
		Me.RadioDecimal.CheckAlign = CType(resources.GetObject("RadioDecimal.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioDecimal.Dock = CType(resources.GetObject("RadioDecimal.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioDecimal.Enabled = CType(resources.GetObject("RadioDecimal.Enabled"), Boolean)
		Me.RadioDecimal.FlatStyle = CType(resources.GetObject("RadioDecimal.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioDecimal.Font = CType(resources.GetObject("RadioDecimal.Font"), System.Drawing.Font)
		Me.RadioDecimal.Image = CType(resources.GetObject("RadioDecimal.Image"), System.Drawing.Image)
		Me.RadioDecimal.ImageAlign = CType(resources.GetObject("RadioDecimal.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioDecimal.ImageIndex = CType(resources.GetObject("RadioDecimal.ImageIndex"), Integer)
		Me.RadioDecimal.ImeMode = CType(resources.GetObject("RadioDecimal.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioDecimal.Location = CType(resources.GetObject("RadioDecimal.Location"), System.Drawing.Point)
		Me.RadioDecimal.Name = "RadioDecimal"
		Me.RadioDecimal.RightToLeft = CType(resources.GetObject("RadioDecimal.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioDecimal.Size = CType(resources.GetObject("RadioDecimal.Size"), System.Drawing.Size)
		Me.RadioDecimal.TabIndex = CType(resources.GetObject("RadioDecimal.TabIndex"), Integer)
		Me.RadioDecimal.Text = resources.GetString("RadioDecimal.Text")
		Me.RadioDecimal.TextAlign = CType(resources.GetObject("RadioDecimal.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioDecimal.Visible = CType(resources.GetObject("RadioDecimal.Visible"), Boolean)
		'
		'RadioRight
		'
		Me.RadioRight.AccessibleDescription = resources.GetString("RadioRight.AccessibleDescription")
		Me.RadioRight.AccessibleName = resources.GetString("RadioRight.AccessibleName")
		Me.RadioRight.Anchor = CType(resources.GetObject("RadioRight.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioRight.Appearance = CType(resources.GetObject("RadioRight.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioRight.BackgroundImage = CType(resources.GetObject("RadioRight.BackgroundImage"), System.Drawing.Image)
		Me.RadioRight.CheckAlign = CType(resources.GetObject("RadioRight.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioRight.Dock = CType(resources.GetObject("RadioRight.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioRight.Enabled = CType(resources.GetObject("RadioRight.Enabled"), Boolean)
		Me.RadioRight.FlatStyle = CType(resources.GetObject("RadioRight.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioRight.Font = CType(resources.GetObject("RadioRight.Font"), System.Drawing.Font)
		Me.RadioRight.Image = CType(resources.GetObject("RadioRight.Image"), System.Drawing.Image)
		Me.RadioRight.ImageAlign = CType(resources.GetObject("RadioRight.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioRight.ImageIndex = CType(resources.GetObject("RadioRight.ImageIndex"), Integer)
		Me.RadioRight.ImeMode = CType(resources.GetObject("RadioRight.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioRight.Location = CType(resources.GetObject("RadioRight.Location"), System.Drawing.Point)
		Me.RadioRight.Name = "RadioRight"
		Me.RadioRight.RightToLeft = CType(resources.GetObject("RadioRight.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioRight.Size = CType(resources.GetObject("RadioRight.Size"), System.Drawing.Size)
		Me.RadioRight.TabIndex = CType(resources.GetObject("RadioRight.TabIndex"), Integer)
		Me.RadioRight.Text = resources.GetString("RadioRight.Text")
		Me.RadioRight.TextAlign = CType(resources.GetObject("RadioRight.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioRight.Visible = CType(resources.GetObject("RadioRight.Visible"), Boolean)
		'
		'RadioLeft
		'
		Me.RadioLeft.AccessibleDescription = resources.GetString("RadioLeft.AccessibleDescription")
		Me.RadioLeft.AccessibleName = resources.GetString("RadioLeft.AccessibleName")
		Me.RadioLeft.Anchor = CType(resources.GetObject("RadioLeft.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioLeft.Appearance = CType(resources.GetObject("RadioLeft.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioLeft.BackgroundImage = CType(resources.GetObject("RadioLeft.BackgroundImage"), System.Drawing.Image)
		Me.RadioLeft.CheckAlign = CType(resources.GetObject("RadioLeft.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioLeft.Checked = True
		Me.RadioLeft.Dock = CType(resources.GetObject("RadioLeft.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioLeft.Enabled = CType(resources.GetObject("RadioLeft.Enabled"), Boolean)
		Me.RadioLeft.FlatStyle = CType(resources.GetObject("RadioLeft.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioLeft.Font = CType(resources.GetObject("RadioLeft.Font"), System.Drawing.Font)
		Me.RadioLeft.Image = CType(resources.GetObject("RadioLeft.Image"), System.Drawing.Image)
		Me.RadioLeft.ImageAlign = CType(resources.GetObject("RadioLeft.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioLeft.ImageIndex = CType(resources.GetObject("RadioLeft.ImageIndex"), Integer)
		Me.RadioLeft.ImeMode = CType(resources.GetObject("RadioLeft.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioLeft.Location = CType(resources.GetObject("RadioLeft.Location"), System.Drawing.Point)
		Me.RadioLeft.Name = "RadioLeft"
		Me.RadioLeft.RightToLeft = CType(resources.GetObject("RadioLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioLeft.Size = CType(resources.GetObject("RadioLeft.Size"), System.Drawing.Size)
		Me.RadioLeft.TabIndex = CType(resources.GetObject("RadioLeft.TabIndex"), Integer)
		Me.RadioLeft.TabStop = True
		Me.RadioLeft.Text = resources.GetString("RadioLeft.Text")
		Me.RadioLeft.TextAlign = CType(resources.GetObject("RadioLeft.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioLeft.Visible = CType(resources.GetObject("RadioLeft.Visible"), Boolean)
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
		'NUDTabDefault
		'
		Me.NUDTabDefault.AccessibleDescription = resources.GetString("NUDTabDefault.AccessibleDescription")
		Me.NUDTabDefault.AccessibleName = resources.GetString("NUDTabDefault.AccessibleName")
		Me.NUDTabDefault.Anchor = CType(resources.GetObject("NUDTabDefault.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.NUDTabDefault.Dock = CType(resources.GetObject("NUDTabDefault.Dock"), System.Windows.Forms.DockStyle)
		Me.NUDTabDefault.Enabled = CType(resources.GetObject("NUDTabDefault.Enabled"), Boolean)
		Me.NUDTabDefault.Font = CType(resources.GetObject("NUDTabDefault.Font"), System.Drawing.Font)
		Me.NUDTabDefault.ImeMode = CType(resources.GetObject("NUDTabDefault.ImeMode"), System.Windows.Forms.ImeMode)
		Me.NUDTabDefault.Location = CType(resources.GetObject("NUDTabDefault.Location"), System.Drawing.Point)
		Me.NUDTabDefault.Maximum = New Decimal(New Integer() {1024, 0, 0, 0})
		Me.NUDTabDefault.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
		Me.NUDTabDefault.Name = "NUDTabDefault"
		Me.NUDTabDefault.RightToLeft = CType(resources.GetObject("NUDTabDefault.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.NUDTabDefault.Size = CType(resources.GetObject("NUDTabDefault.Size"), System.Drawing.Size)
		Me.NUDTabDefault.TabIndex = CType(resources.GetObject("NUDTabDefault.TabIndex"), Integer)
		Me.NUDTabDefault.TextAlign = CType(resources.GetObject("NUDTabDefault.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.NUDTabDefault.ThousandsSeparator = CType(resources.GetObject("NUDTabDefault.ThousandsSeparator"), Boolean)
		Me.NUDTabDefault.UpDownAlign = CType(resources.GetObject("NUDTabDefault.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
		Me.NUDTabDefault.Value = New Decimal(New Integer() {25, 0, 0, 0})
		Me.NUDTabDefault.Visible = CType(resources.GetObject("NUDTabDefault.Visible"), Boolean)
		'
		'CheckRuler
		'
		Me.CheckRuler.AccessibleDescription = resources.GetString("CheckRuler.AccessibleDescription")
		Me.CheckRuler.AccessibleName = resources.GetString("CheckRuler.AccessibleName")
		Me.CheckRuler.Anchor = CType(resources.GetObject("CheckRuler.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.CheckRuler.Appearance = CType(resources.GetObject("CheckRuler.Appearance"), System.Windows.Forms.Appearance)
		Me.CheckRuler.BackgroundImage = CType(resources.GetObject("CheckRuler.BackgroundImage"), System.Drawing.Image)
		Me.CheckRuler.CheckAlign = CType(resources.GetObject("CheckRuler.CheckAlign"), System.Drawing.ContentAlignment)
		Me.CheckRuler.Dock = CType(resources.GetObject("CheckRuler.Dock"), System.Windows.Forms.DockStyle)
		Me.CheckRuler.Enabled = CType(resources.GetObject("CheckRuler.Enabled"), Boolean)
		Me.CheckRuler.FlatStyle = CType(resources.GetObject("CheckRuler.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.CheckRuler.Font = CType(resources.GetObject("CheckRuler.Font"), System.Drawing.Font)
		Me.CheckRuler.Image = CType(resources.GetObject("CheckRuler.Image"), System.Drawing.Image)
		Me.CheckRuler.ImageAlign = CType(resources.GetObject("CheckRuler.ImageAlign"), System.Drawing.ContentAlignment)
		Me.CheckRuler.ImageIndex = CType(resources.GetObject("CheckRuler.ImageIndex"), Integer)
		Me.CheckRuler.ImeMode = CType(resources.GetObject("CheckRuler.ImeMode"), System.Windows.Forms.ImeMode)
		Me.CheckRuler.Location = CType(resources.GetObject("CheckRuler.Location"), System.Drawing.Point)
		Me.CheckRuler.Name = "CheckRuler"
		Me.CheckRuler.RightToLeft = CType(resources.GetObject("CheckRuler.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.CheckRuler.Size = CType(resources.GetObject("CheckRuler.Size"), System.Drawing.Size)
		Me.CheckRuler.TabIndex = CType(resources.GetObject("CheckRuler.TabIndex"), Integer)
		Me.CheckRuler.Text = resources.GetString("CheckRuler.Text")
		Me.CheckRuler.TextAlign = CType(resources.GetObject("CheckRuler.TextAlign"), System.Drawing.ContentAlignment)
		Me.CheckRuler.Visible = CType(resources.GetObject("CheckRuler.Visible"), Boolean)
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
		Me.Panel1.Controls.Add(Me.RadioL4)
		Me.Panel1.Controls.Add(Me.RadioL2)
		Me.Panel1.Controls.Add(Me.RadioL1)
		Me.Panel1.Controls.Add(Me.RadioL3)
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
		'RadioL4
		'
		Me.RadioL4.AccessibleDescription = resources.GetString("RadioL4.AccessibleDescription")
		Me.RadioL4.AccessibleName = resources.GetString("RadioL4.AccessibleName")
		Me.RadioL4.Anchor = CType(resources.GetObject("RadioL4.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioL4.Appearance = CType(resources.GetObject("RadioL4.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioL4.BackgroundImage = CType(resources.GetObject("RadioL4.BackgroundImage"), System.Drawing.Image)
		Me.RadioL4.CheckAlign = CType(resources.GetObject("RadioL4.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioL4.Dock = CType(resources.GetObject("RadioL4.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioL4.Enabled = CType(resources.GetObject("RadioL4.Enabled"), Boolean)
		Me.RadioL4.FlatStyle = CType(resources.GetObject("RadioL4.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioL4.Font = CType(resources.GetObject("RadioL4.Font"), System.Drawing.Font)
		Me.RadioL4.Image = CType(resources.GetObject("RadioL4.Image"), System.Drawing.Image)
		Me.RadioL4.ImageAlign = CType(resources.GetObject("RadioL4.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioL4.ImageIndex = CType(resources.GetObject("RadioL4.ImageIndex"), Integer)
		Me.RadioL4.ImeMode = CType(resources.GetObject("RadioL4.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioL4.Location = CType(resources.GetObject("RadioL4.Location"), System.Drawing.Point)
		Me.RadioL4.Name = "RadioL4"
		Me.RadioL4.RightToLeft = CType(resources.GetObject("RadioL4.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioL4.Size = CType(resources.GetObject("RadioL4.Size"), System.Drawing.Size)
		Me.RadioL4.TabIndex = CType(resources.GetObject("RadioL4.TabIndex"), Integer)
		Me.RadioL4.Text = resources.GetString("RadioL4.Text")
		Me.RadioL4.TextAlign = CType(resources.GetObject("RadioL4.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioL4.Visible = CType(resources.GetObject("RadioL4.Visible"), Boolean)
		'
		'RadioL2
		'
		Me.RadioL2.AccessibleDescription = resources.GetString("RadioL2.AccessibleDescription")
		Me.RadioL2.AccessibleName = resources.GetString("RadioL2.AccessibleName")
		Me.RadioL2.Anchor = CType(resources.GetObject("RadioL2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioL2.Appearance = CType(resources.GetObject("RadioL2.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioL2.BackgroundImage = CType(resources.GetObject("RadioL2.BackgroundImage"), System.Drawing.Image)
		Me.RadioL2.CheckAlign = CType(resources.GetObject("RadioL2.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioL2.Dock = CType(resources.GetObject("RadioL2.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioL2.Enabled = CType(resources.GetObject("RadioL2.Enabled"), Boolean)
		Me.RadioL2.FlatStyle = CType(resources.GetObject("RadioL2.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioL2.Font = CType(resources.GetObject("RadioL2.Font"), System.Drawing.Font)
		Me.RadioL2.Image = CType(resources.GetObject("RadioL2.Image"), System.Drawing.Image)
		Me.RadioL2.ImageAlign = CType(resources.GetObject("RadioL2.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioL2.ImageIndex = CType(resources.GetObject("RadioL2.ImageIndex"), Integer)
		Me.RadioL2.ImeMode = CType(resources.GetObject("RadioL2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioL2.Location = CType(resources.GetObject("RadioL2.Location"), System.Drawing.Point)
		Me.RadioL2.Name = "RadioL2"
		Me.RadioL2.RightToLeft = CType(resources.GetObject("RadioL2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioL2.Size = CType(resources.GetObject("RadioL2.Size"), System.Drawing.Size)
		Me.RadioL2.TabIndex = CType(resources.GetObject("RadioL2.TabIndex"), Integer)
		Me.RadioL2.Text = resources.GetString("RadioL2.Text")
		Me.RadioL2.TextAlign = CType(resources.GetObject("RadioL2.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioL2.Visible = CType(resources.GetObject("RadioL2.Visible"), Boolean)
		'
		'RadioL1
		'
		Me.RadioL1.AccessibleDescription = resources.GetString("RadioL1.AccessibleDescription")
		Me.RadioL1.AccessibleName = resources.GetString("RadioL1.AccessibleName")
		Me.RadioL1.Anchor = CType(resources.GetObject("RadioL1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioL1.Appearance = CType(resources.GetObject("RadioL1.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioL1.BackgroundImage = CType(resources.GetObject("RadioL1.BackgroundImage"), System.Drawing.Image)
		Me.RadioL1.CheckAlign = CType(resources.GetObject("RadioL1.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioL1.Checked = True
		Me.RadioL1.Dock = CType(resources.GetObject("RadioL1.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioL1.Enabled = CType(resources.GetObject("RadioL1.Enabled"), Boolean)
		Me.RadioL1.FlatStyle = CType(resources.GetObject("RadioL1.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioL1.Font = CType(resources.GetObject("RadioL1.Font"), System.Drawing.Font)
		Me.RadioL1.Image = CType(resources.GetObject("RadioL1.Image"), System.Drawing.Image)
		Me.RadioL1.ImageAlign = CType(resources.GetObject("RadioL1.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioL1.ImageIndex = CType(resources.GetObject("RadioL1.ImageIndex"), Integer)
		Me.RadioL1.ImeMode = CType(resources.GetObject("RadioL1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioL1.Location = CType(resources.GetObject("RadioL1.Location"), System.Drawing.Point)
		Me.RadioL1.Name = "RadioL1"
		Me.RadioL1.RightToLeft = CType(resources.GetObject("RadioL1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioL1.Size = CType(resources.GetObject("RadioL1.Size"), System.Drawing.Size)
		Me.RadioL1.TabIndex = CType(resources.GetObject("RadioL1.TabIndex"), Integer)
		Me.RadioL1.TabStop = True
		Me.RadioL1.Text = resources.GetString("RadioL1.Text")
		Me.RadioL1.TextAlign = CType(resources.GetObject("RadioL1.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioL1.Visible = CType(resources.GetObject("RadioL1.Visible"), Boolean)
		'
		'RadioL3
		'
		Me.RadioL3.AccessibleDescription = resources.GetString("RadioL3.AccessibleDescription")
		Me.RadioL3.AccessibleName = resources.GetString("RadioL3.AccessibleName")
		Me.RadioL3.Anchor = CType(resources.GetObject("RadioL3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.RadioL3.Appearance = CType(resources.GetObject("RadioL3.Appearance"), System.Windows.Forms.Appearance)
		Me.RadioL3.BackgroundImage = CType(resources.GetObject("RadioL3.BackgroundImage"), System.Drawing.Image)
		Me.RadioL3.CheckAlign = CType(resources.GetObject("RadioL3.CheckAlign"), System.Drawing.ContentAlignment)
		Me.RadioL3.Dock = CType(resources.GetObject("RadioL3.Dock"), System.Windows.Forms.DockStyle)
		Me.RadioL3.Enabled = CType(resources.GetObject("RadioL3.Enabled"), Boolean)
		Me.RadioL3.FlatStyle = CType(resources.GetObject("RadioL3.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.RadioL3.Font = CType(resources.GetObject("RadioL3.Font"), System.Drawing.Font)
		Me.RadioL3.Image = CType(resources.GetObject("RadioL3.Image"), System.Drawing.Image)
		Me.RadioL3.ImageAlign = CType(resources.GetObject("RadioL3.ImageAlign"), System.Drawing.ContentAlignment)
		Me.RadioL3.ImageIndex = CType(resources.GetObject("RadioL3.ImageIndex"), Integer)
		Me.RadioL3.ImeMode = CType(resources.GetObject("RadioL3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.RadioL3.Location = CType(resources.GetObject("RadioL3.Location"), System.Drawing.Point)
		Me.RadioL3.Name = "RadioL3"
		Me.RadioL3.RightToLeft = CType(resources.GetObject("RadioL3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.RadioL3.Size = CType(resources.GetObject("RadioL3.Size"), System.Drawing.Size)
		Me.RadioL3.TabIndex = CType(resources.GetObject("RadioL3.TabIndex"), Integer)
		Me.RadioL3.Text = resources.GetString("RadioL3.Text")
		Me.RadioL3.TextAlign = CType(resources.GetObject("RadioL3.TextAlign"), System.Drawing.ContentAlignment)
		Me.RadioL3.Visible = CType(resources.GetObject("RadioL3.Visible"), Boolean)
		'
		'FormTab
		'
		Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
		Me.AccessibleName = resources.GetString("$this.AccessibleName")
		Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
		Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
		Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
		Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
		Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
		Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Panel1)
		Me.Controls.Add(Me.CheckRuler)
		Me.Controls.Add(Me.GroupBox13)
		Me.Controls.Add(Me.ButClear)
		Me.Controls.Add(Me.RadioCenter)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.ListBoxTab)
		Me.Controls.Add(Me.TextTab)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.ButCancel)
		Me.Controls.Add(Me.ButOk)
		Me.Controls.Add(Me.GroupBox12)
		Me.Controls.Add(Me.ButClearAll)
		Me.Controls.Add(Me.ButSet)
		Me.Controls.Add(Me.RadioDecimal)
		Me.Controls.Add(Me.RadioRight)
		Me.Controls.Add(Me.RadioLeft)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.NUDTabDefault)
		Me.Controls.Add(Me.GroupBox2)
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
		Me.Name = "FormTab"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ShowInTaskbar = False
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox7.ResumeLayout(False)
		Me.GroupBox9.ResumeLayout(False)
		Me.GroupBox12.ResumeLayout(False)
		Me.GroupBox14.ResumeLayout(False)
		Me.GroupBox16.ResumeLayout(False)
		Me.GroupBox13.ResumeLayout(False)
		Me.GroupBox5.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		CType(Me.NUDTabDefault, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
