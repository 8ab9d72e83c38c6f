<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UCChooseColorInPalette
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents ListBoxPalette As System.Windows.Forms.ListBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu


    'UserControl overrides dispose to clean up the component list.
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(UCChooseColorInPalette))
        Me.ListBoxPalette = New System.Windows.Forms.ListBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.Panel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBoxPalette
        '
        Me.ListBoxPalette.AccessibleDescription = resources.GetString("ListBoxPalette.AccessibleDescription")
        Me.ListBoxPalette.AccessibleName = resources.GetString("ListBoxPalette.AccessibleName")
        Me.ListBoxPalette.Anchor = CType(resources.GetObject("ListBoxPalette.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ListBoxPalette.BackgroundImage = CType(resources.GetObject("ListBoxPalette.BackgroundImage"), System.Drawing.Image)
        Me.ListBoxPalette.ColumnWidth = CType(resources.GetObject("ListBoxPalette.ColumnWidth"), Integer)
        Me.ListBoxPalette.Dock = CType(resources.GetObject("ListBoxPalette.Dock"), System.Windows.Forms.DockStyle)
        Me.ListBoxPalette.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBoxPalette.Enabled = CType(resources.GetObject("ListBoxPalette.Enabled"), Boolean)
        Me.ListBoxPalette.Font = CType(resources.GetObject("ListBoxPalette.Font"), System.Drawing.Font)
        Me.ListBoxPalette.HorizontalExtent = CType(resources.GetObject("ListBoxPalette.HorizontalExtent"), Integer)
        Me.ListBoxPalette.HorizontalScrollbar = CType(resources.GetObject("ListBoxPalette.HorizontalScrollbar"), Boolean)
        Me.ListBoxPalette.ImeMode = CType(resources.GetObject("ListBoxPalette.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ListBoxPalette.IntegralHeight = CType(resources.GetObject("ListBoxPalette.IntegralHeight"), Boolean)
        Me.ListBoxPalette.ItemHeight = CType(resources.GetObject("ListBoxPalette.ItemHeight"), Integer)
        Me.ListBoxPalette.Location = CType(resources.GetObject("ListBoxPalette.Location"), System.Drawing.Point)
        Me.ListBoxPalette.Name = "ListBoxPalette"
        Me.ListBoxPalette.RightToLeft = CType(resources.GetObject("ListBoxPalette.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ListBoxPalette.ScrollAlwaysVisible = CType(resources.GetObject("ListBoxPalette.ScrollAlwaysVisible"), Boolean)
        Me.ListBoxPalette.Size = CType(resources.GetObject("ListBoxPalette.Size"), System.Drawing.Size)
        Me.ListBoxPalette.TabIndex = CType(resources.GetObject("ListBoxPalette.TabIndex"), Integer)
        Me.ListBoxPalette.Visible = CType(resources.GetObject("ListBoxPalette.Visible"), Boolean)
        '
        'Panel6
        '
        Me.Panel6.AccessibleDescription = resources.GetString("Panel6.AccessibleDescription")
        Me.Panel6.AccessibleName = resources.GetString("Panel6.AccessibleName")
        Me.Panel6.Anchor = CType(resources.GetObject("Panel6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel6.AutoScroll = CType(resources.GetObject("Panel6.AutoScroll"), Boolean)
        Me.Panel6.AutoScrollMargin = CType(resources.GetObject("Panel6.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel6.AutoScrollMinSize = CType(resources.GetObject("Panel6.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel6.BackgroundImage = CType(resources.GetObject("Panel6.BackgroundImage"), System.Drawing.Image)
        Me.Panel6.Controls.Add(Me.ListBoxPalette)
        Me.Panel6.Dock = CType(resources.GetObject("Panel6.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel6.DockPadding.All = 4
        Me.Panel6.Enabled = CType(resources.GetObject("Panel6.Enabled"), Boolean)
        Me.Panel6.Font = CType(resources.GetObject("Panel6.Font"), System.Drawing.Font)
        Me.Panel6.ImeMode = CType(resources.GetObject("Panel6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel6.Location = CType(resources.GetObject("Panel6.Location"), System.Drawing.Point)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.RightToLeft = CType(resources.GetObject("Panel6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel6.Size = CType(resources.GetObject("Panel6.Size"), System.Drawing.Size)
        Me.Panel6.TabIndex = CType(resources.GetObject("Panel6.TabIndex"), Integer)
        Me.Panel6.Text = resources.GetString("Panel6.Text")
        Me.Panel6.Visible = CType(resources.GetObject("Panel6.Visible"), Boolean)
        '
        'ContextMenu1
        '
        Me.ContextMenu1.RightToLeft = CType(resources.GetObject("ContextMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'UCChooseColorInPalette
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.Controls.Add(Me.Panel6)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.Name = "UCChooseColorInPalette"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Size = CType(resources.GetObject("$this.Size"), System.Drawing.Size)
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
