Imports System.ComponentModel
Imports System.Configuration
Imports System.IO
Imports System.Linq
Imports System.Reflection
Imports System.Resources
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports C1.Win.C1Command
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' FormApp's constructor ends the program at its licence check (the licence stays an expired demo), so the tests build
' the main window as that constructor leaves it past the check: the same calls, without running the constructor; the
' form's own events are joined to their handlers as the constructor joins them (Handles Me...).
Friend Module MainApp
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Public Sub SetF(ByVal o As Object, ByVal name As String, ByVal value As Object)
        Dim p As PropertyInfo = o.GetType().GetProperty(name, Flags)
        If p IsNot Nothing Then p.SetValue(o, value, Nothing) Else o.GetType().GetField(name, Flags).SetValue(o, value)
    End Sub

    ' Runs a command of a window (its Click reaches the handlers joined to it), as a menu or toolbar click does.
    Public Sub Click(ByVal f As Form, ByVal command As String)
        Run(Ctl(Of C1Command)(f, command), "DoClick", New Object() {Nothing})
    End Sub

    Public Function NewApp() As FormApp
        VBHelpers.FixMenuConfig()
        Dim app As FormApp = CType(FormatterServices.GetUninitializedObject(GetType(FormApp)), FormApp)
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(app, Nothing)
        For Each h As String() In {({"Load", "FormApp_Load"}), ({"Closing", "FormApp_Closing"}), ({"SizeChanged", "FormApp_SizeChanged"}), ({"Move", "FormApp_Move"}),
                                   ({"DragOver", "FormApp_DragOver"}), ({"DragDrop", "FormApp_DragDrop"}), ({"LocationChanged", "FormApp_LocationChanged"}), ({"MdiChildActivate", "FormApp_MdiChildActivate"})}
            Dim ev As EventInfo = GetType(Form).GetEvent(h(0))
            ev.AddEventHandler(app, [Delegate].CreateDelegate(ev.EventHandlerType, app, h(1)))
        Next
        SetF(app, "OpenFile", New MellaRex.ClassOpenFile)
        SetF(app, "webResp", "")
        SetF(app, "MainWinSC", New FormApp.SubClass(app.Handle))
        Call New CLMKernel().GetAppliactionLanguage(app.m_lang)
        app.m_ResMan = New ResourceManager("GalraRen.strings", GetType(FormApp).Assembly)
        app.m_ResMan2 = New ResourceManager("GalraRen.webcreator", GetType(FormApp).Assembly)
        app.m_apputil = New CLMAppUtil
        app.m_apputil.Init(Application.ExecutablePath)
        Dim pref As New CLMPreference
        pref.Load(app.m_ResMan2.GetString("RES_APPREGBASEKEY"))
        SetF(app, "m_preference", pref)
        Dim doc As New CLMDocument
        doc.Initialise(app.Handle, app.m_ResMan2.GetString("RES_APPREGBASEKEY"), "", "", Application.ExecutablePath, "", "", "", "", 0)
        SetF(app, "m_bidondocument", doc)
        doc.GetKernel(app.m_bidonkernel)
        SetF(app, "m_licence", New CLMLicence)
        Dim dif As New CLMDiffusion
        dif.Load(app.m_bidonkernel)
        SetF(app, "m_diffusion", dif)
        Run(app, "InitializeComponent")
        VBHelpers.LockC1Config() ' as the constructor does; Load loads the toolbar layout and unlocks it
        Dim dm As New Crownwood.Magic.Docking.DockingManager(app, Crownwood.Magic.Common.VisualStyle.IDE)
        dm.OuterControl = Ctl(Of Control)(app, "StatusBar1")
        SetF(app, "m_manager", dm)
        app.Show()
        Run(app, "OnActivated", EventArgs.Empty) ' the first activation: recent projects, the docked tool window
        Return app
    End Function

    ' A project on disk: Site.lwc, its first page index.pag (Text1, linking to Pages\Other.pag) and Pages\Other.pag
    ' (Image1). Returns the project file.
    Public Function NewSite(ByVal dir As String) As String
        Dim other As String = Path.Combine(dir, "Pages", "Other.pag")
        Dim k As New CLMKernel()
        k.ScnPath = dir
        k.AddObject("LMIMG")
        k.SavePage(other)
        k = New CLMKernel()
        k.ScnPath = dir
        Dim t As CLMObject = k.FindObject(k.AddObject("LMTXT"))
        Dim b As CLMBranch = Nothing
        t.GetBranch(0, b)
        b.LinkTo = other
        k.SavePage(Path.Combine(dir, "index.pag"))
        Dim p As New CLMProject(k)
        p.LoadFile(Path.Combine(dir, "Site.lwc"))
        p.FirstPageFilename = Path.Combine(dir, "index.pag")
        p.Save()
        Return p.filename
    End Function

    ' A shell script standing in for a program (a browser, the desktop's opener).
    Public Sub Script(ByVal file As String, ByVal body As String)
        IO.File.WriteAllText(file, "#!/bin/sh" & vbLf & body & vbLf)
        Diagnostics.Process.Start("chmod", "+x " & file).WaitForExit()
    End Sub

    ' The text of a file a started program writes (waits up to 5 s for it).
    Public Function Written(ByVal file As String) As String
        For i As Integer = 1 To 100
            If IO.File.Exists(file) AndAlso New FileInfo(file).Length > 0 Then Exit For
            Threading.Thread.Sleep(50)
        Next
        Return IO.File.ReadAllText(file)
    End Function

    ' The page's objects (without the page).
    Public Function Names(ByVal k As CLMKernel) As String()
        Dim n As Object = Nothing
        k.GetListObjectName(n)
        Return CType(n, String()).Where(Function(x) x <> CLMKernel.PageName).ToArray()
    End Function
