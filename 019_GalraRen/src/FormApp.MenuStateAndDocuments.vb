' Drives the main MDI window's menus, toolbars and document opening. A one-time setup runs on the
' first activation: it docks the tool panel, restores the saved layout and window bounds, then
' opens any files passed on the command line. After that, the idle handler calls UpdateMenu over
' and over, which reads the active FormDocument's kernel selection to enable, disable or check
' every command. OpenDocuments and OpenDocument turn file names into project windows, map page
' files to their enclosing project, and refresh the recent-projects submenu and the tool panel.
' The m_initialise flag is shared state that gates both the deactivation handler and the menu
' refresh.
Imports LMHypKernelWrp6 'type library
Imports LMHypPageWRP6
Imports LMHypGrpWRP6
Imports LMHypAppWRP6
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Security
Imports C1.Win.C1Command
Imports Crownwood.Magic.Docking

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the application loses activation after setup, this sends key code 27 to the active
    ''' document's kernel. It treats the active MDI child as a FormDocument.
    ''' </summary>
    Protected Overrides Sub OnDeactivate(ByVal e As EventArgs)
        If ActiveMdiChild IsNot Nothing Then
            If m_initialise Then
                Dim doc As FormDocument = ActiveMdiChild
                If doc.m_kernel IsNot Nothing Then
                    doc.m_kernel.KeyPress(27, 0, 0, 0)
                End If
            End If
        End If
        MyBase.OnDeactivate(e)
    End Sub

    ''' <summary>
    ''' Shows or hides edition-specific commands and then translates every menu and toolbar. It can
    ''' be called more than once, because each toolbar insertion is skipped once the bar already has
    ''' enough links.
    ''' </summary>
    Public Sub LocalizeApp()
        If g_isPro Then
            C1CmdUpgrade.Visible = False
            C1CmdMenu.Visible = True
            C1CmdPassword.Visible = True
            C1CmdForm.Visible = True
            C1CmdFormField.Visible = True
            ' The Estat command is shown only when the interface language is exactly "fr-FR".
            C1CmdEstat.Visible = (m_lang = "fr-FR")
            C1CmdGroup.Visible = True
            C1SubAddGroup.Visible = True
            C1CmdRemoveFromGroup.Visible = True
            C1CmdRemoveGroup.Visible = True
            C1CmdGroupSelectAll.Visible = True

            ' The count check stops links being added twice on later calls. The inserts run in
            ' order, so each index refers to the bar as it stands after the earlier inserts. For
            ' example, the link inserted at 4 shifts everything after it before Password goes in
            ' at 8.
            If C1ToolBar2.CommandLinks.Count < 12 Then
                Dim cl As C1CommandLink
                cl = New C1CommandLink(C1CmdMenu)
                C1ToolBar2.CommandLinks.Insert(4, cl)
                cl = New C1CommandLink(C1CmdPassword)
                C1ToolBar2.CommandLinks.Insert(8, cl)
                cl = New C1CommandLink(C1CmdForm)
                C1ToolBar2.CommandLinks.Insert(9, cl)
                cl = New C1CommandLink(C1CmdFormField)
                C1ToolBar2.CommandLinks.Insert(10, cl)
                cl = New C1CommandLink(C1CmdGroup)
                C1ToolBar2.CommandLinks.Insert(12, cl)
            End If
        Else 'prostandard
            C1CmdUpgrade.Visible = True
            C1CmdMenu.Visible = False
            C1CmdPassword.Visible = False
            C1CmdForm.Visible = False
            C1CmdFormField.Visible = False
            C1CmdEstat.Visible = False
        End If

        ' This runs for both editions. It adds the group add and remove links only while the bar
        ' has fewer than 10 links.
        If C1ToolBar1.CommandLinks.Count < 10 Then
            Dim cl As C1CommandLink
            cl = New C1CommandLink(C1SubAddGroup)
            C1ToolBar1.CommandLinks.Insert(9, cl)
            cl = New C1CommandLink(C1CmdRemoveGroup)
            C1ToolBar1.CommandLinks.Insert(10, cl)
        End If

        LocalizeMenu(C1MainMenu)
        LocalizeMenu(C1ContextMenuApp)
        LocalizeMenu(C1ToolBar1)
        LocalizeMenu(C1ToolBar2)
        LocalizeMenu(C1ToolBar3)

    End Sub

    ''' <summary>
    ''' Runs its body only once. It needs m_diffusion and m_manager to exist, and setting
    ''' m_initialise first means later activations leave straight away.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        If m_diffusion Is Nothing Then Exit Sub
        If m_manager Is Nothing Then Exit Sub
        If m_initialise Then Exit Sub

        m_initialise = True
        If globalmax = 1 Then
            Me.WindowState = FormWindowState.Maximized
        Else
            Me.WindowState = FormWindowState.Normal
        End If

        UpdateMenuRecentProjects()

        'Chargement des differentes fenetres
        m_FormToolbarElements = New FormToolObjects(Me)
        ' The tool panel becomes dockable content titled from resources. It is then docked on the
        ' left and may be repositioned by the saved layout.
        Dim cnt As Content = m_manager.Contents.Add(m_FormToolbarElements, m_ResMan.GetString("RES_TOOLBARTITLE"), ImageList, 0)
        cnt.DisplaySize = New Size(250, 100)
        cnt.CaptionBar = True
        cnt.CloseButton = True

        cnt.Control.BackColor = SystemColors.Control
        cnt.Control.ForeColor = SystemColors.ControlText

        m_manager.AddContentWithState(cnt, State.DockLeft)

        'Charge le layout par défaut s'il existe
        Try
            Dim finfo As FileInfo
            finfo = New FileInfo(Application.ExecutablePath)
            m_manager.LoadConfigFromFile(finfo.Directory.FullName & "\toolbar.xml")
        Catch
        End Try

        ' recupere les bounds de la fenetre principale
        Dim l, t, w, h As Long
        Dim percent As Double
        ' The saved split percentage is passed to the tool panel. Calling Panel3_SizeChanged
        ' directly applies it at once instead of waiting for a resize.
        m_preference.GetApplicationBound(l, t, w, h, globalmax, percent)
        m_FormToolbarElements.m_percentelems = percent
        m_FormToolbarElements.Panel3_SizeChanged(Nothing, Nothing)

        Dim argv As String()
        ' Files opened through file association arrive on the command line and are opened here,
        ' after the docking panel exists, because OpenDocument refreshes that panel.
        argv = GetCommandLineArgs()
        If argv IsNot Nothing Then ' Ouvre l'argument (FileAssociation etc.)
            OpenDocuments(argv)
        End If
        Dim nom As String
        ' Fills m_id_distribute from item 1 of the distribution object. The returned name is not
        ' used here.
        m_diffusion.GetItem(1, nom, m_id_distribute)
    End Sub

    ''' <summary>
    ''' Hooked to application idle, so the command states follow selection changes without each
    ''' action having to refresh them.
    ''' </summary>
    Private Sub OnIdle(ByVal sender As Object, ByVal e As EventArgs)
        UpdateMenu()
    End Sub

    ''' <summary>
    ''' state means at least one object is selected, and flagpage means the first selected name is
    ''' the page. Cut, copy, delete and z-order need a selection that is not the page. The group
    ''' commands ask the active document, and only adding a group ignores the selection state.
    ''' </summary>
    Private Sub EnableSelectedElementsTools(ByVal state As Boolean, ByVal flagpage As Boolean)
        C1CmdCut.Enabled = state And Not flagpage
        C1CmdCopy.Enabled = state And Not flagpage
        C1CmdDelete.Enabled = state And Not flagpage
        C1CmdProjectManager.Enabled = True
        If (ActiveMdiChild IsNot Nothing) Then
            Dim doc As FormDocument = ActiveMdiChild
            C1SubAddGroup.Enabled = doc.AddGroupEnabled()
            C1CmdRemoveGroup.Enabled = state And doc.GroupSelected()
            C1CmdRemoveFromGroup.Enabled = state And doc.GroupedObjectSelected()
            C1CmdGroupSelectAll.Enabled = state And doc.GroupSelected()
        Else
            C1SubAddGroup.Enabled = False
            C1CmdRemoveGroup.Enabled = False
            C1CmdRemoveFromGroup.Enabled = False
            C1CmdGroupSelectAll.Enabled = False
        End If

        C1CmdToFront.Enabled = state And Not flagpage
        C1CmdToBack.Enabled = state And Not flagpage
    End Sub


    ''' <summary>
    ''' Rebuilds the enabled and checked state of every command from the active document. It runs on
    ''' every idle, so it leaves early while closing, before setup, or before the tool panel exists.
    ''' </summary>
    Public Sub UpdateMenu()
        Dim flagpage As Boolean
        Dim flagproject As Boolean
        Dim flagselect As Boolean = True
        Dim flagEstat As Boolean

        If Me.m_closing Then Exit Sub
        If Not m_initialise Then Exit Sub
        If Me.m_FormToolbarElements Is Nothing Then Exit Sub

        If Me.m_FormToolbarElements.Visible Then
            Me.C1CmdOutline.Checked = True
        Else
            Me.C1CmdOutline.Checked = False
        End If

        ' With no document open, every document-dependent command is disabled and nothing further
        ' is evaluated.
        If (Me.ActiveMdiChild Is Nothing) Then
            C1CmdNewPage.Enabled = False
            C1CmdClose.Enabled = False
            C1CmdProjectProp.Enabled = False
            C1CmdSave.Enabled = False
            C1CmdSaveAs.Enabled = False
            C1CmdPrint.Enabled = False
            C1CmdDistributeProject.Enabled = False
            C1CmdCheckTime.Enabled = False
            C1CmdUndo.Enabled = False
            C1CmdSelectAll.Enabled = False
            EnableSelectedElementsTools(False, False)
            C1CmdPaste.Enabled = False
            C1CmdLink.Enabled = False
            C1CmdProperties.Enabled = False
            C1CmdIE.Enabled = False
            C1CmdNetscape4.Enabled = False
            C1CmdNetscape6.Enabled = False
            C1CmdFireFox.Enabled = False
            C1CmdRefresh.Enabled = False
            C1CmdShowGrid.Enabled = False
            C1CmdActivateGrid.Enabled = False
            C1CmdViewRegen.Enabled = False
            C1CmdViewPageColor.Enabled = False
            C1CmdButton.Enabled = False
            C1CmdImage.Enabled = False
            C1CmdText.Enabled = False
            C1CmdAnim.Enabled = False
            C1CmdSound.Enabled = False
            C1CmdFlash.Enabled = False
            C1CmdMenu.Enabled = False
            C1CmdStatus.Enabled = False
            C1CmdCounter.Enabled = False
            C1CmdEstat.Enabled = False
            C1CmdForm.Enabled = False
            C1CmdFormField.Enabled = False
            C1CmdPassword.Enabled = False
            C1CmdGroup.Enabled = False
            C1CmdTileHorz.Enabled = False
            C1CmdTileVert.Enabled = False
            C1CmdCascade.Enabled = False
            C1CmdIcons.Enabled = False
            C1CmdMetaPage.Enabled = False
            C1CmdMetaProj.Enabled = False
            C1CmdRefreshObjects.Enabled = False
            C1CmdFollowLink.Enabled = False
            Exit Sub
        End If

        Dim doc As FormDocument = ActiveMdiChild
       ' A document whose kernel is not yet set leaves the commands in their previous state.
       If doc.m_kernel Is Nothing Then return 
        Dim kern As CLMKernel 
        kern=doc.m_kernel 
        ' Most editing commands need flagproject, which is true only while the document's edit tab
        ' is selected.
        flagproject = (doc.tabControl1.SelectedTab Is doc.tabEdit)
        ' Aligning and resizing to match need at least two selected objects.
        If kern.GetNSelect() < 2 Then
            C1SubAlign.Enabled = False
            C1SubEnlarge.Enabled = False
        Else
            C1SubAlign.Enabled = True
            C1SubEnlarge.Enabled = True
        End If

        Dim pagsel As String()
        kern.GetListNameSelect(pagsel)
        flagpage = False
        flagEstat = False
        ' flagEstat ends True only if every selected object exists and has a default link. For
        ' example, with A linked and B unlinked, the loop sets True on A and then resets to False
        ' and stops at B. An empty list (UBound -1) leaves it False.
        If pagsel IsNot Nothing Then
            If UBound(pagsel) >= 0 Then
                If pagsel(0) = "Page" Then flagpage = True
            End If

            Dim i As Object
            For i = 0 To UBound(pagsel)
               Dim objsel As CLMObject 
                kern.GetObjectFromName( pagsel(CInt (i)), objsel) 
                If objsel Is Nothing Then
                    flagEstat = False
                    Exit For 
                End If
                If Not objsel.haveDefaultLink Then
                    flagEstat = False
                    Exit For
                End If
                flagEstat = True
            Next i
        End If
        If doc.m_kernel.GetNSelect() = 0 Then
            EnableSelectedElementsTools(False, CType(flagpage, Boolean))
        Else
            EnableSelectedElementsTools(True, CType(flagpage, Boolean))
        End If

        C1CmdNewPage.Enabled = flagproject
        C1CmdClose.Enabled = True
        C1CmdProjectProp.Enabled = flagproject
        C1CmdSave.Enabled = flagproject
        C1CmdSaveAs.Enabled = flagproject
        C1CmdPrint.Enabled = flagproject
        C1CmdDistributeProject.Enabled = flagproject
        C1CmdCheckTime.Enabled = True
        If doc.m_kernel.IsUndoEnable() = 1 Then
            C1CmdUndo.Enabled = flagproject
        Else
            C1CmdUndo.Enabled = False
        End If
        C1CmdSelectAll.Enabled = flagproject
        Dim clipboardinfo As Object
        ' The clipboard info is combined with flagproject using And, so paste needs both a
        ' pasteable clipboard and the edit tab.
        clipboardinfo = LMWebCreatorProjectRes6.VBHelpers.GetClipboardPasteInfo
        C1CmdPaste.Enabled = CType((clipboardinfo And flagproject), Boolean)
        C1CmdLink.Enabled = CType((flagEstat And flagproject), Boolean) 

        ' When the project itself is selected, properties depend only on the edit tab, because
        ' flagselect is always True. Otherwise exactly one object must be selected.
        If IsProjectSelect() Then
            C1CmdProperties.Enabled = flagselect And flagproject
        Else
            C1CmdProperties.Enabled = (doc.m_kernel.GetNSelect = 1) And flagproject
        End If

        C1CmdMetaPage.Enabled = flagproject
        C1CmdMetaProj.Enabled = flagproject

        C1CmdIE.Enabled = True

        ' Each browser command is enabled only if its configured executable path exists. An
        ' exception from an invalid path counts as not existing.
        Dim netscape4exist, netscape6exist, firefoxexist As Boolean
        netscape4exist = False
        Try
            If File.Exists(m_preference.Netscape) Then
                netscape4exist = True
            End If
        Catch ex1 As Exception
        End Try
        netscape6exist = False
        Try
            If File.Exists(m_preference.Netscape6andMore) Then
                netscape6exist = True
            End If
        Catch ex1 As Exception
        End Try
        firefoxexist = False
        Try
            If File.Exists(m_preference.FireFox) Then
                firefoxexist = True
            End If
        Catch ex1 As Exception
        End Try

        C1CmdNetscape4.Enabled = netscape4exist
        C1CmdNetscape6.Enabled = netscape6exist
        C1CmdFireFox.Enabled = firefoxexist

        C1CmdRefresh.Enabled = flagproject
        C1CmdShowGrid.Enabled = flagproject
        ' The grid check marks mirror preference values equal to 1, even when the commands
        ' themselves are disabled.
        If (m_preference.GridVisible = 1) Then
            C1CmdShowGrid.Checked = True
        Else
            C1CmdShowGrid.Checked = False
        End If
        C1CmdActivateGrid.Enabled = flagproject
        If (m_preference.GridActive = 1) Then
            C1CmdActivateGrid.Checked = True
        Else
            C1CmdActivateGrid.Checked = False
        End If
        C1CmdViewRegen.Enabled = flagproject
        C1CmdViewPageColor.Enabled = flagproject
        C1CmdButton.Enabled = flagproject
        C1CmdImage.Enabled = flagproject
        C1CmdText.Enabled = flagproject
        C1CmdAnim.Enabled = flagproject
        C1CmdSound.Enabled = flagproject
        C1CmdFlash.Enabled = flagproject
        C1CmdMenu.Enabled = flagproject
        C1CmdGroup.Enabled = flagproject
        C1CmdStatus.Enabled = flagproject
        C1CmdCounter.Enabled = flagproject
        C1CmdEstat.Enabled = flagproject
        C1CmdForm.Enabled = flagproject
        C1CmdFormField.Enabled = flagproject
        C1CmdPassword.Enabled = flagproject
        C1CmdTileHorz.Enabled = True
        C1CmdTileVert.Enabled = True
        C1CmdCascade.Enabled = True
        C1CmdIcons.Enabled = True

       Dim regenobj As CLMObject 
        ' Refills pagsel from the current selection. Regenerating objects is offered as soon as
        ' any one selected object supports it.
        kern.GetListNameSelect(pagsel)
        Dim link As Boolean =False
        If pagsel IsNot Nothing Then 
            For i As Integer = 0 To UBound(pagsel)
                kern.GetObjectFromName(pagsel(i), regenobj)
                If (regenobj IsNot Nothing) AndAlso (regenobj.supportsRegenerate) Then
                    link = True
                    Exit For
                End If
            Next
        End If

        C1CmdRefreshObjects.Enabled =link
        ' Following a link needs exactly one selection whose object has a default link, and whose
        ' first branch targets a file ending in .PAG in any letter case.
        If doc.m_kernel.GetNSelect() = 1 Then
            C1CmdFollowLink.Enabled = False

            Dim strIDList() As String
            doc.m_kernel.GetListNameSelect(strIDList)
            If (strIDList(0) = "") <> True Then
                Dim pageObject As CLMObject
                doc.m_kernel.GetObjectFromName(strIDList(0), pageObject)
                If Not pageObject Is Nothing Then
                    If pageObject.haveDefaultLink Then
                        Dim pageBranch As CLMBranch
                        pageObject.getBranch(0, pageBranch)
                        If pageBranch.LinkTo.ToUpper.EndsWith(".PAG") Then
                            C1CmdFollowLink.Enabled = True
                        Else
                            C1CmdFollowLink.Enabled = False
                        End If
                    End If
                End If
            End If
        Else
            C1CmdFollowLink.Enabled = False
        End If

        ' Lets the tool panel update its own controls after the menu state is settled.
        Me.m_FormToolbarElements.CheckControlContext()
    End Sub

    ''' <summary>
    ''' Returns the whole raw command string as a single element, or Nothing when it is empty. A
    ''' quoted path therefore arrives with its quotes, which OpenDocuments and OpenDocument allow
    ''' for.
    ''' </summary>
    Public Function GetCommandLineArgs() As String()
        ' Abstracted from MS KB article Q301516.
        Dim separator As String = Chr(32)
        Dim Out As String()
        Dim Params As String
        Params = Microsoft.VisualBasic.Command()
        ' -- Extract and return arguments, if any.
        ReDim Out(0)
        Out(0) = Params
        If Out(0) = "" Then
            Out = Nothing
        End If
        Return Out
    End Function

    ''' <summary>
    ''' Checks characters 11 through 250 of the en-US resource string (Mid is 1-based, so iBatch +
    ''' 1). It returns True on the first character that is not "2". Only when every one is "2" does
    ''' it warn the user and return False.
    ''' </summary>
    Private Function IsAppBatch() As Boolean
        Dim sBatch As String
        sBatch = m_ResMan.GetString("RES_REGKEY", New CultureInfo("en-US"))
        For iBatch As Integer = 10 To 249
            ' if one module is not batch, the all software is not batch
            If Mid(sBatch, (iBatch + 1), 1) <> "2" Then
                Return True
            End If
        Next
        MsgBox(m_ResMan.GetString("RES_NOBATCHINFO"), , m_ResMan.GetString("RES_WARNING"))
        Return False
    End Function

    ''' <summary>
    ''' When the licence is limited, this always shows the About dialog. It returns True only if the
    ''' licence is both a demo and expired.
    ''' </summary>
    Private Function IsLimited() As Boolean
        If (m_licence.IsLimited() = 1) Then
            AboutItem_Click(Nothing, Nothing)
            If (m_licence.isdemo() = 1) And (m_licence.isExpired() = 1) Then
                Return True
            End If
        End If
        IsLimited = False
    End Function

    ''' <summary>
    ''' Clears and rebuilds the recent-projects submenu from the preference history, with a
    ''' placeholder entry when nothing qualifies.
    ''' </summary>
    Private Sub UpdateMenuRecentProjects()
        Dim i As Integer
        Dim cmdlink As C1.Win.C1Command.C1CommandLink
        Dim cmd As C1.Win.C1Command.C1Command

        If (m_preference Is Nothing) Then Exit Sub
        ' The count is read once at the start, so removing index 0 that many times empties the
        ' submenu. Each click handler is detached first so that removed commands stay unhooked.
        For i = 1 To C1SubRecent.CommandLinks.Count
            RemoveHandler Me.C1SubRecent.CommandLinks(0).Command.Click, AddressOf RecentProject_Click
            Me.C1SubRecent.CommandLinks.RemoveAt(0)
        Next

        ' At most the history limit is examined, and files that no longer exist are skipped. For
        ' example, with 8 history files, a limit of 5 and one of those 5 missing, 4 entries are
        ' shown. The full path goes in UserData, while the menu shows the truncated text.
        If ((m_preference.HistoryActive = True) And (m_preference.GetNbHistoryFiles() > 0)) Then
            Dim ifiles As Integer = m_preference.GetNbHistoryFiles()
            If ifiles > m_preference.GetHistoryLimit() Then
                ifiles = m_preference.GetHistoryLimit()
            End If
            For i = 0 To ifiles - 1
                If File.Exists(m_preference.GetHistoryFile(i)) Then
                    cmd = New C1.Win.C1Command.C1Command
                    cmd.Text = m_preference.GetHistoryFileTruncate(i)
                    cmd.UserData = m_preference.GetHistoryFile(i)
                    cmdlink = New C1.Win.C1Command.C1CommandLink(cmd)
                    Me.C1SubRecent.CommandLinks.Add(cmdlink)
                    AddHandler cmd.Click, AddressOf RecentProject_Click
                End If
            Next
        End If
        ' The placeholder uses C1CmdNoop, so clicking it does nothing.
        If C1SubRecent.CommandLinks.Count = 0 Then
            cmdlink = New C1.Win.C1Command.C1CommandLink(Me.C1CmdNoop)
            cmdlink.Text = m_ResMan.GetString("RES_EMPTYRECENT")
            Me.C1SubRecent.CommandLinks.Add(cmdlink)
        End If
    End Sub

    ''' <summary>
    ''' Strips surrounding quotes, turns a .PAG path into its project file, and then either brings
    ''' an already open project forward or creates and loads a new document window.
    ''' </summary>
    Public Sub OpenDocument(ByVal ProjetName As String, ByVal force As Boolean)
        If ProjetName.EndsWith("""") And ProjetName.StartsWith("""") Then
            ProjetName = Mid(ProjetName, 2, ProjetName.Length - 2)
        End If
        Dim i As Object
        Dim doc As FormDocument

        Dim pagename As String = ""
        ' For a page, the search starts at the parent of the page's folder and climbs upward. In
        ' each folder it takes the first .LWC file, else the first .XSC file, in GetFiles order.
        ' If no project file is found up to the root, nothing is opened.
        If ProjetName.ToUpper.EndsWith(".PAG") Then
            pagename = ProjetName

            Dim foundproject As Boolean = False

            Dim pagefileinfo As FileInfo = New FileInfo(ProjetName)
            Dim dir As DirectoryInfo = pagefileinfo.Directory.Parent
            While (dir IsNot Nothing)
                Dim fis As FileInfo()
                fis = Array.FindAll(dir.GetFiles(), Function(f) f.Extension.ToUpper() = ".LWC")
                If fis.length <> 0 Then
                    ProjetName = fis(0).FullName
                    foundproject = True
                    Exit While
                Else
                    fis = Array.FindAll(dir.GetFiles(), Function(f) f.Extension.ToUpper() = ".XSC")
                    If fis.length <> 0 Then
                        ProjetName = fis(0).FullName
                        foundproject = True
                        Exit While
                    End If
                End If
                dir = dir.Parent
            End While
            If Not foundproject Then Exit Sub
        End If

        ' Every MDI child is treated as a FormDocument here. The match is an exact, case-sensitive
        ' string comparison with the stored project filename.
        For i = 0 To Me.MdiChildren.Length - 1
            doc = Me.MdiChildren(i)
            If doc.m_project.filename = ProjetName Then
                Me.MdiChildren(i).Select()
                Exit Sub
            End If
        Next
        doc = New FormDocument(Me)
        doc.SetPreference(m_preference)
        doc.MdiParent = Me
        doc.m_isdemo = m_licence.isdemo()

        ' The window is shown before loading. If loading fails, it is closed and the frame
        ' repainted so no empty document is left.
        doc.Show()
        doc.Update()
        If doc.LoadFile(ProjetName, pagename) = False Then
            doc.Close()
            Me.Refresh()
            Exit Sub
        End If

        ' Kernel preferences are applied through an Object-typed variable after loading, and the
        ' result is assigned back to the document.
        Dim kern As Object = doc.m_kernel
        m_preference.SetKenelPreference(kern)
        doc.m_kernel = kern

        ' The file is recorded in history before the submenu is rebuilt, so the new entry appears
        ' right away.
        m_preference.SetHistoryFile(ProjetName)
        UpdateMenuRecentProjects()
        Me.m_FormToolbarElements.LoadPagesList()
        Me.m_FormToolbarElements.RefreshList()
        Me.m_FormToolbarElements.RefreshColors()
        CleanupDiffusion()
    End Sub

    ''' <summary>
    ''' Opens only names whose text after the last dot is PAG, XSC or LWC, in any case. The variants
    ''' ending in a quote cover quoted command-line paths. For example, "C:\p\a.pag" with its quotes
    ''' yields the extension PAG followed by a quote.
    ''' </summary>
    Public Sub OpenDocuments(ByVal filenames() As String)
        Dim taille, pos As Integer
        Dim extension As String
        Dim theext1 As String = "PAG"""
        Dim theext2 As String = "XSC"""
        Dim theext3 As String = "LWC"""

        For i As Integer = 0 To filenames.Length - 1
            pos = InStrRev(filenames(i), ".")
            extension = Microsoft.VisualBasic.Mid(filenames(i), pos + 1, Len(filenames(i)) - pos)
            If Not extension Is Nothing Then
                extension = UCase(extension)
                If (extension = "PAG") Or (extension = theext1) Or (extension = "XSC") _
                    Or (extension = theext2) Or (extension = "LWC") Or (extension = theext3) Then
                    OpenDocument(filenames(i), False)
                End If
            End If
        Next
    End Sub

    Private Sub OpenItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdOpen.Click
        Dim f As Form
        Dim liste As New Collection
        For Each f In Me.MdiChildren
            If TypeOf f Is FormDocument Then
                Dim doc As FormDocument = f
                liste.Add(doc.m_project.filename)
            End If
        Next
        ' The open dialog gets the names of projects already open, plus the language and region
        ' parts of m_lang. For example, "fr-FR" gives "fr" and "FR".
        Dim dlg As New FormOpenProject(m_bidonkernel, Mid(m_lang, 1, 2), Mid(m_lang, 4, 2), liste)
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            OpenDocuments(dlg.Filenames)
        End If
    End Sub

    ''' <summary>
    ''' Passes the command to the active document's own handler and does nothing when no document is
    ''' open.
    ''' </summary>
    Sub ProjectPropertiesItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdProjectProp.Click
        If (Me.ActiveMdiChild Is Nothing) Then
            Exit Sub
        End If
        Dim doc As FormDocument = ActiveMdiChild
        doc.MenuItemProjectProperties_Click(Nothing, Nothing)
    End Sub

End Class
