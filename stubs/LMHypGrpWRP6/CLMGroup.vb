' Stand-in for the native engine's group object (LMHypGrpWRP6.CLMGroup, kind LMGRP): its members are the kernel's
' objects whose GroupName is the group's name, listed in the base bag's "Children" (see CLMObject.AddObject). Joining
' takes an object out of its former group; each change is recorded for the kernel's undo.
Public Class CLMGroup
    Inherits CLMObject

    Public Sub New()
        Kind = "LMGRP"
        SetProp("IsGroup", True)
    End Sub

    Public Overrides Sub AddObject(ByVal name As String)
        Dim k As CLMKernel = Kernel()
        Dim o As CLMObject = If(k Is Nothing, Nothing, k.FindObject(name))
        If o Is Nothing Then MyBase.AddObject(name) : Return
        If o.GroupName = ObjectName AndAlso NameList("Children").Contains(name) Then Return
        If o.GroupName <> "" AndAlso o.GroupName <> ObjectName Then
            Dim g As CLMObject = k.FindObject(o.GroupName)
            If g IsNot Nothing Then g.RemoveObject(name)
        End If
        k.PushUndoModifyObject(Me) : k.PushUndoPropertyBSTR(name, "GroupName", o.GroupName)
        MyBase.AddObject(name)
    End Sub

    Public Overrides Sub RemoveObject(ByVal name As String)
        Dim k As CLMKernel = Kernel()
        Dim o As CLMObject = If(k Is Nothing, Nothing, k.FindObject(name))
        If o IsNot Nothing Then k.PushUndoModifyObject(Me) : k.PushUndoPropertyBSTR(name, "GroupName", o.GroupName)
        MyBase.RemoveObject(name)
    End Sub

    ' makes the group's members exactly the names given
    Public Sub ApplyList(ByVal names() As String)
        Dim want As New List(Of String)
        If names IsNot Nothing Then want.AddRange(names)
        Dim k As CLMKernel = Kernel()
        If k IsNot Nothing Then k.UndoPropertyMarkBegin()
        For Each n As String In NameList("Children")
            If Not want.Contains(n) Then RemoveObject(n)
        Next
        For Each n As String In want : AddObject(n) : Next
        If k IsNot Nothing Then k.UndoPropertyMarkEnd()
    End Sub
End Class
