<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormItem
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents TextValue As System.Windows.Forms.TextBox
    Friend WithEvents ButOK As System.Windows.Forms.Button
    Friend WithEvents TextAssValue As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormItem))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextValue = New System.Windows.Forms.TextBox
        Me.TextAssValue = New System.Windows.Forms.TextBox
        Me.ButHelp = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.ButOK = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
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
        'TextValue
        '
        Me.TextValue.AccessibleDescription = resources.GetString("TextValue.AccessibleDescription")
        Me.TextValue.AccessibleName = resources.GetString("TextValue.AccessibleName")
        Me.TextValue.Anchor = CType(resources.GetObject("TextValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextValue.AutoSize = CType(resources.GetObject("TextValue.AutoSize"), Boolean)
        Me.TextValue.BackgroundImage = CType(resources.GetObject("TextValue.BackgroundImage"), System.Drawing.Image)
        Me.TextValue.Dock = CType(resources.GetObject("TextValue.Dock"), System.Windows.Forms.DockStyle)
        Me.TextValue.Enabled = CType(resources.GetObject("TextValue.Enabled"), Boolean)
        Me.TextValue.Font = CType(resources.GetObject("TextValue.Font"), System.Drawing.Font)
        Me.TextValue.ImeMode = CType(resources.GetObject("TextValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextValue.Location = CType(resources.GetObject("TextValue.Location"), System.Drawing.Point)
        Me.TextValue.MaxLength = CType(resources.GetObject("TextValue.MaxLength"), Integer)
        Me.TextValue.Multiline = CType(resources.GetObject("TextValue.Multiline"), Boolean)
        Me.TextValue.Name = "TextValue"
        Me.TextValue.PasswordChar = CType(resources.GetObject("TextValue.PasswordChar"), Char)
        Me.TextValue.RightToLeft = CType(resources.GetObject("TextValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextValue.ScrollBars = CType(resources.GetObject("TextValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextValue.Size = CType(resources.GetObject("TextValue.Size"), System.Drawing.Size)
        Me.TextValue.TabIndex = CType(resources.GetObject("TextValue.TabIndex"), Integer)
        Me.TextValue.Text = resources.GetString("TextValue.Text")
        Me.TextValue.TextAlign = CType(resources.GetObject("TextValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextValue.Visible = CType(resources.GetObject("TextValue.Visible"), Boolean)
        Me.TextValue.WordWrap = CType(resources.GetObject("TextValue.WordWrap"), Boolean)
        '
        'TextAssValue
        '
        Me.TextAssValue.AccessibleDescription = resources.GetString("TextAssValue.AccessibleDescription")
        Me.TextAssValue.AccessibleName = resources.GetString("TextAssValue.AccessibleName")
        Me.TextAssValue.Anchor = CType(resources.GetObject("TextAssValue.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAssValue.AutoSize = CType(resources.GetObject("TextAssValue.AutoSize"), Boolean)
        Me.TextAssValue.BackgroundImage = CType(resources.GetObject("TextAssValue.BackgroundImage"), System.Drawing.Image)
        Me.TextAssValue.Dock = CType(resources.GetObject("TextAssValue.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAssValue.Enabled = CType(resources.GetObject("TextAssValue.Enabled"), Boolean)
        Me.TextAssValue.Font = CType(resources.GetObject("TextAssValue.Font"), System.Drawing.Font)
        Me.TextAssValue.ImeMode = CType(resources.GetObject("TextAssValue.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAssValue.Location = CType(resources.GetObject("TextAssValue.Location"), System.Drawing.Point)
        Me.TextAssValue.MaxLength = CType(resources.GetObject("TextAssValue.MaxLength"), Integer)
        Me.TextAssValue.Multiline = CType(resources.GetObject("TextAssValue.Multiline"), Boolean)
        Me.TextAssValue.Name = "TextAssValue"
        Me.TextAssValue.PasswordChar = CType(resources.GetObject("TextAssValue.PasswordChar"), Char)
        Me.TextAssValue.RightToLeft = CType(resources.GetObject("TextAssValue.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAssValue.ScrollBars = CType(resources.GetObject("TextAssValue.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAssValue.Size = CType(resources.GetObject("TextAssValue.Size"), System.Drawing.Size)
        Me.TextAssValue.TabIndex = CType(resources.GetObject("TextAssValue.TabIndex"), Integer)
        Me.TextAssValue.Text = resources.GetString("TextAssValue.Text")
        Me.TextAssValue.TextAlign = CType(resources.GetObject("TextAssValue.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAssValue.Visible = CType(resources.GetObject("TextAssValue.Visible"), Boolean)
        Me.TextAssValue.WordWrap = CType(resources.GetObject("TextAssValue.WordWrap"), Boolean)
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
        'butCancel
        '
        Me.butCancel.AccessibleDescription = resources.GetString("butCancel.AccessibleDescription")
        Me.butCancel.AccessibleName = resources.GetString("butCancel.AccessibleName")
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'ButOK
        '
        Me.ButOK.AccessibleDescription = resources.GetString("ButOK.AccessibleDescription")
        Me.ButOK.AccessibleName = resources.GetString("ButOK.AccessibleName")
        Me.ButOK.Anchor = CType(resources.GetObject("ButOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOK.BackgroundImage = CType(resources.GetObject("ButOK.BackgroundImage"), System.Drawing.Image)
        Me.ButOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButOK.Dock = CType(resources.GetObject("ButOK.Dock"), System.Windows.Forms.DockStyle)
        Me.ButOK.Enabled = CType(resources.GetObject("ButOK.Enabled"), Boolean)
        Me.ButOK.FlatStyle = CType(resources.GetObject("ButOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButOK.Font = CType(resources.GetObject("ButOK.Font"), System.Drawing.Font)
        Me.ButOK.Image = CType(resources.GetObject("ButOK.Image"), System.Drawing.Image)
        Me.ButOK.ImageAlign = CType(resources.GetObject("ButOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.ImageIndex = CType(resources.GetObject("ButOK.ImageIndex"), Integer)
        Me.ButOK.ImeMode = CType(resources.GetObject("ButOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButOK.Location = CType(resources.GetObject("ButOK.Location"), System.Drawing.Point)
        Me.ButOK.Name = "ButOK"
        Me.ButOK.RightToLeft = CType(resources.GetObject("ButOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButOK.Size = CType(resources.GetObject("ButOK.Size"), System.Drawing.Size)
        Me.ButOK.TabIndex = CType(resources.GetObject("ButOK.TabIndex"), Integer)
        Me.ButOK.Text = resources.GetString("ButOK.Text")
        Me.ButOK.TextAlign = CType(resources.GetObject("ButOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.Visible = CType(resources.GetObject("ButOK.Visible"), Boolean)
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
        'FormItem
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ButHelp)
        Me.Controls.Add(Me.butCancel)
        Me.Controls.Add(Me.ButOK)
        Me.Controls.Add(Me.TextAssValue)
        Me.Controls.Add(Me.TextValue)
        Me.Controls.Add(Me.Label2)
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
        Me.Name = "FormItem"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.ResumeLayout(False)

    End Sub

End Class
