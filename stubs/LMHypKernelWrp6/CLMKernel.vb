' Stand-in for the native engine's kernel (LMHypKernelWrp6.CLMKernel / ILMKernel). The engine is not rebuilt: this keeps
' the current page's objects (in order, unique names), selection, groups, clipboard, undo, palette, script and settings as
' real state, saves/loads pages in a plain XML of its own, and reaches the kinds (LMHyp*WRP6) and their editors (*Res6,
' MelvaTor) by reflection (KindTable). Drawing, printing, help, effects preview and the pipette do the least that lets
' callers go on: nothing is drawn.
' For the document (LMHypAppWRP6):
'   Public Sub LoadPage(ByVal filename As String)  - loads a page file written by SavePage (a missing file gives a new,
'       empty page with that name); clears undo and selection, raises OnPageChange.
'   Public Sub SavePage(ByVal filename As String)  - writes the page (objects, page object, script, palette); raises
'       nothing (SaveClick = SavePage(current) + OnPageSave).
'   ScnPath is read/write: the project's folder (set it before LoadPage; otherwise the page's folder is taken).
Imports System.Collections.Generic
Imports System.IO
Imports System.Xml.Linq

Public Interface ILMKernel
    Function GetObjectFromName(ByVal name As String, Optional ByRef obj As CLMObject = Nothing) As CLMObject
    Sub GetListNameSelect(ByRef names As Object)
    Function GetNSelect() As Integer
    Sub SetDHTMLProjectPosition(ByVal mode As Integer, ByVal align As Integer, ByVal fill As Integer, ByVal zoom As Object)
    Sub Help(ByVal topic As Integer)
    Sub UndoPropertyMarkBegin()
    Sub UndoPropertyMarkEnd()
    ReadOnly Property ScnPath() As String
    Function FileToRelatifPath(ByVal f As String) As String
    Sub LocationChange()
    Sub UnSelectAll()
    Sub DeleteOneSelectObjets(ByVal name As String)
    Sub SetListNameSelect(ByVal names As Object)
    Sub GetListObjectName(ByRef names As Object)
End Interface

Public Enum HELP_INDEX
    HELP_BUTTON = 40
End Enum

Public Enum LMHelpTopic
    WCPro_Window_ChangePreference = 120
End Enum

Public Enum UndoEnum
    BUTTON_LINK = 0
End Enum

' Stands in for the engine's property record type; only named by callers.
Public Class CLMProperty
End Class

Public Class CLMKernel
    Implements ILMKernel

    Public Event OnElementSelectionChange()
    Public Event OnPageChange()
    Public Event OnPageSave()
    Public Event OnElementModified()
    Public Event OnElementMoved()
    Public Event OnKernelMouseMoved(ByVal xscr As Integer, ByVal yscr As Integer, ByVal x As Integer, ByVal y As Integer, ByVal dodrag As Integer, ByVal xobj As Integer, ByVal yobj As Integer, ByVal wobj As Integer, ByVal hobj As Integer)
    Public Event OnPaletteChanged()
    Public Event KernelDoubleClick(ByVal mx As Integer, ByVal my As Integer, ByVal state As Integer)

    ' Kind code -> {object class, editor (personality) class, name prefix}; types are "Namespace.Class, Assembly".
    Public Shared ReadOnly KindTable As New Dictionary(Of String, String())(StringComparer.OrdinalIgnoreCase) From {
        {"LMTXT", {"LMHypTxtWRP6.CLMTxt, LMHypTxtWRP6", "LMWebCreatorTxtRes6.NETComClass, LMWebCreatorTxtRes6", "Text"}},
        {"LMFLC", {"LMHypAnimWRP6.CLMAnim, LMHypAnimWRP6", "LMWebCreatorAnimRes6.NETComClass, LMWebCreatorAnimRes6", "Animation"}},
        {"LMSND", {"LMHypSoundWRP6.CLMSound, LMHypSoundWRP6", "LMWebCreatorSoundRes6.NETComClass, LMWebCreatorSoundRes6", "Sound"}},
        {"LMFLASH", {"LMHypFlashWRP6.CLMFlash, LMHypFlashWRP6", "LMWebCreatorFlashRes6.NETComClass, LMWebCreatorFlashRes6", "Flash"}},
        {"LMMENU", {"LMHypMenuWRP6.CLMMenu, LMHypMenuWRP6", "LMWebCreatorMenuRes6.NETComClass, LMWebCreatorMenuRes6", "Menu"}},
        {"LMCOUN", {"LMHypCounterWRP6.CLMCounter, LMHypCounterWRP6", "LMWebCreatorCounterRes6.NETComClass, LMWebCreatorCounterRes6", "Counter"}},
        {"LMMSG", {"LMHypMessageWRP6.CLMMessage, LMHypMessageWRP6", "LMWebCreatorMessageRes6.NETComClass, LMWebCreatorMessageRes6", "Message"}},
        {"LMESTAT", {"LMHypEStatWRP6.CLMEStat, LMHypEStatWRP6", "LMWebCreatorEStatRes6.NETComClass, LMWebCreatorEStatRes6", "EStat"}},
        {"LMFORM", {"LMHypFormWRP6.CLMForm, LMHypFormWRP6", "LMWebCreatorFormRes6.NETComClass, LMWebCreatorFormRes6", "Form"}},
        {"LMFFIELD", {"LMHypFormFieldWRP6.CLMFormField, LMHypFormFieldWRP6", "LMWebCreatorFormFieldRes6.NETComClass, LMWebCreatorFormFieldRes6", "Field"}},
        {"LMGRP", {"LMHypGrpWRP6.CLMGroup, LMHypGrpWRP6", "LMWebCreatorGrpRes6.NETComClass, LMWebCreatorGrpRes6", "Group"}},
        {"LMBUT", {"LMHypButtonWrp6.CLMButton, LMHypButtonWrp6", "MelvaTor.NETComClass, MelvaTor", "Button"}},
        {"LMIMG", {"LMHypImageWRP6.CLMImage, LMHypImageWRP6", "LMWebCreatorImageRes6.NETComClass, LMWebCreatorImageRes6", "Image"}},
        {"LMPAGE", {"LMHypPageWRP6.CLMPage, LMHypPageWRP6", "LMWebCreatorPageRes6.NETComClass, LMWebCreatorPageRes6", "Page"}}}

    Public Const PageName As String = "Page"

    Private m_objects As New List(Of CLMObject)
    Private m_page As CLMObject
    Private m_sel As New List(Of String)
    Private Shared s_clipboard As New List(Of CLMObject)
    Private m_undo As New List(Of List(Of Object()))
    Private m_group As List(Of Object())
    Private m_markDepth As Integer
    Private m_editing As CLMObject
    Private m_pageFile As String = ""
    Private m_scnPath As String = ""
    Private m_dirty As Boolean
    Private m_lmScript As String = ""
    Private m_w3cScript As String = ""
    Private m_globalMeta As String = ""
    Private m_paletteFile As String = ""
    Private m_palette As New List(Of Object()) ' {name, r, g, b, transparency 0..100}
    Private m_appData As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Sub New()
        NewPage("")
    End Sub

#Region "objects"
    ' Makes an object of a kind by reflection (a plain CLMObject when the kind's library is absent).
    Public Shared Function CreateKindObject(ByVal kind As String) As CLMObject
        Dim k As String() = Nothing
        Dim t As System.Type = Nothing
        If KindTable.TryGetValue(kind, k) Then t = System.Type.GetType(k(0), False)
        Dim o As CLMObject = If(t Is Nothing, New CLMObject(), CType(Activator.CreateInstance(t), CLMObject))
        o.Kind = kind.ToUpperInvariant()
        Return o
    End Function

    Private Sub NewPage(ByVal filename As String)
        m_objects.Clear() : m_sel.Clear() : m_undo.Clear()
        m_page = CreateKindObject("LMPAGE")
        m_page.m_kernel = Me
        m_page.SetProp("ObjectName", PageName)
        m_page.w = 800 : m_page.h = 600
        m_page.SetProp("Filename", filename)
        m_pageFile = filename
        m_lmScript = "" : m_w3cScript = "" : m_dirty = False
        If m_palette.Count = 0 Then DefaultPalette()
    End Sub

    Public Function FindObject(ByVal name As String) As CLMObject
        If String.Equals(name, PageName, StringComparison.OrdinalIgnoreCase) Then Return m_page
        For Each o As CLMObject In m_objects
            If String.Equals(o.ObjectName, name, StringComparison.OrdinalIgnoreCase) Then Return o
        Next
        Return Nothing
    End Function

    Private Function NameTaken(ByVal name As String) As Boolean
        Return FindObject(name) IsNot Nothing
    End Function

    Private Function UniqueName(ByVal prefix As String) As String
        Dim n As Integer = 1
        While NameTaken(prefix & n) : n += 1 : End While
        Return prefix & n
    End Function

    Private Sub Attach(ByVal o As CLMObject, Optional ByVal index As Integer = -1)
        o.m_kernel = Me
        If index < 0 OrElse index > m_objects.Count Then m_objects.Add(o) Else m_objects.Insert(index, o)
        m_dirty = True
    End Sub

    Public Function AddObject(ByVal kind As String) As String
        Dim o As CLMObject = CreateKindObject(kind)
        Dim k As String() = Nothing
        Dim prefix As String = If(KindTable.TryGetValue(kind, k), k(2), "Object")
        o.SetProp("ObjectName", UniqueName(prefix))
        Dim w, h As Integer
        o.m_kernel = Me
        o.GetDefaultWH(w, h)
        Dim x, y As Integer
        GetDefaultPosition(x, y, w, h)
        o.x = x : o.y = y : o.w = w : o.h = h
        PushUndoPageChange()
        Attach(o)
        m_sel.Clear() : m_sel.Add(o.ObjectName)
        RaiseEvent OnElementModified()
        RaiseEvent OnElementSelectionChange()
        Return o.ObjectName
    End Function

    Public Function GetObjectFromName(ByVal name As String, Optional ByRef obj As CLMObject = Nothing) As CLMObject Implements ILMKernel.GetObjectFromName
        obj = FindObject(name)
        Return obj
    End Function

    Public Function IsObjectNameExist(ByVal name As String) As Integer
        Dim o As CLMObject = FindObject(name)
        If o Is Nothing OrElse o Is m_editing Then Return 0
        If m_sel.Count = 1 AndAlso String.Equals(m_sel(0), o.ObjectName, StringComparison.OrdinalIgnoreCase) Then Return 0
        Return -1
    End Function

    ' Called when an object's name changes: groups, selection and the page script follow the new name.
    Friend Sub ObjectRenamed(ByVal obj As CLMObject, ByVal oldName As String, ByVal newName As String)
        If String.IsNullOrEmpty(oldName) OrElse oldName = newName Then Return
        For Each o As CLMObject In m_objects
            If o.GroupName = oldName Then o.GroupName = newName
            Dim ch As String() = TryCast(o.GetProp("Children"), String())
            If ch IsNot Nothing Then
                For i As Integer = 0 To ch.Length - 1
                    If ch(i) = oldName Then ch(i) = newName
                Next
            End If
        Next
        For i As Integer = 0 To m_sel.Count - 1
            If m_sel(i) = oldName Then m_sel(i) = newName
        Next
        m_lmScript = Text.RegularExpressions.Regex.Replace(m_lmScript, "\b" & Text.RegularExpressions.Regex.Escape(oldName) & "(?=[_.])", newName)
        m_dirty = True
    End Sub

    Private Function NamesOf(ByVal includePage As Boolean) As String()
        Dim l As New List(Of String)
        If includePage Then l.Add(PageName)
        For Each o As CLMObject In m_objects : l.Add(o.ObjectName) : Next
        Return l.ToArray()
    End Function

    ' Index 0 is the page, then the objects from back to front.
    Public Sub GetListObjectName(ByRef names As Object) Implements ILMKernel.GetListObjectName
        names = NamesOf(True)
    End Sub

    ' names; level (1 inside a group); state (1 = hidden in edit, 2 = locked); thumbnails (none: 0).
    Public Sub GetListObjectNameFull(ByRef names As Object, ByRef levels As Object, ByRef states As Object, ByRef bitmaps As Object, ByVal w As Object, ByVal h As Object)
        Dim n As String() = NamesOf(True)
        Dim lv(n.Length - 1) As Integer, st(n.Length - 1) As Integer, bm(n.Length - 1) As Integer
        For i As Integer = 1 To n.Length - 1
            Dim o As CLMObject = m_objects(i - 1)
            lv(i) = If(o.GroupName <> "", 1, 0)
            st(i) = If(o.IsEditVisible, 0, 1) Or If(o.IsLock, 2, 0)
        Next
        names = n : levels = lv : states = st : bitmaps = bm
    End Sub

    Public Sub GetGroupList(ByRef names As Object)
        Dim l As New List(Of String)
        For Each o As CLMObject In m_objects
            If o.IsGroup Then l.Add(o.ObjectName)
        Next
        names = If(l.Count = 0, Nothing, l.ToArray())
    End Sub

    ' names: the elements list from front to back (as the elements window shows them); the page keeps its place.
    Public Sub OrderObjects(ByVal names As Object)
        If names Is Nothing Then Return
        PushUndoPageChange()
        Dim ordered As New List(Of CLMObject)
        For Each n As Object In CType(names, IEnumerable)
            Dim o As CLMObject = FindObject(CStr(n))
            If o IsNot Nothing AndAlso o IsNot m_page AndAlso Not ordered.Contains(o) Then ordered.Add(o)
        Next
        ordered.Reverse()
        Dim rest As List(Of CLMObject) = m_objects.FindAll(Function(o) Not ordered.Contains(o))
        m_objects.Clear() : m_objects.AddRange(rest) : m_objects.AddRange(ordered)
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    Public Sub HideVisibleStateToObjects(ByVal names As Object)
        If names Is Nothing Then Return
        For Each n As Object In CType(names, IEnumerable)
            Dim o As CLMObject = FindObject(CStr(n))
            If o IsNot Nothing Then o.IsEditVisible = o.IsInitialyVisible
        Next
    End Sub

    Public Sub SetEditVisibleStateToObject(ByVal name As String, ByVal value As Boolean)
        Dim o As CLMObject = FindObject(name)
        If o IsNot Nothing Then o.IsEditVisible = value : m_dirty = True
    End Sub

    Public Sub SetLockStateToObject(ByVal name As String, ByVal value As Boolean)
        Dim o As CLMObject = FindObject(name)
        If o IsNot Nothing Then o.SetProp("IsLock", value) : m_dirty = True
    End Sub

    Public Sub RegenerateObjects()
        For Each o As CLMObject In m_objects : o.ReGenerate() : Next
    End Sub

    ' The link under a point of the page (the first link of the front-most object there), or "".
    Public Function IsLink(ByVal x As Integer, ByVal y As Integer) As String
        For i As Integer = m_objects.Count - 1 To 0 Step -1
            Dim o As CLMObject = m_objects(i)
            If x >= o.x AndAlso y >= o.y AndAlso x < o.x + o.w AndAlso y < o.y + o.h Then
                Dim b As CLMBranch = Nothing
                o.GetBranch(0, b)
                Return b.LinkTo
            End If
        Next
        Return ""
    End Function
