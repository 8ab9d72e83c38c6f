Partial Class FormAbout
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

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButBuyNow As System.Windows.Forms.Button
    Friend WithEvents ButRegister As System.Windows.Forms.Button
    Friend WithEvents LabelSP As System.Windows.Forms.Label
    Friend WithEvents LabelVersion As System.Windows.Forms.Label
    Friend WithEvents LabelLicenseCIE As System.Windows.Forms.Label
    Friend WithEvents LabelSerialNumber As System.Windows.Forms.Label
    Friend WithEvents LabelLicenseName As System.Windows.Forms.Label
    Friend WithEvents PanelRegisted As System.Windows.Forms.Panel
    Friend WithEvents PanelDemo As System.Windows.Forms.Panel
    Friend WithEvents LabelTimeLeft As System.Windows.Forms.Label
    Friend WithEvents LabelTimeBomb As System.Windows.Forms.Label
    Friend WithEvents LabelLicensedTo As System.Windows.Forms.Label
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormAbout))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LabelSP = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.PanelRegisted = New System.Windows.Forms.Panel
        Me.LabelLicenseCIE = New System.Windows.Forms.Label
        Me.LabelSerialNumber = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.LabelLicenseName = New System.Windows.Forms.Label
        Me.LabelLicensedTo = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.ButBuyNow = New System.Windows.Forms.Button
        Me.ButRegister = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.LabelVersion = New System.Windows.Forms.Label
        Me.PanelDemo = New System.Windows.Forms.Panel
        Me.LabelTimeBomb = New System.Windows.Forms.Label
        Me.LabelTimeLeft = New System.Windows.Forms.Label
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
        Me.Label5 = New System.Windows.Forms.Label
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PanelRegisted.SuspendLayout()
        Me.PanelDemo.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = resources.GetString("PictureBox1.AccessibleDescription")
        Me.PictureBox1.AccessibleName = resources.GetString("PictureBox1.AccessibleName")
        Me.PictureBox1.Anchor = CType(resources.GetObject("PictureBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Dock = CType(resources.GetObject("PictureBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox1.Enabled = CType(resources.GetObject("PictureBox1.Enabled"), Boolean)
        Me.PictureBox1.Font = CType(resources.GetObject("PictureBox1.Font"), System.Drawing.Font)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.ImeMode = CType(resources.GetObject("PictureBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox1.Location = CType(resources.GetObject("PictureBox1.Location"), System.Drawing.Point)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.RightToLeft = CType(resources.GetObject("PictureBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox1.Size = CType(resources.GetObject("PictureBox1.Size"), System.Drawing.Size)
        Me.PictureBox1.SizeMode = CType(resources.GetObject("PictureBox1.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox1.TabIndex = CType(resources.GetObject("PictureBox1.TabIndex"), Integer)
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Text = resources.GetString("PictureBox1.Text")
        Me.PictureBox1.Visible = CType(resources.GetObject("PictureBox1.Visible"), Boolean)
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
        'LabelSP
        '
        Me.LabelSP.AccessibleDescription = resources.GetString("LabelSP.AccessibleDescription")
        Me.LabelSP.AccessibleName = resources.GetString("LabelSP.AccessibleName")
        Me.LabelSP.Anchor = CType(resources.GetObject("LabelSP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelSP.AutoSize = CType(resources.GetObject("LabelSP.AutoSize"), Boolean)
        Me.LabelSP.Dock = CType(resources.GetObject("LabelSP.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelSP.Enabled = CType(resources.GetObject("LabelSP.Enabled"), Boolean)
        Me.LabelSP.Font = CType(resources.GetObject("LabelSP.Font"), System.Drawing.Font)
        Me.LabelSP.Image = CType(resources.GetObject("LabelSP.Image"), System.Drawing.Image)
        Me.LabelSP.ImageAlign = CType(resources.GetObject("LabelSP.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelSP.ImageIndex = CType(resources.GetObject("LabelSP.ImageIndex"), Integer)
        Me.LabelSP.ImeMode = CType(resources.GetObject("LabelSP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelSP.Location = CType(resources.GetObject("LabelSP.Location"), System.Drawing.Point)
        Me.LabelSP.Name = "LabelSP"
        Me.LabelSP.RightToLeft = CType(resources.GetObject("LabelSP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelSP.Size = CType(resources.GetObject("LabelSP.Size"), System.Drawing.Size)
        Me.LabelSP.TabIndex = CType(resources.GetObject("LabelSP.TabIndex"), Integer)
        Me.LabelSP.Text = resources.GetString("LabelSP.Text")
        Me.LabelSP.TextAlign = CType(resources.GetObject("LabelSP.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelSP.Visible = CType(resources.GetObject("LabelSP.Visible"), Boolean)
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
        'PanelRegisted
        '
        Me.PanelRegisted.AccessibleDescription = resources.GetString("PanelRegisted.AccessibleDescription")
        Me.PanelRegisted.AccessibleName = resources.GetString("PanelRegisted.AccessibleName")
        Me.PanelRegisted.Anchor = CType(resources.GetObject("PanelRegisted.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelRegisted.AutoScroll = CType(resources.GetObject("PanelRegisted.AutoScroll"), Boolean)
        Me.PanelRegisted.AutoScrollMargin = CType(resources.GetObject("PanelRegisted.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelRegisted.AutoScrollMinSize = CType(resources.GetObject("PanelRegisted.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelRegisted.BackgroundImage = CType(resources.GetObject("PanelRegisted.BackgroundImage"), System.Drawing.Image)
        Me.PanelRegisted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelRegisted.Controls.Add(Me.LabelLicenseCIE)
        Me.PanelRegisted.Controls.Add(Me.LabelSerialNumber)
        Me.PanelRegisted.Controls.Add(Me.Label6)
        Me.PanelRegisted.Controls.Add(Me.LabelLicenseName)
        Me.PanelRegisted.Dock = CType(resources.GetObject("PanelRegisted.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelRegisted.Enabled = CType(resources.GetObject("PanelRegisted.Enabled"), Boolean)
        Me.PanelRegisted.Font = CType(resources.GetObject("PanelRegisted.Font"), System.Drawing.Font)
        Me.PanelRegisted.ImeMode = CType(resources.GetObject("PanelRegisted.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelRegisted.Location = CType(resources.GetObject("PanelRegisted.Location"), System.Drawing.Point)
        Me.PanelRegisted.Name = "PanelRegisted"
        Me.PanelRegisted.RightToLeft = CType(resources.GetObject("PanelRegisted.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelRegisted.Size = CType(resources.GetObject("PanelRegisted.Size"), System.Drawing.Size)
        Me.PanelRegisted.TabIndex = CType(resources.GetObject("PanelRegisted.TabIndex"), Integer)
        Me.PanelRegisted.Text = resources.GetString("PanelRegisted.Text")
        Me.PanelRegisted.Visible = CType(resources.GetObject("PanelRegisted.Visible"), Boolean)
        '
        'LabelLicenseCIE
        '
        Me.LabelLicenseCIE.AccessibleDescription = resources.GetString("LabelLicenseCIE.AccessibleDescription")
        Me.LabelLicenseCIE.AccessibleName = resources.GetString("LabelLicenseCIE.AccessibleName")
        Me.LabelLicenseCIE.Anchor = CType(resources.GetObject("LabelLicenseCIE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelLicenseCIE.AutoSize = CType(resources.GetObject("LabelLicenseCIE.AutoSize"), Boolean)
        Me.LabelLicenseCIE.Dock = CType(resources.GetObject("LabelLicenseCIE.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelLicenseCIE.Enabled = CType(resources.GetObject("LabelLicenseCIE.Enabled"), Boolean)
        Me.LabelLicenseCIE.Font = CType(resources.GetObject("LabelLicenseCIE.Font"), System.Drawing.Font)
        Me.LabelLicenseCIE.Image = CType(resources.GetObject("LabelLicenseCIE.Image"), System.Drawing.Image)
        Me.LabelLicenseCIE.ImageAlign = CType(resources.GetObject("LabelLicenseCIE.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicenseCIE.ImageIndex = CType(resources.GetObject("LabelLicenseCIE.ImageIndex"), Integer)
        Me.LabelLicenseCIE.ImeMode = CType(resources.GetObject("LabelLicenseCIE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelLicenseCIE.Location = CType(resources.GetObject("LabelLicenseCIE.Location"), System.Drawing.Point)
        Me.LabelLicenseCIE.Name = "LabelLicenseCIE"
        Me.LabelLicenseCIE.RightToLeft = CType(resources.GetObject("LabelLicenseCIE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelLicenseCIE.Size = CType(resources.GetObject("LabelLicenseCIE.Size"), System.Drawing.Size)
        Me.LabelLicenseCIE.TabIndex = CType(resources.GetObject("LabelLicenseCIE.TabIndex"), Integer)
        Me.LabelLicenseCIE.Text = resources.GetString("LabelLicenseCIE.Text")
        Me.LabelLicenseCIE.TextAlign = CType(resources.GetObject("LabelLicenseCIE.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicenseCIE.Visible = CType(resources.GetObject("LabelLicenseCIE.Visible"), Boolean)
        '
        'LabelSerialNumber
        '
        Me.LabelSerialNumber.AccessibleDescription = resources.GetString("LabelSerialNumber.AccessibleDescription")
        Me.LabelSerialNumber.AccessibleName = resources.GetString("LabelSerialNumber.AccessibleName")
        Me.LabelSerialNumber.Anchor = CType(resources.GetObject("LabelSerialNumber.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelSerialNumber.AutoSize = CType(resources.GetObject("LabelSerialNumber.AutoSize"), Boolean)
        Me.LabelSerialNumber.Dock = CType(resources.GetObject("LabelSerialNumber.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelSerialNumber.Enabled = CType(resources.GetObject("LabelSerialNumber.Enabled"), Boolean)
        Me.LabelSerialNumber.Font = CType(resources.GetObject("LabelSerialNumber.Font"), System.Drawing.Font)
        Me.LabelSerialNumber.Image = CType(resources.GetObject("LabelSerialNumber.Image"), System.Drawing.Image)
        Me.LabelSerialNumber.ImageAlign = CType(resources.GetObject("LabelSerialNumber.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelSerialNumber.ImageIndex = CType(resources.GetObject("LabelSerialNumber.ImageIndex"), Integer)
        Me.LabelSerialNumber.ImeMode = CType(resources.GetObject("LabelSerialNumber.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelSerialNumber.Location = CType(resources.GetObject("LabelSerialNumber.Location"), System.Drawing.Point)
        Me.LabelSerialNumber.Name = "LabelSerialNumber"
        Me.LabelSerialNumber.RightToLeft = CType(resources.GetObject("LabelSerialNumber.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelSerialNumber.Size = CType(resources.GetObject("LabelSerialNumber.Size"), System.Drawing.Size)
        Me.LabelSerialNumber.TabIndex = CType(resources.GetObject("LabelSerialNumber.TabIndex"), Integer)
        Me.LabelSerialNumber.Text = resources.GetString("LabelSerialNumber.Text")
        Me.LabelSerialNumber.TextAlign = CType(resources.GetObject("LabelSerialNumber.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelSerialNumber.Visible = CType(resources.GetObject("LabelSerialNumber.Visible"), Boolean)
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
        'LabelLicenseName
        '
        Me.LabelLicenseName.AccessibleDescription = resources.GetString("LabelLicenseName.AccessibleDescription")
        Me.LabelLicenseName.AccessibleName = resources.GetString("LabelLicenseName.AccessibleName")
        Me.LabelLicenseName.Anchor = CType(resources.GetObject("LabelLicenseName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelLicenseName.AutoSize = CType(resources.GetObject("LabelLicenseName.AutoSize"), Boolean)
        Me.LabelLicenseName.Dock = CType(resources.GetObject("LabelLicenseName.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelLicenseName.Enabled = CType(resources.GetObject("LabelLicenseName.Enabled"), Boolean)
        Me.LabelLicenseName.Font = CType(resources.GetObject("LabelLicenseName.Font"), System.Drawing.Font)
        Me.LabelLicenseName.Image = CType(resources.GetObject("LabelLicenseName.Image"), System.Drawing.Image)
        Me.LabelLicenseName.ImageAlign = CType(resources.GetObject("LabelLicenseName.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicenseName.ImageIndex = CType(resources.GetObject("LabelLicenseName.ImageIndex"), Integer)
        Me.LabelLicenseName.ImeMode = CType(resources.GetObject("LabelLicenseName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelLicenseName.Location = CType(resources.GetObject("LabelLicenseName.Location"), System.Drawing.Point)
        Me.LabelLicenseName.Name = "LabelLicenseName"
        Me.LabelLicenseName.RightToLeft = CType(resources.GetObject("LabelLicenseName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelLicenseName.Size = CType(resources.GetObject("LabelLicenseName.Size"), System.Drawing.Size)
        Me.LabelLicenseName.TabIndex = CType(resources.GetObject("LabelLicenseName.TabIndex"), Integer)
        Me.LabelLicenseName.Text = resources.GetString("LabelLicenseName.Text")
        Me.LabelLicenseName.TextAlign = CType(resources.GetObject("LabelLicenseName.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicenseName.Visible = CType(resources.GetObject("LabelLicenseName.Visible"), Boolean)
        '
        'LabelLicensedTo
        '
        Me.LabelLicensedTo.AccessibleDescription = resources.GetString("LabelLicensedTo.AccessibleDescription")
        Me.LabelLicensedTo.AccessibleName = resources.GetString("LabelLicensedTo.AccessibleName")
        Me.LabelLicensedTo.Anchor = CType(resources.GetObject("LabelLicensedTo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelLicensedTo.AutoSize = CType(resources.GetObject("LabelLicensedTo.AutoSize"), Boolean)
        Me.LabelLicensedTo.Dock = CType(resources.GetObject("LabelLicensedTo.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelLicensedTo.Enabled = CType(resources.GetObject("LabelLicensedTo.Enabled"), Boolean)
        Me.LabelLicensedTo.Font = CType(resources.GetObject("LabelLicensedTo.Font"), System.Drawing.Font)
        Me.LabelLicensedTo.Image = CType(resources.GetObject("LabelLicensedTo.Image"), System.Drawing.Image)
        Me.LabelLicensedTo.ImageAlign = CType(resources.GetObject("LabelLicensedTo.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicensedTo.ImageIndex = CType(resources.GetObject("LabelLicensedTo.ImageIndex"), Integer)
        Me.LabelLicensedTo.ImeMode = CType(resources.GetObject("LabelLicensedTo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelLicensedTo.Location = CType(resources.GetObject("LabelLicensedTo.Location"), System.Drawing.Point)
        Me.LabelLicensedTo.Name = "LabelLicensedTo"
        Me.LabelLicensedTo.RightToLeft = CType(resources.GetObject("LabelLicensedTo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelLicensedTo.Size = CType(resources.GetObject("LabelLicensedTo.Size"), System.Drawing.Size)
        Me.LabelLicensedTo.TabIndex = CType(resources.GetObject("LabelLicensedTo.TabIndex"), Integer)
        Me.LabelLicensedTo.Text = resources.GetString("LabelLicensedTo.Text")
        Me.LabelLicensedTo.TextAlign = CType(resources.GetObject("LabelLicensedTo.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelLicensedTo.Visible = CType(resources.GetObject("LabelLicensedTo.Visible"), Boolean)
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
        Me.Label11.Visible = CType(resources.GetObject("Label11.Visible"), Boolean)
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
        Me.Label12.Visible = CType(resources.GetObject("Label12.Visible"), Boolean)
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
        Me.Label13.Visible = CType(resources.GetObject("Label13.Visible"), Boolean)
        '
        'Label14
        '
        Me.Label14.AccessibleDescription = resources.GetString("Label14.AccessibleDescription")
        Me.Label14.AccessibleName = resources.GetString("Label14.AccessibleName")
        Me.Label14.Anchor = CType(resources.GetObject("Label14.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = CType(resources.GetObject("Label14.AutoSize"), Boolean)
        Me.Label14.Dock = CType(resources.GetObject("Label14.Dock"), System.Windows.Forms.DockStyle)
        Me.Label14.Enabled = CType(resources.GetObject("Label14.Enabled"), Boolean)
        Me.Label14.Font = CType(resources.GetObject("Label14.Font"), System.Drawing.Font)
        Me.Label14.Image = CType(resources.GetObject("Label14.Image"), System.Drawing.Image)
        Me.Label14.ImageAlign = CType(resources.GetObject("Label14.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label14.ImageIndex = CType(resources.GetObject("Label14.ImageIndex"), Integer)
        Me.Label14.ImeMode = CType(resources.GetObject("Label14.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label14.Location = CType(resources.GetObject("Label14.Location"), System.Drawing.Point)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = CType(resources.GetObject("Label14.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label14.Size = CType(resources.GetObject("Label14.Size"), System.Drawing.Size)
        Me.Label14.TabIndex = CType(resources.GetObject("Label14.TabIndex"), Integer)
        Me.Label14.Text = resources.GetString("Label14.Text")
        Me.Label14.TextAlign = CType(resources.GetObject("Label14.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label14.Visible = CType(resources.GetObject("Label14.Visible"), Boolean)
        '
        'Label15
        '
        Me.Label15.AccessibleDescription = resources.GetString("Label15.AccessibleDescription")
        Me.Label15.AccessibleName = resources.GetString("Label15.AccessibleName")
        Me.Label15.Anchor = CType(resources.GetObject("Label15.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label15.AutoSize = CType(resources.GetObject("Label15.AutoSize"), Boolean)
        Me.Label15.Dock = CType(resources.GetObject("Label15.Dock"), System.Windows.Forms.DockStyle)
        Me.Label15.Enabled = CType(resources.GetObject("Label15.Enabled"), Boolean)
        Me.Label15.Font = CType(resources.GetObject("Label15.Font"), System.Drawing.Font)
        Me.Label15.Image = CType(resources.GetObject("Label15.Image"), System.Drawing.Image)
        Me.Label15.ImageAlign = CType(resources.GetObject("Label15.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label15.ImageIndex = CType(resources.GetObject("Label15.ImageIndex"), Integer)
        Me.Label15.ImeMode = CType(resources.GetObject("Label15.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label15.Location = CType(resources.GetObject("Label15.Location"), System.Drawing.Point)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = CType(resources.GetObject("Label15.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label15.Size = CType(resources.GetObject("Label15.Size"), System.Drawing.Size)
        Me.Label15.TabIndex = CType(resources.GetObject("Label15.TabIndex"), Integer)
        Me.Label15.Text = resources.GetString("Label15.Text")
        Me.Label15.TextAlign = CType(resources.GetObject("Label15.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label15.Visible = CType(resources.GetObject("Label15.Visible"), Boolean)
        '
        'ButBuyNow
        '
        Me.ButBuyNow.AccessibleDescription = resources.GetString("ButBuyNow.AccessibleDescription")
        Me.ButBuyNow.AccessibleName = resources.GetString("ButBuyNow.AccessibleName")
        Me.ButBuyNow.Anchor = CType(resources.GetObject("ButBuyNow.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButBuyNow.BackgroundImage = CType(resources.GetObject("ButBuyNow.BackgroundImage"), System.Drawing.Image)
        Me.ButBuyNow.Dock = CType(resources.GetObject("ButBuyNow.Dock"), System.Windows.Forms.DockStyle)
        Me.ButBuyNow.Enabled = CType(resources.GetObject("ButBuyNow.Enabled"), Boolean)
        Me.ButBuyNow.FlatStyle = CType(resources.GetObject("ButBuyNow.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButBuyNow.Font = CType(resources.GetObject("ButBuyNow.Font"), System.Drawing.Font)
        Me.ButBuyNow.Image = CType(resources.GetObject("ButBuyNow.Image"), System.Drawing.Image)
        Me.ButBuyNow.ImageAlign = CType(resources.GetObject("ButBuyNow.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButBuyNow.ImageIndex = CType(resources.GetObject("ButBuyNow.ImageIndex"), Integer)
        Me.ButBuyNow.ImeMode = CType(resources.GetObject("ButBuyNow.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButBuyNow.Location = CType(resources.GetObject("ButBuyNow.Location"), System.Drawing.Point)
        Me.ButBuyNow.Name = "ButBuyNow"
        Me.ButBuyNow.RightToLeft = CType(resources.GetObject("ButBuyNow.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButBuyNow.Size = CType(resources.GetObject("ButBuyNow.Size"), System.Drawing.Size)
        Me.ButBuyNow.TabIndex = CType(resources.GetObject("ButBuyNow.TabIndex"), Integer)
        Me.ButBuyNow.Text = resources.GetString("ButBuyNow.Text")
        Me.ButBuyNow.TextAlign = CType(resources.GetObject("ButBuyNow.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButBuyNow.Visible = CType(resources.GetObject("ButBuyNow.Visible"), Boolean)
        '
        'ButRegister
        '
        Me.ButRegister.AccessibleDescription = resources.GetString("ButRegister.AccessibleDescription")
        Me.ButRegister.AccessibleName = resources.GetString("ButRegister.AccessibleName")
        Me.ButRegister.Anchor = CType(resources.GetObject("ButRegister.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButRegister.BackgroundImage = CType(resources.GetObject("ButRegister.BackgroundImage"), System.Drawing.Image)
        Me.ButRegister.Dock = CType(resources.GetObject("ButRegister.Dock"), System.Windows.Forms.DockStyle)
        Me.ButRegister.Enabled = CType(resources.GetObject("ButRegister.Enabled"), Boolean)
        Me.ButRegister.FlatStyle = CType(resources.GetObject("ButRegister.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButRegister.Font = CType(resources.GetObject("ButRegister.Font"), System.Drawing.Font)
        Me.ButRegister.Image = CType(resources.GetObject("ButRegister.Image"), System.Drawing.Image)
        Me.ButRegister.ImageAlign = CType(resources.GetObject("ButRegister.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButRegister.ImageIndex = CType(resources.GetObject("ButRegister.ImageIndex"), Integer)
        Me.ButRegister.ImeMode = CType(resources.GetObject("ButRegister.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButRegister.Location = CType(resources.GetObject("ButRegister.Location"), System.Drawing.Point)
        Me.ButRegister.Name = "ButRegister"
        Me.ButRegister.RightToLeft = CType(resources.GetObject("ButRegister.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButRegister.Size = CType(resources.GetObject("ButRegister.Size"), System.Drawing.Size)
        Me.ButRegister.TabIndex = CType(resources.GetObject("ButRegister.TabIndex"), Integer)
        Me.ButRegister.Text = resources.GetString("ButRegister.Text")
        Me.ButRegister.TextAlign = CType(resources.GetObject("ButRegister.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButRegister.Visible = CType(resources.GetObject("ButRegister.Visible"), Boolean)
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
        'LabelVersion
        '
        Me.LabelVersion.AccessibleDescription = resources.GetString("LabelVersion.AccessibleDescription")
        Me.LabelVersion.AccessibleName = resources.GetString("LabelVersion.AccessibleName")
        Me.LabelVersion.Anchor = CType(resources.GetObject("LabelVersion.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelVersion.AutoSize = CType(resources.GetObject("LabelVersion.AutoSize"), Boolean)
        Me.LabelVersion.Dock = CType(resources.GetObject("LabelVersion.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelVersion.Enabled = CType(resources.GetObject("LabelVersion.Enabled"), Boolean)
        Me.LabelVersion.Font = CType(resources.GetObject("LabelVersion.Font"), System.Drawing.Font)
        Me.LabelVersion.Image = CType(resources.GetObject("LabelVersion.Image"), System.Drawing.Image)
        Me.LabelVersion.ImageAlign = CType(resources.GetObject("LabelVersion.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelVersion.ImageIndex = CType(resources.GetObject("LabelVersion.ImageIndex"), Integer)
        Me.LabelVersion.ImeMode = CType(resources.GetObject("LabelVersion.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelVersion.Location = CType(resources.GetObject("LabelVersion.Location"), System.Drawing.Point)
        Me.LabelVersion.Name = "LabelVersion"
        Me.LabelVersion.RightToLeft = CType(resources.GetObject("LabelVersion.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelVersion.Size = CType(resources.GetObject("LabelVersion.Size"), System.Drawing.Size)
        Me.LabelVersion.TabIndex = CType(resources.GetObject("LabelVersion.TabIndex"), Integer)
        Me.LabelVersion.Text = resources.GetString("LabelVersion.Text")
        Me.LabelVersion.TextAlign = CType(resources.GetObject("LabelVersion.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelVersion.Visible = CType(resources.GetObject("LabelVersion.Visible"), Boolean)
        '
        'PanelDemo
        '
        Me.PanelDemo.AccessibleDescription = resources.GetString("PanelDemo.AccessibleDescription")
        Me.PanelDemo.AccessibleName = resources.GetString("PanelDemo.AccessibleName")
        Me.PanelDemo.Anchor = CType(resources.GetObject("PanelDemo.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PanelDemo.AutoScroll = CType(resources.GetObject("PanelDemo.AutoScroll"), Boolean)
        Me.PanelDemo.AutoScrollMargin = CType(resources.GetObject("PanelDemo.AutoScrollMargin"), System.Drawing.Size)
        Me.PanelDemo.AutoScrollMinSize = CType(resources.GetObject("PanelDemo.AutoScrollMinSize"), System.Drawing.Size)
        Me.PanelDemo.BackgroundImage = CType(resources.GetObject("PanelDemo.BackgroundImage"), System.Drawing.Image)
        Me.PanelDemo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelDemo.Controls.Add(Me.LabelTimeBomb)
        Me.PanelDemo.Controls.Add(Me.LabelTimeLeft)
        Me.PanelDemo.Dock = CType(resources.GetObject("PanelDemo.Dock"), System.Windows.Forms.DockStyle)
        Me.PanelDemo.Enabled = CType(resources.GetObject("PanelDemo.Enabled"), Boolean)
        Me.PanelDemo.Font = CType(resources.GetObject("PanelDemo.Font"), System.Drawing.Font)
        Me.PanelDemo.ImeMode = CType(resources.GetObject("PanelDemo.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PanelDemo.Location = CType(resources.GetObject("PanelDemo.Location"), System.Drawing.Point)
        Me.PanelDemo.Name = "PanelDemo"
        Me.PanelDemo.RightToLeft = CType(resources.GetObject("PanelDemo.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PanelDemo.Size = CType(resources.GetObject("PanelDemo.Size"), System.Drawing.Size)
        Me.PanelDemo.TabIndex = CType(resources.GetObject("PanelDemo.TabIndex"), Integer)
        Me.PanelDemo.Text = resources.GetString("PanelDemo.Text")
        Me.PanelDemo.Visible = CType(resources.GetObject("PanelDemo.Visible"), Boolean)
        '
        'LabelTimeBomb
        '
        Me.LabelTimeBomb.AccessibleDescription = resources.GetString("LabelTimeBomb.AccessibleDescription")
        Me.LabelTimeBomb.AccessibleName = resources.GetString("LabelTimeBomb.AccessibleName")
        Me.LabelTimeBomb.Anchor = CType(resources.GetObject("LabelTimeBomb.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeBomb.AutoSize = CType(resources.GetObject("LabelTimeBomb.AutoSize"), Boolean)
        Me.LabelTimeBomb.Dock = CType(resources.GetObject("LabelTimeBomb.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelTimeBomb.Enabled = CType(resources.GetObject("LabelTimeBomb.Enabled"), Boolean)
        Me.LabelTimeBomb.Font = CType(resources.GetObject("LabelTimeBomb.Font"), System.Drawing.Font)
        Me.LabelTimeBomb.Image = CType(resources.GetObject("LabelTimeBomb.Image"), System.Drawing.Image)
        Me.LabelTimeBomb.ImageAlign = CType(resources.GetObject("LabelTimeBomb.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelTimeBomb.ImageIndex = CType(resources.GetObject("LabelTimeBomb.ImageIndex"), Integer)
        Me.LabelTimeBomb.ImeMode = CType(resources.GetObject("LabelTimeBomb.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelTimeBomb.Location = CType(resources.GetObject("LabelTimeBomb.Location"), System.Drawing.Point)
        Me.LabelTimeBomb.Name = "LabelTimeBomb"
        Me.LabelTimeBomb.RightToLeft = CType(resources.GetObject("LabelTimeBomb.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelTimeBomb.Size = CType(resources.GetObject("LabelTimeBomb.Size"), System.Drawing.Size)
        Me.LabelTimeBomb.TabIndex = CType(resources.GetObject("LabelTimeBomb.TabIndex"), Integer)
        Me.LabelTimeBomb.Text = resources.GetString("LabelTimeBomb.Text")
        Me.LabelTimeBomb.TextAlign = CType(resources.GetObject("LabelTimeBomb.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelTimeBomb.Visible = CType(resources.GetObject("LabelTimeBomb.Visible"), Boolean)
        '
        'LabelTimeLeft
        '
        Me.LabelTimeLeft.AccessibleDescription = resources.GetString("LabelTimeLeft.AccessibleDescription")
        Me.LabelTimeLeft.AccessibleName = resources.GetString("LabelTimeLeft.AccessibleName")
        Me.LabelTimeLeft.Anchor = CType(resources.GetObject("LabelTimeLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelTimeLeft.AutoSize = CType(resources.GetObject("LabelTimeLeft.AutoSize"), Boolean)
        Me.LabelTimeLeft.Dock = CType(resources.GetObject("LabelTimeLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelTimeLeft.Enabled = CType(resources.GetObject("LabelTimeLeft.Enabled"), Boolean)
        Me.LabelTimeLeft.Font = CType(resources.GetObject("LabelTimeLeft.Font"), System.Drawing.Font)
        Me.LabelTimeLeft.Image = CType(resources.GetObject("LabelTimeLeft.Image"), System.Drawing.Image)
        Me.LabelTimeLeft.ImageAlign = CType(resources.GetObject("LabelTimeLeft.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelTimeLeft.ImageIndex = CType(resources.GetObject("LabelTimeLeft.ImageIndex"), Integer)
        Me.LabelTimeLeft.ImeMode = CType(resources.GetObject("LabelTimeLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelTimeLeft.Location = CType(resources.GetObject("LabelTimeLeft.Location"), System.Drawing.Point)
        Me.LabelTimeLeft.Name = "LabelTimeLeft"
        Me.LabelTimeLeft.RightToLeft = CType(resources.GetObject("LabelTimeLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelTimeLeft.Size = CType(resources.GetObject("LabelTimeLeft.Size"), System.Drawing.Size)
        Me.LabelTimeLeft.TabIndex = CType(resources.GetObject("LabelTimeLeft.TabIndex"), Integer)
        Me.LabelTimeLeft.Text = resources.GetString("LabelTimeLeft.Text")
        Me.LabelTimeLeft.TextAlign = CType(resources.GetObject("LabelTimeLeft.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelTimeLeft.Visible = CType(resources.GetObject("LabelTimeLeft.Visible"), Boolean)
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AccessibleDescription = resources.GetString("LinkLabel2.AccessibleDescription")
        Me.LinkLabel2.AccessibleName = resources.GetString("LinkLabel2.AccessibleName")
        Me.LinkLabel2.Anchor = CType(resources.GetObject("LinkLabel2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = CType(resources.GetObject("LinkLabel2.AutoSize"), Boolean)
        Me.LinkLabel2.Dock = CType(resources.GetObject("LinkLabel2.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel2.Enabled = CType(resources.GetObject("LinkLabel2.Enabled"), Boolean)
        Me.LinkLabel2.Font = CType(resources.GetObject("LinkLabel2.Font"), System.Drawing.Font)
        Me.LinkLabel2.Image = CType(resources.GetObject("LinkLabel2.Image"), System.Drawing.Image)
        Me.LinkLabel2.ImageAlign = CType(resources.GetObject("LinkLabel2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.ImageIndex = CType(resources.GetObject("LinkLabel2.ImageIndex"), Integer)
        Me.LinkLabel2.ImeMode = CType(resources.GetObject("LinkLabel2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel2.LinkArea = CType(resources.GetObject("LinkLabel2.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel2.Location = CType(resources.GetObject("LinkLabel2.Location"), System.Drawing.Point)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.RightToLeft = CType(resources.GetObject("LinkLabel2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel2.Size = CType(resources.GetObject("LinkLabel2.Size"), System.Drawing.Size)
        Me.LinkLabel2.TabIndex = CType(resources.GetObject("LinkLabel2.TabIndex"), Integer)
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = resources.GetString("LinkLabel2.Text")
        Me.LinkLabel2.TextAlign = CType(resources.GetObject("LinkLabel2.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel2.Visible = CType(resources.GetObject("LinkLabel2.Visible"), Boolean)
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
        'LinkLabel3
        '
        Me.LinkLabel3.AccessibleDescription = resources.GetString("LinkLabel3.AccessibleDescription")
        Me.LinkLabel3.AccessibleName = resources.GetString("LinkLabel3.AccessibleName")
        Me.LinkLabel3.Anchor = CType(resources.GetObject("LinkLabel3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel3.AutoSize = CType(resources.GetObject("LinkLabel3.AutoSize"), Boolean)
        Me.LinkLabel3.Dock = CType(resources.GetObject("LinkLabel3.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel3.Enabled = CType(resources.GetObject("LinkLabel3.Enabled"), Boolean)
        Me.LinkLabel3.Font = CType(resources.GetObject("LinkLabel3.Font"), System.Drawing.Font)
        Me.LinkLabel3.Image = CType(resources.GetObject("LinkLabel3.Image"), System.Drawing.Image)
        Me.LinkLabel3.ImageAlign = CType(resources.GetObject("LinkLabel3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel3.ImageIndex = CType(resources.GetObject("LinkLabel3.ImageIndex"), Integer)
        Me.LinkLabel3.ImeMode = CType(resources.GetObject("LinkLabel3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel3.LinkArea = CType(resources.GetObject("LinkLabel3.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel3.Location = CType(resources.GetObject("LinkLabel3.Location"), System.Drawing.Point)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.RightToLeft = CType(resources.GetObject("LinkLabel3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel3.Size = CType(resources.GetObject("LinkLabel3.Size"), System.Drawing.Size)
        Me.LinkLabel3.TabIndex = CType(resources.GetObject("LinkLabel3.TabIndex"), Integer)
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = resources.GetString("LinkLabel3.Text")
        Me.LinkLabel3.TextAlign = CType(resources.GetObject("LinkLabel3.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel3.Visible = CType(resources.GetObject("LinkLabel3.Visible"), Boolean)
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AccessibleDescription = resources.GetString("LinkLabel4.AccessibleDescription")
        Me.LinkLabel4.AccessibleName = resources.GetString("LinkLabel4.AccessibleName")
        Me.LinkLabel4.Anchor = CType(resources.GetObject("LinkLabel4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel4.AutoSize = CType(resources.GetObject("LinkLabel4.AutoSize"), Boolean)
        Me.LinkLabel4.Dock = CType(resources.GetObject("LinkLabel4.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel4.Enabled = CType(resources.GetObject("LinkLabel4.Enabled"), Boolean)
        Me.LinkLabel4.Font = CType(resources.GetObject("LinkLabel4.Font"), System.Drawing.Font)
        Me.LinkLabel4.Image = CType(resources.GetObject("LinkLabel4.Image"), System.Drawing.Image)
        Me.LinkLabel4.ImageAlign = CType(resources.GetObject("LinkLabel4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel4.ImageIndex = CType(resources.GetObject("LinkLabel4.ImageIndex"), Integer)
        Me.LinkLabel4.ImageList = Me.ImageList1
        Me.LinkLabel4.ImeMode = CType(resources.GetObject("LinkLabel4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel4.LinkArea = CType(resources.GetObject("LinkLabel4.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel4.Location = CType(resources.GetObject("LinkLabel4.Location"), System.Drawing.Point)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.RightToLeft = CType(resources.GetObject("LinkLabel4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel4.Size = CType(resources.GetObject("LinkLabel4.Size"), System.Drawing.Size)
        Me.LinkLabel4.TabIndex = CType(resources.GetObject("LinkLabel4.TabIndex"), Integer)
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = resources.GetString("LinkLabel4.Text")
        Me.LinkLabel4.TextAlign = CType(resources.GetObject("LinkLabel4.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel4.Visible = CType(resources.GetObject("LinkLabel4.Visible"), Boolean)
        '
        'ImageList1
        '
        Me.ImageList1.ImageSize = CType(resources.GetObject("ImageList1.ImageSize"), System.Drawing.Size)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(223, Byte), CType(227, Byte))
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AccessibleDescription = resources.GetString("LinkLabel5.AccessibleDescription")
        Me.LinkLabel5.AccessibleName = resources.GetString("LinkLabel5.AccessibleName")
        Me.LinkLabel5.Anchor = CType(resources.GetObject("LinkLabel5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel5.AutoSize = CType(resources.GetObject("LinkLabel5.AutoSize"), Boolean)
        Me.LinkLabel5.Dock = CType(resources.GetObject("LinkLabel5.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel5.Enabled = CType(resources.GetObject("LinkLabel5.Enabled"), Boolean)
        Me.LinkLabel5.Font = CType(resources.GetObject("LinkLabel5.Font"), System.Drawing.Font)
        Me.LinkLabel5.Image = CType(resources.GetObject("LinkLabel5.Image"), System.Drawing.Image)
        Me.LinkLabel5.ImageAlign = CType(resources.GetObject("LinkLabel5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel5.ImageIndex = CType(resources.GetObject("LinkLabel5.ImageIndex"), Integer)
        Me.LinkLabel5.ImeMode = CType(resources.GetObject("LinkLabel5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel5.LinkArea = CType(resources.GetObject("LinkLabel5.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel5.Location = CType(resources.GetObject("LinkLabel5.Location"), System.Drawing.Point)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.RightToLeft = CType(resources.GetObject("LinkLabel5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel5.Size = CType(resources.GetObject("LinkLabel5.Size"), System.Drawing.Size)
        Me.LinkLabel5.TabIndex = CType(resources.GetObject("LinkLabel5.TabIndex"), Integer)
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = resources.GetString("LinkLabel5.Text")
        Me.LinkLabel5.TextAlign = CType(resources.GetObject("LinkLabel5.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel5.Visible = CType(resources.GetObject("LinkLabel5.Visible"), Boolean)
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AccessibleDescription = resources.GetString("LinkLabel1.AccessibleDescription")
        Me.LinkLabel1.AccessibleName = resources.GetString("LinkLabel1.AccessibleName")
        Me.LinkLabel1.Anchor = CType(resources.GetObject("LinkLabel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = CType(resources.GetObject("LinkLabel1.AutoSize"), Boolean)
        Me.LinkLabel1.Dock = CType(resources.GetObject("LinkLabel1.Dock"), System.Windows.Forms.DockStyle)
        Me.LinkLabel1.Enabled = CType(resources.GetObject("LinkLabel1.Enabled"), Boolean)
        Me.LinkLabel1.Font = CType(resources.GetObject("LinkLabel1.Font"), System.Drawing.Font)
        Me.LinkLabel1.Image = CType(resources.GetObject("LinkLabel1.Image"), System.Drawing.Image)
        Me.LinkLabel1.ImageAlign = CType(resources.GetObject("LinkLabel1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.ImageIndex = CType(resources.GetObject("LinkLabel1.ImageIndex"), Integer)
        Me.LinkLabel1.ImeMode = CType(resources.GetObject("LinkLabel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LinkLabel1.LinkArea = CType(resources.GetObject("LinkLabel1.LinkArea"), System.Windows.Forms.LinkArea)
        Me.LinkLabel1.Location = CType(resources.GetObject("LinkLabel1.Location"), System.Drawing.Point)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.RightToLeft = CType(resources.GetObject("LinkLabel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LinkLabel1.Size = CType(resources.GetObject("LinkLabel1.Size"), System.Drawing.Size)
        Me.LinkLabel1.TabIndex = CType(resources.GetObject("LinkLabel1.TabIndex"), Integer)
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = resources.GetString("LinkLabel1.Text")
        Me.LinkLabel1.TextAlign = CType(resources.GetObject("LinkLabel1.TextAlign"), System.Drawing.ContentAlignment)
        Me.LinkLabel1.Visible = CType(resources.GetObject("LinkLabel1.Visible"), Boolean)
        '
        'PictureBox2
        '
        Me.PictureBox2.AccessibleDescription = resources.GetString("PictureBox2.AccessibleDescription")
        Me.PictureBox2.AccessibleName = resources.GetString("PictureBox2.AccessibleName")
        Me.PictureBox2.Anchor = CType(resources.GetObject("PictureBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.Dock = CType(resources.GetObject("PictureBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.PictureBox2.Enabled = CType(resources.GetObject("PictureBox2.Enabled"), Boolean)
        Me.PictureBox2.Font = CType(resources.GetObject("PictureBox2.Font"), System.Drawing.Font)
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.ImeMode = CType(resources.GetObject("PictureBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.PictureBox2.Location = CType(resources.GetObject("PictureBox2.Location"), System.Drawing.Point)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.RightToLeft = CType(resources.GetObject("PictureBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.PictureBox2.Size = CType(resources.GetObject("PictureBox2.Size"), System.Drawing.Size)
        Me.PictureBox2.SizeMode = CType(resources.GetObject("PictureBox2.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.PictureBox2.TabIndex = CType(resources.GetObject("PictureBox2.TabIndex"), Integer)
        Me.PictureBox2.TabStop = False
        Me.PictureBox2.Text = resources.GetString("PictureBox2.Text")
        Me.PictureBox2.Visible = CType(resources.GetObject("PictureBox2.Visible"), Boolean)
        '
        'FormAbout
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.ButBuyNow)
        Me.Controls.Add(Me.ButOk)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.LinkLabel5)
        Me.Controls.Add(Me.LinkLabel4)
        Me.Controls.Add(Me.LinkLabel3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LabelVersion)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LabelLicensedTo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelSP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PanelDemo)
        Me.Controls.Add(Me.PanelRegisted)
        Me.Controls.Add(Me.ButRegister)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.KeyPreview = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormAbout"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.PanelRegisted.ResumeLayout(False)
        Me.PanelDemo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
