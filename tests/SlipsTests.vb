Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Resources
Imports System.Windows.Forms
Imports C1.Win.C1Command
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' Slips seen to give wrong results, each tried through the program's own code: the action tab of an
' object's dialog, the main window's idle menu state and context menu, the document's context menu, the open-project
' dialog's new folder, the copy of a page, the link editor's new window (also for an address replaced).
Public Class SlipsTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "slipscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private app As FormApp

    Public Sub Dispose() Implements IDisposable.Dispose
        If app IsNot Nothing Then app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    ' The main window with the project open; returns its document.
    Private Function OpenDoc() As FormDocument
        app = NewApp()
        app.OpenDocument(m_lwc, False)
        Return CType(app.ActiveMdiChild, FormDocument)
    End Function

    ' The image dialog (FormImage) of a new image, opened by the engine, beside a text.
    Private Function NewImagePage() As CLMKernel
        Dim k As New CLMKernel()
        k.AddObject("LMTXT")
        k.AddObject("LMIMG")
        Return k
    End Function

    ' A bad tooltip delay shows the message of the strings table, not its key.
    <Fact>
    Public Sub TabAction_BadDelay_ShowsTheMessage()
        Dim k As CLMKernel = NewImagePage()
        Dim shown As String = Nothing
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAction")
                                      Dim tab As Object = Ctl(Of Object)(f, "LmTabAction")
                                      Ctl(Of TextBox)(tab, "txtDelay").Text = "soon"
                                      f.BeginInvoke(New MethodInvoker(Sub() Run(tab, "txtDelay_Validating", Nothing, New CancelEventArgs())))
                                  End Sub),
              [Step]("MessageBoxForm", Sub(m)
                                           shown = Ctl(Of String)(m, "msgbox_text")
                                           m.Close()
                                       End Sub),
              [Step]("FormImage", Sub(f) f.Close()))
        Assert.Equal(New ResourceManager("MellaRex.strings", GetType(MellaRex.LMTabAction).Assembly).GetString("RES_ACTION_BAD_DELAY"), shown)
    End Sub

    ' Image1 renamed Photo in the General tab, an OnClick action added in the Action tab for Text1 and Image1 itself: OK
    ' writes Photo_OnClick, with the image's own action under its new name.
    <Fact>
    Public Sub TabAction_RenamedInTheGeneralTab_ActionsGoUnderTheNewName()
        Dim k As CLMKernel = NewImagePage()
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      Dim tabs As TabControl = Ctl(Of TabControl)(f, "TabControl1")
                                      tabs.SelectedTab = Ctl(Of TabPage)(f, "TabAction")
                                      Dim ea As MellaRex.UCEventAction2 = Ctl(Of MellaRex.UCEventAction2)(Ctl(Of Object)(f, "LmTabAction"), "UcEventAction21")
                                      Ctl(Of ComboBox)(ea, "cbEAEvents").SelectedIndex = Array.IndexOf(ea.m_ListEventsName, "OnClick")
                                      Dim lb As MellaRex.LMCheckedListBox = Ctl(Of MellaRex.LMCheckedListBox)(ea, "lbElements")
                                      For Each name As String In {"Text1", "Image1"}
                                          Dim i As Integer = Enumerable.Range(0, lb.Items.Count).First(Function(n) lb.GetNameItem(n) = name)
                                          lb.SelectedIndex = i
                                          lb.SetItemChecked(i, True)
                                      Next
                                      Ctl(Of ComboBox)(ea, "cbEAActions").SelectedItem = "Hide"
                                      tabs.SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                      Dim g As Object = Ctl(Of Object)(f, "LmTabGeneral1")
                                      Ctl(Of TextBox)(g, "txtName").Text = "Photo"
                                      Run(g, "txtName_Validating", Nothing, New CancelEventArgs())
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Dim actions As String() = Nothing
        Call New LMScriptParserPrj.CLMScriptParser().GetEventActionInFunction(k.LMScript, "Photo_OnClick", actions)
        Assert.Equal({"Photo.Hide", "Text1.Hide"}, actions)
        Assert.DoesNotContain("Image1", k.LMScript)
    End Sub

    ' The idle pass: Follow link goes off when the single object selected after a linked one has no link.
    <Fact>
    Public Sub IdleMenuState_FollowLinkOffForAnObjectWithoutLink()
        Dim k As CLMKernel = OpenDoc().m_kernel
        Dim counter As String = k.AddObject("LMCOUN")
        k.SetListNameSelect(New String() {"Text1"})
        app.UpdateMenu()
        Assert.True(Ctl(Of C1Command)(app, "C1CmdFollowLink").Enabled)
        k.SetListNameSelect(New String() {counter})
        app.UpdateMenu()
        Assert.False(Ctl(Of C1Command)(app, "C1CmdFollowLink").Enabled)
    End Sub

    ' The idle pass: Paste follows the clipboard (the paste check of the project part's VBHelpers).
    <Fact>
    Public Sub IdleMenuState_PasteFollowsTheClipboard()
        OpenDoc()
        Clipboard.SetText("pasted")
        app.UpdateMenu()
        Assert.True(Ctl(Of C1Command)(app, "C1CmdPaste").Enabled)
        Clipboard.Clear()
        app.UpdateMenu()
        Assert.False(Ctl(Of C1Command)(app, "C1CmdPaste").Enabled)
    End Sub

    ' The main window's context menu: Library manager opens the manager of the libraries.
    <Fact>
    Public Sub ContextMenuApp_LibraryManager_Opens()
        app = NewApp()
        Drive(Sub() Ctl(Of MenuItem)(app, "MenuItemLibraryManager").PerformClick(), [Step]("FormLibManager", Sub(f) f.Close()))
    End Sub

    ' The document's context menu pops up with its Add to group menu: the new-group link, then the groups.
    <Fact>
    Public Sub DocumentContextMenu_Popup_FillsTheAddToGroupMenu()
        Dim doc As FormDocument = OpenDoc()
        doc.m_kernel.SetListNameSelect(New String() {"Text1"})
        Run(Ctl(Of ContextMenu)(doc, "ContextMenu1"), "OnPopup", EventArgs.Empty)
        Dim links As C1CommandLinks = Ctl(Of C1CommandMenu)(doc, "C1SubAddGroup").CommandLinks
        Assert.Same(Ctl(Of C1Command)(doc, "C1CmdNewGroup"), links(0).Command)
    End Sub

    ' Open project, New folder: the list shows the chosen folder's projects, though both folders hold one subfolder.
    <Fact>
    Public Sub OpenProject_NewFolder_ListsItsProjects()
        app = NewApp()
        Dim other As String = Path.Combine(m_scn, "Other")
        Directory.CreateDirectory(other)
        NewSite(Path.Combine(other, "Shop"))
        Dim first As String = Path.Combine(m_scn, "First")
        Directory.CreateDirectory(Path.Combine(first, "Pages"))
        File.Copy(m_lwc, Path.Combine(first, "Pages", "Site.lwc"))
        app.m_bidonkernel.SetOpenFileInitialDirectory("Path_Projects", first)
        Dim listed = Function(f As Form) Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().Select(Function(i) CType(i.Tag, FormOpenProject.CProject).Path).ToArray()
        Drive(Sub() Click(app, "C1CmdOpen"),
              [Step]("FormOpenProject", Sub(f)
                                            Assert.Equal({Path.Combine(first, "Pages")}, listed(f))
                                            f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "butNewFolder").PerformClick()))
                                        End Sub),
              [Step]("DialogForm", Sub(d)
                                       CType(Ctl(Of Object)(d, "owner"), FolderBrowserDialog).SelectedPath = other
                                       d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                   End Sub),
              [Step]("FormOpenProject", Sub(f)
                                            Assert.Equal({Path.Combine(other, "Shop")}, listed(f))
                                            Ctl(Of Button)(f, "butCancel").PerformClick()
                                        End Sub))
    End Sub

    ' Copy page into the project's own folder: accepted, the copy is written and listed.
    <Fact>
    Public Sub CopyPage_IntoTheProjectsFolder()
        OpenDoc()
        Dim tw As FormToolObjects = app.m_FormToolbarElements
        Ctl(Of TabControl)(tw, "TabControl1").SelectedTab = Ctl(Of TabPage)(tw, "TabPages")
        Dim pages As ListBox = Ctl(Of ListBox)(tw, "ListBoxPages")
        pages.ClearSelected()
        pages.SelectedItem = Path.Combine(m_scn, "Pages", "Other.pag")
        Dim copy As String = Path.Combine(m_scn, "Copy.pag")
        ' a refusal (its message, then the file dialog again) is answered and ends the copy
        Dim refused As Boolean = False
        Dim guard As New Timer With {.Interval = 100}
        AddHandler guard.Tick, Sub()
                                   If OpenForm("MessageBoxForm") IsNot Nothing Then refused = True : OpenForm("MessageBoxForm").Close()
                                   If refused AndAlso OpenForm("DialogForm") IsNot Nothing Then OpenForm("DialogForm").Close()
                               End Sub
        guard.Start()
        Try
            Drive(Sub() Ctl(Of Button)(tw, "butCopyPage").PerformClick(), [Step]("DialogForm", Sub(f) PickInDialog(f, copy)))
        Finally
            guard.Dispose()
        End Try
        Assert.False(refused)
        Assert.Contains("Image1", File.ReadAllText(copy))
        Assert.Contains(copy, pages.Items.Cast(Of String)())
    End Sub

    ' The link editor: a file link chosen in place of an empty link keeps "open in a new window".
    <Fact>
    Public Sub LinkEditor_FileLinkInPlaceOfAnEmptyLink_KeepsNewWindow()
        Dim k As New CLMKernel()
        k.ScnPath = m_scn
        Dim link As MellaRex.CLink = NewEdited(k, "LMTXT").m_Links(0)
        Dim doc As String = Path.Combine(m_scn, "doc.txt")
        File.WriteAllText(doc, "text")
        Drive(Sub() Call New MellaRex.CLinkEditor().EditValue(New GridHost With {.Inst = link}, Nothing, link),
              [Step]("FormBranch", Sub(fb) fb.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(Ctl(Of Object)(fb, "LmTabBranch1"), "butFile").PerformClick()))),
              [Step]("DialogForm", Sub(f) PickInDialog(f, doc)),
              [Step]("FormBranch", Sub(fb)
                                       Ctl(Of CheckBox)(Ctl(Of Object)(fb, "LmTabBranch1"), "chkNewWindow").Checked = True
                                       Ctl(Of Button)(fb, "butOK").PerformClick()
                                   End Sub))
        Assert.Equal(doc, link.branch.LinkTo)
        Assert.True(link.branch.BrowserOpenInNewWindow)
    End Sub

    ' The link editor: a link opening in a new window, its address replaced through URL, keeps the new window ticked.
    <Fact>
    Public Sub LinkEditor_UrlInPlaceOfANewWindowLink_KeepsNewWindow()
        Dim link As MellaRex.CLink = NewEdited(New CLMKernel(), "LMTXT").m_Links(0)
        link.branch.LinkTo = "http://www.example.org/"
        link.branch.BrowserOpenInNewWindow = True
        Drive(Sub() Call New MellaRex.CLinkEditor().EditValue(New GridHost With {.Inst = link}, Nothing, link),
              [Step]("FormBranch", Sub(fb) fb.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(Ctl(Of Object)(fb, "LmTabBranch1"), "butURL").PerformClick()))),
              [Step]("Form", Sub(f)
                                 f.Controls.OfType(Of TextBox)().First().Text = "http://www.example.com/"
                                 f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                             End Sub),
              [Step]("FormBranch", Sub(fb)
                                       Ctl(Of CheckBox)(Ctl(Of Object)(fb, "LmTabBranch1"), "chkNewWindow").Checked = True
                                       Ctl(Of Button)(fb, "butOK").PerformClick()
                                   End Sub))
        Assert.Equal("http://www.example.com/", link.branch.LinkTo)
        Assert.True(link.branch.BrowserOpenInNewWindow)
    End Sub
End Class
