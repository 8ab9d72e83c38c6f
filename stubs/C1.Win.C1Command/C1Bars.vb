' Stand-in for ComponentOne C1.Win.C1Command bars: C1MainMenu shows its links as a MenuStrip, C1ToolBar as a
' ToolStrip, C1CommandDock is a plain panel holding toolbars.
Imports System.ComponentModel

Public Class C1MainMenu
    Inherits MenuStrip
    Private ReadOnly _links As C1CommandLinks
    Public Property CommandHolder As C1CommandHolder
    Public Property ForeHiColor As Color

    Public Sub New()
        _links = New C1CommandLinks(Me)
    End Sub
    Public ReadOnly Property CommandLinks() As C1CommandLinks
        Get
            Return _links
        End Get
    End Property
End Class

Public Class C1ToolBar
    Inherits ToolStrip
    Private ReadOnly _links As C1CommandLinks
    Private _holder As C1CommandHolder
    Public Property CustomizeOptions As CustomizeOptionsFlags
    Public Property ForeHiColor As Color
    Public ReadOnly Property Border As New ToolBarBorder

    Public Sub New()
        MyBase.New()
        _links = New C1CommandLinks(Me)
    End Sub
    Public ReadOnly Property CommandLinks() As C1CommandLinks
        Get
            Return _links
        End Get
    End Property
    Public Property CommandHolder() As C1CommandHolder
        Get
            Return _holder
        End Get
        Set(ByVal value As C1CommandHolder)
            If _holder IsNot Nothing Then _holder.Bars.Remove(Me)
            _holder = value
            If value IsNot Nothing Then value.Bars.Add(Me)
        End Set
    End Property
    Public Property Horizontal() As Boolean
        Get
            Return LayoutStyle <> ToolStripLayoutStyle.VerticalStackWithOverflow
        End Get
        Set(ByVal value As Boolean)
            LayoutStyle = If(value, ToolStripLayoutStyle.HorizontalStackWithOverflow, ToolStripLayoutStyle.VerticalStackWithOverflow)
        End Set
    End Property
End Class

Public Class ToolBarBorder
    Public Property DarkColor As Color
End Class

Public Class C1CommandDock
    Inherits Panel
    Implements ISupportInitialize
    Public Property Id As Integer
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class
