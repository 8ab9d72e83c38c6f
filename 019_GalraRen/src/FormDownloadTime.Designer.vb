Partial Class FormDownloadTime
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

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ButClose As System.Windows.Forms.Button
    Friend WithEvents lblHighSpeed As System.Windows.Forms.Label
    Friend WithEvents lblPageSize As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine11 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Public WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents butHelp As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormDownloadTime))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblHighSpeed = New System.Windows.Forms.Label
        Me.ButClose = New System.Windows.Forms.Button
        Me.lblPageSize = New System.Windows.Forms.Label
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.Label6 = New System.Windows.Forms.Label
        Me.LmShadowLine11 = New LMUtilRes6.LMShadowLine
        Me.Label4 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.butHelp = New System.Windows.Forms.Button
        Me.SuspendLayout()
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
        'lblHighSpeed
        '
        Me.lblHighSpeed.AccessibleDescription = resources.GetString("lblHighSpeed.AccessibleDescription")
        Me.lblHighSpeed.AccessibleName = resources.GetString("lblHighSpeed.AccessibleName")
        Me.lblHighSpeed.Anchor = CType(resources.GetObject("lblHighSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblHighSpeed.AutoSize = CType(resources.GetObject("lblHighSpeed.AutoSize"), Boolean)
        Me.lblHighSpeed.Dock = CType(resources.GetObject("lblHighSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.lblHighSpeed.Enabled = CType(resources.GetObject("lblHighSpeed.Enabled"), Boolean)
        Me.lblHighSpeed.Font = CType(resources.GetObject("lblHighSpeed.Font"), System.Drawing.Font)
        Me.lblHighSpeed.Image = CType(resources.GetObject("lblHighSpeed.Image"), System.Drawing.Image)
        Me.lblHighSpeed.ImageAlign = CType(resources.GetObject("lblHighSpeed.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblHighSpeed.ImageIndex = CType(resources.GetObject("lblHighSpeed.ImageIndex"), Integer)
        Me.lblHighSpeed.ImeMode = CType(resources.GetObject("lblHighSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblHighSpeed.Location = CType(resources.GetObject("lblHighSpeed.Location"), System.Drawing.Point)
        Me.lblHighSpeed.Name = "lblHighSpeed"
        Me.lblHighSpeed.RightToLeft = CType(resources.GetObject("lblHighSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblHighSpeed.Size = CType(resources.GetObject("lblHighSpeed.Size"), System.Drawing.Size)
        Me.lblHighSpeed.TabIndex = CType(resources.GetObject("lblHighSpeed.TabIndex"), Integer)
        Me.lblHighSpeed.Text = resources.GetString("lblHighSpeed.Text")
        Me.lblHighSpeed.TextAlign = CType(resources.GetObject("lblHighSpeed.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblHighSpeed.Visible = CType(resources.GetObject("lblHighSpeed.Visible"), Boolean)
        '
        'ButClose
        '
        Me.ButClose.AccessibleDescription = resources.GetString("ButClose.AccessibleDescription")
        Me.ButClose.AccessibleName = resources.GetString("ButClose.AccessibleName")
        Me.ButClose.Anchor = CType(resources.GetObject("ButClose.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButClose.BackgroundImage = CType(resources.GetObject("ButClose.BackgroundImage"), System.Drawing.Image)
        Me.ButClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButClose.Dock = CType(resources.GetObject("ButClose.Dock"), System.Windows.Forms.DockStyle)
        Me.ButClose.Enabled = CType(resources.GetObject("ButClose.Enabled"), Boolean)
        Me.ButClose.FlatStyle = CType(resources.GetObject("ButClose.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButClose.Font = CType(resources.GetObject("ButClose.Font"), System.Drawing.Font)
        Me.ButClose.Image = CType(resources.GetObject("ButClose.Image"), System.Drawing.Image)
        Me.ButClose.ImageAlign = CType(resources.GetObject("ButClose.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButClose.ImageIndex = CType(resources.GetObject("ButClose.ImageIndex"), Integer)
        Me.ButClose.ImeMode = CType(resources.GetObject("ButClose.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButClose.Location = CType(resources.GetObject("ButClose.Location"), System.Drawing.Point)
        Me.ButClose.Name = "ButClose"
        Me.ButClose.RightToLeft = CType(resources.GetObject("ButClose.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButClose.Size = CType(resources.GetObject("ButClose.Size"), System.Drawing.Size)
        Me.ButClose.TabIndex = CType(resources.GetObject("ButClose.TabIndex"), Integer)
        Me.ButClose.Text = resources.GetString("ButClose.Text")
        Me.ButClose.TextAlign = CType(resources.GetObject("ButClose.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButClose.Visible = CType(resources.GetObject("ButClose.Visible"), Boolean)
        '
        'lblPageSize
        '
        Me.lblPageSize.AccessibleDescription = resources.GetString("lblPageSize.AccessibleDescription")
        Me.lblPageSize.AccessibleName = resources.GetString("lblPageSize.AccessibleName")
        Me.lblPageSize.Anchor = CType(resources.GetObject("lblPageSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblPageSize.AutoSize = CType(resources.GetObject("lblPageSize.AutoSize"), Boolean)
        Me.lblPageSize.Dock = CType(resources.GetObject("lblPageSize.Dock"), System.Windows.Forms.DockStyle)
        Me.lblPageSize.Enabled = CType(resources.GetObject("lblPageSize.Enabled"), Boolean)
        Me.lblPageSize.Font = CType(resources.GetObject("lblPageSize.Font"), System.Drawing.Font)
        Me.lblPageSize.Image = CType(resources.GetObject("lblPageSize.Image"), System.Drawing.Image)
        Me.lblPageSize.ImageAlign = CType(resources.GetObject("lblPageSize.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblPageSize.ImageIndex = CType(resources.GetObject("lblPageSize.ImageIndex"), Integer)
        Me.lblPageSize.ImeMode = CType(resources.GetObject("lblPageSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblPageSize.Location = CType(resources.GetObject("lblPageSize.Location"), System.Drawing.Point)
        Me.lblPageSize.Name = "lblPageSize"
        Me.lblPageSize.RightToLeft = CType(resources.GetObject("lblPageSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblPageSize.Size = CType(resources.GetObject("lblPageSize.Size"), System.Drawing.Size)
        Me.lblPageSize.TabIndex = CType(resources.GetObject("lblPageSize.TabIndex"), Integer)
        Me.lblPageSize.Text = resources.GetString("lblPageSize.Text")
        Me.lblPageSize.TextAlign = CType(resources.GetObject("lblPageSize.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblPageSize.Visible = CType(resources.GetObject("lblPageSize.Visible"), Boolean)
        '
        'ListView1
        '
        Me.ListView1.AccessibleDescription = resources.GetString("ListView1.AccessibleDescription")
        Me.ListView1.AccessibleName = resources.GetString("ListView1.AccessibleName")
        Me.ListView1.Alignment = CType(resources.GetObject("ListView1.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.ListView1.Anchor = CType(resources.GetObject("ListView1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListView1.BackgroundImage = CType(resources.GetObject("ListView1.BackgroundImage"), System.Drawing.Image)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.ListView1.Dock = CType(resources.GetObject("ListView1.Dock"), System.Windows.Forms.DockStyle)
        Me.ListView1.Enabled = CType(resources.GetObject("ListView1.Enabled"), Boolean)
        Me.ListView1.Font = CType(resources.GetObject("ListView1.Font"), System.Drawing.Font)
        Me.ListView1.FullRowSelect = True
        Me.ListView1.ImeMode = CType(resources.GetObject("ListView1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListView1.LabelWrap = CType(resources.GetObject("ListView1.LabelWrap"), Boolean)
        Me.ListView1.Location = CType(resources.GetObject("ListView1.Location"), System.Drawing.Point)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.RightToLeft = CType(resources.GetObject("ListView1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListView1.Size = CType(resources.GetObject("ListView1.Size"), System.Drawing.Size)
        Me.ListView1.TabIndex = CType(resources.GetObject("ListView1.TabIndex"), Integer)
        Me.ListView1.Text = resources.GetString("ListView1.Text")
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ListView1.Visible = CType(resources.GetObject("ListView1.Visible"), Boolean)
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
        Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
        Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = resources.GetString("ColumnHeader3.Text")
        Me.ColumnHeader3.TextAlign = CType(resources.GetObject("ColumnHeader3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnHeader3.Width = CType(resources.GetObject("ColumnHeader3.Width"), Integer)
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
        Me.LmShadowLine11.Visible = CType(resources.GetObject("LmShadowLine11.Visible"), Boolean)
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
        'FormDownloadTime
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.lblPageSize)
        Me.Controls.Add(Me.butHelp)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblHighSpeed)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LmShadowLine2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LmShadowLine1)
        Me.Controls.Add(Me.LmShadowLine11)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.ButClose)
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
        Me.Name = "FormDownloadTime"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
