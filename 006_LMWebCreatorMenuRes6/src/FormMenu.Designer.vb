Partial Class FormMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtSubWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtSubHeight As System.Windows.Forms.TextBox
    Friend WithEvents radSubFixed As System.Windows.Forms.RadioButton
    Friend WithEvents radSubLargest As System.Windows.Forms.RadioButton
    Friend WithEvents txtFrameThickness As System.Windows.Forms.TextBox
    Friend WithEvents radNone As System.Windows.Forms.RadioButton
    Friend WithEvents rad3D As System.Windows.Forms.RadioButton
    Friend WithEvents radSimple As System.Windows.Forms.RadioButton
    Friend WithEvents lblThickness As System.Windows.Forms.Label
    Friend WithEvents panSubFixed As System.Windows.Forms.Panel
    Friend WithEvents panRootFixed As System.Windows.Forms.Panel
    Friend WithEvents panFramePreview As System.Windows.Forms.Panel
    Friend WithEvents lblFrameColor As System.Windows.Forms.Label
    Friend WithEvents butFrameColor As System.Windows.Forms.Button
    Friend WithEvents UcItemProps1 As LMWebCreatorMenuRes6.UCItemProps
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkAutoOpen As System.Windows.Forms.CheckBox
    Friend WithEvents txtOffsetX As System.Windows.Forms.TextBox
    Friend WithEvents txtOffsetY As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine5 As LMUtilRes6.LMShadowLine
    Friend WithEvents txtPosX As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPosY As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine9 As LMUtilRes6.LMShadowLine
    Friend WithEvents UcItems1 As LMWebCreatorMenuRes6.UCItems
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
    Friend WithEvents butMenuManager As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
