Partial Public Class UCRollOver
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose afin de nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Public WithEvents lbRollOver As LMCheckedListBox
    Friend WithEvents ButOk As System.Windows.Forms.Button


    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblTitreRollOVer As System.Windows.Forms.Label

    Private components As System.ComponentModel.IContainer
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCRollOver))
        Me.ButCancel = New System.Windows.Forms.Button
        Me.lbRollOver = New MellaRex.LMCheckedListBox
        Me.ButOk = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblTitreRollOVer = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = resources.GetString("ButCancel.AccessibleDescription")
        Me.ButCancel.AccessibleName = resources.GetString("ButCancel.AccessibleName")
        Me.ButCancel.Anchor = CType(resources.GetObject("ButCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButCancel.BackgroundImage = CType(resources.GetObject("ButCancel.BackgroundImage"), System.Drawing.Image)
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
        'lbRollOver
        '
        Me.lbRollOver.AccessibleDescription = resources.GetString("lbRollOver.AccessibleDescription")
        Me.lbRollOver.AccessibleName = resources.GetString("lbRollOver.AccessibleName")
        Me.lbRollOver.Anchor = CType(resources.GetObject("lbRollOver.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbRollOver.BackgroundImage = CType(resources.GetObject("lbRollOver.BackgroundImage"), System.Drawing.Image)
        Me.lbRollOver.CheckOnClick = True
        Me.lbRollOver.ColumnWidth = CType(resources.GetObject("lbRollOver.ColumnWidth"), Integer)
        Me.lbRollOver.Dock = CType(resources.GetObject("lbRollOver.Dock"), System.Windows.Forms.DockStyle)
        Me.lbRollOver.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.lbRollOver.Enabled = CType(resources.GetObject("lbRollOver.Enabled"), Boolean)
        Me.lbRollOver.Font = CType(resources.GetObject("lbRollOver.Font"), System.Drawing.Font)
        Me.lbRollOver.HorizontalExtent = CType(resources.GetObject("lbRollOver.HorizontalExtent"), Integer)
        Me.lbRollOver.HorizontalScrollbar = CType(resources.GetObject("lbRollOver.HorizontalScrollbar"), Boolean)
        Me.lbRollOver.ImeMode = CType(resources.GetObject("lbRollOver.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbRollOver.IntegralHeight = CType(resources.GetObject("lbRollOver.IntegralHeight"), Boolean)
        Me.lbRollOver.ItemHeight = CType(resources.GetObject("lbRollOver.ItemHeight"), Integer)
        Me.lbRollOver.Location = CType(resources.GetObject("lbRollOver.Location"), System.Drawing.Point)
        Me.lbRollOver.Name = "lbRollOver"
        Me.lbRollOver.RightToLeft = CType(resources.GetObject("lbRollOver.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbRollOver.ScrollAlwaysVisible = CType(resources.GetObject("lbRollOver.ScrollAlwaysVisible"), Boolean)
        Me.lbRollOver.Size = CType(resources.GetObject("lbRollOver.Size"), System.Drawing.Size)
        Me.lbRollOver.TabIndex = CType(resources.GetObject("lbRollOver.TabIndex"), Integer)
        Me.lbRollOver.Visible = CType(resources.GetObject("lbRollOver.Visible"), Boolean)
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
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.lblTitreRollOVer)
        Me.Panel1.Controls.Add(Me.lbRollOver)
        Me.Panel1.Controls.Add(Me.ButCancel)
        Me.Panel1.Controls.Add(Me.ButOk)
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
        'lblTitreRollOVer
        '
        Me.lblTitreRollOVer.AccessibleDescription = resources.GetString("lblTitreRollOVer.AccessibleDescription")
        Me.lblTitreRollOVer.AccessibleName = resources.GetString("lblTitreRollOVer.AccessibleName")
        Me.lblTitreRollOVer.Anchor = CType(resources.GetObject("lblTitreRollOVer.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lblTitreRollOVer.AutoSize = CType(resources.GetObject("lblTitreRollOVer.AutoSize"), Boolean)
        Me.lblTitreRollOVer.Dock = CType(resources.GetObject("lblTitreRollOVer.Dock"), System.Windows.Forms.DockStyle)
        Me.lblTitreRollOVer.Enabled = CType(resources.GetObject("lblTitreRollOVer.Enabled"), Boolean)
        Me.lblTitreRollOVer.Font = CType(resources.GetObject("lblTitreRollOVer.Font"), System.Drawing.Font)
        Me.lblTitreRollOVer.Image = CType(resources.GetObject("lblTitreRollOVer.Image"), System.Drawing.Image)
        Me.lblTitreRollOVer.ImageAlign = CType(resources.GetObject("lblTitreRollOVer.ImageAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.ImageIndex = CType(resources.GetObject("lblTitreRollOVer.ImageIndex"), Integer)
        Me.lblTitreRollOVer.ImeMode = CType(resources.GetObject("lblTitreRollOVer.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lblTitreRollOVer.Location = CType(resources.GetObject("lblTitreRollOVer.Location"), System.Drawing.Point)
        Me.lblTitreRollOVer.Name = "lblTitreRollOVer"
        Me.lblTitreRollOVer.RightToLeft = CType(resources.GetObject("lblTitreRollOVer.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lblTitreRollOVer.Size = CType(resources.GetObject("lblTitreRollOVer.Size"), System.Drawing.Size)
        Me.lblTitreRollOVer.TabIndex = CType(resources.GetObject("lblTitreRollOVer.TabIndex"), Integer)
        Me.lblTitreRollOVer.Text = resources.GetString("lblTitreRollOVer.Text")
        Me.lblTitreRollOVer.TextAlign = CType(resources.GetObject("lblTitreRollOVer.TextAlign"), System.Drawing.ContentAlignment)
        Me.lblTitreRollOVer.Visible = CType(resources.GetObject("lblTitreRollOVer.Visible"), Boolean)
        '
        'UCRollOver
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
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "UCRollOver"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