End Module

' The program's start past the licence check, its main window's own jobs, the About box and the registration.
Public Class MainStartTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "appscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private ReadOnly app As FormApp = NewApp()

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    Private Function Doc() As FormDocument
        Return CType(app.ActiveMdiChild, FormDocument)
    End Function

    Private Function Cmd(ByVal name As String) As C1Command
        Return Ctl(Of C1Command)(app, name)
    End Function

    ' The layout key of the .config file that InitializeComponent reads is added when missing.
    <Fact>
    Public Sub Start_FixMenuConfig_AddsTheLayoutKey()
        Dim cfg As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        cfg.AppSettings.Settings.Remove("C1CmdHolder.Layout")
        cfg.Save(ConfigurationSaveMode.Modified)
        VBHelpers.FixMenuConfig()
        Assert.NotNull(ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None).AppSettings.Settings("C1CmdHolder.Layout"))
    End Sub

    ' Loading the saved layout (C1CmdHolder.LayoutLoad) localizes the menus, shows the Standard edition's commands and
    ' adds the group links to the toolbar; the first activation docks the tool window.
    <Fact>
    Public Sub Start_LayoutLoadLocalizesTheMenusForTheStandardEdition()
        Dim links = Ctl(Of C1MainMenu)(app, "C1MainMenu").CommandLinks.Cast(Of C1CommandLink)()
        Assert.Equal(app.m_ResMan.GetString("RES_MENU_FILE"), links.First(Function(l) l.Command Is Cmd("C1MnuFile")).Text)
        Assert.True(Cmd("C1CmdUpgrade").Visible)
        Assert.False(Cmd("C1CmdMenu").Visible Or Cmd("C1CmdForm").Visible Or Cmd("C1CmdPassword").Visible)
        Dim bar = Ctl(Of C1ToolBar)(app, "C1ToolBar1").CommandLinks.Cast(Of C1CommandLink)()
        Assert.Contains(bar, Function(l) l.Command Is Cmd("C1SubAddGroup"))
        Assert.Contains(bar, Function(l) l.Command Is Cmd("C1CmdRemoveGroup"))
        Assert.True(app.m_FormToolbarElements.Visible)
    End Sub

    ' The idle pass (UpdateMenu): document commands are off without a document, on with one; Properties and Follow
    ' link follow the selection.
    <Fact>
    Public Sub IdleMenuState_FollowsTheDocumentAndTheSelection()
        app.UpdateMenu()
        Assert.False(Cmd("C1CmdSave").Enabled Or Cmd("C1CmdText").Enabled Or Cmd("C1CmdClose").Enabled)
        app.OpenDocument(m_lwc, False)
        app.UpdateMenu()
        Assert.True(Cmd("C1CmdSave").Enabled And Cmd("C1CmdText").Enabled And Cmd("C1CmdClose").Enabled)
        Assert.False(Cmd("C1CmdProperties").Enabled Or Cmd("C1CmdFollowLink").Enabled)
        Doc().m_kernel.SetListNameSelect(New String() {"Text1"})
        app.UpdateMenu()
        Assert.True(Cmd("C1CmdProperties").Enabled And Cmd("C1CmdFollowLink").Enabled And Cmd("C1CmdCopy").Enabled)
    End Sub

    ' An opened project goes into the recent projects; choosing it there opens it again.
    <Fact>
    Public Sub RecentProjects_ListTheOpenedProjectAndOpenIt()
        app.OpenDocument(m_lwc, False)
        Click(app, "C1CmdClose")
        Assert.Null(app.ActiveMdiChild)
        Dim recent As C1Command = Ctl(Of C1CommandMenu)(app, "C1SubRecent").CommandLinks.Cast(Of C1CommandLink)().First(Function(l) CStr(l.Command.UserData) = m_lwc).Command
        Run(recent, "DoClick", New Object() {Nothing})
        Assert.Equal(m_lwc, Doc().m_project.filename)
    End Sub

    ' Drag and drop of a project file on the main window: allowed for .lwc/.xsc, and the drop opens it.
    <Fact>
    Public Sub DropProjectFile_OpensIt()
        Dim data As New DataObject(DataFormats.FileDrop, New String() {m_lwc})
        Dim e As New DragEventArgs(data, 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Run(app, "OnDragOver", e)
        Assert.Equal(DragDropEffects.Link, e.Effect)
        Dim other As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {"a.txt"}), 0, 0, 0, DragDropEffects.All, DragDropEffects.None)
        Run(app, "OnDragOver", other)
        Assert.Equal(DragDropEffects.None, other.Effect)
        Run(app, "OnDragDrop", e)
        Assert.Equal(m_lwc, Doc().m_project.filename)
    End Sub

    ' Save as: the project is copied under the new name and opened in place of the old one.
    <Fact>
    Public Sub SaveAs_OpensTheCopy()
        app.OpenDocument(m_lwc, False)
        Dim copy As String = Path.Combine(m_scn, "Copy", "Copy.lwc")
        Directory.CreateDirectory(Path.GetDirectoryName(copy))
        Drive(Sub() Click(app, "C1CmdSaveAs"), [Step]("DialogForm", Sub(f) PickInDialog(f, copy)))
        Assert.Equal(copy, Doc().m_project.filename)
        Assert.Single(app.MdiChildren)
        Assert.True(File.Exists(Path.Combine(m_scn, "Copy", "index.pag")))
    End Sub

    ' Publish: the project's pages are written as HTML into its Publish/Site folder.
    <Fact>
    Public Sub Publish_WritesThePagesIntoTheSiteFolder()
        app.OpenDocument(m_lwc, False)
        Drive(Sub() Click(app, "C1CmdDistributeProject"), [Step]("FormDelta", Sub(f) Ctl(Of Button)(f, "butOK").PerformClick()))
        Dim site As String = Doc().m_kernel.ScnPath & app.m_ResMan.GetString("DIFFUSION_PATH_FULL")
        Assert.Contains("Text1", File.ReadAllText(Path.Combine(site, Doc().m_project.startPage)))
        Assert.True(File.Exists(Path.Combine(site, "Pages", "Other.html")))
    End Sub

    ' The browser preview: the page is saved and the browser of the preferences is started on its preview.
    <Fact>
    Public Sub ViewInBrowser_StartsThePreferredBrowserOnThePreview()
        app.OpenDocument(m_lwc, False)
        Dim seen As String = Path.Combine(m_scn, "seen.txt")
        Dim browser As String = Path.Combine(m_scn, "browser.sh")
        Script(browser, "cat ""$1"" > '" & seen & "'")
        Dim pref As CLMPreference = Ctl(Of CLMPreference)(app, "m_preference")
        Dim old As String = pref.InternetExplorer
        pref.InternetExplorer = browser
        Try
            Doc().m_kernel.AddObject("LMCOUN")
            Drive(Sub() Click(app, "C1CmdIE"), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()))
            Assert.Contains("Counter1", Written(seen))
            Assert.Contains("Counter1", File.ReadAllText(Path.Combine(m_scn, "index.pag")))
        Finally
            pref.InternetExplorer = old
        End Try
    End Sub

    ' The outline, the grid, regenerate and refresh of the View menu, the window layouts.
    <Fact>
    Public Sub ViewCommands_OutlineGridRefresh()
        app.OpenDocument(m_lwc, False)
        Click(app, "C1CmdOutline")
        app.UpdateMenu()
        Assert.False(app.m_FormToolbarElements.Visible Or Cmd("C1CmdOutline").Checked)
        Click(app, "C1CmdOutline")
        Assert.True(app.m_FormToolbarElements.Visible)
        Dim pref As CLMPreference = Ctl(Of CLMPreference)(app, "m_preference")
        Dim grid As Boolean = Cmd("C1CmdShowGrid").Checked
        Click(app, "C1CmdShowGrid")
        Assert.Equal(If(grid, 0, 1), CInt(pref.GridVisible))
        Click(app, "C1CmdShowGrid")
        Doc().m_kernel.AddObject("LMCOUN")
        Click(app, "C1CmdRefresh")
        Assert.DoesNotContain("Counter1", Names(Doc().m_kernel))
        Click(app, "C1CmdViewRegen")
        Click(app, "C1CmdTileVert")
        Assert.Equal("Text1", Names(Doc().m_kernel).Single())
    End Sub

    ' File > Library manager opens the manager of the libraries.
    <Fact>
    Public Sub LibraryManager_Opens()
        Drive(Sub() Click(app, "C1CmdLibManager"), [Step]("FormLibManager", Sub(f) f.Close()))
    End Sub

    ' Exit: each document is saved if asked, the window closes, saving the toolbar layout and the window's bounds.
    <Fact>
    Public Sub Exit_SavesTheDocumentsLayoutAndBounds()
        app.OpenDocument(m_lwc, False)
        Doc().m_kernel.AddObject("LMCOUN")
        app.WindowState = FormWindowState.Normal
        app.Bounds = New Drawing.Rectangle(31, 42, 700, 500)
        Drive(Sub() Click(app, "C1CmdExit"), [Step]("MessageBoxForm", Sub(m) m.Controls.OfType(Of Button)().First(Function(b) b.Text = "Yes").PerformClick()))
        Assert.True(app.IsDisposed OrElse Not app.Visible)
        Assert.Contains("Counter1", File.ReadAllText(Path.Combine(m_scn, "index.pag")))
        Dim pref As New CLMPreference
        pref.Load(app.m_ResMan2.GetString("RES_APPREGBASEKEY"))
        Dim st, l, t, w, h As Long, pct As Double
        pref.GetApplicationBound(st, l, t, w, h, pct)
        Assert.Equal({0L, 31L, 42L}, {st, l, t})
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "toolbar.xml")))
    End Sub

    ' Help > About: the About box of the licence, an expired demo: demo panel, Register and Buy now, no licensee.
    <Fact>
    Public Sub About_ShowsTheDemoState()
        Drive(Sub() Click(app, "C1CmdAbout"),
              [Step]("FormAbout", Sub(f)
                                      Assert.True(Ctl(Of Panel)(f, "PanelDemo").Visible)
                                      Assert.False(Ctl(Of Panel)(f, "PanelRegisted").Visible Or Ctl(Of Label)(f, "LabelLicensedTo").Visible)
                                      Assert.True(Ctl(Of Button)(f, "ButRegister").Visible And Ctl(Of Button)(f, "ButBuyNow").Visible)
                                      Assert.Equal("Days left: 0", Ctl(Of Label)(f, "LabelTimeLeft").Text)
                                      Assert.Equal(app.m_ResMan2.GetString("RES_APPNAME"), Ctl(Of Label)(f, "Label1").Text)
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
    End Sub

    ' Register from the About box: the activation is refused (the serial number does not pass).
    <Fact>
    Public Sub Register_IsRefused()
        Dim lic As New CLMLicence
        Dim shown As String = Nothing
        Using fa As New FormAbout With {.m_licence = lic}
            fa.Show()
            Drive(Sub() Ctl(Of Button)(fa, "ButRegister").PerformClick(),
                  [Step]("FormRegister", Sub(f)
                                             For Each t As String() In {({"TextFirstName", "Jo"}), ({"TextName", "Doe"}), ({"TextEmail", "jo@example.org"}),
                                                                         ({"TextSERIALNO1", "1234"}), ({"TextSERIALNO2", "5678"}), ({"TextSERIALNO3", "90"}),
                                                                         ({"TextAKEY1", "1111"}), ({"TextAKEY2", "2222"}), ({"TextAKEY3", "33"})}
                                                 Ctl(Of TextBox)(f, t(0)).Text = t(1)
                                             Next
                                             f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "ButOK").PerformClick()))
                                         End Sub),
                  [Step]("MessageBoxForm", Sub(m)
                                               shown = Ctl(Of String)(m, "msgbox_text")
                                               m.Close()
                                           End Sub),
                  [Step]("FormRegister", Sub(f) Ctl(Of Button)(f, "ButCancel").PerformClick()))
        End Using
        Dim res As New ResourceManager("GalraRen.strings", GetType(FormApp).Assembly)
        Assert.Equal(res.GetString("RES_ERM_REGINVALIDSERIAL"), shown)
    End Sub
End Class
