Partial Public Class FormButton
    Inherits System.Windows.Forms.Form
#Region "Composants Windows"
    Friend WithEvents chk2state As System.Windows.Forms.CheckBox
    Friend WithEvents chkDownPos As System.Windows.Forms.CheckBox
    Friend WithEvents TabOldMask As System.Windows.Forms.TabPage
    Friend WithEvents UC2DRaised As UC2D
    Friend WithEvents Panel2DRaised As System.Windows.Forms.Panel
    Friend WithEvents PanelBitmapRaised As System.Windows.Forms.Panel
    Friend WithEvents PanelBackPreviewRaised As System.Windows.Forms.Panel
    Friend WithEvents PanelPreviewRaised As System.Windows.Forms.Panel
    Friend WithEvents UCBitmapRaised As UCImage
    Friend WithEvents PanelBitmapPressed As System.Windows.Forms.Panel
    Friend WithEvents UCBitmapPressed As UCImage
    Friend WithEvents Panel2DPressed As System.Windows.Forms.Panel
    Friend WithEvents UC2DPressed As UC2D
    Friend WithEvents PanelBackPreviewPressed As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PanelBackPreviewOver As System.Windows.Forms.Panel
    Friend WithEvents PanelPreviewOver As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Panel2DOver As System.Windows.Forms.Panel
    Friend WithEvents UC2DOver As UC2D
    Friend WithEvents PanelBitmapOver As System.Windows.Forms.Panel
    Friend WithEvents UCBitmapOver As UCImage
    Friend WithEvents PanelPreviewPressed As System.Windows.Forms.Panel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabRaised As System.Windows.Forms.TabPage
    Friend WithEvents TabPressed As System.Windows.Forms.TabPage
    Friend WithEvents TabOver As System.Windows.Forms.TabPage
    Friend WithEvents PressCheckUseRaisedText As System.Windows.Forms.CheckBox
    Friend WithEvents PressCheckUseRaisedTextSettings As System.Windows.Forms.CheckBox
    Friend WithEvents PressCheckUseRaisedColorSettings As System.Windows.Forms.CheckBox
    Friend WithEvents OverCheckUseRaisedTextSettings As System.Windows.Forms.CheckBox
    Friend WithEvents OverCheckUseRaisedColorSettings As System.Windows.Forms.CheckBox
    Friend WithEvents OverCheckUseRaisedText As System.Windows.Forms.CheckBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtRaised As System.Windows.Forms.TextBox
#End Region
End Class
