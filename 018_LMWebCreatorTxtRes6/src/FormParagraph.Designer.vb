Partial Class FormParagraph
    Inherits System.Windows.Forms.Form

    'Fenster überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboAlign As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NUDLeft As System.Windows.Forms.NumericUpDown
    Friend WithEvents NUDRight As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NUDFirstLine As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NUDAfter As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NUDBefore As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboLineSpacing As System.Windows.Forms.ComboBox
    Friend WithEvents ButTabs As System.Windows.Forms.Button

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormParagraph))
        Me.ButCancel = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ComboAlign = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.NUDLeft = New System.Windows.Forms.NumericUpDown
        Me.NUDRight = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.NUDFirstLine = New System.Windows.Forms.NumericUpDown
        Me.Label6 = New System.Windows.Forms.Label
        Me.NUDAfter = New System.Windows.Forms.NumericUpDown
        Me.Label7 = New System.Windows.Forms.Label
        Me.NUDBefore = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ComboLineSpacing = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.ButTabs = New System.Windows.Forms.Button
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.NUDLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDFirstLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDAfter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDBefore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.SuspendLayout()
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
        'GroupBox13
        '
        Me.GroupBox13.AccessibleDescription = resources.GetString("GroupBox13.AccessibleDescription")
        Me.GroupBox13.AccessibleName = resources.GetString("GroupBox13.AccessibleName")
        Me.GroupBox13.Anchor = CType(resources.GetObject("GroupBox13.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox13.BackgroundImage = CType(resources.GetObject("GroupBox13.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox13.Controls.Add(Me.GroupBox3)
        Me.GroupBox13.Controls.Add(Me.GroupBox1)
        Me.GroupBox13.Controls.Add(Me.GroupBox5)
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
        'ComboAlign
        '
        Me.ComboAlign.AccessibleDescription = resources.GetString("ComboAlign.AccessibleDescription")
        Me.ComboAlign.AccessibleName = resources.GetString("ComboAlign.AccessibleName")
        Me.ComboAlign.Anchor = CType(resources.GetObject("ComboAlign.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboAlign.BackgroundImage = CType(resources.GetObject("ComboAlign.BackgroundImage"), System.Drawing.Image)
        Me.ComboAlign.Dock = CType(resources.GetObject("ComboAlign.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboAlign.Enabled = CType(resources.GetObject("ComboAlign.Enabled"), Boolean)
        Me.ComboAlign.Font = CType(resources.GetObject("ComboAlign.Font"), System.Drawing.Font)
        Me.ComboAlign.ImeMode = CType(resources.GetObject("ComboAlign.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboAlign.IntegralHeight = CType(resources.GetObject("ComboAlign.IntegralHeight"), Boolean)
        Me.ComboAlign.ItemHeight = CType(resources.GetObject("ComboAlign.ItemHeight"), Integer)
        Me.ComboAlign.Items.AddRange(New Object() {resources.GetString("ComboAlign.Items"), resources.GetString("ComboAlign.Items1"), resources.GetString("ComboAlign.Items2"), resources.GetString("ComboAlign.Items3")})
        Me.ComboAlign.Location = CType(resources.GetObject("ComboAlign.Location"), System.Drawing.Point)
        Me.ComboAlign.MaxDropDownItems = CType(resources.GetObject("ComboAlign.MaxDropDownItems"), Integer)
        Me.ComboAlign.MaxLength = CType(resources.GetObject("ComboAlign.MaxLength"), Integer)
        Me.ComboAlign.Name = "ComboAlign"
        Me.ComboAlign.RightToLeft = CType(resources.GetObject("ComboAlign.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboAlign.Size = CType(resources.GetObject("ComboAlign.Size"), System.Drawing.Size)
        Me.ComboAlign.TabIndex = CType(resources.GetObject("ComboAlign.TabIndex"), Integer)
        Me.ComboAlign.Text = resources.GetString("ComboAlign.Text")
        Me.ComboAlign.Visible = CType(resources.GetObject("ComboAlign.Visible"), Boolean)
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
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = resources.GetString("GroupBox2.AccessibleDescription")
        Me.GroupBox2.AccessibleName = resources.GetString("GroupBox2.AccessibleName")
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.Add(Me.GroupBox9)
        Me.GroupBox2.Controls.Add(Me.GroupBox11)
        Me.GroupBox2.Controls.Add(Me.GroupBox7)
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
        'NUDLeft
        '
        Me.NUDLeft.AccessibleDescription = resources.GetString("NUDLeft.AccessibleDescription")
        Me.NUDLeft.AccessibleName = resources.GetString("NUDLeft.AccessibleName")
        Me.NUDLeft.Anchor = CType(resources.GetObject("NUDLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUDLeft.Dock = CType(resources.GetObject("NUDLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.NUDLeft.Enabled = CType(resources.GetObject("NUDLeft.Enabled"), Boolean)
        Me.NUDLeft.Font = CType(resources.GetObject("NUDLeft.Font"), System.Drawing.Font)
        Me.NUDLeft.ImeMode = CType(resources.GetObject("NUDLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUDLeft.Location = CType(resources.GetObject("NUDLeft.Location"), System.Drawing.Point)
        Me.NUDLeft.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NUDLeft.Name = "NUDLeft"
        Me.NUDLeft.RightToLeft = CType(resources.GetObject("NUDLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUDLeft.Size = CType(resources.GetObject("NUDLeft.Size"), System.Drawing.Size)
        Me.NUDLeft.TabIndex = CType(resources.GetObject("NUDLeft.TabIndex"), Integer)
        Me.NUDLeft.TextAlign = CType(resources.GetObject("NUDLeft.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUDLeft.ThousandsSeparator = CType(resources.GetObject("NUDLeft.ThousandsSeparator"), Boolean)
        Me.NUDLeft.UpDownAlign = CType(resources.GetObject("NUDLeft.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUDLeft.Visible = CType(resources.GetObject("NUDLeft.Visible"), Boolean)
        '
        'NUDRight
        '
        Me.NUDRight.AccessibleDescription = resources.GetString("NUDRight.AccessibleDescription")
        Me.NUDRight.AccessibleName = resources.GetString("NUDRight.AccessibleName")
        Me.NUDRight.Anchor = CType(resources.GetObject("NUDRight.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUDRight.Dock = CType(resources.GetObject("NUDRight.Dock"), System.Windows.Forms.DockStyle)
        Me.NUDRight.Enabled = CType(resources.GetObject("NUDRight.Enabled"), Boolean)
        Me.NUDRight.Font = CType(resources.GetObject("NUDRight.Font"), System.Drawing.Font)
        Me.NUDRight.ImeMode = CType(resources.GetObject("NUDRight.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUDRight.Location = CType(resources.GetObject("NUDRight.Location"), System.Drawing.Point)
        Me.NUDRight.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NUDRight.Name = "NUDRight"
        Me.NUDRight.RightToLeft = CType(resources.GetObject("NUDRight.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUDRight.Size = CType(resources.GetObject("NUDRight.Size"), System.Drawing.Size)
        Me.NUDRight.TabIndex = CType(resources.GetObject("NUDRight.TabIndex"), Integer)
        Me.NUDRight.TextAlign = CType(resources.GetObject("NUDRight.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUDRight.ThousandsSeparator = CType(resources.GetObject("NUDRight.ThousandsSeparator"), Boolean)
        Me.NUDRight.UpDownAlign = CType(resources.GetObject("NUDRight.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUDRight.Visible = CType(resources.GetObject("NUDRight.Visible"), Boolean)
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
        'NUDFirstLine
        '
        Me.NUDFirstLine.AccessibleDescription = resources.GetString("NUDFirstLine.AccessibleDescription")
        Me.NUDFirstLine.AccessibleName = resources.GetString("NUDFirstLine.AccessibleName")
        Me.NUDFirstLine.Anchor = CType(resources.GetObject("NUDFirstLine.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUDFirstLine.Dock = CType(resources.GetObject("NUDFirstLine.Dock"), System.Windows.Forms.DockStyle)
        Me.NUDFirstLine.Enabled = CType(resources.GetObject("NUDFirstLine.Enabled"), Boolean)
        Me.NUDFirstLine.Font = CType(resources.GetObject("NUDFirstLine.Font"), System.Drawing.Font)
        Me.NUDFirstLine.ImeMode = CType(resources.GetObject("NUDFirstLine.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUDFirstLine.Location = CType(resources.GetObject("NUDFirstLine.Location"), System.Drawing.Point)
        Me.NUDFirstLine.Maximum = New Decimal(New Integer() {1023, 0, 0, 0})
        Me.NUDFirstLine.Name = "NUDFirstLine"
        Me.NUDFirstLine.RightToLeft = CType(resources.GetObject("NUDFirstLine.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUDFirstLine.Size = CType(resources.GetObject("NUDFirstLine.Size"), System.Drawing.Size)
        Me.NUDFirstLine.TabIndex = CType(resources.GetObject("NUDFirstLine.TabIndex"), Integer)
        Me.NUDFirstLine.TextAlign = CType(resources.GetObject("NUDFirstLine.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUDFirstLine.ThousandsSeparator = CType(resources.GetObject("NUDFirstLine.ThousandsSeparator"), Boolean)
        Me.NUDFirstLine.UpDownAlign = CType(resources.GetObject("NUDFirstLine.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUDFirstLine.Visible = CType(resources.GetObject("NUDFirstLine.Visible"), Boolean)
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
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'NUDAfter
        '
        Me.NUDAfter.AccessibleDescription = resources.GetString("NUDAfter.AccessibleDescription")
        Me.NUDAfter.AccessibleName = resources.GetString("NUDAfter.AccessibleName")
        Me.NUDAfter.Anchor = CType(resources.GetObject("NUDAfter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUDAfter.Dock = CType(resources.GetObject("NUDAfter.Dock"), System.Windows.Forms.DockStyle)
        Me.NUDAfter.Enabled = CType(resources.GetObject("NUDAfter.Enabled"), Boolean)
        Me.NUDAfter.Font = CType(resources.GetObject("NUDAfter.Font"), System.Drawing.Font)
        Me.NUDAfter.ImeMode = CType(resources.GetObject("NUDAfter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUDAfter.Location = CType(resources.GetObject("NUDAfter.Location"), System.Drawing.Point)
        Me.NUDAfter.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.NUDAfter.Name = "NUDAfter"
        Me.NUDAfter.RightToLeft = CType(resources.GetObject("NUDAfter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUDAfter.Size = CType(resources.GetObject("NUDAfter.Size"), System.Drawing.Size)
        Me.NUDAfter.TabIndex = CType(resources.GetObject("NUDAfter.TabIndex"), Integer)
        Me.NUDAfter.TextAlign = CType(resources.GetObject("NUDAfter.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUDAfter.ThousandsSeparator = CType(resources.GetObject("NUDAfter.ThousandsSeparator"), Boolean)
        Me.NUDAfter.UpDownAlign = CType(resources.GetObject("NUDAfter.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUDAfter.Visible = CType(resources.GetObject("NUDAfter.Visible"), Boolean)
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
        'NUDBefore
        '
        Me.NUDBefore.AccessibleDescription = resources.GetString("NUDBefore.AccessibleDescription")
        Me.NUDBefore.AccessibleName = resources.GetString("NUDBefore.AccessibleName")
        Me.NUDBefore.Anchor = CType(resources.GetObject("NUDBefore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.NUDBefore.Dock = CType(resources.GetObject("NUDBefore.Dock"), System.Windows.Forms.DockStyle)
        Me.NUDBefore.Enabled = CType(resources.GetObject("NUDBefore.Enabled"), Boolean)
        Me.NUDBefore.Font = CType(resources.GetObject("NUDBefore.Font"), System.Drawing.Font)
        Me.NUDBefore.ImeMode = CType(resources.GetObject("NUDBefore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.NUDBefore.Location = CType(resources.GetObject("NUDBefore.Location"), System.Drawing.Point)
        Me.NUDBefore.Maximum = New Decimal(New Integer() {144, 0, 0, 0})
        Me.NUDBefore.Name = "NUDBefore"
        Me.NUDBefore.RightToLeft = CType(resources.GetObject("NUDBefore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.NUDBefore.Size = CType(resources.GetObject("NUDBefore.Size"), System.Drawing.Size)
        Me.NUDBefore.TabIndex = CType(resources.GetObject("NUDBefore.TabIndex"), Integer)
        Me.NUDBefore.TextAlign = CType(resources.GetObject("NUDBefore.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.NUDBefore.ThousandsSeparator = CType(resources.GetObject("NUDBefore.ThousandsSeparator"), Boolean)
        Me.NUDBefore.UpDownAlign = CType(resources.GetObject("NUDBefore.UpDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.NUDBefore.Visible = CType(resources.GetObject("NUDBefore.Visible"), Boolean)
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
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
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
        'ComboLineSpacing
        '
        Me.ComboLineSpacing.AccessibleDescription = resources.GetString("ComboLineSpacing.AccessibleDescription")
        Me.ComboLineSpacing.AccessibleName = resources.GetString("ComboLineSpacing.AccessibleName")
        Me.ComboLineSpacing.Anchor = CType(resources.GetObject("ComboLineSpacing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ComboLineSpacing.BackgroundImage = CType(resources.GetObject("ComboLineSpacing.BackgroundImage"), System.Drawing.Image)
        Me.ComboLineSpacing.Dock = CType(resources.GetObject("ComboLineSpacing.Dock"), System.Windows.Forms.DockStyle)
        Me.ComboLineSpacing.Enabled = CType(resources.GetObject("ComboLineSpacing.Enabled"), Boolean)
        Me.ComboLineSpacing.Font = CType(resources.GetObject("ComboLineSpacing.Font"), System.Drawing.Font)
        Me.ComboLineSpacing.ImeMode = CType(resources.GetObject("ComboLineSpacing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ComboLineSpacing.IntegralHeight = CType(resources.GetObject("ComboLineSpacing.IntegralHeight"), Boolean)
        Me.ComboLineSpacing.ItemHeight = CType(resources.GetObject("ComboLineSpacing.ItemHeight"), Integer)
        Me.ComboLineSpacing.Items.AddRange(New Object() {resources.GetString("ComboLineSpacing.Items"), resources.GetString("ComboLineSpacing.Items1"), resources.GetString("ComboLineSpacing.Items2"), resources.GetString("ComboLineSpacing.Items3")})
        Me.ComboLineSpacing.Location = CType(resources.GetObject("ComboLineSpacing.Location"), System.Drawing.Point)
        Me.ComboLineSpacing.MaxDropDownItems = CType(resources.GetObject("ComboLineSpacing.MaxDropDownItems"), Integer)
        Me.ComboLineSpacing.MaxLength = CType(resources.GetObject("ComboLineSpacing.MaxLength"), Integer)
        Me.ComboLineSpacing.Name = "ComboLineSpacing"
        Me.ComboLineSpacing.RightToLeft = CType(resources.GetObject("ComboLineSpacing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ComboLineSpacing.Size = CType(resources.GetObject("ComboLineSpacing.Size"), System.Drawing.Size)
        Me.ComboLineSpacing.TabIndex = CType(resources.GetObject("ComboLineSpacing.TabIndex"), Integer)
        Me.ComboLineSpacing.Text = resources.GetString("ComboLineSpacing.Text")
        Me.ComboLineSpacing.Visible = CType(resources.GetObject("ComboLineSpacing.Visible"), Boolean)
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
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'GroupBox19
        '
        Me.GroupBox19.AccessibleDescription = resources.GetString("GroupBox19.AccessibleDescription")
        Me.GroupBox19.AccessibleName = resources.GetString("GroupBox19.AccessibleName")
        Me.GroupBox19.Anchor = CType(resources.GetObject("GroupBox19.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox19.BackgroundImage = CType(resources.GetObject("GroupBox19.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox19.Controls.Add(Me.GroupBox20)
        Me.GroupBox19.Controls.Add(Me.GroupBox22)
        Me.GroupBox19.Controls.Add(Me.GroupBox24)
        Me.GroupBox19.Dock = CType(resources.GetObject("GroupBox19.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox19.Enabled = CType(resources.GetObject("GroupBox19.Enabled"), Boolean)
        Me.GroupBox19.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox19.Font = CType(resources.GetObject("GroupBox19.Font"), System.Drawing.Font)
        Me.GroupBox19.ImeMode = CType(resources.GetObject("GroupBox19.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox19.Location = CType(resources.GetObject("GroupBox19.Location"), System.Drawing.Point)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.RightToLeft = CType(resources.GetObject("GroupBox19.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox19.Size = CType(resources.GetObject("GroupBox19.Size"), System.Drawing.Size)
        Me.GroupBox19.TabIndex = CType(resources.GetObject("GroupBox19.TabIndex"), Integer)
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = resources.GetString("GroupBox19.Text")
        Me.GroupBox19.Visible = CType(resources.GetObject("GroupBox19.Visible"), Boolean)
        '
        'GroupBox20
        '
        Me.GroupBox20.AccessibleDescription = resources.GetString("GroupBox20.AccessibleDescription")
        Me.GroupBox20.AccessibleName = resources.GetString("GroupBox20.AccessibleName")
        Me.GroupBox20.Anchor = CType(resources.GetObject("GroupBox20.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox20.BackgroundImage = CType(resources.GetObject("GroupBox20.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox20.Controls.Add(Me.GroupBox21)
        Me.GroupBox20.Dock = CType(resources.GetObject("GroupBox20.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox20.Enabled = CType(resources.GetObject("GroupBox20.Enabled"), Boolean)
        Me.GroupBox20.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox20.Font = CType(resources.GetObject("GroupBox20.Font"), System.Drawing.Font)
        Me.GroupBox20.ImeMode = CType(resources.GetObject("GroupBox20.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox20.Location = CType(resources.GetObject("GroupBox20.Location"), System.Drawing.Point)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.RightToLeft = CType(resources.GetObject("GroupBox20.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox20.Size = CType(resources.GetObject("GroupBox20.Size"), System.Drawing.Size)
        Me.GroupBox20.TabIndex = CType(resources.GetObject("GroupBox20.TabIndex"), Integer)
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = resources.GetString("GroupBox20.Text")
        Me.GroupBox20.Visible = CType(resources.GetObject("GroupBox20.Visible"), Boolean)
        '
        'GroupBox21
        '
        Me.GroupBox21.AccessibleDescription = resources.GetString("GroupBox21.AccessibleDescription")
        Me.GroupBox21.AccessibleName = resources.GetString("GroupBox21.AccessibleName")
        Me.GroupBox21.Anchor = CType(resources.GetObject("GroupBox21.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox21.BackgroundImage = CType(resources.GetObject("GroupBox21.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox21.Dock = CType(resources.GetObject("GroupBox21.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox21.Enabled = CType(resources.GetObject("GroupBox21.Enabled"), Boolean)
        Me.GroupBox21.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox21.Font = CType(resources.GetObject("GroupBox21.Font"), System.Drawing.Font)
        Me.GroupBox21.ImeMode = CType(resources.GetObject("GroupBox21.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox21.Location = CType(resources.GetObject("GroupBox21.Location"), System.Drawing.Point)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.RightToLeft = CType(resources.GetObject("GroupBox21.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox21.Size = CType(resources.GetObject("GroupBox21.Size"), System.Drawing.Size)
        Me.GroupBox21.TabIndex = CType(resources.GetObject("GroupBox21.TabIndex"), Integer)
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = resources.GetString("GroupBox21.Text")
        Me.GroupBox21.Visible = CType(resources.GetObject("GroupBox21.Visible"), Boolean)
        '
        'GroupBox22
        '
        Me.GroupBox22.AccessibleDescription = resources.GetString("GroupBox22.AccessibleDescription")
        Me.GroupBox22.AccessibleName = resources.GetString("GroupBox22.AccessibleName")
        Me.GroupBox22.Anchor = CType(resources.GetObject("GroupBox22.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox22.BackgroundImage = CType(resources.GetObject("GroupBox22.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox22.Controls.Add(Me.GroupBox23)
        Me.GroupBox22.Dock = CType(resources.GetObject("GroupBox22.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox22.Enabled = CType(resources.GetObject("GroupBox22.Enabled"), Boolean)
        Me.GroupBox22.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox22.Font = CType(resources.GetObject("GroupBox22.Font"), System.Drawing.Font)
        Me.GroupBox22.ImeMode = CType(resources.GetObject("GroupBox22.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox22.Location = CType(resources.GetObject("GroupBox22.Location"), System.Drawing.Point)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.RightToLeft = CType(resources.GetObject("GroupBox22.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox22.Size = CType(resources.GetObject("GroupBox22.Size"), System.Drawing.Size)
        Me.GroupBox22.TabIndex = CType(resources.GetObject("GroupBox22.TabIndex"), Integer)
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = resources.GetString("GroupBox22.Text")
        Me.GroupBox22.Visible = CType(resources.GetObject("GroupBox22.Visible"), Boolean)
        '
        'GroupBox23
        '
        Me.GroupBox23.AccessibleDescription = resources.GetString("GroupBox23.AccessibleDescription")
        Me.GroupBox23.AccessibleName = resources.GetString("GroupBox23.AccessibleName")
        Me.GroupBox23.Anchor = CType(resources.GetObject("GroupBox23.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox23.BackgroundImage = CType(resources.GetObject("GroupBox23.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox23.Dock = CType(resources.GetObject("GroupBox23.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox23.Enabled = CType(resources.GetObject("GroupBox23.Enabled"), Boolean)
        Me.GroupBox23.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox23.Font = CType(resources.GetObject("GroupBox23.Font"), System.Drawing.Font)
        Me.GroupBox23.ImeMode = CType(resources.GetObject("GroupBox23.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox23.Location = CType(resources.GetObject("GroupBox23.Location"), System.Drawing.Point)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.RightToLeft = CType(resources.GetObject("GroupBox23.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox23.Size = CType(resources.GetObject("GroupBox23.Size"), System.Drawing.Size)
        Me.GroupBox23.TabIndex = CType(resources.GetObject("GroupBox23.TabIndex"), Integer)
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = resources.GetString("GroupBox23.Text")
        Me.GroupBox23.Visible = CType(resources.GetObject("GroupBox23.Visible"), Boolean)
        '
        'GroupBox24
        '
        Me.GroupBox24.AccessibleDescription = resources.GetString("GroupBox24.AccessibleDescription")
        Me.GroupBox24.AccessibleName = resources.GetString("GroupBox24.AccessibleName")
        Me.GroupBox24.Anchor = CType(resources.GetObject("GroupBox24.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox24.BackgroundImage = CType(resources.GetObject("GroupBox24.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox24.Dock = CType(resources.GetObject("GroupBox24.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox24.Enabled = CType(resources.GetObject("GroupBox24.Enabled"), Boolean)
        Me.GroupBox24.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox24.Font = CType(resources.GetObject("GroupBox24.Font"), System.Drawing.Font)
        Me.GroupBox24.ImeMode = CType(resources.GetObject("GroupBox24.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox24.Location = CType(resources.GetObject("GroupBox24.Location"), System.Drawing.Point)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.RightToLeft = CType(resources.GetObject("GroupBox24.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox24.Size = CType(resources.GetObject("GroupBox24.Size"), System.Drawing.Size)
        Me.GroupBox24.TabIndex = CType(resources.GetObject("GroupBox24.TabIndex"), Integer)
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = resources.GetString("GroupBox24.Text")
        Me.GroupBox24.Visible = CType(resources.GetObject("GroupBox24.Visible"), Boolean)
        '
        'ButTabs
        '
        Me.ButTabs.AccessibleDescription = resources.GetString("ButTabs.AccessibleDescription")
        Me.ButTabs.AccessibleName = resources.GetString("ButTabs.AccessibleName")
        Me.ButTabs.Anchor = CType(resources.GetObject("ButTabs.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButTabs.BackgroundImage = CType(resources.GetObject("ButTabs.BackgroundImage"), System.Drawing.Image)
        Me.ButTabs.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.ButTabs.Dock = CType(resources.GetObject("ButTabs.Dock"), System.Windows.Forms.DockStyle)
        Me.ButTabs.Enabled = CType(resources.GetObject("ButTabs.Enabled"), Boolean)
        Me.ButTabs.FlatStyle = CType(resources.GetObject("ButTabs.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButTabs.Font = CType(resources.GetObject("ButTabs.Font"), System.Drawing.Font)
        Me.ButTabs.Image = CType(resources.GetObject("ButTabs.Image"), System.Drawing.Image)
        Me.ButTabs.ImageAlign = CType(resources.GetObject("ButTabs.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButTabs.ImageIndex = CType(resources.GetObject("ButTabs.ImageIndex"), Integer)
        Me.ButTabs.ImeMode = CType(resources.GetObject("ButTabs.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButTabs.Location = CType(resources.GetObject("ButTabs.Location"), System.Drawing.Point)
        Me.ButTabs.Name = "ButTabs"
        Me.ButTabs.RightToLeft = CType(resources.GetObject("ButTabs.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButTabs.Size = CType(resources.GetObject("ButTabs.Size"), System.Drawing.Size)
        Me.ButTabs.TabIndex = CType(resources.GetObject("ButTabs.TabIndex"), Integer)
        Me.ButTabs.Text = resources.GetString("ButTabs.Text")
        Me.ButTabs.TextAlign = CType(resources.GetObject("ButTabs.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButTabs.Visible = CType(resources.GetObject("ButTabs.Visible"), Boolean)
        '
        'FormParagraph
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButTabs)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.ComboLineSpacing)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NUDAfter)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.NUDBefore)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.NUDFirstLine)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NUDRight)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NUDLeft)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ComboAlign)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.ButCancel)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.GroupBox12)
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
        Me.Name = "FormParagraph"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        CType(Me.NUDLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDFirstLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDAfter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDBefore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
