Partial Class FormFileNotFound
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
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butHelp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextFileNotFile As LMUtilRes6.LMPathBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextPageName As LMUtilRes6.LMPathBox
    Friend WithEvents TextObjectName As LMUtilRes6.LMPathBox
    Friend WithEvents radDelete As System.Windows.Forms.RadioButton
    Friend WithEvents radStop As System.Windows.Forms.RadioButton
    Friend WithEvents radIgnore As System.Windows.Forms.RadioButton
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormFileNotFound))
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.butHelp = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextFileNotFile = New LMUtilRes6.LMPathBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextPageName = New LMUtilRes6.LMPathBox
        Me.TextObjectName = New LMUtilRes6.LMPathBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.radDelete = New System.Windows.Forms.RadioButton
        Me.radStop = New System.Windows.Forms.RadioButton
        Me.radIgnore = New System.Windows.Forms.RadioButton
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
        'butHelp
        '
        Me.butHelp.AccessibleDescription = resources.GetString("butHelp.AccessibleDescription")
        Me.butHelp.AccessibleName = resources.GetString("butHelp.AccessibleName")
        Me.butHelp.Anchor = CType(resources.GetObject("butHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butHelp.BackgroundImage = CType(resources.GetObject("butHelp.BackgroundImage"), System.Drawing.Image)
        Me.butHelp.Dock = CType(resources.GetObject("butHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.butHelp.Enabled = CType(resources.GetObject("butHelp.Enabled"), Boolean)
        Me.butHelp.FlatStyle = CType(resources.GetObject("butHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butHelp.Font = CType(resources.GetObject("butHelp.Font"), System.Drawing.Font)
        Me.butHelp.Image = CType(resources.GetObject("butHelp.Image"), System.Drawing.Image)
        Me.butHelp.ImageAlign = CType(resources.GetObject("butHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.ImageIndex = CType(resources.GetObject("butHelp.ImageIndex"), Integer)
        Me.butHelp.ImeMode = CType(resources.GetObject("butHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butHelp.Location = CType(resources.GetObject("butHelp.Location"), System.Drawing.Point)
        Me.butHelp.Name = "butHelp"
        Me.butHelp.RightToLeft = CType(resources.GetObject("butHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butHelp.Size = CType(resources.GetObject("butHelp.Size"), System.Drawing.Size)
        Me.butHelp.TabIndex = CType(resources.GetObject("butHelp.TabIndex"), Integer)
        Me.butHelp.Text = resources.GetString("butHelp.Text")
        Me.butHelp.TextAlign = CType(resources.GetObject("butHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.butHelp.Visible = CType(resources.GetObject("butHelp.Visible"), Boolean)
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
        'TextFileNotFile
        '
        Me.TextFileNotFile.AccessibleDescription = resources.GetString("TextFileNotFile.AccessibleDescription")
        Me.TextFileNotFile.AccessibleName = resources.GetString("TextFileNotFile.AccessibleName")
        Me.TextFileNotFile.Anchor = CType(resources.GetObject("TextFileNotFile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextFileNotFile.AutoScroll = CType(resources.GetObject("TextFileNotFile.AutoScroll"), Boolean)
        Me.TextFileNotFile.AutoScrollMargin = CType(resources.GetObject("TextFileNotFile.AutoScrollMargin"), System.Drawing.Size)
        Me.TextFileNotFile.AutoScrollMinSize = CType(resources.GetObject("TextFileNotFile.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextFileNotFile.BackgroundImage = CType(resources.GetObject("TextFileNotFile.BackgroundImage"), System.Drawing.Image)
        Me.TextFileNotFile.Dock = CType(resources.GetObject("TextFileNotFile.Dock"), System.Windows.Forms.DockStyle)
        Me.TextFileNotFile.Enabled = CType(resources.GetObject("TextFileNotFile.Enabled"), Boolean)
        Me.TextFileNotFile.Font = CType(resources.GetObject("TextFileNotFile.Font"), System.Drawing.Font)
        Me.TextFileNotFile.ImeMode = CType(resources.GetObject("TextFileNotFile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextFileNotFile.Location = CType(resources.GetObject("TextFileNotFile.Location"), System.Drawing.Point)
        Me.TextFileNotFile.Name = "TextFileNotFile"
        Me.TextFileNotFile.RightToLeft = CType(resources.GetObject("TextFileNotFile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextFileNotFile.Size = CType(resources.GetObject("TextFileNotFile.Size"), System.Drawing.Size)
        Me.TextFileNotFile.TabIndex = CType(resources.GetObject("TextFileNotFile.TabIndex"), Integer)
        Me.TextFileNotFile.Visible = CType(resources.GetObject("TextFileNotFile.Visible"), Boolean)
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
        'TextPageName
        '
        Me.TextPageName.AccessibleDescription = resources.GetString("TextPageName.AccessibleDescription")
        Me.TextPageName.AccessibleName = resources.GetString("TextPageName.AccessibleName")
        Me.TextPageName.Anchor = CType(resources.GetObject("TextPageName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextPageName.AutoScroll = CType(resources.GetObject("TextPageName.AutoScroll"), Boolean)
        Me.TextPageName.AutoScrollMargin = CType(resources.GetObject("TextPageName.AutoScrollMargin"), System.Drawing.Size)
        Me.TextPageName.AutoScrollMinSize = CType(resources.GetObject("TextPageName.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextPageName.BackgroundImage = CType(resources.GetObject("TextPageName.BackgroundImage"), System.Drawing.Image)
        Me.TextPageName.Dock = CType(resources.GetObject("TextPageName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextPageName.Enabled = CType(resources.GetObject("TextPageName.Enabled"), Boolean)
        Me.TextPageName.Font = CType(resources.GetObject("TextPageName.Font"), System.Drawing.Font)
        Me.TextPageName.ImeMode = CType(resources.GetObject("TextPageName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextPageName.Location = CType(resources.GetObject("TextPageName.Location"), System.Drawing.Point)
        Me.TextPageName.Name = "TextPageName"
        Me.TextPageName.RightToLeft = CType(resources.GetObject("TextPageName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextPageName.Size = CType(resources.GetObject("TextPageName.Size"), System.Drawing.Size)
        Me.TextPageName.TabIndex = CType(resources.GetObject("TextPageName.TabIndex"), Integer)
        Me.TextPageName.Visible = CType(resources.GetObject("TextPageName.Visible"), Boolean)
        '
        'TextObjectName
        '
        Me.TextObjectName.AccessibleDescription = resources.GetString("TextObjectName.AccessibleDescription")
        Me.TextObjectName.AccessibleName = resources.GetString("TextObjectName.AccessibleName")
        Me.TextObjectName.Anchor = CType(resources.GetObject("TextObjectName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextObjectName.AutoScroll = CType(resources.GetObject("TextObjectName.AutoScroll"), Boolean)
        Me.TextObjectName.AutoScrollMargin = CType(resources.GetObject("TextObjectName.AutoScrollMargin"), System.Drawing.Size)
        Me.TextObjectName.AutoScrollMinSize = CType(resources.GetObject("TextObjectName.AutoScrollMinSize"), System.Drawing.Size)
        Me.TextObjectName.BackgroundImage = CType(resources.GetObject("TextObjectName.BackgroundImage"), System.Drawing.Image)
        Me.TextObjectName.Dock = CType(resources.GetObject("TextObjectName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextObjectName.Enabled = CType(resources.GetObject("TextObjectName.Enabled"), Boolean)
        Me.TextObjectName.Font = CType(resources.GetObject("TextObjectName.Font"), System.Drawing.Font)
        Me.TextObjectName.ImeMode = CType(resources.GetObject("TextObjectName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextObjectName.Location = CType(resources.GetObject("TextObjectName.Location"), System.Drawing.Point)
        Me.TextObjectName.Name = "TextObjectName"
        Me.TextObjectName.RightToLeft = CType(resources.GetObject("TextObjectName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextObjectName.Size = CType(resources.GetObject("TextObjectName.Size"), System.Drawing.Size)
        Me.TextObjectName.TabIndex = CType(resources.GetObject("TextObjectName.TabIndex"), Integer)
        Me.TextObjectName.Visible = CType(resources.GetObject("TextObjectName.Visible"), Boolean)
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
        'radDelete
        '
        Me.radDelete.AccessibleDescription = resources.GetString("radDelete.AccessibleDescription")
        Me.radDelete.AccessibleName = resources.GetString("radDelete.AccessibleName")
        Me.radDelete.Anchor = CType(resources.GetObject("radDelete.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radDelete.Appearance = CType(resources.GetObject("radDelete.Appearance"), System.Windows.Forms.Appearance)
        Me.radDelete.BackgroundImage = CType(resources.GetObject("radDelete.BackgroundImage"), System.Drawing.Image)
        Me.radDelete.CheckAlign = CType(resources.GetObject("radDelete.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radDelete.Checked = True
        Me.radDelete.Dock = CType(resources.GetObject("radDelete.Dock"), System.Windows.Forms.DockStyle)
        Me.radDelete.Enabled = CType(resources.GetObject("radDelete.Enabled"), Boolean)
        Me.radDelete.FlatStyle = CType(resources.GetObject("radDelete.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radDelete.Font = CType(resources.GetObject("radDelete.Font"), System.Drawing.Font)
        Me.radDelete.Image = CType(resources.GetObject("radDelete.Image"), System.Drawing.Image)
        Me.radDelete.ImageAlign = CType(resources.GetObject("radDelete.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radDelete.ImageIndex = CType(resources.GetObject("radDelete.ImageIndex"), Integer)
        Me.radDelete.ImeMode = CType(resources.GetObject("radDelete.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radDelete.Location = CType(resources.GetObject("radDelete.Location"), System.Drawing.Point)
        Me.radDelete.Name = "radDelete"
        Me.radDelete.RightToLeft = CType(resources.GetObject("radDelete.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radDelete.Size = CType(resources.GetObject("radDelete.Size"), System.Drawing.Size)
        Me.radDelete.TabIndex = CType(resources.GetObject("radDelete.TabIndex"), Integer)
        Me.radDelete.TabStop = True
        Me.radDelete.Text = resources.GetString("radDelete.Text")
        Me.radDelete.TextAlign = CType(resources.GetObject("radDelete.TextAlign"), System.Drawing.ContentAlignment)
        Me.radDelete.Visible = CType(resources.GetObject("radDelete.Visible"), Boolean)
        '
        'radStop
        '
        Me.radStop.AccessibleDescription = resources.GetString("radStop.AccessibleDescription")
        Me.radStop.AccessibleName = resources.GetString("radStop.AccessibleName")
        Me.radStop.Anchor = CType(resources.GetObject("radStop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radStop.Appearance = CType(resources.GetObject("radStop.Appearance"), System.Windows.Forms.Appearance)
        Me.radStop.BackgroundImage = CType(resources.GetObject("radStop.BackgroundImage"), System.Drawing.Image)
        Me.radStop.CheckAlign = CType(resources.GetObject("radStop.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radStop.Dock = CType(resources.GetObject("radStop.Dock"), System.Windows.Forms.DockStyle)
        Me.radStop.Enabled = CType(resources.GetObject("radStop.Enabled"), Boolean)
        Me.radStop.FlatStyle = CType(resources.GetObject("radStop.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radStop.Font = CType(resources.GetObject("radStop.Font"), System.Drawing.Font)
        Me.radStop.Image = CType(resources.GetObject("radStop.Image"), System.Drawing.Image)
        Me.radStop.ImageAlign = CType(resources.GetObject("radStop.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radStop.ImageIndex = CType(resources.GetObject("radStop.ImageIndex"), Integer)
        Me.radStop.ImeMode = CType(resources.GetObject("radStop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radStop.Location = CType(resources.GetObject("radStop.Location"), System.Drawing.Point)
        Me.radStop.Name = "radStop"
        Me.radStop.RightToLeft = CType(resources.GetObject("radStop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radStop.Size = CType(resources.GetObject("radStop.Size"), System.Drawing.Size)
        Me.radStop.TabIndex = CType(resources.GetObject("radStop.TabIndex"), Integer)
        Me.radStop.Text = resources.GetString("radStop.Text")
        Me.radStop.TextAlign = CType(resources.GetObject("radStop.TextAlign"), System.Drawing.ContentAlignment)
        Me.radStop.Visible = CType(resources.GetObject("radStop.Visible"), Boolean)
        '
        'radIgnore
        '
        Me.radIgnore.AccessibleDescription = resources.GetString("radIgnore.AccessibleDescription")
        Me.radIgnore.AccessibleName = resources.GetString("radIgnore.AccessibleName")
        Me.radIgnore.Anchor = CType(resources.GetObject("radIgnore.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radIgnore.Appearance = CType(resources.GetObject("radIgnore.Appearance"), System.Windows.Forms.Appearance)
        Me.radIgnore.BackgroundImage = CType(resources.GetObject("radIgnore.BackgroundImage"), System.Drawing.Image)
        Me.radIgnore.CheckAlign = CType(resources.GetObject("radIgnore.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radIgnore.Dock = CType(resources.GetObject("radIgnore.Dock"), System.Windows.Forms.DockStyle)
        Me.radIgnore.Enabled = CType(resources.GetObject("radIgnore.Enabled"), Boolean)
        Me.radIgnore.FlatStyle = CType(resources.GetObject("radIgnore.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radIgnore.Font = CType(resources.GetObject("radIgnore.Font"), System.Drawing.Font)
        Me.radIgnore.Image = CType(resources.GetObject("radIgnore.Image"), System.Drawing.Image)
        Me.radIgnore.ImageAlign = CType(resources.GetObject("radIgnore.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radIgnore.ImageIndex = CType(resources.GetObject("radIgnore.ImageIndex"), Integer)
        Me.radIgnore.ImeMode = CType(resources.GetObject("radIgnore.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radIgnore.Location = CType(resources.GetObject("radIgnore.Location"), System.Drawing.Point)
        Me.radIgnore.Name = "radIgnore"
        Me.radIgnore.RightToLeft = CType(resources.GetObject("radIgnore.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radIgnore.Size = CType(resources.GetObject("radIgnore.Size"), System.Drawing.Size)
        Me.radIgnore.TabIndex = CType(resources.GetObject("radIgnore.TabIndex"), Integer)
        Me.radIgnore.Text = resources.GetString("radIgnore.Text")
        Me.radIgnore.TextAlign = CType(resources.GetObject("radIgnore.TextAlign"), System.Drawing.ContentAlignment)
        Me.radIgnore.Visible = CType(resources.GetObject("radIgnore.Visible"), Boolean)
        '
        'FormFileNotFound
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ControlBox = False
        Me.Controls.Add(Me.radIgnore)
        Me.Controls.Add(Me.radStop)
        Me.Controls.Add(Me.radDelete)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextObjectName)
        Me.Controls.Add(Me.TextPageName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextFileNotFile)
        Me.Controls.Add(Me.butOK)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.butHelp)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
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
        Me.Name = "FormFileNotFound"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
