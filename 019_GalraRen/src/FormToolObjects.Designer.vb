Partial Class FormToolObjects
    Inherits System.Windows.Forms.Form

    Friend WithEvents C1CmdHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1CmdNewPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCopyPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdDelPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdGotoPage As C1.Win.C1Command.C1Command
    Friend WithEvents ImageListMenuPage As System.Windows.Forms.ImageList
    Friend WithEvents C1ContextMenu1 As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink3 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink4 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink5 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents butRenamePage As System.Windows.Forms.Button
    Friend WithEvents C1CmdRenamePage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TabPalette As System.Windows.Forms.TabPage
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents PanelButPalette As System.Windows.Forms.Panel
    Friend WithEvents butAddColor As System.Windows.Forms.Button
    Friend WithEvents butDelColor As System.Windows.Forms.Button
    Friend WithEvents PanelPropGridPalette As System.Windows.Forms.Panel
    Friend WithEvents PropGridHeader2 As MellaRex.PropGridHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents txtPaletteName As LMUtilRes6.LMPathBox
    Friend WithEvents cboStyles As System.Windows.Forms.ComboBox
    Friend WithEvents ImageListStyleThumbs As System.Windows.Forms.ImageList
    Friend WithEvents butPalette As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ImageListOeilCadenas As System.Windows.Forms.ImageList
    Friend WithEvents ImageListPlusMoins As System.Windows.Forms.ImageList
    Friend WithEvents butHelpObjets As System.Windows.Forms.Button
    Friend WithEvents butHelpColors As System.Windows.Forms.Button
    Friend WithEvents butHelpPages As System.Windows.Forms.Button

    ' The tool window: tabs of the page's elements (list and property grid), the project's pages and the palette.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PanelBack = New System.Windows.Forms.Panel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabElements = New System.Windows.Forms.TabPage()
        Me.TabPages = New System.Windows.Forms.TabPage()
        Me.TabPalette = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PanelElements = New System.Windows.Forms.Panel()
        Me.PanelListbox = New System.Windows.Forms.Panel()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ButUp = New System.Windows.Forms.Button()
        Me.ButDown = New System.Windows.Forms.Button()
        Me.butHelpObjets = New System.Windows.Forms.Button()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.PanelPropertygrid = New System.Windows.Forms.Panel()
        Me.PropertyGrid = New System.Windows.Forms.PropertyGrid()
        Me.PropGridHeader2 = New MellaRex.PropGridHeader()
        Me.ListBoxPages = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.butNewPage = New System.Windows.Forms.Button()
        Me.butCopyPage = New System.Windows.Forms.Button()
        Me.butDeletePage = New System.Windows.Forms.Button()
        Me.butRenamePage = New System.Windows.Forms.Button()
        Me.butGotoPage = New System.Windows.Forms.Button()
        Me.butHelpPages = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtPaletteName = New LMUtilRes6.LMPathBox()
        Me.butPalette = New System.Windows.Forms.Button()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.cboStyles = New System.Windows.Forms.ComboBox()
        Me.Splitter2 = New System.Windows.Forms.Splitter()
        Me.PanelPropGridPalette = New System.Windows.Forms.Panel()
        Me.PanelButPalette = New System.Windows.Forms.Panel()
        Me.butAddColor = New System.Windows.Forms.Button()
        Me.butDelColor = New System.Windows.Forms.Button()
        Me.butHelpColors = New System.Windows.Forms.Button()
        Me.ImageListOeilCadenas = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPlusMoins = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListStyleThumbs = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListMenuPage = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListPG = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu()
        Me.ContextMenu2 = New System.Windows.Forms.ContextMenu()
        Me.TimerClickDown = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.C1CmdHolder = New C1.Win.C1Command.C1CommandHolder()
        Me.C1ContextMenu1 = New C1.Win.C1Command.C1ContextMenu()
        Me.C1CmdNewPage = New C1.Win.C1Command.C1Command()
        Me.C1CmdCopyPage = New C1.Win.C1Command.C1Command()
        Me.C1CmdDelPage = New C1.Win.C1Command.C1Command()
        Me.C1CmdRenamePage = New C1.Win.C1Command.C1Command()
        Me.C1CmdGotoPage = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink3 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink4 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink5 = New C1.Win.C1Command.C1CommandLink()
        Me.SuspendLayout()

        ' the eye (shown, hidden) and lock (open, locked) marks, the group's open/closed box: blank placeholders
        Me.ImageListOeilCadenas.ImageSize = New Size(16, 16)
        Me.ImageListPlusMoins.ImageSize = New Size(9, 9)
        Dim i As Integer
        For i = 0 To 3
            Me.ImageListOeilCadenas.Images.Add(New Bitmap(16, 16))
        Next
        For i = 0 To 1
            Me.ImageListPlusMoins.Images.Add(New Bitmap(9, 9))
        Next
        Me.ImageListStyleThumbs.ImageSize = New Size(48, 48)
        Me.ImageListStyleThumbs.ColorDepth = ColorDepth.Depth24Bit

        'C1 commands of the pages' context menu
        Me.C1CmdNewPage.Name = "C1CmdNewPage"
        Me.C1CmdNewPage.Text = "New page"
        Me.C1CmdCopyPage.Name = "C1CmdCopyPage"
        Me.C1CmdCopyPage.Text = "Copy page"
        Me.C1CmdDelPage.Name = "C1CmdDelPage"
        Me.C1CmdDelPage.Text = "Delete page"
        Me.C1CmdRenamePage.Name = "C1CmdRenamePage"
        Me.C1CmdRenamePage.Text = "Rename page"
        Me.C1CmdGotoPage.Name = "C1CmdGotoPage"
        Me.C1CmdGotoPage.Text = "Go to page"
        Me.C1CommandLink1.Command = Me.C1CmdNewPage
        Me.C1CommandLink2.Command = Me.C1CmdCopyPage
        Me.C1CommandLink3.Command = Me.C1CmdDelPage
        Me.C1CommandLink4.Command = Me.C1CmdRenamePage
        Me.C1CommandLink5.Command = Me.C1CmdGotoPage
        Me.C1CommandLink5.Delimiter = True
        Me.C1ContextMenu1.Name = "C1ContextMenu1"
        Me.C1ContextMenu1.CommandLinks.Add(Me.C1CommandLink1)
        Me.C1ContextMenu1.CommandLinks.Add(Me.C1CommandLink2)
        Me.C1ContextMenu1.CommandLinks.Add(Me.C1CommandLink3)
        Me.C1ContextMenu1.CommandLinks.Add(Me.C1CommandLink4)
        Me.C1ContextMenu1.CommandLinks.Add(Me.C1CommandLink5)
        Me.C1CmdHolder.Commands.Add(Me.C1ContextMenu1)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNewPage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCopyPage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdDelPage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdRenamePage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdGotoPage)
        Me.C1CmdHolder.ImageList = Me.ImageListMenuPage
        Me.C1CmdHolder.Owner = Me

        Me.TimerClickDown.Interval = 100

        'Elements tab: the owner-drawn list of the page's objects above the property grid
        Me.ListBox1.Dock = DockStyle.Fill
        Me.ListBox1.DrawMode = DrawMode.OwnerDrawVariable
        Me.ListBox1.SelectionMode = SelectionMode.MultiExtended
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.AllowDrop = True
        Me.ListBox1.ContextMenu = Me.ContextMenu1
        Me.ListBox1.Name = "ListBox1"
        Me.PanelListbox.Dock = DockStyle.Fill
        Me.PanelListbox.Controls.Add(Me.ListBox1)
        Me.ButUp.Text = "Up"
        Me.ButUp.SetBounds(2, 2, 50, 23)
        Me.ButDown.Text = "Down"
        Me.ButDown.SetBounds(54, 2, 50, 23)
        Me.butHelpObjets.Text = "?"
        Me.butHelpObjets.SetBounds(106, 2, 23, 23)
        Me.Panel2.Dock = DockStyle.Bottom
        Me.Panel2.Height = 27
        Me.Panel2.Controls.AddRange(New Control() {Me.ButUp, Me.ButDown, Me.butHelpObjets})
        Me.PanelElements.Dock = DockStyle.Top
        Me.PanelElements.Height = 200
        Me.PanelElements.Controls.Add(Me.PanelListbox)
        Me.PanelElements.Controls.Add(Me.Panel2)
        Me.Splitter1.Dock = DockStyle.Top
        Me.PropertyGrid.Dock = DockStyle.Fill
        Me.PropertyGrid.ToolbarVisible = False
        Me.PropertyGrid.Name = "PropertyGrid"
        Me.PropGridHeader2.Dock = DockStyle.Top
        Me.PanelPropertygrid.Dock = DockStyle.Fill
        Me.PanelPropertygrid.Controls.Add(Me.PropertyGrid)
        Me.PanelPropertygrid.Controls.Add(Me.PropGridHeader2)
        Me.Panel3.Dock = DockStyle.Fill
        Me.Panel3.Controls.Add(Me.PanelPropertygrid)
        Me.Panel3.Controls.Add(Me.Splitter1)
        Me.Panel3.Controls.Add(Me.PanelElements)
        Me.TabElements.Text = "Elements"
        Me.TabElements.Controls.Add(Me.Panel3)

        'Pages tab: the project's pages with their thumbnails; TextBox1 renames one in place
        Me.ListBoxPages.Dock = DockStyle.Fill
        Me.ListBoxPages.DrawMode = DrawMode.OwnerDrawFixed
        Me.ListBoxPages.ItemHeight = 103
        Me.ListBoxPages.SelectionMode = SelectionMode.MultiExtended
        Me.ListBoxPages.IntegralHeight = False
        Me.ListBoxPages.ContextMenu = Me.ContextMenu2
        Me.ListBoxPages.Name = "ListBoxPages"
        Me.TextBox1.Visible = False
        Me.butNewPage.Text = "New"
        Me.butNewPage.SetBounds(2, 2, 50, 23)
        Me.butCopyPage.Text = "Copy"
        Me.butCopyPage.SetBounds(54, 2, 50, 23)
        Me.butDeletePage.Text = "Delete"
        Me.butDeletePage.SetBounds(106, 2, 50, 23)
        Me.butRenamePage.Text = "Rename"
        Me.butRenamePage.SetBounds(158, 2, 56, 23)
        Me.butGotoPage.Text = "Go to"
        Me.butGotoPage.SetBounds(216, 2, 50, 23)
        Me.butHelpPages.Text = "?"
        Me.butHelpPages.SetBounds(268, 2, 23, 23)
        Me.Panel1.Dock = DockStyle.Bottom
        Me.Panel1.Height = 27
        Me.Panel1.Controls.AddRange(New Control() {Me.butNewPage, Me.butCopyPage, Me.butDeletePage, Me.butRenamePage, Me.butGotoPage, Me.butHelpPages})
        Me.TabPages.Text = "Pages"
        Me.TabPages.Controls.Add(Me.ListBoxPages)
        Me.TabPages.Controls.Add(Me.Panel1)

        'Palette tab: the palette file, its styles and the grid of its colours
        Me.Label1.Text = "Palette"
        Me.Label1.Dock = DockStyle.Left
        Me.Label1.Width = 50
        Me.Label1.TextAlign = ContentAlignment.MiddleLeft
        Me.butPalette.Text = "..."
        Me.butPalette.Dock = DockStyle.Right
        Me.butPalette.Width = 25
        Me.txtPaletteName.Dock = DockStyle.Fill
        Me.Panel6.Dock = DockStyle.Fill
        Me.Panel6.Controls.Add(Me.txtPaletteName)
        Me.Panel4.Dock = DockStyle.Top
        Me.Panel4.Height = 25
        Me.Panel4.Controls.Add(Me.Panel6)
        Me.Panel4.Controls.Add(Me.butPalette)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Label2.Text = "Style"
        Me.Label2.Dock = DockStyle.Left
        Me.Label2.Width = 50
        Me.Label2.TextAlign = ContentAlignment.MiddleLeft
        Me.cboStyles.Dock = DockStyle.Fill
        Me.cboStyles.DropDownStyle = ComboBoxStyle.DropDownList
        Me.cboStyles.DrawMode = DrawMode.OwnerDrawFixed
        Me.cboStyles.ItemHeight = 50
        Me.Panel7.Dock = DockStyle.Fill
        Me.Panel7.Controls.Add(Me.cboStyles)
        Me.Panel5.Dock = DockStyle.Top
        Me.Panel5.Height = 56
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Label2)
        Me.Splitter2.Dock = DockStyle.Top
        Me.PanelPropGridPalette.Dock = DockStyle.Fill
        Me.butAddColor.Text = "Add"
        Me.butAddColor.SetBounds(2, 2, 50, 23)
        Me.butDelColor.Text = "Delete"
        Me.butDelColor.SetBounds(54, 2, 50, 23)
        Me.butHelpColors.Text = "?"
        Me.butHelpColors.SetBounds(106, 2, 23, 23)
        Me.PanelButPalette.Dock = DockStyle.Bottom
        Me.PanelButPalette.Height = 27
        Me.PanelButPalette.Controls.AddRange(New Control() {Me.butAddColor, Me.butDelColor, Me.butHelpColors})
        Me.TabPalette.Text = "Colors"
        Me.TabPalette.Controls.Add(Me.PanelPropGridPalette)
        Me.TabPalette.Controls.Add(Me.Splitter2)
        Me.TabPalette.Controls.Add(Me.Panel5)
        Me.TabPalette.Controls.Add(Me.Panel4)
        Me.TabPalette.Controls.Add(Me.PanelButPalette)

        Me.TabControl1.Dock = DockStyle.Fill
        Me.TabControl1.Controls.Add(Me.TabElements)
        Me.TabControl1.Controls.Add(Me.TabPages)
        Me.TabControl1.Controls.Add(Me.TabPalette)
        Me.PanelBack.Dock = DockStyle.Fill
        Me.PanelBack.Controls.Add(Me.TabControl1)

        Me.ClientSize = New Size(250, 500)
        Me.Controls.Add(Me.PanelBack)
        Me.Name = "FormToolObjects"
        Me.ResumeLayout(False)
    End Sub

End Class