#End Region

#Region "selection, clipboard, order, moves"
    Public Sub SetListNameSelect(ByVal names As Object) Implements ILMKernel.SetListNameSelect
        m_sel.Clear()
        If names IsNot Nothing Then
            For Each n As Object In CType(names, IEnumerable)
                Dim o As CLMObject = FindObject(CStr(n))
                If o IsNot Nothing AndAlso Not m_sel.Contains(o.ObjectName) Then m_sel.Add(o.ObjectName)
            Next
        End If
        RaiseEvent OnElementSelectionChange()
    End Sub

    Public Sub GetListNameSelect(ByRef names As Object) Implements ILMKernel.GetListNameSelect
        names = If(m_sel.Count = 0, Nothing, m_sel.ToArray())
    End Sub

    Public Function GetNSelect() As Integer Implements ILMKernel.GetNSelect
        Return m_sel.Count
    End Function

    Public Sub UnSelectAll() Implements ILMKernel.UnSelectAll
        m_sel.Clear()
        RaiseEvent OnElementSelectionChange()
    End Sub

    Public Sub SelectAllClick()
        SetListNameSelect(NamesOf(False))
    End Sub

    Private Function Selected() As List(Of CLMObject)
        Dim l As New List(Of CLMObject)
        For Each n As String In m_sel
            Dim o As CLMObject = FindObject(n)
            If o IsNot Nothing Then l.Add(o)
        Next
        Return l
    End Function

    ' Removes an object (a group's members stay, out of the group).
    Private Sub RemoveOne(ByVal o As CLMObject)
        If Not m_objects.Contains(o) Then Return
        m_objects.Remove(o)
        m_sel.Remove(o.ObjectName)
        Dim g As CLMObject = If(o.GroupName <> "", FindObject(o.GroupName), Nothing)
        Dim gc As String() = If(g Is Nothing, Nothing, TryCast(g.GetProp("Children"), String()))
        If gc IsNot Nothing Then g.SetProp("Children", Array.FindAll(gc, Function(c) c <> o.ObjectName))
        For Each c As CLMObject In m_objects
            If c.GroupName = o.ObjectName Then c.GroupName = ""
        Next
        m_dirty = True
    End Sub

    Public Sub DeleteSelectObjets()
        If m_sel.Count = 0 Then Return
        PushUndoPageChange()
        For Each o As CLMObject In Selected() : RemoveOne(o) : Next
        m_sel.Clear()
        RaiseEvent OnElementModified()
        RaiseEvent OnElementSelectionChange()
    End Sub

    Public Sub DeleteOneSelectObjets(ByVal name As String) Implements ILMKernel.DeleteOneSelectObjets
        Dim o As CLMObject = FindObject(name)
        If o Is Nothing OrElse o Is m_page Then Return
        PushUndoPageChange()
        RemoveOne(o)
        RaiseEvent OnElementModified()
    End Sub

    Public Sub CopyClick()
        If m_sel.Count = 0 Then Return
        s_clipboard.Clear()
        For Each o As CLMObject In m_objects
            If m_sel.Contains(o.ObjectName) OrElse (o.GroupName <> "" AndAlso m_sel.Contains(o.GroupName)) Then s_clipboard.Add(o.CloneState())
        Next
        ' The Windows clipboard holds the copy too (in a format of the engine's own), so that the program sees something to paste.
        Try
            Clipboard.SetDataObject(New DataObject("LMHypKernelObjects", String.Join(";", m_sel.ToArray())), False)
        Catch
        End Try
    End Sub

    Public Sub CutClick()
        CopyClick()
        DeleteSelectObjets()
    End Sub

    ' Pastes the clipboard's objects at the front; names already used on the page get new ones (with their groups).
    Public Sub PasteClick()
        If s_clipboard.Count = 0 Then Return
        PushUndoPageChange()
        Dim map As New Dictionary(Of String, String)
        Dim pasted As New List(Of CLMObject)
        For Each c As CLMObject In s_clipboard
            Dim o As CLMObject = c.CloneState()
            Dim k As String() = Nothing
            Dim old As String = o.ObjectName
            If NameTaken(old) Then
                o.SetProp("ObjectName", UniqueName(If(KindTable.TryGetValue(If(o.Kind, ""), k), k(2), "Object")))
                o.x += 10 : o.y += 10
            End If
            map(old) = o.ObjectName
            Attach(o)
            pasted.Add(o)
        Next
        For Each o As CLMObject In pasted
            If o.GroupName <> "" Then o.GroupName = If(map.ContainsKey(o.GroupName), map(o.GroupName), "")
            Dim ch As String() = TryCast(o.GetProp("Children"), String())
            If ch IsNot Nothing Then o.SetProp("Children", Array.ConvertAll(ch, Function(s) If(map.ContainsKey(s), map(s), s)))
        Next
        m_sel.Clear()
        For Each o As CLMObject In pasted
            If o.GroupName = "" Then m_sel.Add(o.ObjectName)
        Next
        RaiseEvent OnElementModified()
        RaiseEvent OnElementSelectionChange()
    End Sub

    Public Sub BringToFrontClick()
        Reorder(True)
    End Sub

    Public Sub SendToBackClick()
        Reorder(False)
    End Sub

    Private Sub Reorder(ByVal toFront As Boolean)
        Dim sel As List(Of CLMObject) = Selected()
        If sel.Count = 0 Then Return
        PushUndoPageChange()
        For Each o As CLMObject In sel : m_objects.Remove(o) : Next
        If toFront Then m_objects.AddRange(sel) Else m_objects.InsertRange(0, sel)
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    Private Sub UndoPos(ByVal o As CLMObject)
        PushUndoPropertyLong(o.ObjectName, "x", o.x) : PushUndoPropertyLong(o.ObjectName, "y", o.y)
        PushUndoPropertyLong(o.ObjectName, "w", o.w) : PushUndoPropertyLong(o.ObjectName, "h", o.h)
    End Sub

    ' VK_LEFT 37 / VK_UP 38 / VK_RIGHT 39 / VK_DOWN 40: align the selection's left, top, right or bottom edges.
    Public Sub AlignClick(ByVal key As Integer)
        Dim sel As List(Of CLMObject) = Selected()
        If sel.Count < 2 Then Return
        UndoPropertyMarkBegin()
        Dim v As Integer = Edge(sel(0), key)
        For Each o As CLMObject In sel
            v = If(key = 37 OrElse key = 38, Math.Min(v, Edge(o, key)), Math.Max(v, Edge(o, key)))
        Next
        For Each o As CLMObject In sel
            UndoPos(o)
            Select Case key
                Case 37 : o.x = v
                Case 38 : o.y = v
                Case 39 : o.x = v - o.w
                Case 40 : o.y = v - o.h
            End Select
        Next
        UndoPropertyMarkEnd()
        m_dirty = True
        RaiseEvent OnElementMoved()
    End Sub

    ' Stretches the selection's left, top, right or bottom edges to the outermost one, keeping the opposite edge.
    Public Sub EnlargeClick(ByVal key As Integer)
        Dim sel As List(Of CLMObject) = Selected()
        If sel.Count < 2 Then Return
        UndoPropertyMarkBegin()
        Dim v As Integer = Edge(sel(0), key)
        For Each o As CLMObject In sel
            v = If(key = 37 OrElse key = 38, Math.Min(v, Edge(o, key)), Math.Max(v, Edge(o, key)))
        Next
        For Each o As CLMObject In sel
            UndoPos(o)
            Select Case key
                Case 37 : o.w += o.x - v : o.x = v
                Case 38 : o.h += o.y - v : o.y = v
                Case 39 : o.w = v - o.x
                Case 40 : o.h = v - o.y
            End Select
        Next
        UndoPropertyMarkEnd()
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    Private Shared Function Edge(ByVal o As CLMObject, ByVal key As Integer) As Integer
        Select Case key
            Case 37 : Return o.x
            Case 38 : Return o.y
            Case 39 : Return o.x + o.w
            Case Else : Return o.y + o.h
        End Select
    End Function

    ' Arrow keys move the selection by 1 pixel (10 with ctrl) and report its bounds; Delete removes it; Escape ends a drag
    ' (none here). No page is drawn, so no mouse reaches the kernel: KernelDoubleClick is never raised.
    Public Sub KeyPress(ByVal key As Integer, ByVal ctrl As Integer, ByVal mx As Integer, ByVal my As Integer)
        Dim d As Integer = If(ctrl <> 0, 10, 1)
        Select Case key
            Case 37 To 40
                Dim sel As List(Of CLMObject) = Selected()
                If sel.Count = 0 Then Return
                UndoPropertyMarkBegin()
                For Each o As CLMObject In sel
                    If o.IsLock Then Continue For
                    UndoPos(o)
                    If key = 37 Then o.x -= d
                    If key = 39 Then o.x += d
                    If key = 38 Then o.y -= d
                    If key = 40 Then o.y += d
                Next
                UndoPropertyMarkEnd()
                m_dirty = True
                RaiseEvent OnElementMoved()
                RaiseEvent OnKernelMouseMoved(mx, my, mx, my, 0, sel(0).x, sel(0).y, sel(0).w, sel(0).h)
            Case 46
                DeleteSelectObjets()
        End Select
    End Sub

    Public Sub GetDefaultPosition(ByRef x As Integer, ByRef y As Integer, ByVal w As Integer, ByVal h As Integer)
        Dim off As Integer = 10 * (m_objects.Count Mod 10)
        x = Math.Max(0, (m_page.w - w) \ 2) + off
        y = Math.Max(0, (m_page.h - h) \ 2) + off
    End Sub

    Public Sub GetWH(ByRef w As Integer, ByRef h As Integer)
        w = m_page.w : h = m_page.h
    End Sub
