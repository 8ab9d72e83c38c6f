' Declares two public UCLibColorCombo fields on FormPage, both WithEvents so Handles clauses can
' bind their events.
Imports System.windows.forms
Imports MellaRex
Imports LMHypPageWRP6.LHPAGEWRPINTERFACELib


Partial Public Class FormPage
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "







#End Region

#Region " Windows Form Designer generated code "

#End Region


#Region " Windows Form Designer generated code "

#End Region

#Region " Windows Form Designer generated code "

#End Region

#Region " Windows Form Designer generated code "

#End Region



#Region " Windows Form Designer generated code "


#End Region

#Region " Windows Form Designer generated code "

#End Region

	''' <summary>
	''' Assigning another instance moves any Handles-bound handlers to that control, and assigning
	''' Nothing leaves them unattached.
	''' </summary>
	Public WithEvents UcLibColorCombo2 As MellaRex.UCLibColorCombo


	''' <summary>
	''' Public, so code outside the form can read or replace it with the same rewiring.
	''' </summary>
	Public WithEvents UcLibColorCombo1 As MellaRex.UCLibColorCombo

#Region " Windows Form Designer generated code "

#End Region

#Region " Windows Form Designer generated code "


#End Region








#Region " Windows Form Designer generated code "

#End Region
End Class
