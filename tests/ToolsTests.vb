Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' The tool window (FormToolObjects, docked in the main window) of an opened project: the page's elements with the
' property grid, the project's pages, the palette; and the dialogs FormOpenProject, FormPreference, FormDownloadTime,
' FormTrace, opened as the main window opens them.
Public Class ToolsTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "toolscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private ReadOnly m_other As String = Path.Combine(m_scn, "Pages", "Other.pag")
    Private ReadOnly app As FormApp = NewApp()
    Private tw As FormToolObjects
    Private k As CLMKernel

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    ' The project opened in the main window, with a counter in front of its text: the list reads Counter1, Text1,
    ' Page, Project.
    Private Sub Open()
        app.OpenDocument(m_lwc, False)
        k = CType(app.ActiveMdiChild, FormDocument).m_kernel
        tw = app.m_FormToolbarElements
        k.AddObject("LMCOUN")
        List().ClearSelected()
    End Sub

    Private Sub PickPage(ByVal i As Integer)
        Pages().ClearSelected()
        Pages().SelectedIndex = i
    End Sub

    Private Sub Tab(ByVal name As String)
        Ctl(Of TabControl)(tw, "TabControl1").SelectedTab = Ctl(Of TabPage)(tw, name)
    End Sub

    Private Function List() As ListBox
        Return Ctl(Of ListBox)(tw, "ListBox1")
    End Function

    Private Function Pages() As ListBox
        Return Ctl(Of ListBox)(tw, "ListBoxPages")
    End Function

    Private Function Ids() As String()
        Return List().Items.Cast(Of FormToolObjects.ListObjectInfo)().Select(Function(i) i.UserID).ToArray()
    End Function

    Private Function Selected() As String()
        Dim n As Object = Nothing
        k.GetListNameSelect(n)
        Return If(CType(n, String()), New String() {})
    End Function

    ' A left click on the elements list, as its window gets it (through the list's subclass); True when the list
    ' itself does not get it.
    Private Function ClickList(ByVal x As Integer, ByVal y As Integer) As Boolean
        Dim m As Message = Message.Create(List().Handle, &H201, IntPtr.Zero, New IntPtr((y << 16) Or x))
        Return Ctl(Of FormToolObjects.SubClass)(tw, "SC_ListBox").PreFilterMessage(m)
    End Function

    ' Elements: the page's objects front to back, the page and the project; an object's thumbnail is drawn in its row.
    <Fact>
    Public Sub Elements_ListThePagesObjectsWithThumbnails()
        Open()
        Assert.Equal({"Counter1", "Text1", "Page", "Project"}, Ids())
        Dim info As FormToolObjects.ListObjectInfo = CType(List().Items(1), FormToolObjects.ListObjectInfo)
        Assert.Equal(32, info.bmp.Width)
        Using b As New Bitmap(200, 36), g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            Run(tw, "ListBox1_DrawItem", List(), New DrawItemEventArgs(g, List().Font, New Rectangle(0, 0, 200, 36), 1, DrawItemState.None))
            Assert.Equal(info.bmp.GetPixel(16, 16).ToArgb(), b.GetPixel(5 + 16, 1 + 16).ToArgb())
        End Using
    End Sub

    ' Choosing in the list selects in the engine and shows the objects' editors in the grid; the engine's selection
    ' shows in the list; the project's entry shows the project's editor; the project is not selected with objects.
    <Fact>
    Public Sub Elements_SelectionInStepWithTheEngineAndTheGrid()
        Open()
        Dim grid As PropertyGrid = tw.PropertyGrid
        List().SetSelected(1, True)
        Assert.Equal({"Text1"}, Selected())
        Assert.Equal("LMWebCreatorTxtRes6.NETComClass", grid.SelectedObjects.Single().GetType().FullName)
        k.SetListNameSelect(New String() {"Counter1"})
        Assert.Equal({0}, List().SelectedIndices.Cast(Of Integer)().ToArray())
        Assert.Equal("LMWebCreatorCounterRes6.NETComClass", grid.SelectedObjects.Single().GetType().FullName)
        List().ClearSelected()
        List().SetSelected(3, True)
        Assert.IsType(Of LMWebCreatorProjectRes6.NETComClass)(grid.SelectedObject)
        Assert.Empty(Selected())
        List().SetSelected(1, True)
        Assert.Equal({1}, List().SelectedIndices.Cast(Of Integer)().ToArray())
    End Sub

    ' The page's entry chosen in the list: Properties goes on, and a double-click opens the page's dialog.
    <Fact>
    Public Sub Elements_PageEntryDoubleClickOpensThePageDialog()
        Open()
        List().SetSelected(2, True)
        app.UpdateMenu()
        Assert.True(Ctl(Of C1.Win.C1Command.C1Command)(app, "C1CmdProperties").Enabled)
        Drive(Sub() Run(tw, "ListBox1_DoubleClick", List(), EventArgs.Empty), [Step]("FormPage", Sub(f) Ctl(Of Button)(f, "ButCancel").PerformClick()))
    End Sub

    ' The eye (after its tip) hides an object in the editor; the lock locks it, and a locked object is not selected.
    <Fact>
    Public Sub Elements_EyeAndLockToggles()
        Open()
        Dim env As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\GalraRen\GalraRen\Environnement")
        env.SetValue("NePasAfficherInfoOeil", 0)
        Dim r As Rectangle = List().GetItemRectangle(1)
        Dim yMid As Integer = r.Y + r.Height \ 2
        Drive(Sub() Assert.True(ClickList(r.X + List().Width - 55 + 8, yMid)),
              [Step]("FormDYK_Eye", Sub(f) f.Close()))
        Assert.False(k.FindObject("Text1").IsEditVisible)
        Assert.True(ClickList(r.X + List().Width - 38 + 8, yMid))
        Assert.True(k.FindObject("Text1").IsLock)
        Assert.True(ClickList(r.X + 60, yMid))
        List().SetSelected(1, True)
        Assert.Empty(Selected())
    End Sub

    ' A group's box opens it (its members are listed under it) and closes it.
    <Fact>
    Public Sub Elements_GroupOpensAndCloses()
        Open()
        Dim g As CLMObject = k.FindObject(k.AddObject("LMGRP"))
        g.AddObject("Counter1")
        tw.RefreshList()
        Assert.Equal({"Group1", "Text1", "Page", "Project"}, Ids())
        Dim r As Rectangle = List().GetItemRectangle(0)
        Assert.True(ClickList(r.X + 10, r.Y + 8))
        Assert.True(g.IsGroupOpen)
        Assert.Equal({"Group1", "Counter1", "Text1", "Page", "Project"}, Ids())
        Assert.True(ClickList(r.X + 10, r.Y + 8))
        Assert.Equal({"Group1", "Text1", "Page", "Project"}, Ids())
    End Sub

    ' Up and Down move the selected object in the list and in the page's order; so does a drag onto another row.
    <Fact>
    Public Sub Elements_ReorderByButtonsAndDrag()
        Open()
        List().SetSelected(1, True)
        Ctl(Of Button)(tw, "ButUp").PerformClick()
        Assert.Equal({"Counter1", "Text1"}, Names(k))
        Assert.Equal({"Text1", "Counter1", "Page", "Project"}, Ids())
        Ctl(Of Button)(tw, "ButDown").PerformClick()
        Assert.Equal({"Text1", "Counter1"}, Names(k))
        k.AddObject("LMSND")
        tw.RefreshList()
        List().ClearSelected()
        List().SetSelected(0, True)
        Dim r As Rectangle = List().GetItemRectangle(2)
        Dim p As Point = List().PointToScreen(New Point(r.X + 5, r.Bottom - 3))
        Run(tw, "ListBox1_DragDrop", List(), New DragEventArgs(Nothing, 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move))
        Assert.Equal({"Counter1", "Text1", "Sound1", "Page", "Project"}, Ids())
        Assert.Equal({"Sound1", "Text1", "Counter1"}, Names(k))
    End Sub

    ' A drop on the upper half of another row puts the selected object before it; a drop below the last row does nothing.
    <Fact>
    Public Sub Elements_DropOnARowAndBelowTheLast()
        Open()
        k.AddObject("LMSND")
        tw.RefreshList()
        Dim drop = Sub(p As Point)
                       p = List().PointToScreen(p)
                       Run(tw, "ListBox1_DragDrop", List(), New DragEventArgs(Nothing, 0, p.X, p.Y, DragDropEffects.Move, DragDropEffects.Move))
                   End Sub
        List().ClearSelected()
        List().SetSelected(2, True)
        Dim r As Rectangle = List().GetItemRectangle(0)
        drop(New Point(r.X + 5, r.Y + 3))
        Assert.Equal({"Text1", "Sound1", "Counter1", "Page", "Project"}, Ids())
        Assert.Equal({"Counter1", "Sound1", "Text1"}, Names(k))
        List().ClearSelected()
        List().SetSelected(0, True)
        r = List().GetItemRectangle(4)
        Dim below As New Point(r.X + 5, r.Bottom + 5)
        Assert.Equal(-1, List().IndexFromPoint(below))
        drop(below)
        Assert.Equal({"Text1", "Sound1", "Counter1", "Page", "Project"}, Ids())
        Assert.Equal({"Counter1", "Sound1", "Text1"}, Names(k))
    End Sub

    ' Pages: the project's pages with their thumbnails; go to a page; rename one in place.
    <Fact>
    Public Sub Pages_ListGoToAndRenameInPlace()
        Open()
        Tab("TabPages")
        Assert.Equal({Path.Combine(m_scn, "index.pag"), m_other}, Pages().Items.Cast(Of String)().ToArray())
        Using b As New Bitmap(250, 103), g As Graphics = Graphics.FromImage(b)
            Run(tw, "ListBoxPages_DrawItem", Pages(), New DrawItemEventArgs(g, Pages().Font, New Rectangle(0, 0, 250, 103), 1, DrawItemState.None))
        End Using
        Assert.True(File.Exists(Path.Combine(m_scn, "Pages", "~tn_Other.gif")))
        tw.skipPaint = True
        Pages().Invalidate()
        Application.DoEvents()
        Assert.False(tw.skipPaint)
        PickPage(1)
        Drive(Sub() Ctl(Of Button)(tw, "butGotoPage").PerformClick(), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()))
        Assert.Equal(m_other, k.GetCurrentPageFilename())
        Assert.Equal({"Image1", "Page", "Project"}, Ids())
        Ctl(Of Button)(tw, "butRenamePage").PerformClick()
        Dim box As TextBox = Ctl(Of TextBox)(tw, "TextBox1")
        Assert.Equal("Other", box.Text)
        box.Text = "Renamed"
        Run(tw, "TextBox1_LostFocus", box, EventArgs.Empty)
        Dim renamed As String = Path.Combine(m_scn, "Pages", "Renamed.pag")
        Assert.Equal(renamed, Pages().Items(1))
        Assert.True(File.Exists(renamed) And Not File.Exists(m_other))
        Assert.Equal(renamed, k.GetCurrentPageFilename())
    End Sub

    ' Pages: copy a page under a new name (in the project's folder), delete a page (after the warning).
    <Fact>
    Public Sub Pages_CopyAndDelete()
        Open()
        Tab("TabPages")
        PickPage(1)
        Dim copy As String = Path.Combine(m_scn, "Pages", "Copy.pag")
        Drive(Sub() Ctl(Of Button)(tw, "butCopyPage").PerformClick(),
              [Step]("DialogForm", Sub(f)
                                       Ctl(Of ComboBox)(Ctl(Of Object)(f, "owner"), "fileNameComboBox").Text = copy
                                       f.BeginInvoke(New Action(Sub() f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()))
                                   End Sub))
        Assert.Equal(copy, Pages().Items(2))
        Assert.Contains("Image1", File.ReadAllText(copy))
        PickPage(1)
        Drive(Sub() Ctl(Of Button)(tw, "butDeletePage").PerformClick(), [Step]("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes))
        Assert.False(File.Exists(m_other))
        Assert.Equal({Path.Combine(m_scn, "index.pag"), copy}, Pages().Items.Cast(Of String)().ToArray())
    End Sub

    ' New page: a page of the library is copied into the project, listed and loaded.
    <Fact>
    Public Sub Pages_NewPage()
        Dim id As String = Path.GetFileName(m_scn)
        Dim libDir As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Lib", id)
        Dim t As New CLMKernel()
        t.AddObject("LMSND")
        t.SavePage(Path.Combine(libDir, "home.pag"))
        File.WriteAllLines(libDir & ".lml", {"Description {", "Test pages", "Pages", "Read_Write Removable", "}", "Pages {", "Home", "NULL", "Lib\" & id & "\home.pag", "}"})
        Try
            Open()
            Tab("TabPages")
            Drive(Sub() Ctl(Of Button)(tw, "butNewPage").PerformClick(), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()),
                  [Step]("FormSelectPage", Sub(f)
                                               Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Home").Selected = True
                                               Ctl(Of Button)(f, "butOK").PerformClick()
                                           End Sub))
            Assert.Equal({"Sound1", "Page", "Project"}, Ids())
            Assert.Equal(3, Pages().Items.Count)
            Assert.Contains(k.GetCurrentPageFilename(), Pages().Items.Cast(Of String)())
        Finally
            File.Delete(libDir & ".lml")
            Directory.Delete(libDir, True)
        End Try
    End Sub

    ' Palette: the grid of the document's colours; add a colour, delete a colour the user added.
    <Fact>
    Public Sub Palette_AddAndDeleteColour()
        Open()
        Tab("TabPalette")
        Dim grid As PropertyGrid = Ctl(Of PropertyGrid)(tw, "m_progridpalette")
        Assert.IsType(Of MellaRex.CPalette)(grid.SelectedObject)
        Ctl(Of Button)(tw, "butAddColor").PerformClick()
        Assert.Equal(11, k.GetNMaskColor())
        Dim name As Object = Nothing
        k.GetMaskColorAt(10, 0, 0, 0, 0, name)
        Assert.Equal(tw.m_ResMan.GetString("RES_CUSTOM_COLOR") & " 1", name)
        grid = Ctl(Of PropertyGrid)(tw, "m_progridpalette")
        Dim root As GridItem = grid.SelectedGridItem
        While root.Parent IsNot Nothing : root = root.Parent : End While
        Dim items = root.GridItems.Cast(Of GridItem)().SelectMany(Function(c) If(c.GridItemType = GridItemType.Category, c.GridItems.Cast(Of GridItem)(), {c}))
        grid.SelectedGridItem = items.First(Function(i) TypeOf i.Value Is MellaRex.CPaletteColor AndAlso CType(i.Value, MellaRex.CPaletteColor).ColorIndex = 10)
        Assert.True(Ctl(Of Button)(tw, "butDelColor").Enabled)
        Ctl(Of Button)(tw, "butDelColor").PerformClick()
        Assert.Equal(10, k.GetNMaskColor())
    End Sub

    ' Palette: another palette file of the project chosen in FormSelectPalette becomes the document's palette.
    <Fact>
    Public Sub Palette_SelectPaletteFile()
        Open()
        Tab("TabPalette")
        Dim pal As String = Path.Combine(m_scn, "Warm.LMPAL")
        File.WriteAllLines(pal, {"MASKCOLOR {", "Warm1 100 200 10 10", "}"})
        Drive(Sub() Ctl(Of Button)(tw, "butPalette").PerformClick(),
              [Step]("FormSelectPalette", Sub(f)
                                              Dim lb As ListBox = Ctl(Of ListBox)(f, "ListBoxPalettes")
                                              lb.SelectedItem = pal
                                              Ctl(Of Button)(f, "butOK").PerformClick()
                                          End Sub))
        Assert.Equal(pal, k.PaletteFilename)
        Assert.Equal(pal, Ctl(Of Control)(tw, "txtPaletteName").Text)
        Dim name As Object = Nothing, r As Object = Nothing
        k.GetMaskColorAt(0, r, 0, 0, 0, name)
        Assert.Equal({"Warm1", "200"}, {CStr(name), CStr(r)})
    End Sub

    ' Palette: the styles of Lib\Palettes.lml, and a custom entry for the document's own colours; choosing a style sets
    ' the document's ten colours and drops the custom entry.
    <Fact>
    Public Sub Palette_StylesFromTheLibrary()
        Open()
        Tab("TabPalette")
        Dim styles As ComboBox = Ctl(Of ComboBox)(tw, "cboStyles")
        Assert.Equal({"Ocean", "Forest", tw.m_ResMan.GetString("RES_CUSTOM_STYLE")}, styles.Items.Cast(Of String)().ToArray())
        styles.SelectedIndex = 1
        Dim name As Object = Nothing, r As Object = Nothing, g As Object = Nothing, b As Object = Nothing, t As Object = Nothing
        k.GetMaskColorAt(9, r, g, b, t, name)
        Assert.Equal("Color10 46 139 87 0", String.Join(" ", name, r, g, b, t))
        Assert.Equal(2, styles.Items.Count)
    End Sub

    ' Open: the projects of the projects' folder; the chosen one is opened in the main window.
    <Fact>
    Public Sub OpenProject_OpensTheChosenProject()
        app.m_bidonkernel.SetOpenFileInitialDirectory("Path_Projects", m_scn)
        Drive(Sub() Click(app, "C1CmdOpen"),
              [Step]("FormOpenProject", Sub(f)
                                            Dim lv As ListView = Ctl(Of ListView)(f, "ListView")
                                            Assert.Equal({"Site"}, lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                            lv.Items(0).Selected = True
                                            Ctl(Of Button)(f, "butOK").PerformClick()
                                        End Sub))
        Assert.Equal(m_lwc, CType(app.ActiveMdiChild, FormDocument).m_project.filename)
    End Sub

    ' Delete: a project that is not open loses its files older than two days (after the warning); an open one can't be
    ' deleted; a project in the projects' folder itself loses only its own file. The window's bounds are kept under the
    ' registry key of the engine.
    <Fact>
    Public Sub OpenProject_DeleteAndWindowState()
        Dim other As String = NewSite(Path.Combine(m_scn, "Old"))
        Dim second As String = Path.Combine(m_scn, "Second.lwc")
        File.Copy(m_lwc, second)
        For Each f As String In Directory.GetFiles(m_scn, "*", SearchOption.AllDirectories)
            File.SetLastWriteTime(f, Now.AddDays(-3))
        Next
        app.m_bidonkernel.SetOpenFileInitialDirectory("Path_Projects", m_scn)
        Using dlg As New FormOpenProject(app.m_bidonkernel, "en", "US", New Collection)
            dlg.Show()
            Run(dlg, "OnActivated", EventArgs.Empty)
            Ctl(Of ListView)(dlg, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) CType(i.Tag, FormOpenProject.CProject).Filename = second).Selected = True
            Drive(Sub() Ctl(Of Button)(dlg, "butDelete").PerformClick(), [Step]("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes))
        End Using
        Assert.False(File.Exists(second))
        Assert.True(File.Exists(m_lwc) And File.Exists(m_other) And File.Exists(other))
        Dim opened As New Collection From {m_lwc}
        Using dlg As New FormOpenProject(app.m_bidonkernel, "en", "US", opened)
            dlg.Show()
            Run(dlg, "OnActivated", EventArgs.Empty)
            Dim lv As ListView = Ctl(Of ListView)(dlg, "ListView")
            Dim del As Button = Ctl(Of Button)(dlg, "butDelete")
            Dim item = Function(dir As String) lv.Items.Cast(Of ListViewItem)().First(Function(i) CType(i.Tag, FormOpenProject.CProject).Path = dir)
            item(m_scn).Selected = True
            Assert.False(del.Enabled)
            item(m_scn).Selected = False
            item(Path.Combine(m_scn, "Old")).Selected = True
            Assert.True(del.Enabled)
            Drive(Sub() del.PerformClick(), [Step]("MessageBoxForm", Sub(m) m.DialogResult = DialogResult.Yes))
            Assert.False(File.Exists(other))
            Assert.True(File.Exists(m_lwc))
            dlg.WindowState = FormWindowState.Normal
            dlg.Size = New Size(611, 422)
            Ctl(Of Button)(dlg, "butCancel").PerformClick()
        End Using
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey("Software\GalraRen\GalraRen\Environnement\OpenProjects")
        Assert.Equal(611, CInt(key.GetValue("Width")))
        Using dlg As New FormOpenProject(app.m_bidonkernel, "en", "US", opened)
            Assert.Equal(New Size(611, 422), dlg.Size)
        End Using
    End Sub

    ' Preferences: OK saves them and hands them to each open document's engine.
    <Fact>
    Public Sub Preferences_OkSavesAndHandsThemToTheDocuments()
        app.OpenDocument(m_lwc, False)
        k = CType(app.ActiveMdiChild, FormDocument).m_kernel
        Dim pref As CLMPreference = Ctl(Of CLMPreference)(app, "m_preference")
        Dim w As Integer = pref.GridW, h As Integer = pref.GridH, vis As Boolean = pref.GridVisible, ie As String = pref.InternetExplorer
        pref.GridH = 7
        Try
            Drive(Sub() Click(app, "C1CmdPreferences"),
                  [Step]("FormPreference", Sub(f)
                                               Ctl(Of TextBox)(f, "TextGridW").Text = "12"
                                               Ctl(Of TextBox)(f, "TextGridH").Text = "abc"
                                               Ctl(Of CheckBox)(f, "CheckGridVisible").Checked = False
                                               Ctl(Of TextBox)(f, "txtRecentFiles").Text = "25"
                                               Ctl(Of TextBox)(f, "txtCompression").Text = "x"
                                               Ctl(Of Control)(f, "TextIE").Text = "/usr/bin/firefox"
                                               Ctl(Of Button)(f, "ButOk").PerformClick()
                                           End Sub))
            Dim saved As New CLMPreference
            saved.Load(app.m_ResMan2.GetString("RES_APPREGBASEKEY"))
            Assert.Equal({12, 7, 10, 2}, {CInt(saved.GridW), CInt(saved.GridH), CInt(saved.HistoryElement), CInt(saved.Compression)})
            Assert.Equal("/usr/bin/firefox", saved.InternetExplorer)
            Assert.Equal(0, k.IsApplicationOptionSet("GridVisible"))
        Finally
            pref.GridW = w : pref.GridH = h : pref.GridVisible = vis : pref.InternetExplorer = ie : pref.Save()
        End Try
    End Sub

    ' Download time: the sizes of the published page's files and their times at high speed (256 KB/s).
    <Fact>
    Public Sub DownloadTime_SizesAtHighSpeed()
        Dim pub As String = Path.Combine(m_scn, "Publish")
        Directory.CreateDirectory(Path.Combine(pub, "img"))
        File.WriteAllBytes(Path.Combine(pub, "index.html"), New Byte(299999) {})
        File.WriteAllBytes(Path.Combine(pub, "img", "a.gif"), New Byte(1099) {})
        Using f As New FormDownloadTime(New CLMKernel())
            f.SetPath(pub)
            Dim kb As String = " " & f.m_ResMan.GetString("RES_KB"), secs As String = " " & f.m_ResMan.GetString("RES_SECS")
            Assert.Equal("295" & kb, Ctl(Of Label)(f, "lblPageSize").Text)
            Assert.Equal("1.149" & secs, Ctl(Of Label)(f, "lblHighSpeed").Text)
            Dim rows = Ctl(Of ListView)(f, "ListView1").Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(1).Text & "|" & i.SubItems(2).Text)
            Assert.Equal({"index.html|293" & kb & "|1.144" & secs, "a.gif|2" & kb & "|0.004" & secs}, rows.ToArray())
        End Using
        ' A page of exactly 1 KB shows 1 KB, in the total and in its row.
        Dim one As String = Path.Combine(m_scn, "One")
        Directory.CreateDirectory(one)
        File.WriteAllBytes(Path.Combine(one, "index.html"), New Byte(1023) {})
        Using f As New FormDownloadTime(New CLMKernel())
            f.SetPath(one)
            Dim kb As String = " " & f.m_ResMan.GetString("RES_KB")
            Assert.Equal("1" & kb, Ctl(Of Label)(f, "lblPageSize").Text)
            Assert.Equal("1" & kb, Ctl(Of ListView)(f, "ListView1").Items(0).SubItems(1).Text)
        End Using
    End Sub

    ' The trace window appends what it is given.
    <Fact>
    Public Sub Trace_Logs()
        Using f As New FormTrace()
            f.Log("one ")
            f.Log("two")
            Assert.Equal("one two", Ctl(Of TextBox)(f, "TextBox1").Text)
        End Using
    End Sub
End Class