#End Region

#Region "undo"
    ' A record is {kind, target, name, value}; UndoClick restores the last group, newest record first. A property record
    ' names its object as callers do (the name it has when undone); the object found under that name when pushed wins.
    Private Sub Push(ByVal kind As String, ByVal target As Object, ByVal name As String, ByVal value As Object)
        Dim r As Object() = {kind, target, name, value}
        If m_markDepth > 0 Then
            m_group.Add(r)
        Else
            m_undo.Add(New List(Of Object()) From {r})
        End If
        m_dirty = True
    End Sub

    Public Sub UndoPropertyMarkBegin() Implements ILMKernel.UndoPropertyMarkBegin
        If m_markDepth = 0 Then m_group = New List(Of Object())
        m_markDepth += 1
    End Sub

    Public Sub UndoPropertyMarkEnd() Implements ILMKernel.UndoPropertyMarkEnd
        If m_markDepth = 0 Then Return
        m_markDepth -= 1
        If m_markDepth = 0 AndAlso m_group.Count > 0 Then m_undo.Add(m_group)
    End Sub

    Public Sub PushUndoPropertyBSTR(ByVal objname As String, ByVal prop As String, ByVal value As String)
        Push("P", FindObject(objname), objname & vbTab & prop, value)
    End Sub
    Public Sub PushUndoPropertyLong(ByVal objname As String, ByVal prop As String, ByVal value As Integer)
        Push("P", FindObject(objname), objname & vbTab & prop, value)
    End Sub
    Public Sub PushUndoPropertyBoolean(ByVal objname As String, ByVal prop As String, ByVal value As Boolean)
        Push("P", FindObject(objname), objname & vbTab & prop, value)
    End Sub
    Public Sub PushUndoPropertyDouble(ByVal objname As String, ByVal prop As String, ByVal value As Double)
        Push("P", FindObject(objname), objname & vbTab & prop, value)
    End Sub
    Public Sub PushUndoLink(ByVal branch As CLMBranch)
        If branch IsNot Nothing Then Push("L", branch, "", branch.Clone())
    End Sub
    Public Sub PushUndoModifyObject(ByVal obj As CLMObject)
        If obj IsNot Nothing Then Push("O", obj, obj.ObjectName, obj.CloneState())
    End Sub
    Public Sub PushUndoPalette()
        Push("C", Nothing, m_paletteFile, m_palette.ConvertAll(Function(c) CType(c.Clone(), Object())))
    End Sub
    Public Sub PushUndoScript()
        Push("S", Nothing, m_lmScript, m_w3cScript)
    End Sub
    Public Sub PushUndoPageChange()
        Dim snap As New List(Of CLMObject())
        For Each o As CLMObject In m_objects : snap.Add(New CLMObject() {o, o.CloneState()}) : Next
        Push("G", m_page.CloneState(), String.Join(vbTab, m_sel.ToArray()), snap)
    End Sub

    Public Function IsUndoEnable() As Integer
        Return If(m_undo.Count > 0, 1, 0)
    End Function

    Public Sub UndoClick()
        If m_undo.Count = 0 Then Return
        Dim g As List(Of Object()) = m_undo(m_undo.Count - 1)
        m_undo.RemoveAt(m_undo.Count - 1)
        For i As Integer = g.Count - 1 To 0 Step -1
            Dim r As Object() = g(i)
            Select Case CStr(r(0))
                Case "P"
                    Dim p As String() = CStr(r(2)).Split(CChar(vbTab))
                    Dim o As CLMObject = CType(r(1), CLMObject)
                    If o Is Nothing OrElse Not (o Is m_page OrElse m_objects.Contains(o)) Then o = FindObject(p(0))
                    If o IsNot Nothing Then SetMember(o, p(1), r(3))
                Case "L" : CType(r(3), CLMBranch).CopyTo(CType(r(1), CLMBranch))
                Case "O"
                    Dim o As CLMObject = CType(r(1), CLMObject)
                    Dim cur As String = o.ObjectName
                    o.CopyStateFrom(CType(r(3), CLMObject))
                    ObjectRenamed(o, cur, o.ObjectName)
                Case "C"
                    m_paletteFile = CStr(r(2)) : m_palette = CType(r(3), List(Of Object()))
                    RaiseEvent OnPaletteChanged()
                Case "S" : m_lmScript = CStr(r(2)) : m_w3cScript = CStr(r(3))
                Case "G"
                    m_page.CopyStateFrom(CType(r(1), CLMObject))
                    m_objects.Clear()
                    For Each p As CLMObject() In CType(r(3), List(Of CLMObject()))
                        p(0).CopyStateFrom(p(1)) : Attach(p(0))
                    Next
                    m_sel.Clear()
                    For Each n As String In CStr(r(2)).Split(New Char() {CChar(vbTab)}, StringSplitOptions.RemoveEmptyEntries)
                        If FindObject(n) IsNot Nothing Then m_sel.Add(n)
                    Next
                    RaiseEvent OnPageChange()
                    RaiseEvent OnElementSelectionChange()
            End Select
        Next
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    ' Sets a property through the object's own member when it has one (the kind's rules apply), else in its bag.
    Private Shared Sub SetMember(ByVal o As CLMObject, ByVal prop As String, ByVal value As Object)
        Dim pi As Reflection.PropertyInfo = o.GetType().GetProperty(prop, Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.IgnoreCase)
        If pi IsNot Nothing AndAlso pi.CanWrite AndAlso pi.GetIndexParameters().Length = 0 Then
            Dim t As System.Type = pi.PropertyType
            pi.SetValue(o, If(t.IsEnum, [Enum].ToObject(t, value), Convert.ChangeType(value, t)), Nothing)
        Else
            o.SetProp(prop, value)
        End If
    End Sub
#End Region

#Region "personalities and dialogs"
    ' Makes the editor of the object's kind, gives it the object (SetObject) and returns it.
    Public Sub GetObjectPropertiesFromName(ByVal name As String, ByRef obj As Object)
        obj = Nothing
        Dim o As CLMObject = FindObject(name)
        If o Is Nothing Then Return
        Dim k As String() = Nothing
        If Not KindTable.TryGetValue(If(o Is m_page, "LMPAGE", If(o.Kind, "")), k) Then Return
        Dim t As System.Type = System.Type.GetType(k(1), False)
        If t Is Nothing Then Return
        Dim p As Object = Activator.CreateInstance(t)
        Dim arg As Object = o
        p.SetObject(arg)
        obj = p
    End Sub

    Private Function ModifyDialogOf(ByVal o As CLMObject, ByVal param As String) As Boolean
        Dim p As Object = Nothing
        GetObjectPropertiesFromName(o.ObjectName, p)
        If p Is Nothing Then Return False
        Dim lang As String = ""
        GetAppliactionLanguage(lang)
        Dim arg As Object = o
        Dim ok As Boolean
        ' The dialogs write into the object while the user edits: its state (tooltip included, its text through the
        ' tooltip's own member) is kept and put back when the dialog is cancelled.
        Dim kept As CLMObject = o.CloneState()
        Dim tip As CLMToolTip = ToolTipOf(o)
        Dim tipKept As String = If(tip Is Nothing, Nothing, tip.Message)
        Dim dirty As Boolean = m_dirty
        m_editing = o
        Try
            ok = If(param Is Nothing, CBool(p.ModifyDialog(arg, lang)), CBool(p.ModifyDialog(arg, lang, param)))
        Finally
            m_editing = Nothing
        End Try
        If ok Then
            m_dirty = True
            RaiseEvent OnElementModified()
        Else
            Dim cur As String = o.ObjectName
            o.CopyStateFrom(kept)
            ObjectRenamed(o, cur, o.ObjectName)
            If tip IsNot Nothing Then ToolTipOf(o).Message = tipKept
            m_dirty = dirty
        End If
        Return ok
    End Function

    ' The object's tooltip, for the kinds that have one.
    Private Shared Function ToolTipOf(ByVal o As CLMObject) As CLMToolTip
        If o.GetType().GetMethod("GetToolTip") Is Nothing Then Return Nothing
        Dim tip As CLMToolTip = Nothing
        CObj(o).GetToolTip(tip)
        Return tip
    End Function

    Public Sub ElementsModifyClick()
        Dim sel As List(Of CLMObject) = Selected()
        If sel.Count = 0 Then Return
        If sel(0) Is m_page Then PageModifyClick() Else ModifyDialogOf(sel(0), Nothing)
    End Sub

    ' The selected object's first link is edited by MellaRex.ComBranch on a copy, kept when it answers True.
    Public Sub LinkClick()
        Dim sel As List(Of CLMObject) = Selected()
        If sel.Count = 0 Then Return
        Dim b As CLMBranch = Nothing
        sel(0).GetBranch(0, b)
        Dim edited As Object = b.Clone()
        Dim lang As String = ""
        GetAppliactionLanguage(lang)
        If Not CBool(CreateComObject("MellaRex.ComBranch").Execute(edited, lang)) Then Return
        CType(edited, CLMBranch).CopyTo(b)
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    ' A COM class of the program's libraries, by its full name (Namespace.Class of the assembly named as the namespace).
    Public Shared Function CreateComObject(ByVal name As String) As Object
        Return Activator.CreateInstance(System.Type.GetType(name & ", " & name.Substring(0, name.LastIndexOf("."c)), True))
    End Function

    Public Sub PageModifyClick()
        If ModifyDialogOf(m_page, "") Then RaiseEvent OnPageChange()
    End Sub

    Public Sub PageMetatag()
        ModifyDialogOf(m_page, "META")
    End Sub

    Public Sub ReflectPropertyChange(ByVal name As String)
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub

    Public Sub ForceEventObjectModified()
        m_dirty = True
        RaiseEvent OnElementModified()
    End Sub
