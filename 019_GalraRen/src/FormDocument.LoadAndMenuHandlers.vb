' Drives the window for one open project. The constructor builds the engine document, kernel and
' project; LoadFile opens a project and its first or named page; the remaining handlers turn menu
' commands, keys, drag-and-drop and tab changes into kernel calls. All handlers share the kernel,
' project and document fields set in the constructor. After most kernel edits they refresh the
' main window's element tool window so its list and selection match the engine. Tab switching
' needs FormDocument_Load to have set m_initialise first, and it runs a leave step for m_lastTab
' before an enter step for the new tab.
Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports LMHypPageWRP6


Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the leave step for the tab held in m_lastTab, then the enter step for the selected tab,
    ''' and only at the end stores the new tab in m_lastTab; storing it earlier would make the leave
    ''' step clean up the wrong tab.
    ''' </summary>
    Private Sub tabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControl1.SelectedIndexChanged
        ' Until FormDocument_Load has set m_initialise, any tab change is undone by forcing the
        ' edit tab. That assignment raises this event again, and the guard then sets the same tab
        ' and leaves.
        If Not m_initialise Then
            tabControl1.SelectedTab = tabEdit
            Exit Sub
        End If

        'Unselect the objects if we change tab
        If m_lastTab Is tabEdit Then
            ' Leaving edit clears the selection and takes the drawing panel off the edit tab; the
            ' enter step for edit adds the same panel back.
            m_kernel.UnSelectAll()
            tabEdit.Controls.Remove(panelPlay)
        ElseIf m_lastTab Is TabJavascript Then
            ' Leaving the script tab writes both text boxes back to the kernel. The enter step
            ' reloads them from the kernel, so edits in the boxes survive a round trip only
            ' through this call.
            m_kernel.SaveScript(TextLMDOM.Text, TextW3CDOM.Text)
        ElseIf m_lastTab Is tabIE Then
            ' Leaving the preview tab removes the generated page and shows the cover control
            ' again; any exception from the browser is swallowed so the switch still completes.
            Try
                AxWebBrowser.Navigate("")
                m_formapp.m_apputil.RemoveWebPage(WebPage)
                HideIE.Visible = True
                AxWebBrowser.Visible = False
            Catch
            End Try
        End If

        If tabControl1.TabPages(tabControl1.SelectedIndex) Is tabEdit Then
            'Set the edit context menu
            Me.ContextMenu = ContextMenu1
            ' Tool-window contents are shown again only if formvisible still records them as
            ' visible from before another tab hid them.
            If m_formapp.m_FormToolbarElements.formvisible Then
                m_formapp.m_manager.ShowAllContents()
            End If
            If m_formapp.m_FormToolbarElements.TabPages.Visible Then
                m_formapp.m_FormToolbarElements.skipPaint = True
            End If
            m_formapp.m_FormToolbarElements.PanelBack.Enabled = True
            m_formapp.m_FormToolbarElements.RefreshColors()
            m_formapp.m_FormToolbarElements.PropertyGrid.Refresh()

            ' The panel is re-added at the tab's top-left corner; it is the panel whose handle the
            ' engine document received in the constructor, so it is moved rather than recreated.
            panelPlay.Left = 0
            panelPlay.Top = 0
            tabEdit.Controls.Add(panelPlay)

            ' Each of the three tabs puts the document back in CREATE mode on entry.
            m_document.SetMode(CREATE)
            ' KeyPreview is on only for the edit tab, so FormDocument_KeyDown forwards keys to the
            ' kernel there, while on the other tabs the text boxes and browser keep their keys.
            Me.KeyPreview = True
        ElseIf tabControl1.TabPages(tabControl1.SelectedIndex) Is TabJavascript Then
            Me.ContextMenu = Nothing
            ' With the outline command checked, the contents are hidden, but formvisible is saved
            ' and restored around the hide so it still says whether they were visible; the edit
            ' branch and FormDocument_Activated rely on that value.
            If m_formapp.C1CmdOutline.Checked Then
                Dim visible As Object = m_formapp.m_FormToolbarElements.formvisible
                m_formapp.m_manager.HideAllContents()
                m_formapp.m_FormToolbarElements.formvisible = visible
            End If

            m_formapp.m_FormToolbarElements.PanelBack.Enabled = False

            ' The script boxes are filled from the kernel's current scripts; the leave step writes
            ' them back.
            Me.TextLMDOM.Text = Me.m_kernel.LMScript
            Me.TextW3CDOM.Text = Me.m_kernel.W3CScript
            m_document.SetMode(CREATE)
            'get the item
            ComboName.Items.Clear()
            ComboEvent.Items.Clear()
            Dim Array() As String

            m_kernel.GetListObjectName(Array)
            Dim i As Integer

            ' The loop runs from 0 to UBound, so three names give UBound 2 and indices 0, 1 and 2
            ' are added.
            For i = 0 To UBound(Array)
                ComboName.Items.Add(Array(i))
            Next
            Me.KeyPreview = False
        ElseIf tabControl1.TabPages(tabControl1.SelectedIndex) Is tabIE Then
            Me.ContextMenu = Nothing
            m_document.SetMode(CREATE)
            ' The preview page is first written from the kernel into WebPage, then the browser
            ' navigates to it; the leave step for this tab removes it again.
            m_formapp.m_apputil.CreateWebPage(m_kernel, WebPage)
            If m_formapp.C1CmdOutline.Checked Then
                Dim visible As Object = m_formapp.m_FormToolbarElements.formvisible
                m_formapp.m_manager.HideAllContents()
                m_formapp.m_FormToolbarElements.formvisible = visible
            End If
            m_formapp.m_FormToolbarElements.PanelBack.Enabled = False
            ' If navigation throws, the lines after it are skipped, so the browser is not made
            ' visible and KeyPreview keeps its previous value.
            Try
                Me.AxWebBrowser.Navigate(WebPage)
                AxWebBrowser.Visible = True
                HideIE.Visible = False
                Me.KeyPreview = False

            Catch
            End Try

        End If
        Me.Focus()
        m_lastTab = tabControl1.TabPages(tabControl1.SelectedIndex)
    End Sub


    ' One open project: its own document, kernel and project of the engine, whose callbacks come back here.
    Public Sub New(ByVal formapp As FormApp)
        MyBase.New()
        m_formapp = formapp
        ' Two resource sets are used: this one from the form's own assembly for environment, CD
        ' and help strings, and the one taken from FormApp for application, registry and wrapper
        ' names.
        m_ResMan = New System.Resources.ResourceManager("GalraRen.strings", Me.GetType().Assembly)
        m_ResMan2 = formapp.m_ResMan2
        InitializeComponent()

        ' The engine document receives panelPlay's window handle, which ties the engine's drawing
        ' to that panel for the life of this window.
        m_document = New CLMDocument
        m_document.Initialise(panelPlay.Handle, m_ResMan2.GetString("RES_APPREGBASEKEY"), m_ResMan.GetString("RES_ENVIRONMENT"), m_ResMan.GetString("RES_CDROM"), System.Windows.Forms.Application.ExecutablePath, m_ResMan2.GetString("RES_APPNAME"), m_ResMan2.GetString("RES_COMNAME"), m_ResMan2.GetString("RES_WRPNAME"), m_ResMan.GetString("RES_HELPFILE"), 0)
        ' The kernel and project come back through ByRef arguments; every handler in this class
        ' relies on these two fields being set here.
        m_document.GetKernel(m_kernel)
        m_document.GetProject(m_project)

        ' Engine events are wired once per window; KernelDoubleClick further down is reached only
        ' through this list.
        AddHandler m_kernel.OnElementSelectionChange, AddressOf OnElementSelectionChange
        AddHandler m_kernel.OnPageChange, AddressOf OnPageChange
        AddHandler m_kernel.OnPageSave, AddressOf OnPageSave
        AddHandler m_kernel.OnElementModified, AddressOf OnElementModified
        AddHandler m_kernel.OnElementMoved, AddressOf OnElementMoved
        AddHandler m_kernel.OnKernelMouseMoved, AddressOf OnKernelMouseMoved
        AddHandler m_kernel.OnPaletteChanged, AddressOf OnPaletteChanged
        AddHandler m_kernel.KernelDoubleClick, AddressOf KernelDoubleClick

        ' The window opens on the edit tab; Timer1 clears the status bar's coordinates once the mouse leaves the page.
        m_lastTab = tabEdit
        Timer1.Start()
    End Sub

    ' New > Project: the library's project chooser copies the chosen project under the name the user gives, and this
    ' document holds the new project. Returns 1 when the new project file exists, 0 when cancelled.
    Public Function CreateNewProject() As Integer
        Dim newproject As String
        Dim util As New MellaRex.Util
        ' m_lang such as "fr-FR" is split with Mid at positions 1 and 4 into "fr" and "FR";
        ' ShowProjectProps uses the same split.
        If Not util.GetNewProjectFromLibrairie(m_kernel, newproject, Mid(m_formapp.m_lang, 1, 2), Mid(m_formapp.m_lang, 4, 2)) Then Return 0
        m_project.LoadFile(newproject)
        Return 1
    End Function

    Private Sub FormDocument_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load can be raised again; m_initialise makes the setup run once and is also the flag
        ' that unlocks tab switching.
        If m_initialise Then
            Exit Sub
        End If
        m_initialise = True

        ' m_formapp is re-read from the parent form, replacing the reference given to the
        ' constructor; FormDocument_Activated does the same on every activation.
        Me.m_formapp = CType(Me.ParentForm, FormApp)

        Me.LocalizeMenu(Me.C1ContextMenuDoc)

        ' The command stays visible only when m_lang is exactly "fr-FR".
        If Not m_formapp.m_lang = "fr-FR" Then
            Me.C1CmdEstat.Visible = False
        End If

    End Sub


    ''' <summary>
    ''' Declared without a return type, so it returns an Object holding False or True. The steps
    ''' are: load the project, asking first for ".xsc" files; load the first or named page; rewrite
    ''' meta tags for project and page; pass project data to the kernel; set page positioning. It
    ''' returns False when the user declines, the project has no first page file name, or m_document
    ''' is Nothing.
    ''' </summary>
    Public Function LoadFile(ByRef ProjetName As String, Optional ByVal Pagename As String = "")
        '-- load a project file
        '-- returns True when the page is loaded

        Dim FichInf As New System.IO.FileInfo(ProjetName)
        ' FileInfo.Extension includes the dot and is compared exactly against ".xsc".
        If FichInf.Extension = ".xsc" Then
            If MsgBox(m_ResMan.GetString("RES_CONVERTXSCTOLWC"), MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then
                Return False
            End If

            m_project.LoadFile(ProjetName)
            ' ProjetName is ByRef, so the caller gets the ".lwc" name. Only the file extension
            ' changes, e.g. "C:\a.xsc\site.xsc" becomes "C:\a.xsc\site.lwc".
            ProjetName = System.IO.Path.ChangeExtension(ProjetName, ".lwc")
        Else
            m_project.LoadFile(ProjetName)
        End If


        ' A project with no first page file name counts as a failed load, even when Pagename is
        ' given.
        If m_project.FirstPageFilename = "" Then
            Return False
        Else
            'load the CLMDocument
            If (m_document Is Nothing) Then
                Return False
            Else
                m_document.SetMode(CREATE)
                ' An empty Pagename loads the project's first page; any other value is passed to
                ' the document as the page file.
                If Pagename = "" Then
                    m_document.LoadFile(m_project.FirstPageFilename)
                Else
                    m_document.LoadFile(Pagename)
                End If
                'correct the bug in VBVIsion DLL syntax for Project and page METATAG
                Dim metatags As String
                Dim Page As CLMPage


                metatags = m_project.MetaTags
                ' Replace with start 1, count -1 and compare 0 changes every occurrence, matching
                ' case exactly; for example, <META KEYWORDS="x"> becomes <META NAME="KEYWORDS"
                ' CONTENT="x">.
                metatags = Replace(metatags, "<META KEYWORDS=", "<META NAME=""KEYWORDS"" CONTENT=", 1, -1, 0)
                metatags = Replace(metatags, "<META DESCRIPTION=", "<META NAME=""DESCRIPTION"" CONTENT=", 1, -1, 0)

                ' UCase makes the CHARSET search case-insensitive; only when no charset appears is
                ' a content-type tag for iso-8859-1 put on its own line in front.
                If InStr(UCase(metatags), "CHARSET") = 0 Then
                    metatags = "<META HTTP-EQUIV=""CONTENT-TYPE"" CONTENT=""TEXT/HTML; CHARSET=iso-8859-1"">" + vbCrLf + metatags
                End If
                ' The project is written only when the text actually changed, so tags already in
                ' the new form leave the project untouched.
                If Not metatags = m_project.MetaTags Then
                    m_project.MetaTags = metatags

                End If

                ' The page's tags get the same rewrite. The charset line is added only when the
                ' page does not use the project's tags, and a changed page is saved at once
                ' through SaveClick.
                m_kernel.GetObjectFromName("Page", Page)
                metatags = Page.Metatags
                metatags = Replace(metatags, "<META KEYWORDS=", "<META NAME=""KEYWORDS"" CONTENT=", 1, -1, 0)
                metatags = Replace(metatags, "<META DESCRIPTION=", "<META NAME=""DESCRIPTION"" CONTENT=", 1, -1, 0)

                If Not Page.UseProjectMeta And InStr(UCase(metatags), "CHARSET") = 0 Then
                    metatags = "<META HTTP-EQUIV=""CONTENT-TYPE"" CONTENT=""TEXT/HTML; CHARSET=iso-8859-1"">" + vbCrLf + metatags
                End If
                If Not metatags = Page.Metatags Then
                    Page.Metatags = metatags
                    m_kernel.SaveClick()
                End If


                '--- set project information to Application DATA
                m_kernel.SetApplicationData("ProjectName", ProjetName)
                m_kernel.SetApplicationData("LMLFilename", m_project.LMLFilename)
                m_kernel.SetApplicationData("LMLDescription", m_project.LMLDescription)

                Dim FillPct As Double
                Dim Ratio As Double
                Dim ProjetMode As Integer

                ' A fillPct of 0 selects mode 2 with both factors 1. Any other value selects mode
                ' 0 with both factors fillPct/100; VB's "/" divides in floating point, so 75 gives
                ' 0.75. ShowProjectProps repeats this mapping.
                If m_project.fillPct = 0 Then
                    FillPct = 1
                    Ratio = 1
                    ProjetMode = 2
                Else
                    FillPct = (m_project.fillPct / 100)
                    Ratio = (m_project.fillPct / 100)
                    ProjetMode = 0
                End If

                m_kernel.SetDHTMLProjectPosition(ProjetMode, m_project.projectAlignment, FillPct, Ratio)


                UpdatePlayerPanel()


                Return True
            End If

        End If
    End Function


    Public Sub SetPreference(ByRef prefs As CLMPreference)
        m_preference = prefs
    End Sub
    ''' <summary>
    ''' Forwards each key as a kernel KeyPress with no modifier flags and the mouse at 0,0, then
    ''' lets the kernel redraw. Handled stops the key from reaching the focused control, and the
    ''' handler runs only while KeyPreview is on.
    ''' </summary>
    Private Sub FormDocument_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        'Gestion des evenements KEY
        Dim Ctrl As Long
        Dim MouseX As Long
        Dim MouseY As Long
        Ctrl = 0
        MouseX = 0
        MouseY = 0
        'We change the method KeyDoWN by KeyPress
        m_kernel.KeyPress(e.KeyValue, Ctrl, MouseX, MouseY)
        m_kernel.UpdateWindows()
        e.Handled = True

    End Sub

    ''' <summary>
    ''' On losing focus, sends key value 27, the Keys.Escape value, in the same slot KeyDown fills
    ''' from e.KeyValue; the Nothing check skips this while m_kernel is not set.
    ''' </summary>
    Protected Overrides Sub OnLostFocus(ByVal e As System.EventArgs)
        If (m_kernel Is Nothing) Then Exit Sub
        m_kernel.KeyPress(27, 0, 0, 0)

    End Sub
    Protected Overrides Sub OnDeactivate(ByVal e As System.EventArgs)

        ' Deactivation sends the same Escape key to the kernel, guarded the same way.
        If (m_kernel Is Nothing) Then Exit Sub

        m_kernel.KeyPress(27, 0, 0, 0)

    End Sub


#Region "Document menu"
    ''' <summary>
    ''' After a kernel action, the handlers refresh the tool window: RefreshList rebuilds the
    ''' element list, and RefreshSelectionOld followed by RefreshSelectionNew bring its selection up
    ''' to date, in that order.
    ''' </summary>
    Public Sub MenuItemRefresh_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRefresh.Click
        m_kernel.ReLoadPage()
        m_formapp.m_FormToolbarElements.RefreshList()


    End Sub
    ''' <summary>
    ''' Z-order changes reorder the element list, so the list and selection are refreshed
    ''' afterwards.
    ''' </summary>
    Public Sub MenuItemBringtoFront_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdToFront.Click
        m_kernel.BringToFrontClick()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemSendtoBack_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdToBack.Click
        m_kernel.SendToBackClick()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    ''' <summary>
    ''' Each add handler passes a type tag to AddObject, then reloads the page list before
    ''' refreshing the element list and selection.
    ''' </summary>
    Public Sub MenuItemAddButton_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdButton.Click
        m_kernel.AddObject("LMBUT")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddImage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdImage.Click
        m_kernel.AddObject("LMIMG")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddText_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdText.Click
        m_kernel.AddObject("LMTXT")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddAnimation_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAnim.Click
        m_kernel.AddObject("LMFLC")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddSound_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSound.Click
        m_kernel.AddObject("LMSND")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddFlash_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFlash.Click
        m_kernel.AddObject("LMFLASH")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddMenu_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMenu.Click
        m_kernel.AddObject("LMMENU")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddCounter_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCounter.Click
        m_kernel.AddObject("LMCOUN")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    Public Sub MenuItemAddMessage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdMessage.Click
        m_kernel.AddObject("LMMSG")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub

    ''' <summary>
    ''' This command is hidden by FormDocument_Load unless m_lang is "fr-FR".
    ''' </summary>
    Public Sub MenuItemAddEstat_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEstat.Click
        m_kernel.AddObject("LMESTAT")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub

    Public Sub MenuItemAddForm_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdForm.Click
        m_kernel.AddObject("LMFORM")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub

    Public Sub MenuItemAddFormField_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFormField.Click
        m_kernel.AddObject("LMFFIELD")
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub

    Public Sub MenuItemUndo_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdUndo.Click
        m_kernel.UndoClick()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub
    ''' <summary>
    ''' Cut refreshes only the element list; Copy below changes nothing in the document and
    ''' refreshes nothing.
    ''' </summary>
    Public Sub MenuItemCut_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCut.Click
        m_kernel.CutClick()
        m_formapp.m_FormToolbarElements.RefreshList()
    End Sub
    Public Sub MenuItemCopy_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCopy.Click
        m_kernel.CopyClick()

    End Sub
    ''' <summary>
    ''' Paste order: a file list on the clipboard is handled by FDrop as if it were dropped.
    ''' Otherwise the document first tries a Windows-format paste, and only when that returns 0 does
    ''' the kernel paste its own data.
    ''' </summary>
    Public Sub MenuItemPaste_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPaste.Click
        Dim ido As System.Windows.Forms.IDataObject
        ido = System.Windows.Forms.Clipboard.GetDataObject
        If ido.GetDataPresent(DataFormats.FileDrop) Then
            FDrop(CType(ido.GetData(DataFormats.FileDrop), String()))
        Else
            If m_document.PasteFromWinFormat() = 0 Then
                Me.m_kernel.PasteClick()
            End If
        End If
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
    End Sub

    Public Sub MenuItemDelete_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdDelete.Click
        ' Delete does nothing on the script and preview tabs. m_lastTab holds the shown tab once a
        ' switch has finished.
        If m_lastTab Is tabIE Then
            Exit Sub
        End If
        If m_lastTab Is TabJavascript Then
            Exit Sub
        End If
        m_formapp.m_FormToolbarElements.Cursor = Cursors.WaitCursor
        ' BeginUpdate and EndUpdate keep the list box from redrawing for every removed object; the
        ' wait cursor covers the deletion.
        m_formapp.m_FormToolbarElements.ListBox1.BeginUpdate()
        m_kernel.DeleteSelectObjets()
        m_formapp.m_FormToolbarElements.ListBox1.EndUpdate()
        m_formapp.m_FormToolbarElements.Cursor = Cursors.Default
        m_formapp.m_FormToolbarElements.RefreshList()
    End Sub
    Public Sub MenuItemSelectAll_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdSelectAll.Click
        m_kernel.SelectAllClick()
    End Sub

    ''' <summary>
    ''' The align and enlarge handlers pass the arrow-key constant for the direction to the kernel.
    ''' </summary>
    Public Sub MenuItemAlignLeft_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignLeft.Click
        m_kernel.AlignClick(VK_LEFT)
    End Sub
    Public Sub MenuItemAlignRight_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignRight.Click
        m_kernel.AlignClick(VK_RIGHT)
    End Sub

    Public Sub MenuItemAlignTop_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignTop.Click
        m_kernel.AlignClick(VK_UP)
    End Sub
    Public Sub MenuItemAlignBottom_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdAlignBottom.Click
        m_kernel.AlignClick(VK_DOWN)
    End Sub

    Public Sub MenuItemEnlargeLeft_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeLeft.Click
        m_kernel.EnlargeClick(VK_LEFT)

    End Sub
    Public Sub MenuItemEnlargeRight_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeRight.Click
        m_kernel.EnlargeClick(VK_RIGHT)
    End Sub
    Public Sub MenuItemEnlargeTop_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeTop.Click
        m_kernel.EnlargeClick(VK_UP)
    End Sub
    Public Sub MenuItemEnlargeBottom_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdEnlargeBottom.Click
        m_kernel.EnlargeClick(VK_DOWN)
    End Sub

    ''' <summary>
    ''' Delegates to the application's preferences command with no sender or arguments.
    ''' </summary>
    Private Sub MenuItemPreferences_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPreferences.Click
        m_formapp.PreferencesItem_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Opens the project dialog on the given tab; the Long index is converted to Integer for
    ''' SelectedIndex. The dialog gets the live kernel and project, so an undo point is pushed
    ''' first. OK applies the positioning mapping also used in LoadFile, saves the project and
    ''' refreshes the caption and property grid. Any other result undoes back to that point.
    ''' </summary>
    Public Sub ShowProjectProps(Optional ByVal tabIndex As Long = 0)
        Dim formProject As New LMWebCreatorProjectRes6.FormProject
        formProject.lang = Mid(m_formapp.m_lang, 1, 2)
        formProject.slang = Mid(m_formapp.m_lang, 4, 2)

        formProject.m_kernel = Me.m_kernel
        formProject.project = m_project

        formProject.TabControlProject.SelectedIndex = CInt(tabIndex)
        m_project.PushUndo()

        If formProject.ShowDialog(Me) = DialogResult.OK Then
            Dim PctTaille As Double
            Dim Ratio As Double
            Dim ProjetMode As Integer

            If m_project.fillPct = 0 Then
                PctTaille = 1
                Ratio = 1
                ProjetMode = 2
            Else
                PctTaille = (m_project.fillPct / 100)
                Ratio = (m_project.fillPct / 100)
                ProjetMode = 0
            End If

            m_kernel.SetDHTMLProjectPosition(ProjetMode, m_project.projectAlignment, PctTaille, Ratio)
            m_project.Save()
            UpdateCaptionTitle()

            m_formapp.m_FormToolbarElements.PropertyGrid.Refresh()
        Else
            'Annulation
            m_kernel.UndoClick()
        End If
        ' The dialog's references to the kernel and project are cleared before it is disposed.
        formProject.m_kernel = Nothing
        formProject.project = Nothing
        formProject.Dispose()

    End Sub

    Public Sub MenuItemProjectProperties_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdProjectProp.Click
        ShowProjectProps()
    End Sub

    ''' <summary>
    ''' Engine callback wired in the constructor. A nonzero state follows the link the kernel finds
    ''' at the click point; zero opens properties through the menu handler, called with no sender.
    ''' </summary>
    Public Sub KernelDoubleClick(ByVal mx As Integer, ByVal my As Integer, ByVal state As Integer)

        If state <> 0 Then
            FollowLink(m_kernel.IsLink(mx, my))
        Else
            MenuItemProperties_Click(Nothing, Nothing)
        End If
    End Sub

    ' Properties: the project's dialog when the project is selected in the tool window, else the engine opens the
    ' dialog of the selected object.
    Public Sub MenuItemProperties_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdProperties.Click
        If m_formapp.IsProjectSelect() Then
            ShowProjectProps()
            Exit Sub
        End If
        ' The engine's dialog may rename objects or pages, so the page list, element list,
        ' selection and caption are all refreshed.
        m_kernel.ElementsModifyClick()
        m_formapp.m_FormToolbarElements.LoadPagesList()
        m_formapp.m_FormToolbarElements.RefreshList()
        m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        Me.UpdateCaptionTitle()
    End Sub

    Public Sub MenuItemLink_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdLink.Click
        ' A link can point at another page, so the page list is reloaded.
        m_kernel.LinkClick()
        m_formapp.m_FormToolbarElements.LoadPagesList()

    End Sub
#End Region

    ''' <summary>
    ''' The form and the panel share FDragOver and FDrop, so a drop is handled the same way wherever
    ''' it lands in the window.
    ''' </summary>
    Private Sub FormDocument_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragOver
        FDragOver(e)

    End Sub

    Private Sub panelPlay_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles panelPlay.DragOver
        FDragOver(e)
    End Sub

    Private Sub panelPlay_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles panelPlay.DragDrop
        FDrop(CType(e.Data.GetData(DataFormats.FileDrop), String()))
    End Sub
    Private Sub FormDocument_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles MyBase.DragDrop
        FDrop(CType(e.Data.GetData(DataFormats.FileDrop), String()))

    End Sub

    Private Sub FDragOver(ByVal e As System.Windows.Forms.DragEventArgs)
        ' Only the edit tab sets Copy; on other tabs Effect is left unchanged.
        If Me.m_lastTab Is Me.tabEdit Then

            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Used by drag-and-drop and by Paste. Nothing happens outside the edit tab, and a zero result
    ''' from ValidateOFNScnDrive aborts the whole list. Each remaining name is sorted by extension:
    ''' project files open as a document through FormApp, and other files go to DropFile followed by
    ''' a tool-window refresh.
    ''' </summary>
    Private Sub FDrop(ByRef filenames() As String)
        If Me.m_lastTab IsNot Me.tabEdit Then
            Exit Sub
        End If
        If Me.m_kernel.ValidateOFNScnDrive(filenames) = 0 Then
            Exit Sub
        End If

        Dim M As Integer
        Dim Txt As String
        Dim Extension As Integer

        For M = 0 To filenames.Length - 1
            ' The extension is the text after the last dot, so "C:\img\logo.gif" gives "gif",
            ' uppercased to "GIF". A name with no dot makes InStrRev return 0, and the whole name
            ' is taken.
            Extension = InStrRev(filenames(M), ".")
            Txt = Mid(filenames(M), Extension + 1, Len(filenames(M)) - Extension)

            If Not Txt Is Nothing Then
                Txt = UCase(Txt)
                'check if it is a project 
                If Txt = "XSC" Or Txt = "LWC" Then
                    m_formapp.OpenDocument(filenames(M), False)
                Else
                    Me.m_formapp.m_apputil.DropFile(Me.m_kernel, filenames(M))
                    m_formapp.m_FormToolbarElements.LoadPagesList()
                    m_formapp.m_FormToolbarElements.RefreshList()
                    m_formapp.m_FormToolbarElements.RefreshSelectionOld()
                    m_formapp.m_FormToolbarElements.RefreshSelectionNew()

                End If
            End If
        Next


    End Sub


    ''' <summary>
    ''' The tool window belongs to FormApp, so each activation re-applies this document's tab state
    ''' to it. On edit, contents are shown again only if the panel was disabled and formvisible is
    ''' set. On the other tabs the panel is disabled, and contents are hidden when the outline
    ''' command is checked, with formvisible saved and restored as in the tab handler.
    ''' </summary>
    Private Sub FormDocument_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        m_formapp = CType(Me.ParentForm, FormApp)
        If tabControl1.TabPages(tabControl1.SelectedIndex) Is tabEdit Then
            If m_formapp.m_FormToolbarElements.PanelBack.Enabled = False And m_formapp.m_FormToolbarElements.formvisible Then
                m_formapp.m_manager.ShowAllContents()
            End If
            m_formapp.m_FormToolbarElements.PanelBack.Enabled = True
        ElseIf tabControl1.TabPages(tabControl1.SelectedIndex) Is TabJavascript Then
            If m_formapp.C1CmdOutline.Checked Then
                Dim visible As Object = m_formapp.m_FormToolbarElements.formvisible
                m_formapp.m_manager.HideAllContents()
                m_formapp.m_FormToolbarElements.formvisible = visible
            End If
            m_formapp.m_FormToolbarElements.PanelBack.Enabled = False
        ElseIf tabControl1.TabPages(tabControl1.SelectedIndex) Is tabIE Then
            If m_formapp.C1CmdOutline.Checked Then
                Dim visible As Object = m_formapp.m_FormToolbarElements.formvisible
                m_formapp.m_manager.HideAllContents()
                m_formapp.m_FormToolbarElements.formvisible = visible
            End If
            m_formapp.m_FormToolbarElements.PanelBack.Enabled = False

        End If

    End Sub

End Class
