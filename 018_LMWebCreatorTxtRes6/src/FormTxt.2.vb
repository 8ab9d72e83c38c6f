Partial Public Class FormTxt
    Inherits System.Windows.Forms.Form

End Class
