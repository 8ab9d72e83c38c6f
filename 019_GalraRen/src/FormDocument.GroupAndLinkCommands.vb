' Implements the document form's commands for grouping selected objects, editing page and project
' metadata, regenerating objects and following links to pages. Several handlers call into m_kernel
' and then refresh the elements toolbar through m_formapp so its lists and selection reflect the
' change. The kernel's current selection is the shared state: adding to a group reads it, creating
' a group saves and restores it around the creation, and following a link reads its first name.
Imports LMHypPageWRP6
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6

Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form


#Region "Public members"
#End Region

#Region "Private members"
#End Region

    ''' <summary>
    ''' Adds selected objects to the group held in the clicked command's UserData. It skips objects
    ''' already in that group, groups themselves, and the object named by the first entry of
    ''' GetListObjectName. The adds are bracketed by UndoPropertyMarkBegin and UndoPropertyMarkEnd.
    ''' </summary>
    Public Sub AddGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim item As C1.Win.C1Command.C1Command = CType(sender, C1.Win.C1Command.C1Command)
        Dim group As CLMGroup = item.UserData

        If m_kernel.GetNSelect = 0 Then Exit Sub

        Dim i As Integer
        Dim listsel() As Object
        Dim action As String
        Dim obj As CLMObject

        m_kernel.GetListObjectName(listsel)
        If listsel Is Nothing Then Exit Sub
        ' The first object name is kept as action so that object is left out below.
        action = listsel(0)

        m_kernel.GetListNameSelect(listsel)
        If listsel Is Nothing Then Exit Sub

        m_kernel.UndoPropertyMarkBegin()

        ' Walks from the last selected name down to the first; with three names it visits indices
        ' 2, 1, 0.
        For i = UBound(listsel) To 0 Step -1
            m_kernel.GetObjectFromName(listsel(i), obj)
            If obj IsNot Nothing Then
                If obj.GroupName <> group.ObjectName Then
                    If Not obj.IsGroup Then
                        If obj.ObjectName <> action Then
                            group.AddObject(obj.ObjectName)
                        End If
                    End If
                End If
            End If
        Next

        m_kernel.UndoPropertyMarkEnd()
        m_formapp.m_FormToolbarElements.RefreshList()
    End Sub

    ''' <summary>
    ''' Uses the same filters as AddGroup_Click except group membership. It returns True at the
    ''' first selected non-group object other than the excluded first name, so the command can be
    ''' enabled even when every such object is already in the target group.
    ''' </summary>
    Public Function AddGroupEnabled() As Boolean
        If m_kernel.GetNSelect = 0 Then Return False

        Dim i As Integer
        Dim listsel() As Object
        Dim action As String
        Dim obj As CLMObject

        m_kernel.GetListObjectName(listsel)
        If listsel Is Nothing Then Return False
        action = listsel(0)

        m_kernel.GetListNameSelect(listsel)
        If listsel Is Nothing Then Return False

        For i = 0 To UBound(listsel)
            m_kernel.GetObjectFromName(listsel(i), obj)
            If obj IsNot Nothing Then
                If Not obj.IsGroup Then
                    If obj.ObjectName <> action Then
                        Return True
                    End If
                End If
            End If
        Next

        Return False
    End Function

    ''' <summary>
    ''' Creates a group, stores it on the command's UserData and reuses AddGroup_Click. The
    ''' selection is captured before AddObject and restored afterwards, so the new group receives
    ''' the objects selected before it was created.
    ''' </summary>
    Public Sub C1CmdNewGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        Dim listsel() As String
        m_kernel.GetListNameSelect(listsel)

        Dim s_newname As String
        s_newname = m_kernel.AddObject("LMGRP")

        Dim item As C1.Win.C1Command.C1Command = CType(sender, C1.Win.C1Command.C1Command)

        Dim newobj As CLMObject
        m_kernel.GetObjectFromName(s_newname, newobj)

        item.UserData = newobj

        m_kernel.SetListNameSelect(listsel)
        AddGroup_Click(item, Nothing)
    End Sub

    ''' <summary>
    ''' Creates a group with no members, then reloads the page list, object list and both selection
    ''' views.
    ''' </summary>
    Public Sub C1CmdGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdGroup.Click
        m_kernel.AddObject("LMGRP")

        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        m_kernel.ElementsModifyClick()
        Me.UpdateCaptionTitle()
    End Sub

    Public Sub C1CmdMetaPage_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMetaPage.Click
        m_kernel.PageMetatag()

        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        Me.UpdateCaptionTitle()
    End Sub

    Public Sub C1CmdMetaProject_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMetaProject.Click
        Me.ShowProjectProps(2L)
    End Sub

    Public Sub MenuItemPageProperties()
        m_kernel.PageModifyClick()
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        Me.UpdateCaptionTitle()
    End Sub

    ''' <summary>
    ''' Regenerates only selected objects whose SupportsRegenerate is True, then repaints panelPlay.
    ''' Without a selection it does nothing.
    ''' </summary>
    Public Sub C1CmdRefreshObjects_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRefreshObjects.Click
        Dim listsel() As Object
        Dim obj As CLMObject
        Dim i As Integer

        m_kernel.GetListNameSelect(listsel)
        If listsel Is Nothing Then
            Exit Sub
        End If

        For i = 0 To UBound(listsel)
            m_kernel.GetObjectFromName(listsel(i), obj)
            If obj IsNot Nothing Then
                If obj.SupportsRegenerate Then
                    obj.ReGenerate()
                End If
            End If
        Next

        Me.panelPlay.Refresh()
    End Sub

    ''' <summary>
    ''' Toolbar colors are refreshed before all objects are regenerated.
    ''' </summary>
    Private Sub OnPaletteChanged()
        m_formapp.m_FormToolbarElements.RefreshColors()
        m_kernel.RegenerateObjects()
    End Sub

    Private Sub panelPlay_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles panelPlay.DoubleClick
        MsgBox("panelPlay_DoubleClick")
    End Sub

    ''' <summary>
    ''' A pending menuright_link takes priority and is cleared after use, so it is followed once.
    ''' Otherwise the first selected object's branch 0 LinkTo is followed, but only if that object
    ''' has a default link.
    ''' </summary>
    Public Sub C1CmdFollowLink_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFollowLink.Click
        If menuright_link Is Nothing Then
            Dim listsel() As String
            m_kernel.GetListNameSelect(listsel)
            If listsel Is Nothing Then
                Exit Sub
            End If
            If listsel(0) = "" Then
                Exit Sub
            End If
            Dim obj As CLMObject
            m_kernel.GetObjectFromName(listsel(0), obj)
            If obj Is Nothing Then
                Exit Sub
            End If
            If Not obj.HaveDefaultLink Then Exit Sub

            Dim branch As CLMBranch
            obj.GetBranch(0, branch)
            FollowLink(branch.LinkTo)
        Else
            FollowLink(menuright_link)
            menuright_link = Nothing
        End If
    End Sub

    Public Sub FollowLink(ByVal link As String)
        ' Only links ending in .PAG, compared case-insensitively, switch the page; any other link
        ' is ignored.
        If Not link.ToUpper.EndsWith(".PAG") Then Exit Sub
        m_formapp.m_FormToolbarElements.SwitchToPage(link)
    End Sub
End Class
