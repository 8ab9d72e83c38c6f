Imports MellaRex

Partial Public Class FormField
    Inherits System.Windows.Forms.Form

#Region " Codice generato da Progettazione Windows Form "

#End Region

End Class
