Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports MellaRex
Imports System.Drawing.Design
Public Class CLinkTxt
    Inherits CLink
    ''' <summary>
    ''' Each link object creates its own script parser.
    ''' </summary>
    Public m_scriptparser As LMScriptParserPrj.CLMScriptParser = New LMScriptParserPrj.CLMScriptParserClass
    ''' <summary>
    ''' The getter always returns "" and the setter discards its value.
    ''' </summary>
    <TypeConverter(GetType(StringComboNoEditableConverter)), Editor(GetType(CEventActionEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property Event_Action() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    ''' <summary>
    ''' The value is derived from the page script, and the setter discards its value.
    ''' </summary>
    <TypeConverter(GetType(StringComboNoEditableConverter)), Editor(GetType(CRollOverEditor), GetType(System.Drawing.Design.UITypeEditor))> Public Overloads Property RollOver() As String
        Get
            Dim i As Integer
            Dim ch As String
            Dim innames() As String


            ' The function name is built as object_branch_OnMouseEnter, e.g.
            ' "Txt1_Main_OnMouseEnter".
            m_scriptparser.GetRollOverObjectsInFunction(m_kernel.LMScript, m_object.ObjectName & "_" & m_branch.BranchName & "_OnMouseEnter", innames)

            ch = ""
            ' If innames stays Nothing, the result is "".
            If Not innames Is Nothing Then
                ' The names are comma-joined, e.g. {"a", "b"} gives "a,b".
                For i = 0 To UBound(innames)
                    If i <> 0 Then
                        ch = ch & ","
                    End If
                    ch = ch & innames(i)
                Next i
            End If

            Return ch
        End Get
        Set(ByVal Value As String)
        End Set
    End Property
    ''' <summary>
    ''' Late-bound call on Objet under Option Strict Off.
    ''' </summary>
    Public Overrides Sub GetEventsName(ByRef EventsName() As String)
        Objet.GetLinkEventsName(EventsName)
    End Sub
    Public Overrides Sub GetEventsDescription(ByRef EventsName() As String)
        Objet.GetLinkEventsDescription(EventsName)
    End Sub
End Class
