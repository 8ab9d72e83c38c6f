' Routes the main window's menu and toolbar commands to the active document window, the docked
' elements panel, or application-wide dialogs and links. Most edit, arrange and insert handlers
' return when no MDI child is active, cast the active child to FormDocument and call its matching
' handler with Nothing arguments. The edit commands first check whether the property grid has
' focus and, if so, replay the keystroke to the grid instead. File commands such as close, save
' as, distribute, preview and exit first call the document kernel's IsSave and stop when it
' returns 0. Help and about items use the shared m_bidonkernel and resource managers, and a cache
' cleaner walks a directory tree removing files older than 48 hours.
#Region " Imports "
Imports C1.Win.C1Command
Imports Crownwood.Magic.Common
Imports Crownwood.Magic.Docking
Imports Crownwood.Magic.Menus
#End Region
Partial Public Class FormApp

    Inherits System.Windows.Forms.Form

#Region " Contrôles "

#End Region
    '----------------------------------------------------
    Public Sub PreferencesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPreferences.Click
        ' The dialog is handed the application's preference object and the shared m_bidonkernel;
        ' nothing is read back from the dialog itself, and what happens to the open documents
        ' depends only on the dialog result.
        Dim fp As New FormPreference
        fp.m_prefs = m_preference
        fp.m_kernel = m_bidonkernel

        Dim fdoc As FormDocument
        ' Only on OK are preferences saved and the recent-projects menu rebuilt. Then every open
        ' document gets the preferences applied to its kernel and its page reloaded. Cancel leaves
        ' all documents untouched.
        If fp.ShowDialog(Me) = DialogResult.OK Then
            m_preference.Save()
            UpdateMenuRecentProjects()
            Dim i As Object
            ' The bounds 0 to Length - 1 mean that with no open document the body never runs, so
            ' RefreshList is not called. CType throws InvalidCastException if an MDI child is not
            ' a FormDocument.
            For i = 0 To MdiChildren.Length - 1
                fdoc = CType(MdiChildren(i), FormDocument)
                m_preference.SetKenelPreference(fdoc.m_kernel)
                fdoc.m_kernel.ReLoadPage()
                ' RefreshList runs once per open document inside the loop, so with three documents
                ' the elements list is rebuilt three times.
                Me.m_FormToolbarElements.RefreshList()
            Next
        End If

        ' The shared preference and kernel references are cleared on the dialog before Dispose;
        ' both objects remain held by this form's own fields.
        fp.m_prefs = Nothing
        fp.m_kernel = Nothing
        fp.Dispose()

    End Sub
    ' undo
    ' ------------------------------------------------
    Private Sub UndoItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdUndo.Click
        ' Every document command needs an active child; without one the click is ignored.
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' With the property grid focused, Ctrl+Z belongs to the grid's text editor. The command's
        ' shortcut is cleared first so the replayed ^Z reaches the grid instead of firing this
        ' command again. DoEvents lets the key be processed while the shortcut is off, and then
        ' Ctrl+Z is restored.
        If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
            Me.C1CmdUndo.Shortcut = System.Windows.Forms.Shortcut.None
            System.Windows.Forms.SendKeys.Send("^Z")
            System.Windows.Forms.Application.DoEvents()
            Me.C1CmdUndo.Shortcut = System.Windows.Forms.Shortcut.CtrlZ
        Else
            ' Any other focus forwards to the document's own undo handler. Sender and event
            ' arguments are passed as Nothing, so that handler must not rely on them.
            fdoc.MenuItemUndo_Click(Nothing, Nothing)
        End If

    End Sub
    ' cut
    ' ------------------------------------------------
    Private Sub CutItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCut.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Same key-replay scheme as undo: the shortcut is cleared, ^X is sent to the grid and
        ' pumped, and Ctrl+X is put back.
        If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
            Me.C1CmdCut.Shortcut = System.Windows.Forms.Shortcut.None
            System.Windows.Forms.SendKeys.Send("^X")
            System.Windows.Forms.Application.DoEvents()
            Me.C1CmdCut.Shortcut = System.Windows.Forms.Shortcut.CtrlX
        Else
            fdoc.MenuItemCut_Click(Nothing, Nothing)
        End If
    End Sub
    ' copy
    ' ------------------------------------------------
    Private Sub CopyItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCopy.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Same key-replay scheme as undo, with ^C and Ctrl+C.
        If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
            Me.C1CmdCopy.Shortcut = System.Windows.Forms.Shortcut.None
            System.Windows.Forms.SendKeys.Send("^C")
            System.Windows.Forms.Application.DoEvents()
            Me.C1CmdCopy.Shortcut = System.Windows.Forms.Shortcut.CtrlC
        Else
            fdoc.MenuItemCopy_Click(Nothing, Nothing)
        End If
    End Sub
    ' paste
    ' ------------------------------------------------
    Private Sub PasteItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPaste.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Same key-replay scheme as undo, with ^V and Ctrl+V.
        If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
            Me.C1CmdPaste.Shortcut = System.Windows.Forms.Shortcut.None
            System.Windows.Forms.SendKeys.Send("^V")
            System.Windows.Forms.Application.DoEvents()
            Me.C1CmdPaste.Shortcut = System.Windows.Forms.Shortcut.CtrlV
        Else
            fdoc.MenuItemPaste_Click(Nothing, Nothing)
        End If
    End Sub
    ' delete
    ' ------------------------------------------------
    Private Sub DeleteItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdDelete.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Delete is routed by focus, checked in this order: the pages list deletes the current
        ' page through the elements panel's button handler, the property grid gets a replayed
        ' {DELETE}, and the document or ListBox1 deletes the selected items in the document.
        If Me.m_FormToolbarElements.ListBoxPages.ContainsFocus Then
            Call Me.m_FormToolbarElements.butDeletePage_Click(Nothing, Nothing)
        Else
            If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
                ' Here the shortcut restored afterwards is Del, matching the {DELETE} key that is
                ' replayed.
                Me.C1CmdDelete.Shortcut = System.Windows.Forms.Shortcut.None
                System.Windows.Forms.SendKeys.Send("{DELETE}")
                System.Windows.Forms.Application.DoEvents()
                Me.C1CmdDelete.Shortcut = System.Windows.Forms.Shortcut.Del
            Else
                ' Or evaluates both ContainsFocus calls; either one being True is enough. When
                ' focus is anywhere else, for example on a toolbar, the Delete command does
                ' nothing at all.
                If fdoc.ContainsFocus Or Me.m_FormToolbarElements.ListBox1.ContainsFocus Then
                    fdoc.MenuItemDelete_Click(Nothing, Nothing)
                End If
            End If
        End If
    End Sub
    ' selectall
    ' ------------------------------------------------
    Private Sub SelectAllItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSelectAll.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Same key-replay scheme as undo, with ^A and Ctrl+A.
        If Me.m_FormToolbarElements.PropertyGrid.ContainsFocus Then
            Me.C1CmdSelectAll.Shortcut = System.Windows.Forms.Shortcut.None
            System.Windows.Forms.SendKeys.Send("^A")
            System.Windows.Forms.Application.DoEvents()
            Me.C1CmdSelectAll.Shortcut = System.Windows.Forms.Shortcut.CtrlA
        Else
            fdoc.MenuItemSelectAll_Click(Nothing, Nothing)
        End If
    End Sub
    ' link
    ' ------------------------------------------------
    Private Sub LinkItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdLink.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Link, properties, refresh, arrange and insert commands below need no focus routing and
        ' always go straight to the active document.
        fdoc.MenuItemLink_Click(Nothing, Nothing)
    End Sub
    ' pageproperties
    ' ------------------------------------------------
    Public Sub PagePropertiesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        ' Has no Handles clause in this code, so it only runs when it is called or wired up
        ' explicitly. The document method it calls takes no arguments.
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemPageProperties()
    End Sub
    ' properties
    ' ------------------------------------------------
    Public Sub PropertiesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdProperties.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemProperties_Click(Nothing, Nothing)
    End Sub
    ' refresh
    Private Sub RefreshItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRefresh.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemRefresh_Click(Nothing, Nothing)
    End Sub
    ' bringtofront
    ' ------------------------------------------------
    Private Sub BringToFrontItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdToFront.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Z-order changes are made entirely by the document; this form only forwards the command.
        fdoc.MenuItemBringtoFront_Click(Nothing, Nothing)
    End Sub
    ' sendtoback
    ' ------------------------------------------------
    Private Sub SendToBackItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdToBack.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemSendtoBack_Click(Nothing, Nothing)
    End Sub
    ' alignleft
    ' ------------------------------------------------
    Private Sub AlignLeftItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignLeft.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' The four align commands differ only in which document handler they call.
        fdoc.MenuItemAlignLeft_Click(Nothing, Nothing)
    End Sub
    ' alignright
    ' ------------------------------------------------
    Private Sub AlignRightItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignRight.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAlignRight_Click(Nothing, Nothing)
    End Sub
    ' aligntop
    ' ------------------------------------------------
    Private Sub AlignTopItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignTop.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAlignTop_Click(Nothing, Nothing)
    End Sub
    ' alignbottom
    ' ------------------------------------------------
    Private Sub AlignBottomItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignBottom.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAlignBottom_Click(Nothing, Nothing)
    End Sub
    ' enlargeleft
    ' ------------------------------------------------
    Private Sub EnlargeLeftItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeLeft.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' The four enlarge commands differ only in which document handler they call.
        fdoc.MenuItemEnlargeLeft_Click(Nothing, Nothing)
    End Sub
    ' enlargeright
    ' ------------------------------------------------
    Private Sub EnlargeRightItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeRight.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemEnlargeRight_Click(Nothing, Nothing)
    End Sub
    ' enlargetop
    ' ------------------------------------------------
    Private Sub EnlargeTopItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeTop.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemEnlargeTop_Click(Nothing, Nothing)
    End Sub
    ' enlargebottom
    ' ------------------------------------------------
    Private Sub EnlargeBottomItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeBottom.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemEnlargeBottom_Click(Nothing, Nothing)
    End Sub
    ' new project
    ' ------------------------------------------------
    Private Sub NewProjectItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdNewProject.Click
        ' A hidden FormDocument is used only to run the new-project wizard with the current
        ' preferences and demo flag. It is closed straight away, and the project is reopened as a
        ' normal document.
        Dim fdoc As New FormDocument(Me)
        fdoc.SetPreference(m_preference)
        fdoc.m_isdemo = m_licence.isdemo()
        fdoc.Visible = False
        ' bAns is an Object, so the comparison with 0 below is late-bound. The value 0 means no
        ' project was created and nothing is opened.
        Dim bAns As Object = fdoc.CreateNewProject()
        ' The filename is read before Close, because the temporary form and its project are
        ' released right after this.
        Dim file As Object = fdoc.m_project.filename
        fdoc.Close()
        fdoc = Nothing
        If bAns = 0 Then Exit Sub
        ' The project is opened from the file that was just created, and the elements panel's
        ' colours are then refreshed from the preferences.
        OpenDocument(file, False)
        ' Set the elements of the form with the preferences
        Me.m_FormToolbarElements.RefreshColors()
    End Sub
    ' new page
    ' ------------------------------------------------
    Private Sub NewPagesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdNewPage.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' IsSave returning 0 cancels the command; the same convention guards close, save as,
        ' distribute, the browser previews and exit.
        Dim bisOK As Object = fdoc.m_kernel.IsSave()
        If bisOK = 0 Then Exit Sub
        ' The current selection is cleared before another page file is loaded into the document.
        fdoc.m_kernel.UnSelectAll()
        Dim lpage As String
        Dim util As New MellaRex.Util
        ' When the page library returns True, lpage names the page file to load. Both lists in the
        ' elements panel are then rebuilt so the new page and its elements appear.
        If util.GetNewPageFromLibrairie(fdoc.m_kernel, lpage) Then
            fdoc.m_document.LoadFile(lpage)
            Me.m_FormToolbarElements.LoadPagesList()
            Me.m_FormToolbarElements.RefreshList()
        End If
        util = Nothing
    End Sub
    ' close
    ' ------------------------------------------------
    Private Sub CloseItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdClose.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' The document is closed only when IsSave allows it.
        Dim bisOK As Object = fdoc.m_kernel.IsSave()
        If bisOK = 0 Then Exit Sub
        fdoc.Close()
    End Sub
    ' save
    ' ------------------------------------------------
    Private Sub SaveItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSave.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Save has no IsSave check; SaveClick on the kernel handles the whole save.
        fdoc.m_kernel.SaveClick()
    End Sub
    ' save project as 
    ' ------------------------------------------------
    Private Sub SaveProjectAsItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSaveAs.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Save-as first goes through the IsSave check, so pending changes are dealt with before
        ' the project is copied.
        If fdoc.m_kernel.IsSave() = 0 Then Exit Sub

        Dim filenewproject As String
        ' SaveProjectAs gets the kernel, the current project file and a log name from resources,
        ' and fills filenewproject. A result of 0 cancels, leaving the current document open.
        If m_apputil.SaveProjectAs(fdoc.m_kernel, fdoc.m_project.filename, filenewproject, m_ResMan.GetString("RES_LOGNAME")) = 0 Then Exit Sub

        ' The old document is closed and the new file opened, so the window then edits the copy
        ' under its new name.
        fdoc.Close()
        OpenDocument(filenewproject, False)

    End Sub
    ' distribute
    ' ------------------------------------------------
    Private Sub DistributeItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdDistributeProject.Click
        ' A failing step stops publishing: the error is shown to the user and the diffusion is
        ' cleaned up. The Exit Sub guards below still end the handler.
        On Error GoTo DistributeError
        ' m_diffusion must be set; without it the distribute command does nothing.
        If ActiveMdiChild Is Nothing Then Exit Sub
        If m_diffusion Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        Dim bisOK As Object = fdoc.m_kernel.IsSave()
        If bisOK = 0 Then Exit Sub

        ' Three sibling folders under the kernel's ScnPath, each named by a resource string, hold
        ' the full output, its previous copy and a delta folder.
        Dim MAJOR_PATH13 As String = fdoc.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH_FULL")
        Dim BACK_PATH13 As String = fdoc.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH_BACKUP")
        Dim DELTA_PATH13 As String = fdoc.m_kernel.ScnPath & m_ResMan.GetString("DIFFUSION_PATH_DELTA")

        ' iwhere is moved forward before each file-system step to mark how far the rotation has
        ' got.
        Dim iwhere As Integer = 1

        'delete back_path13
        If (System.IO.Directory.Exists(BACK_PATH13)) Then
            ' The old backup has to go first, because Directory.Move fails with IOException when
            ' the target folder already exists.
            System.IO.Directory.Delete(BACK_PATH13, True)
        End If

        iwhere = 2
        'delete delta
        If (System.IO.Directory.Exists(DELTA_PATH13)) Then
            System.IO.Directory.Delete(DELTA_PATH13, True)
        End If

        'move majorpath13 to backpath
        If (System.IO.Directory.Exists(MAJOR_PATH13)) Then
            iwhere = 3
            System.IO.Directory.Move(MAJOR_PATH13, BACK_PATH13)

            'create
            iwhere = 4
            ' The delta folder is created only when a previous full output existed to be moved to
            ' the backup.
            System.IO.Directory.CreateDirectory(DELTA_PATH13)
        End If

        'create major path
        iwhere = 5
        ' After the move the full folder no longer exists, so it is created empty here.
        ' CreateDirectory does nothing if the folder already exists.
        System.IO.Directory.CreateDirectory(MAJOR_PATH13)

        ' Publishing writes into the freshly created full folder, using the project file, the log
        ' name, m_id_distribute and the project's start page, fill percentage and alignment.
        m_diffusion.Execute(fdoc.m_kernel, fdoc.m_project.filename, m_ResMan.GetString("RES_LOGNAME"), m_id_distribute, MAJOR_PATH13, fdoc.m_project.startPage, fdoc.m_project.fillPct, fdoc.m_project.projectAlignment, Nothing)
        ' CleanupDiffusion runs after Execute, and after the error handler when a step fails.
        ' An error in the cleanup itself is ignored.
