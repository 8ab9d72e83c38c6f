#Region "Imports"
Imports System
Imports MellaRex

Imports LMHypKernelWrp6
Imports LMUtilCOM6
Imports LMHypAnimWRP6

#End Region

Partial Public Class FormAnim
    Inherits System.Windows.Forms.Form

#Region "Variables"


#End Region 'Variables

End Class
