' Handles the document form's group commands and translates its menu texts. The group handlers
' share one pattern: they read the selected object names from the kernel and resolve each name to
' an object with GetObjectFromName. Removing groups and removing objects from groups happen
' between UndoPropertyMarkBegin and UndoPropertyMarkEnd, and afterwards the toolbar elements list
' is refreshed so it matches the changed objects. GroupSelected and GroupedObjectSelected report
' on the current selection, and PopulateGroupMenu rebuilds the submenu that lists the document's
' groups. LocalizeMenu walks the menu tree and sets each known command's text from the resource
' manager. Option Strict Off is required here because some calls, such as RemoveObject on a group
' and the CommandLinks access in LocalizeMenu, are resolved late-bound at run time.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility
Imports C1.Win.C1Command
Imports System.Resources
Imports LMConst6
Imports LMCommun6
Imports LMControl6
Imports LMStruct6
Imports LMKernelConst6
Imports LMPreferencesStruct6
Imports MellaRex.CLMWebCreatorAppKernel
Imports LMHypKernelWrp6
Imports System.Windows.Forms

Imports System.Text

Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form


    '???????????????????????????????????????????????????????????????????
	' tabEdit
	' Date : 09/11/2008
	'???????????????????????????????????????????????????????????????????
	
	Private Sub tabEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tabEdit.Click
		'----- Unselect all objects
		CType(m_kernel, ILMKernel).UnSelectAll()
	End Sub
	
	


	' RemoveGroup_Click
	' Date : 02/09/2009
	' Remove group
	'??????????????????????????????????????????????????????????????????
	
	Public Sub C1CmdRemoveGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRemoveGroup.Click
		' Nothing is selected, so there is nothing to delete and no undo step is opened.
		If CType(m_kernel, ILMKernel).GetNSelect = 0 Then Exit Sub
		
		Dim i As Integer
		Dim listeSel() As Object
		Dim Obj As CLMObject
		CType(m_kernel, ILMKernel).GetListNameSelect(listeSel)
		' Both early exits come before UndoPropertyMarkBegin, so the begin and end marks are
		' always called as a pair and no undo step is left open.
		If listeSel Is Nothing Then Exit Sub
		
		' Every deletion in the loop falls inside one begin/end pair, so all the groups removed by
		' one click form a single undo step.
		CType(m_kernel, ILMKernel).UndoPropertyMarkBegin()

		For i = 0 To UBound(listeSel)
			Call CType(m_kernel, ILMKernel).GetObjectFromName(CStr(listeSel(i)), Obj)
			If Not (Obj Is Nothing) Then
				' Only selected objects that are groups themselves are deleted, looked up by their
				' own ObjectName. Selected objects that are not groups are skipped.
				If Obj.IsGroup Then
					CType(m_kernel, ILMKernel).DeleteOneSelectObjets(Obj.ObjectName)
				End If
			End If
		Next 

		CType(m_kernel, ILMKernel).UndoPropertyMarkEnd()
		' The toolbar elements list is rebuilt after the undo step closes, so removed groups no
		' longer show in it.
		m_formapp.m_FormToolbarElements.RefreshList()
	End Sub

	'UPGRADE_NOTE: Le paramètre 'sender' de C1CmdRemoveFromGroup_Click a été mis à niveau vers 'ByVal sender as Object'. Cliquez ici pour en savoir plus : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="702D4684-4FEE-4512-B89A-7EA6ADB2C436"'
	'UPGRADE_NOTE: Le paramètre 'e' de C1CmdRemoveFromGroup_Click a été mis à niveau vers 'ByVal e as C1.Win.C1Command.ClickEventArgs'. Cliquez ici pour en savoir plus : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="702D4684-4FEE-4512-B89A-7EA6ADB2C436"'
	' RemoveFromGroup_Click
	' Date : 02/09/2009
	' remove object from group
	'??????????????????????????????????????????????????????????????????
	Public Sub C1CmdRemoveFromGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRemoveFromGroup.Click
		' Nothing is selected, so the handler returns before any undo step is opened.
		If CType(m_kernel, ILMKernel).GetNSelect = 0 Then Exit Sub
		
		Dim i As Integer
		Dim listeSel() As Object
		Dim selObj As CLMObject
		Dim group As CLMObject
		CType(m_kernel, ILMKernel).GetListNameSelect(listeSel)
		If listeSel Is Nothing Then Exit Sub
		
		' All the removals in the loop are placed inside one begin/end pair, so they can be undone
		' as one step.
		CType(m_kernel, ILMKernel).UndoPropertyMarkBegin()

		For i = 0 To UBound(listeSel)
			Call CType(m_kernel, ILMKernel).GetObjectFromName(CStr(listeSel(i)), selObj)
			If Not (selObj Is Nothing) Then
				' An empty GroupName means the object is not in any group, so no group lookup is
				' done for it.
				If selObj.GroupName <> "" Then
					Call CType(m_kernel, ILMKernel).GetObjectFromName(selObj.GroupName, group)
					If Not (group Is Nothing) Then
						' A locked group keeps its members. The selected object is skipped without
						' any message, and the loop goes on with the next name.
						If Not group.IsLock Then
							'UPGRADE_WARNING: Couldn't resolve default property of object group.RemoveObject(). Cliquez ici pour en savoir plus : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							'UPGRADE_WARNING: Couldn't resolve default property of object selObj.ObjectName. Cliquez ici pour en savoir plus : 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
							CObj(group).RemoveObject(selObj.ObjectName)
						End If
					End If
				End If
			End If
		Next 
		
		CType(m_kernel, ILMKernel).UndoPropertyMarkEnd()
		' The list is refreshed so its entries show the objects' new group membership.
		m_formapp.m_FormToolbarElements.RefreshList()
	End Sub
	
	''' <summary>
	''' Linear search that returns True at the first entry equal to elem and False when no entry
	''' matches. The list must be an allocated array, because UBound fails on Nothing.
	''' </summary>
	Public Function IsInList(ByVal list() As String, ByVal elem As String) As Boolean
		Dim i As Object
		For i = 0 To UBound(list)
			If list(i) = elem Then
				Return True
			End If
		Next 
		Return False
	End Function
	
	
	''' <summary>
	''' Adds the direct children of every selected group to the selection. Names already in the
	''' selection are not added again.
	''' </summary>
	Public Sub C1CmdGroupSelectAll_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdGroupSelectAll.Click
		Dim i, n As Integer
		Dim max As Object
		Dim listeSel() As String
		Dim Obj As CLMObject
		Dim gchilds() As String
		
		' An empty selection leaves listeSel unset, and UBound below needs listeSel to be filled.
		CType(m_kernel, ILMKernel).GetListNameSelect(listeSel)
		If listeSel Is Nothing Then Exit Sub
		
		' n is the next free index in listeSel. max holds the original upper bound, so only the
		' groups that were selected at the start are expanded. Children appended during the loop
		' are never expanded, even when they are groups themselves.
		n = UBound(listeSel) + 1
		max = UBound(listeSel)
		For i = 0 To CInt(max)
			Call CType(m_kernel, ILMKernel).GetObjectFromName(listeSel(i), Obj)
			If Not (Obj Is Nothing) Then
				If Obj.IsGroup Then
					Call Obj.GroupGetChildsName(gchilds)
					Dim j As Object
					' Example: the selection is {"A","G"} and G has the children {"x","A"}. Then
					' n=2 and max=1. For i=1, x is missing, so listeSel grows to index 2,
					' listeSel(2)="x" and n becomes 3. A is already present and is skipped. The
					' result is {"A","G","x"}.
					For j = 0 To UBound(gchilds)
						' IsInList checks against the growing list, so a child shared by two
						' selected groups is added only once.
						If Not IsInList(listeSel, gchilds(j)) Then
							' ReDim Preserve listeSel(n) extends the array by exactly one slot and
							' keeps the existing names, so the new child goes at index n.
							ReDim Preserve listeSel(n)
							listeSel(n) = gchilds(j)
							n = n + 1
						End If
					Next j
				End If
			End If
		Next 

		' The expanded list replaces the kernel's selection in one call.
		CType(m_kernel, ILMKernel).SetListNameSelect(listeSel)
	End Sub
	
	''' <summary>
	''' Returns True as soon as any selected object belongs to a group, meaning its GroupName is not
	''' empty. With no selection, or no grouped object in it, the result is the Boolean default
	''' False.
	''' </summary>
	Public Function GroupedObjectSelected() As Boolean
	    If CType(m_kernel, ILMKernel).GetNSelect = 0 Then Return False

        Dim i As Integer
        Dim listeSel() As Object
        Dim Obj As CLMObject
        CType(m_kernel, ILMKernel).GetListNameSelect(listeSel)
		If listeSel Is Nothing Then Return False
		
		For i = 0 To UBound(listeSel)
			Call CType(m_kernel, ILMKernel).GetObjectFromName(CStr(listeSel(i)), Obj)
			If Not (Obj Is Nothing) Then
				If Obj.GroupName <> "" Then
					Return True
				End If
			End If
		Next 
	End Function
	
	''' <summary>
	''' Returns True as soon as any selected object is itself a group. If the loop ends without
	''' finding one, the function returns the Boolean default False.
	''' </summary>
	Public Function GroupSelected() As Boolean
		If CType(m_kernel, ILMKernel).GetNSelect = 0 Then Return False
        
        Dim i As Integer
        Dim listeSel() As Object
        Dim Obj As CLMObject
        CType(m_kernel, ILMKernel).GetListNameSelect(listeSel)
        If listeSel Is Nothing Then Return False
		
		For i = 0 To UBound(listeSel)
			Call CType(m_kernel, ILMKernel).GetObjectFromName(CStr(listeSel(i)), Obj)
			If Not (Obj Is Nothing) Then
                If Obj.IsGroup Then Return True
			End If
		Next 
	End Function
	
	
	''' <summary>
	''' Rebuilds subMenu from scratch on each call. It holds a "new group" entry followed by one
	''' entry for each group in the document.
	''' </summary>
	Public Sub PopulateGroupMenu(ByRef subMenu As C1CommandMenu)
		Dim i As Integer
        Dim clink As C1CommandLink
        ' Each pass removes the link at index 0, so after Count passes the menu is empty.
        ' AddGroup_Click is detached first so that discarded commands keep no handler. If the
        ' handler was never attached, RemoveHandler does nothing.
        For i = 1 To subMenu.CommandLinks.Count
            RemoveHandler subMenu.CommandLinks(0).Command.Click, AddressOf AddGroup_Click
            subMenu.CommandLinks.RemoveAt(0)
        Next
		
        ' The "new group" link is always the first entry, because it is added before the group
        ' entries.
        Dim newclink As New C1CommandLink(C1CmdNewGroup)
		newclink.Text = m_ResMan.GetString("RES_NEWGROUP")
		subMenu.CommandLinks.Add(newclink)
		
		Try
            ' Detaching the handler before attaching it keeps exactly one C1CmdNewGroup_Click
            ' subscription, however many times the menu is rebuilt. Without this step, one click
            ' would create one group for each rebuild.
            RemoveHandler C1CmdNewGroup.Click, AddressOf C1CmdNewGroup_Click
        Catch
        End Try
		AddHandler C1CmdNewGroup.Click, AddressOf C1CmdNewGroup_Click

        Dim OneObj As CLMObject
        Dim listeObjName() As String
        ' GetListObjectName lists every object in the document, not only the selected ones, so all
        ' groups are offered in the menu.
        CType(m_kernel, ILMKernel).GetListObjectName(listeObjName)
		For i = 0 To UBound(listeObjName)
            CType(m_kernel, ILMKernel).GetObjectFromName(listeObjName(i), OneObj)
            If OneObj.IsGroup Then
                ' Each group gets a new command with its name as the menu text. The command's
                ' UserData holds the group object itself.
                Dim cmd As New C1Command
                With cmd
                    .Text = OneObj.ObjectName
                    .UserData = OneObj
                End With
                Dim clink2 As New C1CommandLink(cmd)
                subMenu.CommandLinks.Add(clink2)
                ' A locked group still appears in the menu but is disabled and has no click
                ' handler, so nothing can be added to it.
                If OneObj.IsLock Then
                    cmd.Enabled = False
                Else
                    AddHandler cmd.Click, AddressOf AddGroup_Click
                End If
            End If
        Next
		
	End Sub
	
    ''' <summary>
    ''' Walks a menu's CommandLinks recursively and replaces the text of each recognized command
    ''' with its resource string. mnu is typed Object so the same routine accepts the top menu and
    ''' any nested C1CommandMenu, with CommandLinks resolved late-bound.
    ''' </summary>
    Private Sub LocalizeMenu(ByRef mnu As Object)
        Dim i As Integer
        Dim objLink As C1CommandLink
        For i = 0 To mnu.CommandLinks.Count - 1
            objLink = mnu.CommandLinks(i)

            ' Submenus are localized depth-first before the checks below run. The link that holds
            ' the submenu then gets its own text from the matching check, such as C1MnuFile.
            If TypeOf objLink.Command Is C1CommandMenu Then
                LocalizeMenu(objLink.Command)
            End If

            'localize other menu
            If objLink.Command Is C1MnuFile Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE"))
            ' The checks compare object references with Is. Each link matches at most one command,
            ' and all the If lines run for every link. A command missing from the list keeps its
            ' current text.
            If objLink.Command Is C1SubRecent Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_RECENTPROJECT"))
            If objLink.Command Is C1CmdNewPage Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_NEWPAGES"))
            If objLink.Command Is C1CmdProjectProp Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_PROJECTPROP"))

            If objLink.Command Is C1CmdOpen Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_OPEN"))
            If objLink.Command Is C1CmdSave Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_SAVE"))
            If objLink.Command Is C1CmdSaveAs Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_SAVEAS"))
            If objLink.Command Is C1CmdClose Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_CLOSE"))
            If objLink.Command Is C1CmdPrint Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_PRINT"))
            If objLink.Command Is C1CmdPreferences Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_PREFERENCES"))

            If objLink.Command Is C1CmdLibManager Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_LIBMANGAER"))
            If objLink.Command Is C1CmdExit Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_EXIT"))

            If objLink.Command Is C1CmdNewProject Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_NEWPROJECT"))
            If objLink.Command Is C1CmdDistributeProject Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FILE_DISTRIBUTEPOJECT"))


            If objLink.Command Is C1MnuEdit Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT"))
            If objLink.Command Is C1CmdUndo Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_UNDO"))
            If objLink.Command Is C1CmdCut Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_CUT"))
            If objLink.Command Is C1CmdCopy Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_COPY"))
            If objLink.Command Is C1CmdPaste Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_PASTE"))
            If objLink.Command Is C1CmdDelete Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_DELETE"))
            If objLink.Command Is C1CmdLink Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_LINK"))
            If objLink.Command Is C1CmdProperties Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_PROPERTIES"))
            If objLink.Command Is C1CmdSelectAll Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_EDIT_SELECTALL"))

            If objLink.Command Is C1MnuView Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW"))
            If objLink.Command Is C1CmdIE Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_IE"))
            If objLink.Command Is C1CmdNetscape4 Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_NETSCAPE4"))
            If objLink.Command Is C1CmdNetscape6 Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_NETSCAPE6"))
            If objLink.Command Is C1CmdRefresh Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_REFRESH"))
            If objLink.Command Is C1CmdOutline Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_OUTLINE"))
            If objLink.Command Is C1CmdActivateGrid Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_ACTIVATEGRID"))
            If objLink.Command Is C1CmdShowGrid Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_VIEW_SHOWGRID"))

            ' pour groupe 01/01/2009
            If objLink.Command Is C1SubAddGroup Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_ADD_TO_GROUP"))
            ' These group commands are translated here. The group entries built by
            ' PopulateGroupMenu are not in the list, so they keep the group names as their text.
            If objLink.Command Is C1CmdRemoveGroup Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_REMOVE_GROUP"))
            If objLink.Command Is C1CmdRemoveFromGroup Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_REMOVE_FROM_GROUP"))
            If objLink.Command Is C1CmdGroupSelectAll Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_GROUP_SELECT_ALL"))

            If objLink.Command Is C1MnuInsert Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT"))
            If objLink.Command Is C1CmdImage Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_IMAGE"))
            If objLink.Command Is C1CmdAnim Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_ANIM"))
            If objLink.Command Is C1CmdText Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_TEXT"))
            If objLink.Command Is C1CmdSound Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_SOUND"))
            If objLink.Command Is C1CmdFlash Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_FLASH"))
            If objLink.Command Is C1CmdButton Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_BUTTON"))
            If objLink.Command Is C1CmdCounter Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_COUNTER"))
            If objLink.Command Is C1CmdEstat Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_ESTAT"))
            If objLink.Command Is C1CmdForm Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_FORM"))
            If objLink.Command Is C1CmdFormField Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_FORMFIELD"))
            If objLink.Command Is C1CmdPassword Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_PASSWORD"))
            If objLink.Command Is C1CmdMenu Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_MENU"))
            If objLink.Command Is C1CmdGroup Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_GROUP"))
            If objLink.Command Is C1CmdMessage Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_MESSAGE"))
            If objLink.Command Is C1CmdMetaPage Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_METAPAGE"))
            If objLink.Command Is C1CmdMetaProject Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_INSERT_METAPROJ"))

            If objLink.Command Is C1MnuFormat Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT"))
            If objLink.Command Is C1SubAlign Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_ALIGN"))
            If objLink.Command Is C1SubEnlarge Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_ENLARGE"))
            If objLink.Command Is C1CmdToFront Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_TOFRONT"))
            If objLink.Command Is C1CmdToBack Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_TOBACK"))
            ' The align and enlarge commands share the same LEFT, RIGHT, BOTTOM and TOP keys, so
            ' both submenus show the same four labels. They are told apart by their parent
            ' submenu, C1SubAlign or C1SubEnlarge.
            If objLink.Command Is C1CmdAlignLeft Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_LEFT"))
            If objLink.Command Is C1CmdAlignRight Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_RIGHT"))
            If objLink.Command Is C1CmdAlignBottom Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_BOTTOM"))
            If objLink.Command Is C1CmdAlignTop Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_TOP"))
            If objLink.Command Is C1CmdEnlargeLeft Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_LEFT"))
            If objLink.Command Is C1CmdEnlargeRight Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_RIGHT"))
            If objLink.Command Is C1CmdEnlargeBottom Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_BOTTOM"))
            If objLink.Command Is C1CmdEnlargeTop Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_FORMAT_TOP"))

            If objLink.Command Is C1MnuWindow Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW"))
            If objLink.Command Is C1SubArrange Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW_ARRANGE"))
            If objLink.Command Is C1CmdTileHorz Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW_HORIZONTAL"))
            If objLink.Command Is C1CmdTileVert Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW_VERTICAL"))
            If objLink.Command Is C1CmdCascade Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW_CASCADE"))
            If objLink.Command Is C1CmdIcons Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_WINDOW_ICONS"))

            If objLink.Command Is C1MnuHelp Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP"))
            ' The help text comes from m_ResMan with its "%PRODUCTNAME%" placeholder replaced by
            ' the application name from m_ResMan2. The About entry below is built the same way.
            If objLink.Command Is C1CmdHelp Then LocalizeMenuItem(objLink, Replace(m_ResMan.GetString("RES_MENU_HELP_HELP"), "%PRODUCTNAME%", m_ResMan2.GetString("RES_APPNAME")))
            If objLink.Command Is C1CmdFAQ Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_FAQ"))
            If objLink.Command Is C1CmdAbout Then LocalizeMenuItem(objLink, Replace(m_ResMan.GetString("RES_MENU_HELP_ABOUT"), "%PRODUCTNAME%", m_ResMan2.GetString("RES_APPNAME")))
            If objLink.Command Is C1CmdDidact Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_DIDACT"))
            If objLink.Command Is C1CmdHowTemplates Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWTEMPLATES"))
            If objLink.Command Is C1CmdHowForm Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWFORM"))
            If objLink.Command Is C1CmdHowHTML Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWHTML"))
            If objLink.Command Is C1CmdHowUploadSite Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWUPLOADSITE"))
            If objLink.Command Is C1CmdHowHostSite Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWHOSTSITE"))
            If objLink.Command Is C1CmdHowStats Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_HOWSTATS"))
            If objLink.Command Is C1CmdWC3Online Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_WC2ONLINE"))
            If objLink.Command Is C1CmdUpdate Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_UPDATE"))
            If objLink.Command Is C1CmdUpgrade Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_MENU_HELP_UPGRADE"))

            ' These two commands use keys outside the RES_MENU_ prefix. Like every other entry,
            ' they are matched wherever they appear in the tree, at any depth.
            If objLink.Command Is C1CmdRefreshObjects Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_REFRESH_OBJECTS"))
            If objLink.Command Is C1CmdFollowLink Then LocalizeMenuItem(objLink, m_ResMan.GetString("RES_FOLLOW_LINK"))
        Next
    End Sub

End Class
