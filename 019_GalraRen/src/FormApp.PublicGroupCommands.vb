' Declares three public C1Command fields on the form inside its designer-generated region,
' exposing them to events.
Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets methods of this partial class handle each command's events through Handles
    ''' clauses.
    ''' </summary>
    Public WithEvents C1CmdRemoveFromGroup As C1.Win.C1Command.C1Command
    Public WithEvents C1CmdRemoveGroup As C1.Win.C1Command.C1Command
    Public WithEvents C1CmdGroupSelectAll As C1.Win.C1Command.C1Command

#End Region

End Class
