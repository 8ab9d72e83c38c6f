Partial Class FormImage
    Inherits System.Windows.Forms.Form

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents butMask As System.Windows.Forms.Button
    Friend WithEvents txtCompression As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Public WithEvents UcLibColorCombo2 As MellaRex.UCLibColorCombo
    Public WithEvents UcLibColorCombo1 As MellaRex.UCLibColorCombo
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents butConfigure As System.Windows.Forms.Button
End Class
