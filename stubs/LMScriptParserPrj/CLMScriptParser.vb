' Stand-in for the engine's script parser (LMScriptParserPrj.CLMScriptParser / CLMScriptParserClass): reads and rewrites,
' for real, the functions of the page script. A function "function <Object>_<Event>()" holds one statement per line:
' "Name.RollOver(true|false);" for a rollover object (true on enter, false on leave) and "Object.Action();" for an action.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Public Class CLMScriptParser
    Private Shared ReadOnly RollRx As New Regex("^\s*(\w+)\.RollOver\((true|false)\)\s*;?\s*$")
    Private Shared ReadOnly ActRx As New Regex("^\s*(\w+)\.(\w+)\(\)\s*;?\s*$")

    ' Finds "function name() { ... }": start of the header, the body between the braces, and the end after "}".
    Private Shared Function Find(ByVal script As String, ByVal fname As String, ByRef start As Integer, ByRef bodyStart As Integer, ByRef bodyEnd As Integer) As Boolean
        Dim m As Match = New Regex("function\s+" & Regex.Escape(fname) & "\s*\(\s*\)\s*\{").Match(script)
        If Not m.Success Then Return False
        start = m.Index : bodyStart = m.Index + m.Length
        Dim depth As Integer = 1
        For i As Integer = bodyStart To script.Length - 1
            If script(i) = "{"c Then depth += 1
            If script(i) = "}"c Then depth -= 1
            If depth = 0 Then bodyEnd = i : Return True
        Next
        bodyEnd = script.Length
        Return True
    End Function

    Private Shared Function BodyLines(ByVal script As String, ByVal fname As String) As List(Of String)
        Dim l As New List(Of String)
        Dim s, b, e As Integer
        If script IsNot Nothing AndAlso Find(script, fname, s, b, e) Then
            For Each line As String In script.Substring(b, e - b).Split(New String() {vbCrLf, vbLf, ";"}, StringSplitOptions.RemoveEmptyEntries)
                If line.Trim() <> "" Then l.Add(line.Trim().TrimEnd(";"c) & ";")
            Next
        End If
        Return l
    End Function

    ' Writes the function with these statements (removes it when none are left; adds it at the end when new).
    Private Shared Function WriteFunction(ByVal script As String, ByVal fname As String, ByVal lines As List(Of String)) As String
        script = If(script, "")
        Dim text As String = ""
        If lines.Count > 0 Then text = "function " & fname & "()" & vbCrLf & "{" & vbCrLf & vbTab & String.Join(vbCrLf & vbTab, lines.ToArray()) & vbCrLf & "}" & vbCrLf
        Dim s, b, e As Integer
        If Find(script, fname, s, b, e) Then
            Dim after As Integer = Math.Min(script.Length, e + 1)
            While after < script.Length AndAlso (script(after) = vbCr OrElse script(after) = vbLf) : after += 1 : End While
            Return script.Substring(0, s) & text & script.Substring(after)
        End If
        If text = "" Then Return script
        If script <> "" AndAlso Not script.EndsWith(vbLf) Then script &= vbCrLf
        Return script & text
    End Function

    Private Shared Function Names(ByVal list As Object) As List(Of String)
        Dim l As New List(Of String)
        If list IsNot Nothing Then
            For Each n As Object In CType(list, IEnumerable)
                If n IsNot Nothing AndAlso CStr(n) <> "" Then l.Add(CStr(n))
            Next
        End If
        Return l
    End Function

    Public Sub GetRollOverObjectsInFunction(ByVal script As String, ByVal fname As String, ByRef names As Object)
        Dim l As New List(Of String)
        For Each line As String In BodyLines(script, fname)
            Dim m As Match = RollRx.Match(line)
            If m.Success Then l.Add(m.Groups(1).Value)
        Next
        names = If(l.Count = 0, Nothing, l.ToArray())
    End Sub

    ' mode nonzero: the objects are shown (mouse enter); zero: hidden (mouse leave).
    Public Sub SetRollOverObjectsInFunction(ByVal script As String, ByVal fname As String, ByVal objects As Object, ByVal mode As Integer, ByRef result As String)
        Dim lines As List(Of String) = BodyLines(script, fname).FindAll(Function(x) Not RollRx.IsMatch(x))
        For Each n As String In Names(objects) : lines.Add(n & ".RollOver(" & If(mode <> 0, "true", "false") & ");") : Next
        result = WriteFunction(script, fname, lines)
    End Sub

    Public Sub GetEventActionInFunction(ByVal script As String, ByVal fname As String, ByRef actions As Object)
        Dim l As New List(Of String)
        For Each line As String In BodyLines(script, fname)
            Dim m As Match = ActRx.Match(line)
            If m.Success AndAlso Not RollRx.IsMatch(line) Then l.Add(m.Groups(1).Value & "." & m.Groups(2).Value)
        Next
        actions = If(l.Count = 0, Nothing, l.ToArray())
    End Sub

    ' actions: "Object.Action" strings; they replace the function's actions (its rollover lines stay).
    Public Sub SetEventActionInFunction(ByVal script As String, ByVal fname As String, ByVal actions As Object, ByRef result As String)
        Dim lines As List(Of String) = BodyLines(script, fname).FindAll(Function(x) RollRx.IsMatch(x) OrElse Not ActRx.IsMatch(x))
        For Each a As String In Names(actions) : lines.Add(a & "();") : Next
        result = WriteFunction(script, fname, lines)
    End Sub
End Class

Public Class CLMScriptParserClass
    Inherits CLMScriptParser
End Class
