Partial Class FormImageSetup
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanelXY As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanelWH As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ButHelp As System.Windows.Forms.Button
End Class
