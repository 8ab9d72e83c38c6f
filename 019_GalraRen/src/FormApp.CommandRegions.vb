#Region "Imports"

Imports System.Threading.Thread
Imports C1.Win.C1Command

Imports Microsoft.Win32
Imports GalraRen.XPTaskBar
Imports MellaRex
Imports LMWebCreatorProjectRes6

Imports System.DirectoryServices


#End Region

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Components"

#Region "Commands"

#Region "Insert"

#Region "Page"

#End Region

#Region "Edit Page"

#End Region

#Region "Arrange Page"

#End Region

#End Region

#Region "Help"

#End Region

#End Region

#Region "Underline"

#End Region

#Region "Property_On_Off"

#End Region
#End Region

End Class
