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

End Class
