Imports System.Drawing
Imports System.Windows.Forms
Imports C1.Win.C1Command


Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

#Region " Automatically generated - don't modify this region "

#End Region

End Class
