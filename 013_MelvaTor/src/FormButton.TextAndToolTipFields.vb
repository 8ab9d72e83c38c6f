Partial Class FormButton
    Inherits System.Windows.Forms.Form

#Region "Windows-Code"

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive these controls' events.
    ''' </summary>
    Friend WithEvents txtPressed As System.Windows.Forms.TextBox
    Friend WithEvents txtOver As System.Windows.Forms.TextBox
    ''' <summary>
    ''' One ToolTip instance can show tips for many controls.
    ''' </summary>
    Friend WithEvents ToolTipManager As System.Windows.Forms.ToolTip

#End Region


End Class
