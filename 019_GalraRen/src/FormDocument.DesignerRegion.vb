Imports LMWebCreator6.File
Imports LMWebCreator6.General
Imports LMWebCreator6.Group
Imports LMWebCreator6.Hyp
Imports LMWebCreator6.MetaProject
Imports LMWebCreator6.MetaPage
Imports LMWebCreator6.HypPage

Partial Public Class FormDocument
   Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

#End Region


End Class