#End Region

#Region "palette and colours"
    Private Sub DefaultPalette()
        m_palette.Clear()
        Dim names As String() = {"GlobalColor1", "GlobalColor2", "GlobalRollover", "GlobalSelect", "Color5", "Color6", "Color7", "Color8", "Color9", "Color10"}
        Dim cols As Integer() = {&H336699, &HFFFFFF, &HFF9900, &HCC0000, &H0, &H808080, &H3399CC, &H99CC33, &HFFCC00, &H663399}
        For i As Integer = 0 To 9
            m_palette.Add(New Object() {names(i), (cols(i) >> 16) And 255, (cols(i) >> 8) And 255, cols(i) And 255, 0})
        Next
    End Sub

    Public Function GetNMaskColor() As Integer
        Return m_palette.Count
    End Function

    Public Sub GetMaskColorAt(ByVal index As Integer, ByRef r As Object, ByRef g As Object, ByRef b As Object, ByRef transp As Object, ByRef name As Object)
        If index < 0 OrElse index >= m_palette.Count Then Return
        Dim c As Object() = m_palette(index)
        name = c(0) : r = c(1) : g = c(2) : b = c(3) : transp = c(4)
    End Sub

    Public Sub SetMaskColorAt(ByVal index As Integer, ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal transp As Integer, ByVal name As String)
        If index < 0 OrElse index >= m_palette.Count Then Return
        m_palette(index) = New Object() {name, r, g, b, transp}
        PaletteEdited()
    End Sub

    Public Sub AddMaskColor(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer, ByVal transp As Integer, ByVal name As String)
        m_palette.Add(New Object() {name, r, g, b, transp})
        PaletteEdited()
    End Sub

    Public Sub RemoveMaskColor(ByVal index As Integer)
        If index < 0 OrElse index >= m_palette.Count Then Return
        m_palette.RemoveAt(index)
        PaletteEdited()
    End Sub

    Private Sub PaletteEdited()
        m_dirty = True
        WritePalette(PaletteFilename)
        RaiseEvent OnPaletteChanged()
    End Sub

    ' A palette file: "MASKCOLOR {", one "name opacity r g b" line per colour, "}".
    Private Sub WritePalette(ByVal file As String)
        If file = "" Then Return
        Try
            Dim l As New List(Of String) From {"MASKCOLOR {"}
            For Each c As Object() In m_palette : l.Add(c(0) & " " & (100 - CInt(c(4))) & " " & c(1) & " " & c(2) & " " & c(3)) : Next
            l.Add("}")
            IO.File.WriteAllLines(file, l.ToArray())
        Catch
        End Try
    End Sub

    Private Sub ReadPalette(ByVal file As String)
        Dim l As New List(Of Object())
        For Each line As String In IO.File.ReadAllLines(file)
            Dim p As String() = line.Trim().Split(" "c)
            If p.Length = 5 AndAlso IsNumeric(p(1)) Then l.Add(New Object() {p(0), CInt(p(2)), CInt(p(3)), CInt(p(4)), 100 - CInt(p(1))})
        Next
        For i As Integer = 0 To l.Count - 1
            If i < m_palette.Count Then m_palette(i) = l(i) Else m_palette.Add(l(i))
        Next
    End Sub

    ' The current palette file (the project's Default.LMPAL, written from the current colours when missing).
    Public Property PaletteFilename() As String
        Get
            If m_paletteFile = "" AndAlso m_scnPath <> "" Then
                m_paletteFile = Path.Combine(m_scnPath, "Default.LMPAL")
                If Not IO.File.Exists(m_paletteFile) Then WritePalette(m_paletteFile)
            End If
            Return m_paletteFile
        End Get
        Set(ByVal value As String)
            m_paletteFile = value
            If IO.File.Exists(value) Then ReadPalette(value)
            m_dirty = True
            RaiseEvent OnPaletteChanged()
        End Set
    End Property

    ' A colour string is a palette colour's name, "ARGB:AARRGGBB" or "r, g, b"; alpha is 0 (clear) to 1 (opaque).
    Public Sub FindColorInPalette(ByVal colorstr As String, ByRef alpha As Double, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer)
        alpha = 1 : r = 0 : g = 0 : b = 0
        If colorstr Is Nothing Then Return
        Dim rgb As String() = colorstr.Split(","c)
        If rgb.Length = 3 AndAlso IsNumeric(rgb(0)) AndAlso IsNumeric(rgb(1)) AndAlso IsNumeric(rgb(2)) Then
            r = CInt(rgb(0)) : g = CInt(rgb(1)) : b = CInt(rgb(2))
            Return
        End If
        If colorstr.StartsWith("ARGB:", StringComparison.OrdinalIgnoreCase) AndAlso colorstr.Length >= 13 Then
            Dim v As Long = Convert.ToInt64(colorstr.Substring(5, 8), 16)
            alpha = ((v >> 24) And 255) / 255.0 : r = CInt((v >> 16) And 255) : g = CInt((v >> 8) And 255) : b = CInt(v And 255)
            Return
        End If
        For Each c As Object() In m_palette
            If String.Equals(CStr(c(0)), colorstr, StringComparison.OrdinalIgnoreCase) Then
                r = CInt(c(1)) : g = CInt(c(2)) : b = CInt(c(3)) : alpha = 1 - CInt(c(4)) / 100.0
                Return
            End If
        Next
    End Sub

    Public Sub GetCustomColors(ByRef colors As Object)
        colors = KernelSettings.CustomColors.Clone()
    End Sub

    Public Sub SetCustomColors(ByVal colors As Object)
        If colors Is Nothing Then Return
        Dim i As Integer = 0
        For Each c As Object In CType(colors, IEnumerable)
            If i < 16 Then KernelSettings.CustomColors(i) = CInt(c)
            i += 1
        Next
        KernelSettings.Save()
    End Sub

    Public Sub SetPipetteCursor()
        Cursor.Current = Cursors.Cross
    End Sub
