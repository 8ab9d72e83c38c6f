' Lets the user edit, for one object, the script actions attached to each of its events. Init
' takes the kernel from the object and loads the kernel's object names into both a hidden name
' list and the checkable element list, then fills the events combo. It then reads the existing
' actions from script functions named object name, subset, "_" and event name, and shows each
' action as a line "Event : Object.Action". Checking elements offers the action descriptions the
' checked objects share, and adding an action writes one line per checked object. SaveToObject
' parses those lines back into groups per event and writes each group into its function, so Init
' must run before any other member.
Option Strict Off
Option Explicit On 
Imports Microsoft.VisualBasic
Imports System


Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports LMUtilRes6.LMUtil
Imports MellaRex.LMWebCreatorKernel
Imports LMScriptParserPrj


Public Class UCEventAction2
    Inherits System.Windows.Forms.UserControl


    ''' <summary>
    ''' Groups one event name with the "Object.Action" strings for its script function;
    ''' ListObjectAction stays Nothing when the event has no actions.
    ''' </summary>
    Public Class EventObjectAction
        Public EventName As String
        Public ListObjectAction() As String
    End Class

    Private m_kernel As CLMKernel
    Private m_object As CLMObject
    ''' <summary>
    ''' Never displayed; it holds the kernel's object names so that ObjectRenamed can find the old
    ''' name by exact match.
    ''' </summary>
    Private m_names As ListBox = New ListBox

    Private m_subset As String

    ''' <summary>
    ''' Bitmap handles filled by GetListObjectNameFull, indexed in parallel with the name list, so
    ''' m_hbitmaps(i) belongs to ListOf(i) in Init.
    ''' </summary>
    Private m_hbitmaps() As Integer

    Public m_ListEventsName() As String
    Public m_ListEventsDescription() As String


    Private m_scriptparser As CLMScriptParser = New CLMScriptParser

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' True as soon as at least one event-action line is listed; declared without a type, so it
    ''' returns Object under Option Strict Off.
    ''' </summary>
    Public ReadOnly Property IsDoingSomething()
        Get
            IsDoingSomething = (lbEventAction.Items.Count > 0)
        End Get
    End Property
    ''' <summary>
    ''' Commits the pending choice only when the add button is enabled, that is, when the handlers
    ''' below found an event, an element and an action selected.
    ''' </summary>
    Public Sub NotifyOK()
        If ButAddAction.Enabled Then
            AddEventActionToList()
        End If
    End Sub
    ''' <summary>
    ''' Renames in three places: the hidden name list, the element list, and every action line whose
    ''' object part equals the old name. For example, with lastObjectName "Btn1" and objname "Btn2",
    ''' "Click : Btn1.Show" becomes "Click : Btn2.Show". The split uses the first colon and then the
    ''' first dot, so an action name containing dots keeps its remainder intact. The rewritten line
    ''' is rebuilt with single spaces around the colon.
    ''' </summary>
    Public Sub ObjectRenamed(ByVal objname As String, ByVal lastObjectName As String)
        Dim i As Integer
        Dim pos As Integer
        Dim eventname As String
        Dim objectaction As String
        Dim objectname As String
        Dim actionname As String
        Dim dotpos As Integer
        Dim full As String
        pos = m_names.FindStringExact(lastObjectName)
        If pos >= 0 Then
            m_names.Items(pos) = objname
            lbElements.Refresh()
        End If
        For i = 0 To lbElements.Items.Count - 1
            If lbElements.GetNameItem(i) = lastObjectName Then lbElements.SetNameItem(i, objname)
        Next

        For i = 0 To lbEventAction.Items.Count - 1
            full = lbEventAction.Items(i)
            pos = InStr(1, full, ":", CompareMethod.Text)
            If pos > 0 Then
                eventname = LTrim(RTrim(Mid(full, 1, pos - 1)))
                objectaction = LTrim(RTrim(Mid(full, pos + 1, Len(full) - pos)))
                dotpos = InStr(1, objectaction, ".", CompareMethod.Text)
                If dotpos > 0 Then
                    objectname = LTrim(RTrim(Mid(objectaction, 1, dotpos - 1)))
                    actionname = LTrim(RTrim(Mid(objectaction, dotpos + 1, Len(objectaction) - dotpos)))
                    If objectname = lastObjectName Then
                        full = eventname & " : " & objname & "." & actionname
                        lbEventAction.Items(i) = full
                    End If
                End If
            End If
        Next
    End Sub

    Public Function Init(ByVal _object As Object, ByVal _subset As String, ByVal _ListEventsName() As String, ByVal _ListEventsDescription() As String)
        m_object = _object
        m_subset = _subset
        m_ListEventsName = _ListEventsName
        m_ListEventsDescription = _ListEventsDescription

        m_object.GetKernel(m_kernel)


        Dim i As Integer
        Dim ListOf() As String
        Dim ListOfIndent() As Integer
        Dim ListBitmapState() As Integer

        Dim size
        ' If the kernel call throws, the error is swallowed and ListOf stays Nothing, so both name
        ' lists stay empty. The bitmap width and height are the item height minus 2.
        Try
            size = lbElements.ItemHeight - 2
            m_kernel.GetListObjectNameFull(ListOf, ListOfIndent, ListBitmapState, m_hbitmaps, size, size)
        Catch ex As Exception
        End Try

        If Not (ListOf Is Nothing) Then
            For i = 0 To UBound(ListOf)
                m_names.Items.Add(ListOf(i))
            Next i
        End If


        'Fill event list
        cbEAEvents.BeginUpdate()
        ' The events combo is filled from descriptions, but its SelectedIndex is later used to
        ' index m_ListEventsName. Both arrays must therefore be non-Nothing and in the same order.
        For i = 0 To UBound(m_ListEventsDescription)
            cbEAEvents.Items.Add(m_ListEventsDescription(i))
        Next i
        cbEAEvents.EndUpdate()

        lbElements.BeginUpdate()
        ''fill Elements list
        Dim tmpobj As CLMObject
        If Not (ListOf Is Nothing) Then
            ' Walks the names in reverse order, keeping index i shared with m_hbitmaps; names the
            ' kernel cannot resolve to an object are skipped.
            For i = UBound(ListOf) To 0 Step -1
                m_kernel.GetObjectFromName(ListOf(i), tmpobj)
                If Not tmpobj Is Nothing Then

                    Dim objectinfo As String
                    objectinfo = tmpobj.Info
                    lbElements.Add(ListOf(i), objectinfo, 0, m_hbitmaps(i))
                End If
            Next
        End If

        lbElements.EndUpdate()


        Dim _actionname As String

        lbEventAction.Items.Clear()
        lbEventAction.BeginUpdate()
        Dim f_name As String
        Dim ListOfActionsFunction() As String
        Dim idx As Long
        For i = 0 To UBound(m_ListEventsName)
            ' For example, object "Form1", subset "Main" and event "Click" give the function
            ' "Form1Main_Click"; SaveToObject builds the same name when writing.
            f_name = m_object.ObjectName & m_subset & "_" & m_ListEventsName(i)
            m_scriptparser.GetEventActionInFunction(m_kernel.LMScript, f_name, ListOfActionsFunction)

            If Not (ListOfActionsFunction Is Nothing) Then
                For idx = 0 To UBound(ListOfActionsFunction)
                    _actionname = m_ListEventsName(i) & " : " & ListOfActionsFunction(idx)
                    lbEventAction.Items.Add(_actionname)
                Next
            End If
        Next i

        lbEventAction.EndUpdate()

    End Function

    ''' <summary>
    ''' Appends objectaction to the group whose EventName equals fctname, or creates a new group at
    ''' the end when none matches. Passing Nothing only ensures that the group exists. The array is
    ''' ByRef because ReDim Preserve replaces it, and the caller must see the new array.
    ''' </summary>
    Public Sub AddEventObjectAction(ByRef ListEventObjectAction() As EventObjectAction, ByRef fctname As String, ByRef objectaction As String)
        Dim i As Integer
        Dim pos As Integer

        If Not (ListEventObjectAction Is Nothing) Then

            For i = 0 To UBound(ListEventObjectAction)
                If ListEventObjectAction(i).EventName = fctname Then
                    pos = 0
                    If Not (ListEventObjectAction(i).ListObjectAction Is Nothing) Then
                        pos = UBound(ListEventObjectAction(i).ListObjectAction) + 1
                    End If
                    If Not objectaction Is Nothing Then
                        ReDim Preserve ListEventObjectAction(i).ListObjectAction(pos)
                        ListEventObjectAction(i).ListObjectAction(pos) = objectaction
                    End If
                    Exit Sub
                End If
            Next i
        End If

        pos = 0
        If Not (ListEventObjectAction Is Nothing) Then
            pos = UBound(ListEventObjectAction) + 1
        End If
        ReDim Preserve ListEventObjectAction(pos)
        ListEventObjectAction(pos) = New EventObjectAction
        ListEventObjectAction(pos).EventName = fctname
        If Not objectaction Is Nothing Then
            ReDim Preserve ListEventObjectAction(pos).ListObjectAction(0)
            ListEventObjectAction(pos).ListObjectAction(0) = objectaction
        End If
    End Sub

    Private Sub cbEAEvents_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEAEvents.SelectedIndexChanged
        ' Enabling here tests lbElements.SelectedIndex, while the check handler below tests the
        ' number of checked items.
        If (cbEAEvents.SelectedIndex >= 0) And (lbElements.SelectedIndex >= 0) And (cbEAActions.SelectedIndex >= 0) Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Clearing cbEAActions resets its SelectedIndex to -1, so the test just after always disables
    ''' the add button until an action is chosen again.
    ''' </summary>
    Private Sub lbElements_CheckedItemsChanged(ByVal index As Integer, ByVal newval As Integer) Handles lbElements.CheckedItemsChanged
        Dim count As Integer = lbElements.CheckedItemsCount()

        cbEAActions.Items.Clear()

        If cbEAEvents.SelectedIndex >= 0 And count > 0 And cbEAActions.SelectedIndex >= 0 Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If

        If count = 0 Then
            Exit Sub
        End If

        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim objects(count - 1) As CLMObject

        Dim objectname As String
        Dim action() As String
        Dim acttitleALL() As String
        Dim actcount() As Integer
        Dim finded As Boolean

        ' Counts how many times each description appears across the checked objects. For example,
        ' if object A has "Show" and "Hide" and object B has "Show", the tallies are Show=2 and
        ' Hide=1. With count=2, only "Show" is offered.
        For i = 0 To count - 1
            objectname = lbElements.GetCheckedItem(i)
            m_kernel.GetObjectFromName(objectname, objects(i))
            action = Nothing
            If Not objects(i) Is Nothing Then
                objects(i).GetActionsDescription(action)
            End If
            If Not action Is Nothing Then
                For j = 0 To UBound(action)
                    finded = False
                    If Not acttitleALL Is Nothing Then
                        For k = 0 To UBound(acttitleALL)
                            If acttitleALL(k) = action(j) Then
                                actcount(k) += 1
                                finded = True
                                Exit For
                            End If
                        Next
                    End If
                    If Not finded Then
                        If acttitleALL Is Nothing Then
                            ReDim acttitleALL(0)
                            ReDim actcount(0)
                        Else
                            ReDim Preserve acttitleALL(UBound(acttitleALL) + 1)
                            ReDim Preserve actcount(UBound(actcount) + 1)
                        End If
                        acttitleALL(UBound(acttitleALL)) = action(j)
                        actcount(UBound(actcount)) = 1
                    End If
                Next
            End If
        Next
        If acttitleALL Is Nothing Then
            Exit Sub
        End If

        cbEAActions.BeginUpdate()
        For j = 0 To UBound(acttitleALL)
            If actcount(j) = count Then
                cbEAActions.Items.Add(acttitleALL(j))
            End If
        Next
        cbEAActions.EndUpdate()

    End Sub

    Private Sub cbEAActions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbEAActions.SelectedIndexChanged
        If (cbEAEvents.SelectedIndex >= 0) And (lbElements.SelectedIndex >= 0) And (cbEAActions.SelectedIndex >= 0) Then
            ButAddAction.Enabled = True
        Else
            ButAddAction.Enabled = False
        End If
    End Sub

    Private Sub lbEventAction_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbEventAction.SelectedIndexChanged
        If lbEventAction.SelectedIndex >= 0 Then
            ButRemoveAction.Enabled = True
        Else
            ButRemoveAction.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes one line per checked object, using the selected event name and that object's action
    ''' name. It stops at the first object that cannot be resolved or has no names or descriptions,
    ''' and lines already added stay in the list. It then clears all checks and selections for the
    ''' next entry.
    ''' </summary>
    Private Sub AddEventActionToList()

        Dim i As Integer
        Dim actionname() As String
        Dim actiondesc() As String
        Dim actidx As Integer
        Dim _lbea As String
        Dim object_ As CLMObject
        Dim eventname As String
        For i = 0 To (lbElements.CheckedItemsCount()) - 1

            ' Despite its name, this variable holds the checked object's name.
            eventname = lbElements.GetCheckedItem(i)
            m_kernel.GetObjectFromName(eventname, object_)
            If object_ Is Nothing Then
                Exit Sub
            End If

            object_.GetActionsName(actionname)
            object_.GetActionsDescription(actiondesc)

            If actionname Is Nothing Or actiondesc Is Nothing Then Exit Sub

            ' The selected action description is looked up in this object's own descriptions, and
            ' the name at the same position is used. This relies on each object's names having the
            ' same order as its descriptions.
            actidx = Array.IndexOf(actiondesc, CStr(cbEAActions.SelectedItem))
            ' Array.IndexOf returns -1 when this object has no matching description, and the
            ' action name is read at that index.
            _lbea = m_ListEventsName(cbEAEvents.SelectedIndex) & " : " & object_.ObjectName & "." & actionname(actidx)

            lbEventAction.Items.Add(_lbea)
        Next i

        lbElements.BeginUpdate()
        For i = 0 To lbElements.Items.Count - 1
            lbElements.SetItemChecked(i, False)
        Next i
        cbEAEvents.SelectedIndex = -1
        lbElements.EndUpdate()
        lbElements.SelectedIndex = -1
        cbEAActions.SelectedIndex = -1
    End Sub

    Private Sub ButRemoveAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRemoveAction.Click
        ' RemoveAt relies on ButRemoveAction being enabled only while a line is selected.
        lbEventAction.Items.RemoveAt(lbEventAction.SelectedIndex)
    End Sub

    Private Sub ButAddAction_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAddAction.Click
        AddEventActionToList()
    End Sub

    ''' <summary>
    ''' Seeds an empty group for every known event, so an event whose lines were all removed still
    ''' has its function rewritten with no actions. Each line is then split at its first colon:
    ''' "Click : Btn2.Show" adds "Btn2.Show" to group "Click". A line whose event is not in
    ''' m_ListEventsName starts a new group and is written too.
    ''' </summary>
    Public Sub SaveToObject()
        Dim i As Integer
        If m_ListEventsName Is Nothing Then
            Exit Sub
        End If
        Dim ListEventObjectAction() As EventObjectAction
        For i = 0 To UBound(m_ListEventsName)
            AddEventObjectAction(ListEventObjectAction, m_ListEventsName(i), Nothing)
        Next

        Dim full As String
        Dim eventname As String
        Dim actionname As String
        Dim pos As Integer

        For i = 0 To lbEventAction.Items.Count - 1
            full = lbEventAction.Items(i)
            pos = InStr(1, full, ":", CompareMethod.Text)
            If pos > 0 Then
                eventname = LTrim(RTrim(Mid(full, 1, pos - 1)))
                actionname = LTrim(RTrim(Mid(full, pos + 1, Len(full) - pos)))
                AddEventObjectAction(ListEventObjectAction, eventname, actionname)
            End If
        Next i

        Dim f_name
        If Not (ListEventObjectAction Is Nothing) Then

            For i = 0 To UBound(ListEventObjectAction)
                f_name = m_object.ObjectName & m_subset & "_" & ListEventObjectAction(i).EventName
                ' Makes one call per group, including groups with no actions; the function name is
                ' built exactly as in Init.
                m_scriptparser.SetEventActionInFunction(m_kernel.LMScript, f_name, ListEventObjectAction(i).ListObjectAction, m_kernel.LMScript)
            Next
        End If
    End Sub
End Class
