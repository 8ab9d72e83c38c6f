' Relays user actions on its child controls to the host as parameterless events: two buttons, two
' check boxes and a text box each raise their own event and do nothing else. No event carries a
' value, so a listener must read the new state from the controls itself.
Option Explicit On 
Option Strict On

Public Class UC2D
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "Declaration des evenements"

    Public Event TransFondClick()
    Public Event ColFondClick()
    Public Event TransBordureClick()
    Public Event EpaisseurChanged()
    Public Event ColBordureClick()


#End Region

#Region "Focntions diverses"

    Private Sub butColFond_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butColFond.Click
        RaiseEvent ColFondClick()
    End Sub

    Private Sub butColBordure_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butColBordure.Click
        RaiseEvent ColBordureClick()
    End Sub


#End Region

#Region "Actions sur des elements graphiques"

    ''' <summary>
    ''' Raised on both checking and unchecking, despite the Click name.
    ''' </summary>
    Private Sub chkTransFond_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTransFond.CheckedChanged
        RaiseEvent TransFondClick()
    End Sub

    Private Sub chkTransBordure_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTransBordure.CheckedChanged
        RaiseEvent TransBordureClick()
    End Sub

    ''' <summary>
    ''' Raised on every keystroke, including empty or non-numeric text; nothing here checks the
    ''' value.
    ''' </summary>
    Private Sub txtEpaisseur_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEpaisseur.TextChanged
        RaiseEvent EpaisseurChanged()
    End Sub

#End Region
End Class
