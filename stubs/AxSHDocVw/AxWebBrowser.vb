' Stand-in for the ActiveX web browser control (AxSHDocVw.AxWebBrowser): no browser engine is rebuilt. It keeps the
' address given to Navigate, shows it, and raises CommandStateChange after each navigation as the browser did.
Imports System.ComponentModel

Public Class DWebBrowserEvents2_CommandStateChangeEvent
End Class

Public Class AxWebBrowser
    Inherits System.Windows.Forms.Control
    Implements ISupportInitialize
    Private _url As String = ""
    Public Property OcxState As AxHost.State
    Public Property ContainingControl As ContainerControl
    Public Shadows Property RightToLeft As Boolean
    Public Event CommandStateChange(ByVal sender As Object, ByVal e As DWebBrowserEvents2_CommandStateChangeEvent)

    Public Sub New()
        BackColor = Color.White
    End Sub

    Public ReadOnly Property LocationURL() As String
        Get
            Return _url
        End Get
    End Property

    Public Sub Navigate(ByVal URL As String)
        _url = If(URL, "")
        Invalidate()
        RaiseEvent CommandStateChange(Me, New DWebBrowserEvents2_CommandStateChangeEvent)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        TextRenderer.DrawText(e.Graphics, _url, Font, ClientRectangle, ForeColor, TextFormatFlags.WordBreak)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
