' Hosts the event handlers of the main MDI window. On closing, it saves the toolbar layout, the
' docking configuration and the window bounds, then disposes the shared wrapper objects and sets
' them to Nothing. Size and move events keep the stored normal-state bounds in m_preference
' current. The grid toggles push preferences into each document kernel, and drag-and-drop opens
' dropped project files. The context-menu entries forward to the toolbar command handlers with
' Nothing arguments.
Imports System.IO
Imports System.ComponentModel
Imports C1.Win.C1Command
Imports Crownwood.Magic.Docking
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports LMHypGrpWRP6
Imports MellaRex
Imports LMWebCreatorProjectRes6
Imports LMUtilCOM6
Imports LMUtilRes6

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

' Close Localized Application
    Private Sub FormApp_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim lBottom As Long
        Dim lRight As Long
        Dim lBidon As Long
        Dim dBottom As Double
        Dim lleft As Long
        Dim lTop As Long
        Dim defaultPosFile As FileInfo
        Dim configFile As String
        Dim exc As System.Exception
        Dim lState As Long

        'If the user does not confirm all the pages modifications, don't close the Application
        If e.Cancel Then Exit Sub

        ' Set only after the cancellation check, so a close that was aborted leaves the flag
        ' False.
        m_closing = True

        ' Décroche la classe qui permet de trapper wm_contextmenu
        MainWinSC.ReleaseHandle()

        'Clean the Cache
        Call Me.CleanCache()

        ' Application.Idle is a shared (static) event, so a handler left attached would keep this
        ' form referenced; it is removed before the fields below are disposed.
        RemoveHandler Application.Idle, AddressOf Me.OnIdle

        ' Save settings of the toolbars
        VBHelpers.LockC1Config()
        ' The layout save sits between the lock and unlock calls; keep the two calls paired around
        ' any config write added here.
        C1CmdHolder.LayoutSaveInAppConfig()
        VBHelpers.UnlockC1Config()

        ' Fills the locals with the previously stored bounds; only lleft and lTop are reused
        ' below, so the saved position is the last normal-state position recorded by SizeChanged
        ' and Move.
        m_preference.GetApplicationBound(lState, lleft, lTop, lRight, lBottom, dBottom)

        ' All docked contents are shown before SaveConfigToFile, so the saved docking layout is
        ' taken with them visible.
        If m_FormToolbarElements.formvisible = True Then
            m_manager.ShowAllContents()
        End If

        defaultPosFile = New FileInfo(System.Windows.Forms.Application.ExecutablePath)
        Try
            ' The file sits next to the executable. Any exception is swallowed, so a failed write
            ' does not stop the application from closing.
            m_manager.SaveConfigToFile(defaultPosFile.Directory.FullName + "\" + "toolbar.xml")
        Catch exc

        End Try

        ' The state flag is 1 when the window is maximized and 0 otherwise, and it is passed as
        ' the first argument of SetApplicationBound.
        lBidon = 0
        If WindowState = FormWindowState.Maximized Then lBidon = 1


        ' Left and top come from the stored preference, while width and height are the current
        ' form size; the last argument is the toolbar elements percentage.
        m_preference.SetApplicationBound(lBidon, lleft, lTop, Width, Height, m_FormToolbarElements.m_percentelems)
        ' Persists the bounds just set; this must run before m_preference is disposed below.
        m_preference.Save()

        m_diffusion.Dispose()
        m_diffusion = Nothing
        m_bidonkernel = Nothing
        m_bidondocument.Dispose()
        m_bidondocument = Nothing
        ' Each field is set to Nothing right after Dispose; SizeChanged and Move test m_preference
        ' for Nothing, so resize or move events during teardown do nothing.
        m_preference.Dispose()
        m_preference = Nothing
        m_licence.Dispose()
        m_licence = Nothing
        m_apputil.Dispose()
        m_apputil = Nothing
    End Sub

    ''' <summary>
    ''' Records bounds only after initialisation and only in the Normal state, so maximizing or
    ''' minimizing never overwrites the stored normal-size rectangle.
    ''' </summary>
    Private Sub FormApp_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        '---------------------------------------------------------------------------
        If Not m_initialise Then Exit Sub

        If WindowState = FormWindowState.Normal Then
            If Not m_preference Is Nothing Then
                m_preference.SetApplicationBound(0, Me.Left, Me.Top, Me.Width, Me.Height, m_FormToolbarElements.m_percentelems)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as SizeChanged: a move while maximized or minimized leaves the stored bounds
    ''' untouched.
    ''' </summary>
    Private Sub FormApp_Move(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Move
        '---------------------------------------------------------------------------
        If Not m_initialise Then Exit Sub

        If WindowState = FormWindowState.Normal Then
            If Not m_preference Is Nothing Then
                m_preference.SetApplicationBound(0, Me.Left, Me.Top, Me.Width, Me.Height, m_FormToolbarElements.m_percentelems)
            End If
        End If
    End Sub

    Private Sub ContextMenu_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenuApp.Popup
        '------------------------------------------------------------------------------------
        ' On affiche le menu contextuel
        Dim point1 As Drawing.Point

        ' MousePosition is in screen coordinates. With the client origin at screen (100,50) and
        ' the cursor at (300,200), point1 becomes (200,150).
        point1 = PointToClient(System.Windows.Forms.Control.MousePosition)
        C1ContextMenuApp.Visible = True
        C1ContextMenuApp.ShowContextMenu(Me, point1)
    End Sub

    ''' <summary>
    ''' Forwards to the toolbar handler with Nothing for sender and args, so the target handlers
    ''' must not read either.
    ''' </summary>
    Private Sub MenuItemNewProjects_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemNewProjects.Click
        '----------------------------------------------------------------------------------------------------------------------

        Me.NewProjectItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemNewPages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemNewPages.Click
        '--------------------------------------------------------------------------------------------------------------------

        Me.NewPagesItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemOpen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemOpen.Click
        '-------------------------------------------------------------------------------------------------------------

        Me.OpenItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemSave.Click
        '-------------------------------------------------------------------------------------------------------------

        Me.SaveItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemProjectProperties_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemProjectProperties.Click
        '--------------------------------------------------------------------------------------------------------------------------------------

        Me.ProjectPropertiesItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemPreferences_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemPreferences.Click
        '------------------------------------------------------------------------------------------------------------------------

        Me.PreferencesItem_Click(Nothing, Nothing)
    End Sub

    Private Sub MenuItemLibraryManager_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemLibraryManager.Click
        '------------------------------------------------------------------------------------------------------------------------------

        Me.C1CmdLibManager_Click(Nothing, Nothing)
    End Sub

    Private Sub FormApp_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragOver
        '---------------------------------------------------------------------------------------------------------------------------

        Dim i As Object
        Dim NomFileOpen() As String
        Dim l As Integer
        Dim ext As String

        ' GetData gives Nothing when the drag carries no file list, and the effect is then left
        ' unchanged.
        NomFileOpen = CType(e.Data.GetData(DataFormats.FileDrop), String())
        If NomFileOpen Is Nothing Then Exit Sub


        For i = 0 To NomFileOpen.Length - 1
            ' For "C:\a\site.lwc" the last dot is at position 10, so Mid takes the 3 characters
            ' from position 11, which gives "lwc". A name without a dot gives l = 0 and the whole
            ' name.
            l = InStrRev(NomFileOpen(i), ".")
            ext = Mid(NomFileOpen(i), l + 1, Len(NomFileOpen(i)) - l)
            If Not ext Is Nothing Then
                ext = UCase(ext)
                ' UCase makes the test case-insensitive. The first XSC or LWC file sets Link and
                ' stops the loop, so the remaining files are not checked.
                If ext = "XSC" Or ext = "LWC" Then
                    e.Effect = DragDropEffects.Link
                    Exit Sub
                End If
            End If
        Next i
    End Sub

    Private Sub FormApp_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        '----------------------------------------------------------------------------------------------------------------------------

        Dim NomFileOpen() As String

        ' gestion des fichiers draggués
        NomFileOpen = CType(e.Data.GetData(DataFormats.FileDrop), String())
        ' The whole dropped list is passed on, not only the XSC/LWC entries that enabled the drop.
        Me.OpenDocuments(NomFileOpen)
    End Sub

    Private Sub ActiveGridItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdActivateGrid.Click
        '----------------------------------------------------------------------------------------------------------------------------

        Dim j As Integer

        ' Checked already reflects the state after the click and is mapped to 1 or 0.
        If C1CmdActivateGrid.Checked Then
            m_preference.GridActive = CType(1, LMHypAppWRP6.HypDefineNumber)
        Else
            m_preference.GridActive = CType(0, LMHypAppWRP6.HypDefineNumber)
        End If

        Dim current As FormDocument
        ' Each MDI child is cast to FormDocument; a child of any other type would make CType throw
        ' InvalidCastException.
        For j = 0 To MdiChildren.Length - 1
            current = CType(MdiChildren(j), FormDocument)
            ' Re-applies the whole preference object to every open document's kernel, not just the
            ' active one.
            m_preference.SetKenelPreference(current.m_kernel)
        Next j
    End Sub

    Private Sub ShowGridItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdShowGrid.Click
        '--------------------------------------------------------------------------------------------------------------------------

        Dim j As Integer

        If C1CmdShowGrid.Checked Then
            m_preference.GridVisible = CType(1, LMHypAppWRP6.HypDefineNumber)
        Else
            m_preference.GridVisible = CType(0, LMHypAppWRP6.HypDefineNumber)
        End If

        Dim current As FormDocument
        For j = 0 To MdiChildren.Length - 1
            current = CType(MdiChildren(j), FormDocument)
            m_preference.SetKenelPreference(current.m_kernel)
            ' Repaints each document's play panel so the grid visibility change shows at once.
            current.panelPlay.Refresh()
        Next j
    End Sub

    ' --------------------------------------------------------------------------------
    ' Comme la fenêtre ne reoit jamais le focus et donc le locationchanged, c'est cette
    ' fenêtre (celle de l'application) qui recoit le message et préviens le noyau actif
    ' ---------------------------------------------------------------------------------
    Private Sub FormApp_LocationChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.LocationChanged
        '----------------------------------------------------------------------------------------------------------------------

        Dim i As Integer

        For i = 0 To MdiChildren.Length - 1

            Dim current As FormDocument
            current = CType(MdiChildren(i), FormDocument)
            ' Notifies the kernel of every open document, not only the active one.
            CType(current.m_kernel, LMHypKernelWrp6.ILMKernel).LocationChange()
        Next i
    End Sub

    ''' <summary>
    ''' The four window-layout commands map directly onto the standard LayoutMdi arrangements.
    ''' </summary>
    Private Sub WindowHorizontalItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdTileHorz.Click
        '----------------------------------------------------------------------------------------------------------------------------

        LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub WindowVerticalItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdTileVert.Click
        '--------------------------------------------------------------------------------------------------------------------------

        LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub WindowCascadeItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCascade.Click
        '-----------------------------------------------------------------------------------------------------------------------

        LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub WindowArrangeIconesItem_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdIcons.Click
        '-----------------------------------------------------------------------------------------------------------------------------

        LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    ' ----------------------------------------------------
    ' Main windows is activated : update toolbar controls
    ' ---------------------------------------------------
    Private Sub FormApp_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        '-----------------------------------------------------------------------------------------------------------------------

        '' If the toolbar is not visible - exit
        If Not Me.m_FormToolbarElements.Visible Then Exit Sub
        ' ----------------------------------------------
        ' mise à jour elements
        ' ----------------------------------------------
        m_FormToolbarElements.LoadPagesList()
        ' The pages list is loaded first, and the selection, colour and control-context refreshes
        ' follow in this order. Nothing is refreshed while the toolbar is hidden.
        m_FormToolbarElements.RefreshList()
        m_FormToolbarElements.RefreshSelectionOld()
        m_FormToolbarElements.RefreshSelectionNew()
        m_FormToolbarElements.RefreshColors()
        m_FormToolbarElements.CheckControlContext()
    End Sub

    ''' <summary>
    ''' Public and attached without Handles. The sender must be a C1Command whose UserData holds the
    ''' path to open; UserData of Nothing converts to an empty string.
    ''' </summary>
    Public Sub RecentProject_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs)
        '----------------------------------------------------------------------------------------------

        Dim c1cmd As C1.Win.C1Command.C1Command
        c1cmd = CType(sender, C1.Win.C1Command.C1Command)

        OpenDocument(CStr(c1cmd.UserData), False)
    End Sub

    Private Sub C1CmdMenu_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMenu.Click
        '--------------------------------------------------------------------------------------------------------------------

        Dim frmDoc As FormDocument

        ' Without an active document the command does nothing.
        If ActiveMdiChild Is Nothing Then
            Exit Sub
        End If
        frmDoc = CType(ActiveMdiChild, FormDocument)

        ' Forwards to the active document's add-menu handler with Nothing arguments.
        frmDoc.MenuItemAddMenu_Click(Nothing, Nothing)
    End Sub

    ' Store localized texts
    Private Sub LocalizeMenuItem(ByRef cl As C1.Win.C1Command.C1CommandLink, ByVal text As String)
        ' ----------------------------------------------------------------------------------------

        Dim start As Integer
        Dim shortcut As String

        cl.Text = text
        ' A tooltip ending in ")" is taken to carry a shortcut suffix, which is kept across
        ' localisation.
        If cl.ToolTipText <> "" AndAlso Mid(cl.ToolTipText, Len(cl.ToolTipText)) = ")" Then
            ' on a un shortcut, le prendre
            start = InStrRev(cl.ToolTipText, "(")
            ' The suffix runs from the last "(" to the end. With "Save (Ctrl+S)", start is 6 and
            ' shortcut becomes " (Ctrl+S)".
            shortcut = " " + Mid(cl.ToolTipText, start)
        End If

        ' Ampersands are stripped from the localized text, so "&Save" gives "Save" and then "Save
        ' (Ctrl+S)" once the suffix is added.
        cl.ToolTipText = Replace(text, "&", "")

        ' shortcut stays Nothing when there was no suffix, and Len(Nothing) is 0, so nothing is
        ' appended.
        If Len(shortcut) > 0 Then
            cl.ToolTipText += shortcut
        End If
    End Sub

End Class
