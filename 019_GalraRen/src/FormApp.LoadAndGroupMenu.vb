' Gives the menus their translated captions, restores the saved window bounds and toolbar layout
' at load, and passes many menu commands to the active MDI child, which is a FormDocument. The
' "add to group" submenu is rebuilt from the kernel's group list each time it pops up, and its
' handlers are re-bound to whichever document is active. Clicking that submenu opens it from code,
' by moving the hidden cursor and showing the drop-down found under it. The download-time check
' finds a writable temp folder through a chain of probes, runs a distribution into it, shows a
' dialog, then deletes the folder. Option Strict Off is needed for the late-bound mnu.CommandLinks
' access and for assigning ActiveMdiChild straight to FormDocument variables.
Option Strict Off
Option Explicit On

Imports C1.Win.C1Command
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6
Imports LMHypAppWRP6
Imports LMHypPageWRP6
Imports LMUtilCOM6

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks a menu's CommandLinks with late binding, so any C1 menu-like object can be passed.
    ''' Each link is compared by reference against every known command, and the matching resource
    ''' string becomes its caption. No branch exits early, so every comparison runs for every link.
    ''' A link whose command matches nothing keeps its designer text.
    ''' </summary>
    Private Sub LocalizeMenu(ByRef mnu As Object)
        Dim i As Integer
        ' An empty menu has Count 0, so the range 0 To -1 runs no iterations.
        For i = 0 To mnu.CommandLinks.Count - 1
            Dim link As C1.Win.C1Command.C1CommandLink = mnu.CommandLinks(i)
            ' Submenus are entered before their own link is captioned, so the whole tree is done
            ' in one call from the top menu.
            If TypeOf link.Command Is C1.Win.C1Command.C1CommandMenu Then
                LocalizeMenu(link.Command)
            End If
            ' File menu entries. Resource keys are used exactly as spelled, misspellings included,
            ' so renaming one here requires renaming it in the resources too.
            If link.Command Is C1MnuFile Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE"))
            If link.Command Is C1SubNew Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_NEW"))
            If link.Command Is C1SubRecent Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_RECENTPROJECT"))
            If link.Command Is C1CmdNewPage Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_NEWPAGES"))
            If link.Command Is C1CmdProjectProp Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_PROJECTPROP"))
            If link.Command Is C1CmdOpen Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_OPEN"))
            If link.Command Is C1CmdSave Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_SAVE"))
            If link.Command Is C1CmdSaveAs Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_SAVEAS"))
            If link.Command Is C1CmdClose Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_CLOSE"))
            If link.Command Is C1CmdPrint Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_PRINT"))
            If link.Command Is C1CmdPreferences Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_PREFERENCES"))
            If link.Command Is C1CmdLibManager Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_LIBMANGAER"))
            If link.Command Is C1CmdExit Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_EXIT"))

            ' Project-related File entries, including the project manager, whose key has no FILE
            ' prefix.
            If link.Command Is C1CmdNewProject Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_NEWPROJECT"))
            If link.Command Is C1CmdDistributeProject Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_DISTRIBUTEPOJECT"))
            If link.Command Is C1CmdCheckTime Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FILE_CHECKTIME"))
            If link.Command Is C1CmdProjectManager Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_PROJECT_MANAGER"))

            If link.Command Is C1MnuEdit Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT"))
            If link.Command Is C1CmdUndo Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_UNDO"))
            If link.Command Is C1CmdCut Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_CUT"))
            If link.Command Is C1CmdCopy Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_COPY"))
            If link.Command Is C1CmdPaste Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_PASTE"))
            If link.Command Is C1CmdDelete Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_DELETE"))
            If link.Command Is C1CmdLink Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_LINK"))
            If link.Command Is C1CmdProperties Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_PROPERTIES"))
            If link.Command Is C1CmdSelectAll Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_EDIT_SELECTALL"))

            If link.Command Is C1MnuView Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW"))
            If link.Command Is C1CmdIE Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_IE"))
            If link.Command Is C1CmdNetscape4 Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_NETSCAPE4"))
            If link.Command Is C1CmdNetscape6 Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_NETSCAPE6"))
            If link.Command Is C1CmdFireFox Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_FIREFOX"))
            If link.Command Is C1CmdRefresh Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_REFRESH"))

            ' The outline command has no menu-specific key and reuses the toolbar title string.
            If link.Command Is C1CmdOutline Then LocalizeMenuItem(link, m_ResMan.GetString("RES_TOOLBARTITLE"))
            If link.Command Is C1CmdActivateGrid Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_ACTIVATEGRID"))
            If link.Command Is C1CmdShowGrid Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_SHOWGRID"))
            If link.Command Is C1CmdViewRegen Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_REGEN"))
            If link.Command Is C1CmdViewPageColor Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_VIEW_PAGECOLOR"))

            If link.Command Is C1SubAddGroup Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_ADD_TO_GROUP"))
            If link.Command Is C1CmdRemoveGroup Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_REMOVE_GROUP"))
            If link.Command Is C1CmdRemoveFromGroup Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_REMOVE_FROM_GROUP"))
            If link.Command Is C1CmdGroupSelectAll Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_GROUP_SELECT_ALL"))

            If link.Command Is C1MnuInsert Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT"))
            If link.Command Is C1CmdImage Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_IMAGE"))
            If link.Command Is C1CmdAnim Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_ANIM"))
            If link.Command Is C1CmdText Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_TEXT"))
            If link.Command Is C1CmdSound Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_SOUND"))
            If link.Command Is C1CmdFlash Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_FLASH"))
            If link.Command Is C1CmdButton Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_BUTTON"))
            If link.Command Is C1CmdCounter Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_COUNTER"))
            If link.Command Is C1CmdEstat Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_ESTAT"))
            If link.Command Is C1CmdForm Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_FORM"))
            If link.Command Is C1CmdFormField Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_FORMFIELD"))
            If link.Command Is C1CmdPassword Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_PASSWORD"))
            If link.Command Is C1CmdMenu Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_MENU"))
            If link.Command Is C1CmdGroup Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_GROUP"))
            If link.Command Is C1CmdStatus Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_MESSAGE"))
            If link.Command Is C1CmdMetaPage Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_METAPAGE"))
            If link.Command Is C1CmdMetaProj Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_INSERT_METAPROJ"))

            If link.Command Is C1MnuFormat Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT"))
            If link.Command Is C1SubAlign Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_ALIGN"))
            If link.Command Is C1SubEnlarge Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_ENLARGE"))
            If link.Command Is C1CmdToFront Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_TOFRONT"))
            If link.Command Is C1CmdToBack Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_TOBACK"))
            ' The align and enlarge commands share the LEFT, RIGHT, BOTTOM and TOP strings. Only
            ' their parent submenu tells them apart on screen.
            If link.Command Is C1CmdAlignLeft Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_LEFT"))
            If link.Command Is C1CmdAlignRight Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_RIGHT"))
            If link.Command Is C1CmdAlignBottom Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_BOTTOM"))
            If link.Command Is C1CmdAlignTop Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_TOP"))
            If link.Command Is C1CmdEnlargeLeft Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_LEFT"))
            If link.Command Is C1CmdEnlargeRight Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_RIGHT"))
            If link.Command Is C1CmdEnlargeBottom Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_BOTTOM"))
            If link.Command Is C1CmdEnlargeTop Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_FORMAT_TOP"))

            If link.Command Is C1MnuWindow Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW"))
            If link.Command Is C1SubArrange Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW_ARRANGE"))
            If link.Command Is C1CmdTileHorz Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW_HORIZONTAL"))
            If link.Command Is C1CmdTileVert Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW_VERTICAL"))
            If link.Command Is C1CmdCascade Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW_CASCADE"))
            If link.Command Is C1CmdIcons Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_WINDOW_ICONS"))

            If link.Command Is C1MnuHelp Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP"))
            ' The help and about captions carry a %PRODUCTNAME% placeholder, filled with the
            ' application name from the second resource manager.
            If link.Command Is C1CmdHelp Then LocalizeMenuItem(link, Replace(m_ResMan.GetString("RES_MENU_HELP_HELP"), "%PRODUCTNAME%", m_ResMan2.GetString("RES_APPNAME")))
            If link.Command Is C1CmdFAQ Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_FAQ"))
            If link.Command Is C1CmdAbout Then LocalizeMenuItem(link, Replace(m_ResMan.GetString("RES_MENU_HELP_ABOUT"), "%PRODUCTNAME%", m_ResMan2.GetString("RES_APPNAME")))
            If link.Command Is C1CmdDidact Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_DIDACT"))
            If link.Command Is C1CmdHowTemplates Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWTEMPLATES")) 'Templates Howto
            If link.Command Is C1CmdHowForm Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWFORM"))
            If link.Command Is C1CmdHowHTML Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWHTML"))
            If link.Command Is C1CmdHowUploadSite Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWUPLOADSITE"))
            If link.Command Is C1CmdHowHostSite Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWHOSTSITE"))
            If link.Command Is C1CmdHowStats Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_HOWSTATS"))
            If link.Command Is C1CmdWC3Online Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_WC2ONLINE"))
            If link.Command Is C1CmdUpdate Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_UPDATE"))
            If link.Command Is C1CmdUpgrade Then LocalizeMenuItem(link, m_ResMan.GetString("RES_MENU_HELP_UPGRADE"))

            ' Context commands outside the main menus; their keys have no RES_MENU prefix.
            If link.Command Is C1CmdRefreshObjects Then LocalizeMenuItem(link, m_ResMan.GetString("RES_REFRESH_OBJECTS"))
            If link.Command Is C1CmdFollowLink Then LocalizeMenuItem(link, m_ResMan.GetString("RES_FOLLOW_LINK"))
        Next

    End Sub


    Private Sub FormApp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The saved bounds are applied at Load, after the form's autoscaling (Mono scales it again as it is
        ' shown). Only position and size are applied here; the maximised flag goes to globalmax.
        Dim maxve As Long, leftve As Long, topve As Long, widthve As Long, heightve As Long, cno As Double
        ' The saved bounds are read into the locals declared above and then copied onto the form.
        m_preference.GetApplicationBound(maxve, leftve, topve, widthve, heightve, cno)
        Me.Left = leftve
        Me.Top = topve
        Me.Width = widthve
        Me.Height = heightve
        globalmax = maxve
        ' The saved toolbar layout too, for the same reason; the C1 configuration, locked in the constructor, is
        ' unlocked once it is loaded.
        C1CmdHolder.LayoutLoadFromAppConfig()

        ' Runs after the toolbar layout is loaded from the app config, as the comment above
        ' requires.
        UnlockC1Config()

        ' Only the exact culture string "fr-FR" shows the Estat command, which is added to the
        ' second toolbar at runtime. Any other value, such as "fr-CA", hides it along with its two
        ' related help entries.
        If m_lang = "fr-FR" Then
            Dim cmdLink As New C1.Win.C1Command.C1CommandLink(C1CmdEstat)
            C1ToolBar2.CommandLinks.Add(cmdLink)
        Else
            C1CmdEstat.Visible = False
            C1CmdHowStats.Visible = False 'Removing 'Statistics tool' Howto
            C1CmdWC3Online.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Forwards to the active document's handler with null arguments. It does nothing when no
    ''' document is open.
    ''' </summary>
    Private Sub C1CmdStatus_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdStatus.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.MenuItemAddMessage_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Runs only when a document is open, m_diffusion exists, the kernel's IsSave is not 0, and a
    ''' temp folder was obtained. It then distributes the current page into that folder, shows the
    ''' download-time dialog modally, and deletes the folder.
    ''' </summary>
    Private Sub C1CmdCheckTime_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCheckTime.Click
        Dim frm As GalraRen.FormDownloadTime
        Dim pathTemp As String
        Dim pathHtml As String

        If ActiveMdiChild Is Nothing Then Return
        If m_diffusion Is Nothing Then Return

        Dim newDoc As FormDocument = ActiveMdiChild
        ' A kernel reporting IsSave = 0 stops the check before any folder is created.
        If newDoc.m_kernel.IsSave = 0 Then Return
        pathTemp = GetTempHTMLDirectory()
        If pathTemp = "" Then Return


        pathHtml = newDoc.m_kernel.GetCurrentPageFilename
        ' Distributes using the project's file, start page, fill percentage and alignment, with
        ' the current page file, into pathTemp.
        m_diffusion.Execute(newDoc.m_kernel, newDoc.m_project.filename, m_ResMan.GetString("RES_LOGNAME"), m_id_distribute, pathTemp, newDoc.m_project.startPage, newDoc.m_project.fillPct, newDoc.m_project.projectAlignment, pathHtml)

        ' The dialog reads from pathTemp, so the folder must stay in place until ShowDialog
        ' returns.
        frm = New GalraRen.FormDownloadTime(newDoc.m_kernel)
        frm.SetPath(pathTemp)
        frm.ShowDialog(Me)
        frm.Dispose()
        ' The recursive delete removes the folder itself. That matters because VerifyTempDir
        ' accepts only a folder it can create, so the next check can get the same first candidate
        ' again.
        System.IO.Directory.Delete(pathTemp, True)
    End Sub

    ''' <summary>
    ''' Returns True only when the folder did not already exist, could be created, and a probe file
    ''' could be created there with an exclusive lock and then deleted. A folder that already exists
    ''' returns False without being tested, so a folder left over from an earlier run makes the
    ''' caller move on to the next candidate.
    ''' </summary>
    Function VerifyTempDir(ByVal path As String) As Boolean
        Dim dirInfo As New System.IO.DirectoryInfo(path)
        If dirInfo.Exists = False Then
            Try
                dirInfo.Create()
            Catch
                Return False
            End Try

            ' FreeFile gives an unused VB file number for the legacy FileOpen call.
            Dim fich As Integer = FreeFile()
            Try
                ' The file name is appended directly, so path must already end with a separator.
                ' For example "c:\temp\tmpdist\" gives "c:\temp\tmpdist\~a0a0.tmp". Binary mode
                ' creates the file if it is missing, which tests write access.
                FileOpen(fich, path & "~a0a0.tmp", OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                FileClose(fich)
            Catch
                Return False
            End Try

            Dim fileInfo As New System.IO.FileInfo(path & "~a0a0.tmp")
            ' If the probe file cannot be seen after closing, the function falls through to False,
            ' and the newly created folder is left in place.
            If fileInfo.Exists Then
                fileInfo.Delete()
                Return True
            End If

        End If
        Return False
    End Function

    ''' <summary>
    ''' Tries four candidate folders in a fixed order and returns the first one VerifyTempDir
    ''' accepts. Each returned path ends with a separator. An empty string means none could be used,
    ''' and callers check for that.
    ''' </summary>
    Function GetTempHTMLDirectory() As String
        Dim path As String

        ' The user temp folder is tried first. The separator is appended because VerifyTempDir
        ' concatenates the probe file name.
        path = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "tmpdist") & System.IO.Path.DirectorySeparatorChar
        If VerifyTempDir(path) Then Return path

        ' Fixed drive-letter fallbacks, tried only when the temp-folder candidate is rejected.
        path = "c:\temp\tmpdist\"
        If VerifyTempDir(path) Then Return path

        path = "c:\tmplmsoft\tmpdist\"
        If VerifyTempDir(path) Then Return path

        path = "d:\tmplmsoft\tmpdist\"
        If VerifyTempDir(path) Then Return path

        Return ""
    End Function


    Private Sub C1CmdGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdGroup.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.C1CmdGroup_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Same forwarding pattern as the other group and meta commands: nothing happens without an
    ''' active document, and the document's handler receives null arguments.
    ''' </summary>
    Private Sub C1CmdMetaPage_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMetaPage.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.C1CmdMetaPage_Click(Nothing, Nothing)
    End Sub

    Private Sub C1CmdMetaProj_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMetaProj.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        ' The project-meta menu command maps to the document's C1CmdMetaProject_Click handler.
        newDoc.C1CmdMetaProject_Click(Nothing, Nothing)
    End Sub

    'Remove a group.
    Private Sub C1CmdRemoveGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRemoveGroup.Click
        ' Forwards to the active document, which acts on its own current selection.
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.C1CmdRemoveGroup_Click(Nothing, Nothing)
    End Sub

    'Remove an object from a group.
    Private Sub C1CmdRemoveFromGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRemoveFromGroup.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.C1CmdRemoveFromGroup_Click(Nothing, Nothing)
    End Sub

    'Select all objects belonging to a group.
    Private Sub C1CmdGroupSelectAll_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdGroupSelectAll.Click
        If ActiveMdiChild Is Nothing Then Return
        Dim newDoc As FormDocument = ActiveMdiChild
        newDoc.C1CmdGroupSelectAll_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Remembers which document's C1CmdNewGroup_Click is attached, so it can be detached before the
    ''' next document's handler is attached. Without it, one click on "new group" would reach every
    ''' document the menu had ever been built for.
    ''' </summary>
    Private m_groupMenuBoundDoc As FormDocument

    ''' <summary>
    ''' Rebuilds the add-to-group submenu for the active document. The fixed "new group" entry
    ''' always comes first, followed by one entry per group the kernel reports.
    ''' </summary>
    Public Sub PopulateGroupMenu()

        Dim newDoc As FormDocument = ActiveMdiChild
        ' With no MDI child, newDoc is Nothing and the TypeOf test is False, so the menu is left
        ' unchanged.
        If Not (TypeOf newDoc Is FormDocument) Then Return
        Dim kernel As CLMKernel

        kernel = newDoc.m_kernel
        If kernel Is Nothing Then Return

        Dim l As Integer
        ' Count is read once when the loop starts. Index 0 is removed each time because the
        ' remaining links shift down after every RemoveAt.
        For l = 0 To C1SubAddGroup.CommandLinks.Count - 1
            ' Handlers are removed using the active document's AddGroup_Click, which matches how
            ' they were attached when that same document built the list.
            RemoveHandler C1SubAddGroup.CommandLinks(0).Command.Click, AddressOf newDoc.AddGroup_Click
            C1SubAddGroup.CommandLinks.RemoveAt(0)
        Next

        ' The "new group" link wraps the shared C1CmdNewGroup command, so only its Click handler
        ' has to be swapped between documents.
        Dim cc As New C1.Win.C1Command.C1CommandLink(C1CmdNewGroup)
        cc.Text = m_ResMan.GetString("RES_NEWGROUP")
        C1SubAddGroup.CommandLinks.Add(cc)
        Try
            ' Any failure while detaching the previous document's handler is ignored, so the
            ' rebuild continues.
            If m_groupMenuBoundDoc IsNot Nothing Then RemoveHandler C1CmdNewGroup.Click, AddressOf m_groupMenuBoundDoc.C1CmdNewGroup_Click
        Catch
        End Try
        AddHandler C1CmdNewGroup.Click, AddressOf newDoc.C1CmdNewGroup_Click
        m_groupMenuBoundDoc = newDoc
        Dim tabGroup() As String
        ' A Nothing array means the kernel reported no groups, and the menu then holds only the
        ' "new group" entry.
        kernel.GetGroupList(tabGroup)
        If tabGroup Is Nothing Then Return
        Dim obj As CLMObject
        Dim i As Integer
        For i = 0 To UBound(tabGroup)
            ' obj is reused across iterations. Each group name is resolved to its kernel object
            ' before a menu command is created for it.
            kernel.GetObjectFromName(tabGroup(i), obj)

            Dim com As New C1.Win.C1Command.C1Command
            com.Text = obj.ObjectName
            ' UserData carries the group object, so the shared AddGroup_Click handler can tell
            ' which group was picked.
            com.UserData = obj


            Dim cm1 As New C1.Win.C1Command.C1CommandLink(com)

            AddHandler com.Click, AddressOf newDoc.AddGroup_Click
            ' Locked groups are still listed but are disabled, so they cannot receive objects.
            If obj.IsLock Then com.Enabled = False

            C1SubAddGroup.CommandLinks.Add(cm1)

        Next
    End Sub

    ''' <summary>
    ''' Rebuilding on every popup keeps the list in step with the active document and with groups
    ''' added or removed since the last time it opened.
    ''' </summary>
    Private Sub C1SubAddGroup_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1SubAddGroup.Popup

        PopulateGroupMenu()
    End Sub

    Private Sub C1SubAddGroup_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1SubAddGroup.Click
        ' Opens the submenu's popup by clicking near its right edge, 7 pixels inside the caller
        ' link's bounds, at the current mouse height. The cursor is hidden during the jump, then
        ' shown again at its old position, so the user does not see it move.
        Dim screenX As Integer
        Dim screenY As Integer
        Dim X As Integer

        screenX = Control.MousePosition.X
        screenY = Control.MousePosition.Y

        ' The caller link's bounds are used directly as a screen coordinate. For example, X = 100
        ' and Width = 150 put the cursor at 243, 7 pixels inside the right edge.
        X = e.CallerLink.Bounds.X + e.CallerLink.Bounds.Width - 7
        System.Windows.Forms.Cursor.Hide()
        System.Windows.Forms.Cursor.Position = New Point(X, screenY)
        SimulateClick()
        ' The cursor returns to its exact earlier position before it is shown again.
        System.Windows.Forms.Cursor.Position = New Point(screenX, screenY)
        System.Windows.Forms.Cursor.Show()
    End Sub

    ''' <summary>
    ''' A left-button press at the cursor: the toolbar item under it opens its drop-down.
    ''' </summary>
    Sub SimulateClick()
        ' Descends through GetChildAtPoint to the deepest control under the cursor. No mouse
        ' message is sent: when that control is a ToolStrip and the item under the cursor has a
        ' drop-down, the drop-down is opened directly. Otherwise nothing happens.
        Dim c As Control = Me
        ' Each level converts the screen cursor position into that control's client coordinates
        ' before the next lookup.
        Dim child As Control = c.GetChildAtPoint(c.PointToClient(System.Windows.Forms.Cursor.Position))
        While child IsNot Nothing
            c = child
            child = c.GetChildAtPoint(c.PointToClient(System.Windows.Forms.Cursor.Position))
        End While
        If TypeOf c Is ToolStrip Then
            Dim item As ToolStripDropDownItem = TryCast(CType(c, ToolStrip).GetItemAt(c.PointToClient(System.Windows.Forms.Cursor.Position)), ToolStripDropDownItem)
            If item IsNot Nothing Then item.ShowDropDown()
        End If
    End Sub
    ' if low application performances (memory ?)
    Sub CleanupDiffusion()
        If ActiveMdiChild Is Nothing Then Return 'no document open
        ' Demo licences skip the whole cleanup.
        If m_licence.isdemo = 1 Then Return
        Dim wD As FormDocument = ActiveMdiChild
        Dim pathf, pathb As String
        ' Paths are built by plain concatenation, so either ScnPath or the resource string must
        ' supply the separator between them.
        pathb = wD.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH_BACKUP")
        ' When a backup folder exists, it replaces the full distribution folder. The old full
        ' folder is deleted first because Directory.Move fails if the target already exists.
        If System.IO.Directory.Exists(pathb) Then
            pathf = wD.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH_FULL")
            If System.IO.Directory.Exists(pathf) Then
                System.IO.Directory.Delete(pathf, True)
            End If
            System.IO.Directory.Move(pathb, pathf)
        End If
        Dim path As String
        ' The working distribution folder, if it exists, is handed to FlushTempPageFiles.
        path = wD.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH")
        If System.IO.Directory.Exists(path) Then
            FlushTempPageFiles(path)
        End If
    End Sub

End Class
