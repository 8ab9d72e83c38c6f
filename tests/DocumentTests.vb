Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports C1.Win.C1Command
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' The document window (FormDocument) of a project opened in the main window; its jobs are reached as the program
' joins them: the main window's commands, the document's own commands and handlers, the engine stand-in's callbacks.
Public Class DocumentTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "docscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private ReadOnly m_index As String = Path.Combine(m_scn, "index.pag")
    Private ReadOnly m_other As String = Path.Combine(m_scn, "Pages", "Other.pag")
    Private ReadOnly app As FormApp = NewApp()
    Private doc As FormDocument

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    Private Function Open() As CLMKernel
        app.OpenDocument(m_lwc, False)
        doc = CType(app.ActiveMdiChild, FormDocument)
        Return doc.m_kernel
    End Function

    Private Function Sel(ByVal k As CLMKernel, ByVal ParamArray names As String()) As CLMKernel
        k.SetListNameSelect(names)
        Return k
    End Function

    Private Function Selected(ByVal k As CLMKernel) As String()
        Dim n As Object = Nothing
        k.GetListNameSelect(n)
        Return If(CType(n, String()), New String() {})
    End Function

    ' Open a project: its first page is loaded, the meta tags get their character set, the title shows the project.
    <Fact>
    Public Sub OpenProject_LoadsItsFirstPage()
        Dim k As CLMKernel = Open()
        Assert.Equal(m_lwc, doc.m_project.filename)
        Assert.Equal(m_index, k.GetCurrentPageFilename())
        Assert.Equal({"Text1"}, Names(k))
        Assert.Equal("Site.lwc", doc.Text)
        Assert.StartsWith("<META HTTP-EQUIV=""CONTENT-TYPE""", doc.m_project.MetaTags)
    End Sub

    ' Open a page: its project is looked for in the folders above it, and the page is loaded in it.
    <Fact>
    Public Sub OpenPage_FindsItsProject()
        app.OpenDocument(m_other, False)
        doc = CType(app.ActiveMdiChild, FormDocument)
        Assert.Equal(m_lwc, doc.m_project.filename)
        Assert.Equal(m_other, doc.m_kernel.GetCurrentPageFilename())
        Assert.Equal({"Image1"}, Names(doc.m_kernel))
    End Sub

    ' New > Project with the library's project of that title chosen (and the name given, if any); doc is the new window.
    Private Sub NewProjectFrom(ByVal title As String, Optional ByVal name As String = Nothing)
        app.m_bidonkernel.SetOpenFileInitialDirectory("Path_Projects", m_scn & Path.DirectorySeparatorChar)
        Drive(Sub() Click(app, "C1CmdNewProject"),
              [Step]("FormSelectProject", Sub(f)
                                              If name IsNot Nothing Then Ctl(Of TextBox)(f, "TextProjectName").Text = name
                                              Dim it As ListViewItem = Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) i.Text = title)
                                              it.ListView.FocusedItem = it
                                              it.Selected = True
                                              Ctl(Of Button)(f, "butOK").PerformClick()
                                          End Sub))
        doc = CType(app.ActiveMdiChild, FormDocument)
    End Sub

    ' New > Project: the library's blank project is copied under the name given and opened.
    <Fact>
    Public Sub NewProject_FromTheLibraryIsOpened()
        NewProjectFrom("Blank project", "Shop")
        Assert.Equal(Path.Combine(m_scn, "Shop", "Shop.lwc"), New FileInfo(doc.m_project.filename).FullName)
        Assert.Equal(Path.Combine(m_scn, "Shop", "index.pag"), New FileInfo(doc.m_kernel.GetCurrentPageFilename()).FullName)
        Assert.Single(app.MdiChildren)
    End Sub

    ' New > Project from a project saved by the editor and listed in a library with a palette folder: the copy opens and
    ' knows its library file and the template's description, under which the library's palette heads the tool window's
    ' styles and sets the page's ten colours; its saves keep the library it came from, and so does File > Open.
    <Fact>
    Public Sub NewProject_FromAProjectSavedByTheEditorIsOpened()
        Dim libDir As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Lib")
        Dim id As String = Path.GetFileName(m_scn)
        NewSite(Path.Combine(libDir, id))
        Dim lml As String = Path.Combine(libDir, id & ".lml")
        File.WriteAllLines(lml, {"Description {", "Test projects", "Projects", "Read_Write Removable", "}", "Projects {", "Site", "NULL", "Lib\" & id & "\Site.lwc", "}"})
        File.WriteAllLines(Path.Combine(libDir, id, "site.lmpal"), {"MASKCOLOR {"}.Concat(Enumerable.Range(0, 10).Select(Function(i) "Lib" & i & " 0 " & i & " 1 2")))
        Dim libraryPalette = Sub()
                                 Assert.Equal({id & ".lml", "Site"}, {doc.m_project.LMLFilename, doc.m_project.LMLDescription})
                                 Dim styles As ComboBox = Ctl(Of ComboBox)(app.m_FormToolbarElements, "cboStyles")
                                 Assert.Equal("Site", styles.Items(0))
                                 styles.SelectedIndex = 0
                                 Dim name As Object = Nothing, r As Object = Nothing, g As Object = Nothing, b As Object = Nothing, t As Object = Nothing
                                 doc.m_kernel.GetMaskColorAt(9, r, g, b, t, name)
                                 Assert.Equal("Lib9 9 1 2 100", String.Join(" ", name, r, g, b, t))
                             End Sub
        Try
            NewProjectFrom("Site")
            Assert.Equal({"Text1"}, Names(doc.m_kernel))
            libraryPalette()
            Click(app, "C1CmdSave")
            Dim lwc As String = New FileInfo(doc.m_project.filename).FullName
            Assert.Contains(id & ".lml", File.ReadAllText(lwc))
            Click(app, "C1CmdClose")
            Drive(Sub() Click(app, "C1CmdOpen"),
                  [Step]("FormOpenProject", Sub(f)
                                                Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) CType(i.Tag, FormOpenProject.CProject).Filename = lwc).Selected = True
                                                Ctl(Of Button)(f, "butOK").PerformClick()
                                            End Sub))
            doc = CType(app.ActiveMdiChild, FormDocument)
            Assert.Equal(lwc, New FileInfo(doc.m_project.filename).FullName)
            libraryPalette()
        Finally
            File.Delete(lml)
            Directory.Delete(Path.Combine(libDir, id), True)
        End Try
    End Sub

    ' New > Page: a page of the library is copied into the project and loaded.
    <Fact>
    Public Sub NewPage_FromTheLibraryIsLoaded()
        Dim libDir As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Lib")
        Dim id As String = Path.GetFileName(m_scn)
        Directory.CreateDirectory(Path.Combine(libDir, id))
        Using b As New Bitmap(8, 8) : b.Save(Path.Combine(libDir, id, "t.bmp")) : End Using
        Dim t As New CLMKernel()
        t.AddObject("LMCOUN")
        t.SavePage(Path.Combine(libDir, id, "home.pag"))
        Dim lml As String = Path.Combine(libDir, id & ".lml")
        File.WriteAllLines(lml, {"Description {", "Test pages", "Pages", "Read_Write Removable", "}", "Pages {", "Home", "Lib\" & id & "\t.bmp", "Lib\" & id & "\home.pag", "}"})
        Try
            Dim k As CLMKernel = Open()
            Drive(Sub() Click(app, "C1CmdNewPage"),
                  [Step]("FormSelectPage", Sub(f)
                                               Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Home").Selected = True
                                               Ctl(Of Button)(f, "butOK").PerformClick()
                                           End Sub))
            Assert.Equal(Path.Combine(m_scn, "Pages", "Page1.pag"), k.GetCurrentPageFilename())
            Assert.Equal({"Counter1"}, Names(k))
        Finally
            File.Delete(lml)
            Directory.Delete(Path.Combine(libDir, id), True)
        End Try
    End Sub

    ' Insert: each kind of object, from the main window's Insert commands, is added to the page and selected.
    <Fact>
    Public Sub Insert_AddsEachKind()
        Dim k As CLMKernel = Open()
        For Each c As String() In {({"C1CmdButton", "LMBUT"}), ({"C1CmdImage", "LMIMG"}), ({"C1CmdText", "LMTXT"}), ({"C1CmdAnim", "LMFLC"}),
                                   ({"C1CmdSound", "LMSND"}), ({"C1CmdFlash", "LMFLASH"}), ({"C1CmdCounter", "LMCOUN"}), ({"C1CmdEstat", "LMESTAT"}),
                                   ({"C1CmdForm", "LMFORM"}), ({"C1CmdFormField", "LMFFIELD"}), ({"C1CmdMenu", "LMMENU"}), ({"C1CmdStatus", "LMMSG"})}
            Dim before As Integer = Names(k).Length
            Click(app, c(0))
            Dim added As String = Names(k).Last()
            Assert.Equal(c(1), k.FindObject(added).Kind)
            Assert.Equal(before + 1, Names(k).Length)
            Assert.Equal({added}, Selected(k))
        Next
        Click(doc, "C1CmdMessage")
        Assert.Equal("LMMSG", k.FindObject(Names(k).Last()).Kind)
        ' a group opens its dialog at once
        Drive(Sub() Click(app, "C1CmdGroup"), [Step]("FormGroup", Sub(f) Ctl(Of Button)(f, "ButOk").PerformClick()))
        Assert.True(k.FindObject(Names(k).Last()).IsGroup)
    End Sub

    ' Edit: select all, copy, paste, delete, cut and undo reach the page's objects.
    <Fact>
    Public Sub Edit_SelectAllCopyPasteDeleteCutUndo()
        Dim k As CLMKernel = Open()
        k.AddObject("LMCOUN")
        Click(app, "C1CmdSelectAll")
        Assert.Equal({"Text1", "Counter1"}, Selected(k))
        Click(app, "C1CmdCopy")
        Sel(k)
        Click(app, "C1CmdPaste")
        Assert.Equal(4, Names(k).Length)
        Sel(k, "Text1")
        doc.MenuItemDelete_Click(Nothing, Nothing)
        Assert.DoesNotContain("Text1", Names(k))
        Click(app, "C1CmdUndo")
        Assert.Contains("Text1", Names(k))
        Sel(k, "Counter1")
        Click(app, "C1CmdCut")
        Assert.DoesNotContain("Counter1", Names(k))
    End Sub

    ' Format: order, align and enlarge act on the selection; the arrow keys move it and the status bar shows where.
    <Fact>
    Public Sub Format_OrderAlignEnlargeAndArrowMoves_StatusBar()
        Dim k As CLMKernel = Open()
        Dim c As CLMObject = k.FindObject(k.AddObject("LMCOUN"))
        Dim t As CLMObject = k.FindObject("Text1")
        t.x = 10 : t.y = 20 : t.w = 100 : c.x = 50 : c.y = 60 : c.w = 30
        Sel(k, "Counter1")
        Click(app, "C1CmdToBack")
        Assert.Equal({"Counter1", "Text1"}, Names(k))
        Click(app, "C1CmdToFront")
        Assert.Equal({"Text1", "Counter1"}, Names(k))
        Sel(k, "Text1", "Counter1")
        Click(app, "C1CmdAlignLeft")
        Assert.Equal(t.x, c.x)
        Click(app, "C1CmdEnlargeRight")
        Assert.Equal(t.x + t.w, c.x + c.w)
        Sel(k, "Counter1")
        Dim x0 As Integer = c.x
        Run(doc, "OnKeyDown", New KeyEventArgs(Keys.Right))
        Assert.Equal(x0 + 1, c.x)
        Assert.Equal("X: 0, Y: 0     (" & c.x & "," & c.y & "," & c.w & "," & c.h & ")", Ctl(Of StatusBar)(app, "StatusBar1").Panels(0).Text)
    End Sub

    ' Groups: a new group from the Add-to-group menu takes the selection; select all of a group, remove an object from
    ' its group, remove the group.
    <Fact>
    Public Sub Groups_AddSelectAllRemoveFromAndRemove()
        Dim k As CLMKernel = Open()
        k.AddObject("LMCOUN")
        Sel(k, "Text1", "Counter1")
        app.PopulateGroupMenu()
        Dim menu As C1CommandMenu = Ctl(Of C1CommandMenu)(app, "C1SubAddGroup")
        Assert.Equal(app.m_ResMan.GetString("RES_NEWGROUP"), menu.CommandLinks(0).Text)
        Run(menu.CommandLinks(0).Command, "DoClick", New Object() {Nothing})
        Dim g As CLMObject = k.FindObject("Group1")
        Assert.True(g.IsGroup)
        Assert.Equal("Group1", k.FindObject("Counter1").GroupName)
        app.PopulateGroupMenu()
        Assert.Equal("Group1", menu.CommandLinks(1).Command.Text)
        Sel(k, "Group1")
        Click(app, "C1CmdGroupSelectAll")
        Assert.Equal(3, Selected(k).Length)
        Sel(k, "Text1")
        Click(app, "C1CmdRemoveFromGroup")
        Assert.Equal("", k.FindObject("Text1").GroupName)
        Sel(k, "Group1")
        Click(app, "C1CmdRemoveGroup")
        Assert.Null(k.FindObject("Group1"))
        ' The menu rebuilt in a second window: a new group goes to that window's page only.
        app.OpenDocument(NewSite(Path.Combine(m_scn, "Two")), False)
        Dim k2 As CLMKernel = CType(app.ActiveMdiChild, FormDocument).m_kernel
        app.PopulateGroupMenu()
        Run(menu.CommandLinks(0).Command, "DoClick", New Object() {Nothing})
        Assert.True(k2.FindObject("Group1").IsGroup)
        Assert.DoesNotContain(Names(k), Function(n) k.FindObject(n).IsGroup)
    End Sub

    ' Properties: the selected object's dialog opens through the engine (its personality's ModifyDialog).
    <Fact>
    Public Sub Properties_OpenTheSelectedObjectsDialog()
        Dim k As CLMKernel = Open()
        Dim c As CLMObject = k.FindObject(k.AddObject("LMCOUN"))
        Drive(Sub() Click(app, "C1CmdProperties"),
              [Step]("FormCounter", Sub(f)
                                        Ctl(Of TextBox)(f, "TextHtmlCode").Text = "<b>1</b>"
                                        Ctl(Of Button)(f, "ButOk").PerformClick()
                                    End Sub))
        Assert.Equal("<b>1</b>", c.HtmlCode)
    End Sub

    ' Insert > Image, linked to another page in the link dialog: Link and Follow link go on; Follow link loads that page.
    <Fact>
    Public Sub InsertedImage_LinkedToAPage_FollowLinkLoadsIt()
        Dim k As CLMKernel = Open()
        Click(app, "C1CmdImage")
        app.UpdateMenu()
        Assert.True(Ctl(Of C1Command)(app, "C1CmdLink").Enabled)
        Drive(Sub() Click(app, "C1CmdLink"), [Step]("FormBranch", Sub(f)
                                                                      Ctl(Of CLMBranch)(Ctl(Of Object)(f, "LmTabBranch1"), "m_branch").LinkTo = m_other
                                                                      Ctl(Of Button)(f, "butOK").PerformClick()
                                                                  End Sub))
        app.UpdateMenu()
        Assert.True(Ctl(Of C1Command)(app, "C1CmdFollowLink").Enabled)
        Drive(Sub() Click(app, "C1CmdFollowLink"), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "No").PerformClick()))
        Assert.Equal(m_other, k.GetCurrentPageFilename())
    End Sub

    ' Link: the selected object's first link opens in the link dialog; Cancel leaves it as it was.
    <Fact>
    Public Sub Link_OpensTheSelectedObjectsDialog()
        Dim k As CLMKernel = Sel(Open(), "Text1")
        Drive(Sub() Click(app, "C1CmdLink"), [Step]("FormBranch", Sub(f)
                                                                      Ctl(Of Button)(Ctl(Of Object)(f, "LmTabBranch1"), "butDelLink").PerformClick()
                                                                      Ctl(Of Button)(f, "butCancel").PerformClick()
                                                                  End Sub))
        Dim b As CLMBranch = Nothing
        k.FindObject("Text1").GetBranch(0, b)
        Assert.Equal(m_other, b.LinkTo)
    End Sub

    ' Insert > Password opens the page's properties (title, password); the page's meta tags open them on their tab.
    <Fact>
    Public Sub PageProperties_AndMetaTags()
        Dim k As CLMKernel = Open()
        Dim pg As LMHypPageWRP6.CLMPage = k.FindObject(CLMKernel.PageName)
        Drive(Sub() Click(app, "C1CmdPassword"),
              [Step]("FormPage", Sub(f)
                                     Ctl(Of TextBox)(f, "TextTitle").Text = "Welcome"
                                     Ctl(Of CheckBox)(f, "CheckPassword").Checked = True
                                     Ctl(Of TextBox)(f, "TextLogin").Text = "member"
                                     Ctl(Of TextBox)(f, "TextPassword").Text = "pass_2"
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        Assert.True(pg.IsPassword)
        Assert.Equal({"Welcome", "member", "pass_2"}, {pg.CaptionTitle, pg.Login, pg.Password})
        Assert.Equal("Site.lwc (Welcome)", doc.Text)
        Drive(Sub() Click(app, "C1CmdMetaPage"),
              [Step]("FormPage", Sub(f)
                                     Assert.Same(Ctl(Of TabPage)(f, "TabMeta"), Ctl(Of TabControl)(f, "TabControl1").SelectedTab)
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
    End Sub

    ' The project's properties: OK saves the project; Cancel undoes what the dialog changed.
    <Fact>
    Public Sub ProjectProperties_OkSavesCancelUndoes()
        Open()
        Drive(Sub() Click(app, "C1CmdProjectProp"),
              [Step]("FormProject", Sub(f)
                                        Ctl(Of ComboBox)(f, "cboStartPage").Text = "home.html"
                                        Ctl(Of Button)(f, "ButOk").PerformClick()
                                    End Sub))
        Assert.Contains("home.html", File.ReadAllText(m_lwc))
        Drive(Sub() Click(app, "C1CmdMetaProj"),
              [Step]("FormProject", Sub(f)
                                        Assert.Equal(2, Ctl(Of TabControl)(f, "TabControlProject").SelectedIndex)
                                        doc.m_project.startPage = "changed.html"
                                        f.DialogResult = DialogResult.Cancel
                                    End Sub))
        Assert.Equal("home.html", doc.m_project.startPage)
    End Sub

    ' Follow link: the selected object's link to another page of the project loads that page.
    <Fact>
    Public Sub FollowLink_LoadsTheLinkedPage()
        Dim k As CLMKernel = Sel(Open(), "Text1")
        Click(app, "C1CmdFollowLink")
        Assert.Equal(m_other, k.GetCurrentPageFilename())
        Assert.Equal({"Image1"}, Names(k))
    End Sub

    ' The page script tab: the two combos write the event's function skeleton, saved in the page when the tab is left.
    <Fact>
    Public Sub PageScript_EventSkeletonIsSavedWhenTheTabIsLeft()
        Dim k As CLMKernel = Open()
        Dim tabs As TabControl = Ctl(Of TabControl)(doc, "tabControl1")
        tabs.SelectedTab = Ctl(Of TabPage)(doc, "TabJavascript")
        Dim names As ComboBox = Ctl(Of ComboBox)(doc, "ComboName")
        Assert.Equal({"Page", "Text1"}, names.Items.Cast(Of String)().ToArray())
        names.SelectedIndex = 1
        Dim events As ComboBox = Ctl(Of ComboBox)(doc, "ComboEvent")
        events.SelectedItem = "OnClick"
        Assert.Contains("function Text1_OnClick()" & vbCrLf & "{", Ctl(Of TextBox)(doc, "TextLMDOM").Text)
        tabs.SelectedTab = Ctl(Of TabPage)(doc, "tabEdit")
        Assert.Contains("function Text1_OnClick()", k.LMScript)
    End Sub

    ' The preview tab shows the page's web page; a link to another page in the preview shows that page; leaving the
    ' tab removes the preview.
    <Fact>
    Public Sub Preview_ShowsThePageAndFollowsLinks()
        Open()
        Dim tabs As TabControl = Ctl(Of TabControl)(doc, "tabControl1")
        Dim browser As AxSHDocVw.AxWebBrowser = Ctl(Of AxSHDocVw.AxWebBrowser)(doc, "AxWebBrowser")
        tabs.SelectedTab = Ctl(Of TabPage)(doc, "tabIE")
        Dim page As String = browser.LocationURL
        Assert.Contains("Text1", File.ReadAllText(page))
        browser.Navigate(page & "?lmpage=" & m_other)
        Assert.Contains("Image1", File.ReadAllText(browser.LocationURL))
        tabs.SelectedTab = Ctl(Of TabPage)(doc, "tabEdit")
        Assert.False(File.Exists(browser.LocationURL))
    End Sub

    ' Save writes the page; Close asks the engine whether the page may be left (Yes saves the changes) and closes.
    <Fact>
    Public Sub SaveAndClose_WriteThePage()
        Dim k As CLMKernel = Open()
        k.AddObject("LMCOUN")
        Click(app, "C1CmdSave")
        Assert.Contains("Counter1", File.ReadAllText(m_index))
        k.AddObject("LMSND")
        Drive(Sub() Click(app, "C1CmdClose"), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()))
        Assert.Empty(app.MdiChildren)
        Assert.Contains("Sound1", File.ReadAllText(m_index))
    End Sub

    ' Files dropped on the page: a picture becomes an image object; a project file opens that project.
    <Fact>
    Public Sub DroppedFiles_PictureBecomesAnImage_ProjectOpens()
        Dim k As CLMKernel = Open()
        Dim pic As String = Path.Combine(m_scn, "pic.bmp")
        Using b As New Bitmap(40, 30) : b.Save(pic) : End Using
        Dim data As New DataObject(DataFormats.FileDrop, New String() {pic})
        Dim e As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Run(doc, "OnDragOver", e)
        Assert.Equal(DragDropEffects.Copy, e.Effect)
        Run(doc, "OnDragDrop", e)
        Dim img As CLMObject = k.FindObject("Image1")
        Assert.Equal({pic, "40", "30"}, {img.Filename, CStr(img.w), CStr(img.h)})
        Dim other As String = NewSite(Path.Combine(m_scn, "Second"))
        Run(doc, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {other}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None))
        Assert.Equal(2, app.MdiChildren.Length)
    End Sub
End Class