#End Region

#Region "script, metatags, page title"
    Public Property LMScript() As String
        Get
            Return m_lmScript
        End Get
        Set(ByVal value As String)
            If value <> m_lmScript Then m_dirty = True
            m_lmScript = If(value, "")
        End Set
    End Property

    Public ReadOnly Property W3CScript() As String
        Get
            Return m_w3cScript
        End Get
    End Property

    Public Sub SaveScript(ByVal lm As String, ByVal w3c As String)
        m_lmScript = If(lm, "") : m_w3cScript = If(w3c, "") : m_dirty = True
    End Sub

    Public Function GetGlobalMetaTags() As String
        Return m_globalMeta
    End Function

    Public Sub SetGlobalMetaTags(ByVal tags As String)
        m_globalMeta = If(tags, "")
    End Sub

    Public Function GetCurrentTitlePage() As String
        Return CStr(m_page.GetProp("CaptionTitle", ""))
    End Function
#End Region

#Region "files and paths"
    Public Property ScnPath() As String Implements ILMKernel.ScnPath
        Get
            Return m_scnPath
        End Get
        Set(ByVal value As String)
            m_scnPath = If(value, "")
            If m_scnPath <> "" AndAlso Not m_scnPath.EndsWith(Path.DirectorySeparatorChar) AndAlso Not m_scnPath.EndsWith("\") Then m_scnPath &= Path.DirectorySeparatorChar
        End Set
    End Property

    Private Shared Function Norm(ByVal p As String) As String
        Return If(p, "").Replace("\"c, "/"c)
    End Function

    Public Function FileToRelatifPath(ByVal f As String) As String Implements ILMKernel.FileToRelatifPath
        If f Is Nothing Then Return ""
        If m_scnPath <> "" AndAlso Norm(f).StartsWith(Norm(m_scnPath), StringComparison.OrdinalIgnoreCase) Then Return f.Substring(m_scnPath.Length)
        Return f
    End Function

    ' Nonzero when every file is on the project's drive (or no project folder is known).
    Public Function ValidateOFNScnDrive(ByVal files As Object, Optional ByVal flag As Integer = 0) As Integer
        If m_scnPath = "" OrElse files Is Nothing Then Return 1
        Dim root As String = Path.GetPathRoot(m_scnPath)
        Dim list As IEnumerable = If(TypeOf files Is String, New String() {CStr(files)}, CType(files, IEnumerable))
        For Each f As Object In list
            If CStr(f) <> "" AndAlso Not String.Equals(Path.GetPathRoot(CStr(f)), root, StringComparison.OrdinalIgnoreCase) Then Return 0
        Next
        Return 1
    End Function

    Public Function GetOpenFileInitialDirectory(ByVal key As String, ByRef dir As String) As Boolean
        If KernelSettings.Folders.TryGetValue(key, dir) Then Return True
        dir = If(m_scnPath <> "", m_scnPath, Environment.GetFolderPath(Environment.SpecialFolder.Personal))
        Return False
    End Function

    Public Sub SetOpenFileInitialDirectory(ByVal key As String, ByVal pathOrFile As String)
        If String.IsNullOrEmpty(pathOrFile) Then Return
        KernelSettings.Folders(key) = If(Directory.Exists(pathOrFile), pathOrFile, Path.GetDirectoryName(pathOrFile))
        KernelSettings.Save()
    End Sub

    Public Sub GetCacheDir(ByRef dir As String)
        dir = Path.Combine(Path.GetTempPath(), "LMHypKernelCache")
        Directory.CreateDirectory(dir)
    End Sub

    ' The registry base key the program handed to CLMDocument.Initialise (which sets RegKeyBase); the stand-in's own
    ' for a kernel made without a document. GetRegKeyBase answers it ending with "\", as its callers add subkeys.
    Public Property RegKeyBase() As String = "Software\WebEditorStandIn\6.0\"

    Public Sub GetRegKeyBase(ByRef key As String)
        key = RegKeyBase & If(RegKeyBase.EndsWith("\"), "", "\")
    End Sub

    Public Sub GetAppliactionLanguage(ByRef lang As String)
        lang = Globalization.CultureInfo.CurrentUICulture.Name
        If lang = "" OrElse lang.Length < 5 Then lang = "en-US"
    End Sub

    Public Function IsApplicationOptionSet(ByVal name As String) As Integer
        Dim v As Object = Nothing
        If m_appData.TryGetValue(name, v) Then Return If(CStr(v) = "0" OrElse CStr(v) = "False", 0, 1)
        Return 1
    End Function

    Public Sub SetApplicationData(ByVal key As String, ByVal value As Object)
        m_appData(key) = value
    End Sub

    Public Sub SetDHTMLProjectPosition(ByVal mode As Integer, ByVal align As Integer, ByVal fill As Integer, ByVal zoom As Object) Implements ILMKernel.SetDHTMLProjectPosition
        m_appData("DHTMLPosition") = New Object() {mode, align, fill, zoom}
    End Sub

    Public Property LibraryURL() As String = ""

    Public Sub GetListEffectApp(ByRef ids As Object, ByRef names As Object)
        ids = New Integer() {0, 16, 17, 18, 19, 20, 21, 22, 24, 25, 26, 27, 30}
        names = New String() {"None", "Fade", "Dissolve", "Wipe left", "Wipe right", "Wipe up", "Wipe down", "Box in", "Box out", "Circle in", "Circle out", "Blinds", "Random"}
    End Sub

    Public Sub GetListGadget(ByRef ids As Object, ByRef names As Object)
        ids = New Integer() {1, 2, 3, 5, 6, 7, 8, 9, 10, 11, 12, 13}
        names = New String() {"Back", "Forward", "Print page", "Add to favorites", "Close window", "Home page", "Reload page", "Send page by e-mail", "Set as home page", "Full screen", "Stop sounds", "Play sounds"}
    End Sub

    Public Sub DrawEffectApp(ByVal hwnd As Object, ByVal id As Integer, ByVal frame As Integer)
    End Sub
    Public Sub Help(ByVal topic As Integer) Implements ILMKernel.Help
    End Sub
    Public Sub PrintClick()
    End Sub
    Public Sub LocationChange() Implements ILMKernel.LocationChange
    End Sub
    Public Sub UpdateWindows()
    End Sub
#End Region

#Region "page files"
    Public Function GetCurrentPageFilename() As String
        Return m_pageFile
    End Function

    Public Sub SetCurrentPageFilename(ByVal filename As String)
        m_pageFile = If(filename, "")
        m_page.SetProp("Filename", m_pageFile)
    End Sub

    ' 1 when the page may be used as saved. With unsaved changes the user is asked: Yes saves them, No leaves them
    ' unsaved, Cancel answers 0.
    Public Function IsSave() As Integer
        If Not m_dirty OrElse m_pageFile = "" Then Return 1
        Select Case MessageBox.Show("Save the changes to " & Path.GetFileName(m_pageFile) & "?", "", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            Case DialogResult.Yes : SaveClick()
            Case DialogResult.Cancel : Return 0
        End Select
        Return 1
    End Function

    Public Sub SaveClick()
        If m_pageFile = "" Then Return
        SavePage(m_pageFile)
        RaiseEvent OnPageSave()
    End Sub

    Public Sub ReLoadPage()
        If m_pageFile <> "" AndAlso IO.File.Exists(m_pageFile) Then LoadPage(m_pageFile) Else RaiseEvent OnPageChange()
    End Sub

    Public Sub ClearLoadedFile()
        NewPage("")
        RaiseEvent OnPageChange()
    End Sub

    Public Sub SavePage(ByVal filename As String)
        m_page.SetProp("Filename", filename)
        Dim pal As New XElement("palette", New XAttribute("file", m_paletteFile))
        For Each c As Object() In m_palette
            pal.Add(New XElement("color", New XAttribute("name", c(0)), New XAttribute("r", c(1)), New XAttribute("g", c(2)), New XAttribute("b", c(3)), New XAttribute("t", c(4))))
        Next
        Dim objs As New XElement("objects")
        For Each o As CLMObject In m_objects : objs.Add(o.SaveXml()) : Next
        ' The page's title, as the program's page lists read it: the line after "PAGE {" ("NULL" for none).
        Dim title As String = CStr(m_page.GetProp("CaptionTitle", ""))
        Dim doc As New XElement("lmpage", New XComment(vbLf & "PAGE {" & vbLf & If(title = "", "NULL", title) & vbLf & "}" & vbLf), New XElement("page", m_page.SaveXml()), objs,
            New XElement("lmscript", m_lmScript), New XElement("w3cscript", m_w3cScript), pal)
        Dim dir As String = Path.GetDirectoryName(Path.GetFullPath(filename))
        If dir <> "" Then Directory.CreateDirectory(dir)
        doc.Save(filename)
        m_pageFile = filename
        m_dirty = False
    End Sub

    Public Sub LoadPage(ByVal filename As String)
        If m_scnPath = "" AndAlso filename <> "" Then ScnPath = Path.GetDirectoryName(Path.GetFullPath(filename))
        NewPage(filename)
        If IO.File.Exists(filename) Then
            Dim doc As XElement = XElement.Load(filename)
            m_page.LoadXml(doc.Element("page").Element("object"))
            m_page.Kind = "LMPAGE"
            For Each e As XElement In doc.Element("objects").Elements("object")
                Dim t As System.Type = System.Type.GetType(CStr(e.Attribute("class")), False)
                Dim o As CLMObject = If(t Is Nothing, CreateKindObject(CStr(e.Attribute("kind"))), CType(Activator.CreateInstance(t), CLMObject))
                o.LoadXml(e)
                Attach(o)
            Next
            m_lmScript = CStr(doc.Element("lmscript")) : m_w3cScript = CStr(doc.Element("w3cscript"))
            Dim pal As XElement = doc.Element("palette")
            If pal IsNot Nothing Then
                m_paletteFile = CStr(pal.Attribute("file"))
                m_palette.Clear()
                For Each c As XElement In pal.Elements("color")
                    m_palette.Add(New Object() {CStr(c.Attribute("name")), CInt(c.Attribute("r")), CInt(c.Attribute("g")), CInt(c.Attribute("b")), CInt(c.Attribute("t"))})
                Next
            End If
            m_page.SetProp("Filename", filename)
        End If
        m_dirty = False
        RaiseEvent OnPageChange()
        RaiseEvent OnElementSelectionChange()
    End Sub
#End Region
End Class

' Per-user settings of the engine (custom colours, open-file folders), kept in an XML file under the user's profile.
Friend Class KernelSettings
    Public Shared CustomColors(15) As Integer
    Public Shared Folders As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly FileName As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "LMHypKernelWrp6", "settings.xml")

    Shared Sub New()
        For i As Integer = 0 To 15 : CustomColors(i) = &HFFFFFF : Next
        Try
            If Not IO.File.Exists(FileName) Then Return
            Dim x As XElement = XElement.Load(FileName)
            Dim i As Integer = 0
            For Each c As XElement In x.Elements("color")
                If i < 16 Then CustomColors(i) = CInt(c.Value)
                i += 1
            Next
            For Each f As XElement In x.Elements("folder") : Folders(CStr(f.Attribute("key"))) = f.Value : Next
        Catch
        End Try
    End Sub

    Public Shared Sub Save()
        Try
            Dim x As New XElement("settings")
            For Each c As Integer In CustomColors : x.Add(New XElement("color", c)) : Next
            For Each kv As KeyValuePair(Of String, String) In Folders : x.Add(New XElement("folder", New XAttribute("key", kv.Key), kv.Value)) : Next
            Directory.CreateDirectory(Path.GetDirectoryName(FileName))
            x.Save(FileName)
        Catch
        End Try
    End Sub
End Class
