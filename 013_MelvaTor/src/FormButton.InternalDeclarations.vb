#Region "Imports"

Imports System.Windows.Forms

Imports LMUtilRes6
Imports MellaRex
Imports LMWebCreatorButtonLibRes6
#End Region
Partial Public Class FormButton
    Inherits Form

#Region "Internal declarations"

#End Region

End Class