DistributeCleanup:
        On Error Resume Next
        CleanupDiffusion()
        Exit Sub

DistributeError:
        ' The text shown is whatever Err.Description holds for the failing step, such as a Move or
        ' Delete IOException message.
        MessageBox.Show(Me, Err.Description)
        ' Resume, unlike GoTo, ends the active error handler and clears Err, so the On Error
        ' Resume Next in the cleanup block takes effect.
        Resume DistributeCleanup

    End Sub
    ' view in IE
    ' ------------------------------------------------
    Private Sub ViewInIEItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdIE.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Previewing requires the IsSave check to pass first, so the browser is opened only on
        ' content that has been dealt with.
        If fdoc.m_kernel.IsSave() = 0 Then Exit Sub
        ' The three preview commands differ only in which preference member is passed to
        ' ViewInBrowser along with the kernel.
        m_apputil.ViewInBrowser(fdoc.m_kernel, m_preference.InternetExplorer)
    End Sub
    ' view in netscape 4
    ' ------------------------------------------------
    Private Sub ViewInNetscape4Item_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdNetscape4.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        If fdoc.m_kernel.IsSave() = 0 Then Exit Sub
        m_apputil.ViewInBrowser(fdoc.m_kernel, m_preference.Netscape)
    End Sub
    ' view in netscape 6
    ' ------------------------------------------------
    Private Sub ViewInNetscape6Item_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdNetscape6.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        If fdoc.m_kernel.IsSave() = 0 Then Exit Sub
        m_apputil.ViewInBrowser(fdoc.m_kernel, m_preference.Netscape6andMore)
    End Sub
    ' print
    ' ------------------------------------------------
    Private Sub PrintItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPrint.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' Printing has no IsSave check and goes straight to the kernel.
        fdoc.m_kernel.PrintClick()
    End Sub
    ' quitter l'appli 
    ' ------------------------------------------------
    Private Sub ExitItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdExit.Click
        Dim fdoc As FormDocument
        Dim idx As Object
        Dim bisOK As Object
        ' Each open document is asked in turn. The first one whose IsSave returns 0 cancels the
        ' whole exit, and documents already handled stay open. With no documents the form closes
        ' directly.
        For idx = 0 To Me.MdiChildren.Length - 1 Step 1
            fdoc = CType(Me.MdiChildren(idx), FormDocument)
            bisOK = fdoc.m_kernel.IsSave()
            If bisOK = 0 Then Exit Sub
        Next
        ' The main form closes only when every document has agreed.
        Me.Close()
    End Sub
    '       button
    ' ------------------------------------------------
    Private Sub InsertButtonItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdButton.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' The insert commands below differ only in the document handler they call; each works on
        ' the active document.
        fdoc.MenuItemAddButton_Click(Nothing, Nothing)
    End Sub
    '       image
    ' ------------------------------------------------
    Private Sub InsertImageItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdImage.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddImage_Click(Nothing, Nothing)
    End Sub
    '       text
    ' ------------------------------------------------
    Private Sub InsertTextItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdText.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddText_Click(Nothing, Nothing)
    End Sub
    '       animation
    ' ------------------------------------------------
    Private Sub InsertAnimationItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAnim.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddAnimation_Click(Nothing, Nothing)
    End Sub
    '       sound
    ' ------------------------------------------------
    Private Sub InsertSoundItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSound.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddSound_Click(Nothing, Nothing)
    End Sub
    '       flash
    ' ------------------------------------------------
    Private Sub InsertFlashItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFlash.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddFlash_Click(Nothing, Nothing)
    End Sub
    '       counter
    ' ------------------------------------------------
    Private Sub InsertCounterItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCounter.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddCounter_Click(Nothing, Nothing)
    End Sub
    '       estat
    ' ------------------------------------------------
    Private Sub InsertEStatItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEstat.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddEstat_Click(Nothing, Nothing)
    End Sub
    '       form
    ' ------------------------------------------------
    Private Sub InsertFormItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdForm.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddForm_Click(Nothing, Nothing)
    End Sub
    '       auto-posant
    ' ------------------------------------------------
    Private Sub InsertFormFieldItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFormField.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        fdoc.MenuItemAddFormField_Click(Nothing, Nothing)
    End Sub
    '       password
    ' ------------------------------------------------
    Private Sub InsertPasswordItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPassword.Click
        If ActiveMdiChild Is Nothing Then Exit Sub
        Dim fdoc As FormDocument = CType(ActiveMdiChild, FormDocument)
        ' The password command opens the same page-properties dialog as PagePropertiesItem_Click.
        fdoc.MenuItemPageProperties()
    End Sub
    'WEB CREATOR
    '------------
    Private Sub HelpItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHelp.Click
        ' Help works through the shared m_bidonkernel, not a document kernel, so it is available
        ' with no project open.
        m_bidonkernel.Help(0)
    End Sub
    '       frequently asked questions
    ' ------------------------------------------------
    Private Sub FAQItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFAQ.Click
        Dim path = m_ResMan.GetString("RES_URLFAQ")
        ' StartAddress hands the resource string to the system, which opens it with the
        ' default handler for that kind of address.
        MellaRex.Util.StartAddress(path)
    End Sub
    '       check for updates
    ' ------------------------------------------------
    Private Sub CheckForUpdatesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdUpdate.Click
        ' The update address comes from the same resource manager as the FAQ address and is opened
        ' the same way.
        Dim path = m_ResMan.GetString("RES_URLUPDATES")
        MellaRex.Util.StartAddress(path)
    End Sub
    '       about
    ' ------------------------------------------------
    Private Sub AboutItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAbout.Click
        ' The about dialog gets the shared kernel, the licence object and the version from
        ' Application.ProductVersion, which is read from the assembly's version information.
        Dim fa As New FormAbout
        fa.m_kernel = m_bidonkernel
        fa.m_licence = m_licence
        fa.m_Version = System.Windows.Forms.Application.ProductVersion
        ' m_ServicePack is given a fixed string, not a value read from the assembly.
        fa.m_ServicePack = "2"
        fa.ShowDialog(Me)
    End Sub
    '       didact
    ' ------------------------------------------------
    Private Sub DidactItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdDidact.Click
        ' This resource is read from m_ResMan2, not from m_ResMan like the FAQ and update
        ' addresses.
        Dim path = m_ResMan2.GetString("RES_DIDACT")
        MellaRex.Util.StartAddress(path)
    End Sub
    '       How to create a web page using templates
    ' ------------------------------------------------
    Private Sub HowTemplatesItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowTemplates.Click
        ' Passes the fixed value 90 to the shared kernel's Help. The other How items below follow
        ' the same pattern and differ only in the value passed.
        m_bidonkernel.Help(90)

    End Sub
    '       How to add a form on my site 
    ' ------------------------------------------------
    Private Sub HowFormItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowForm.Click
        m_bidonkernel.Help(96)
    End Sub
    '       What is an html search engin and how does it work 
    ' ------------------------------------------------
    Private Sub HowHTMLItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowHTML.Click
        m_bidonkernel.Help(83)
    End Sub
    '       How do I upload my files to my site
    ' ------------------------------------------------
    Private Sub HowUploadSiteItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowUploadSite.Click
        m_bidonkernel.Help(10)
    End Sub
    '       where do I get an host for my site
    ' ------------------------------------------------
    Private Sub HowHostSiteItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowHostSite.Click
        m_bidonkernel.Help(95)
    End Sub
    '       When and how can I see the stats of the visits to your sites
    ' ------------------------------------------------
    Private Sub HowStatsItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdHowStats.Click
        m_bidonkernel.Help(81)
    End Sub
    '       WEBCREATOR ONLINE
    ' ------------------------------------------------
    Private Sub WebCreatorOnLineItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdWC3Online.Click
        ' Also read from m_ResMan2 and opened through StartAddress.
        Dim path = m_ResMan2.GetString("RES_MINDMINISITES")
        MellaRex.Util.StartAddress(path)
    End Sub


    '----------------------------
    ' Gestion de l'affichage des outils
    '----------------------------
    '       afficher les outils
    ' ------------------------------------------------
    Private Sub ShowToolbarElementsItem_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdOutline.Click
        ' The elements form's Visible flag decides the direction of the toggle. HideAllContents
        ' and ShowAllContents act on every content of the docking manager, not only the elements
        ' panel.
        If m_FormToolbarElements.Visible Then
            m_manager.HideAllContents()
        Else
            m_manager.ShowAllContents()
        End If
    End Sub
    ''' <summary>
    ''' The Content argument is not checked, so showing any docked content sets formvisible to True.
    ''' </summary>
    Private Sub ShowToolbarElements_Events(ByVal c As Content, ByVal cea As EventArgs) Handles m_manager.ContentShown
        m_FormToolbarElements.formvisible = True
    End Sub
    ''' <summary>
    ''' Likewise, hiding any docked content sets formvisible to False.
    ''' </summary>
    Private Sub HideToolbarElements_Events(ByVal c As Content, ByVal cea As EventArgs) Handles m_manager.ContentHidden
        m_FormToolbarElements.formvisible = False
    End Sub

    '--------------------------
    Private Sub CleanCache()
        ' GetCacheDir fills strRoot. Any exception from it or from the walk is swallowed, so a
        ' failed clean never reaches the caller.
        Dim strRoot As String
        Try
            m_bidonkernel.GetCacheDir(strRoot)
            Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(strRoot)
            DrillDownCache(di)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub DrillDownCache(ByVal startdir As System.IO.DirectoryInfo)
        ' A missing cache folder is not an error; the walk just returns.
        If Not startdir.Exists Then Exit Sub
        Dim fi As System.IO.FileInfo
        Dim tstime As System.TimeSpan
        For Each fi In startdir.GetFiles
            ' Age is measured from creation time, not last write. Example: a file created 49 hours
            ' ago and changed an hour ago has TotalHours of about 49, so it is deleted.
            tstime = Now.Subtract(fi.CreationTime)
            If tstime.TotalHours > 48 Then
                ' delete files that are older than 48 hours
                Try
                    ' A file that cannot be deleted, for example one that is locked, is skipped
                    ' and the loop moves on to the next file.
                    fi.Delete()
                Catch e As Exception
                End Try
            End If
        Next
        Dim sdir As System.IO.DirectoryInfo
        ' Subfolders are visited after the files of this folder, at any depth. Folders themselves
        ' are never removed, even when they end up empty.
        For Each sdir In startdir.GetDirectories
            DrillDownCache(sdir)
        Next
    End Sub

End Class
