Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Microsoft.Win32
Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' Jobs that Mono runs otherwise than Windows: painting before activation, web addresses, closing a dialog that
' hosts MellaRex's tabs, and the saved window sizes and toolbar places of old-style autoscaled forms.
Public Class MonoTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own temporary folder named
    ''' from eight hex digits of a new GUID.
    ''' </summary>
    Private ReadOnly m_dir As String = Path.Combine(Path.GetTempPath(), "mono" & Guid.NewGuid().ToString("N").Substring(0, 8))
    ''' <summary>
    ''' PATH is saved before any test puts its own folder in front, so Dispose can put it back.
    ''' </summary>
    Private ReadOnly m_path As String = Environment.GetEnvironmentVariable("PATH")

    Public Sub New()
        Directory.CreateDirectory(m_dir)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.SetEnvironmentVariable("PATH", m_path)
        ' Deleting recursively also removes the xdg-open script and the seen.txt file that the
        ' tests write here.
        Directory.Delete(m_dir, True)
    End Sub

    ' File > New > Project: the chooser opens although, without a window manager, it is painted before it is activated.
    <Fact>
    Public Sub NewProject_OpensItsDialogUnderABareXvfb()
        Using app As FormApp = NewApp()
            Drive(Sub() Click(app, "C1CmdNewProject"), [Step]("FormSelectProject", Sub(f) Ctl(Of Button)(f, "butCancel").PerformClick()))
        End Using
    End Sub

    ' Buy now (About box) and Help > FAQ hand their address to the desktop's opener (a script here, first on PATH).
    <Fact>
    Public Sub BuyNowAndFaq_HandTheirAddressToTheOpener()
        Dim seen As String = Path.Combine(m_dir, "seen.txt")
        ' The script appends (>>) its first argument to seen.txt. Putting m_dir first on PATH
        ' makes it the opener the program finds.
        Script(Path.Combine(m_dir, "xdg-open"), "echo ""$1"" >> '" & seen & "'")
        Environment.SetEnvironmentVariable("PATH", m_dir & ":" & m_path)
        Using app As FormApp = NewApp()
            Drive(Sub() Click(app, "C1CmdAbout"), [Step]("FormAbout", Sub(f)
                                                                          Ctl(Of Button)(f, "ButBuyNow").PerformClick()
                                                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                      End Sub))
            ' StartsWith accepts an address that extends the RES_BUYNOW string. The file is then
            ' deleted so that the FAQ address is read alone.
            Assert.StartsWith(app.m_ResMan2.GetString("RES_BUYNOW"), Written(seen))
            File.Delete(seen)
            Click(app, "C1CmdFAQ")
            ' Trim drops the newline that echo writes after the address.
            Assert.Equal(app.m_ResMan.GetString("RES_URLFAQ"), Written(seen).Trim())
        End Using
    End Sub

    ' The About box's five links and the publishing dialog's hosting link hand the program's own addresses to the opener.
    <Fact>
    Public Sub AboutAndHostingLinks_HandTheProgramsAddressesToTheOpener()
        Dim seen As String = Path.Combine(m_dir, "seen.txt")
        ' Here > overwrites, and each link also deletes the file first, so each entry in opened
        ' holds exactly one link's address.
        Script(Path.Combine(m_dir, "xdg-open"), "echo ""$1"" > '" & seen & "'")
        Environment.SetEnvironmentVariable("PATH", m_dir & ":" & m_path)
        Dim opened As New List(Of String)
        Dim clickLinks = Sub(f As Form)
                             For Each l As LinkLabel In f.Controls.OfType(Of LinkLabel)()
                                 File.Delete(seen)
                                 ' OnLinkClicked is protected, so it is called by name with the
                                 ' label's first link, as a click would raise it.
                                 Run(l, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(l.Links(0)))
                                 opened.Add(Written(seen).Trim())
                             Next
                             f.Close()
                         End Sub
        Using app As FormApp = NewApp()
            Drive(Sub() Click(app, "C1CmdAbout"), [Step]("FormAbout", clickLinks))
            ' A site is opened first, because the publishing command works on an open project.
            app.OpenDocument(NewSite(m_dir), False)
            Drive(Sub() Click(app, "C1CmdDistributeProject"), [Step]("FormDelta", clickLinks))
        End Using
        ' Six addresses: five About links plus the one hosting link.
        Assert.Equal(6, opened.Count)
        Assert.All(opened, Sub(a) Assert.Matches("^(http://www\.vendor\.example/\S*|mailto:\w+@vendor\.example)$", a))
    End Sub

    ' The dialog of the last object added, opened as the engine opens it.
    Private Shared Function Editing(ByVal ParamArray kinds As String()) As Func(Of Action)
        ' Each call makes a fresh kernel, so the OK run and the Cancel run of one dialog never
        ' share state. The returned action opens the dialog of the object added last.
        Return Function()
                   Dim k As New CLMKernel()
                   For Each kind As String In kinds : k.AddObject(kind) : Next
                   Return Sub() k.ElementsModifyClick()
               End Function
    End Function

    ' OK and Cancel close each dialog hosting MellaRex's General/Action/Link tabs without a message.
    <Fact>
    Public Sub TabDialogs_OkAndCancelCloseWithoutAMessage()
        Dim shown As New List(Of String)
        Dim closes = Sub(form As String, open As Func(Of Action), fill As Action(Of Form))
                         For Each button As String In {"ButOk", "ButCancel"}
                             ' BoxGuard collects the text of every message box shown during one
                             ' button's run. Each text is tagged with its form and button for the
                             ' failure message at 278.
                             Using guard As New BoxGuard()
                                 Drive(open(), [Step](form, Sub(f)
                                                                If fill IsNot Nothing Then fill(f)
                                                                Ctl(Of Button)(f, button).PerformClick()
                                                            End Sub))
                                 shown.AddRange(guard.Texts.Select(Function(t) form & " " & button & ": " & t))
                             End Using
                         Next
                     End Sub
        closes("FormEStat", Editing("LMESTAT"), Sub(f)
                                                    ' The fill step enters values into the dialog before
                                                    ' the button is pressed.
                                                    Ctl(Of ComboBox)(f, "ComboSerialNumber").Text = "AAAAAAAAAAA1"
                                                    Ctl(Of TextBox)(f, "TextPageName").Text = "home"
                                                    Ctl(Of TextBox)(f, "TextSectionName").Text = "shop"
                                                End Sub)
        closes("FormAnim", Editing("LMFLC"), Nothing)
        closes("FormFormulaire", Editing("LMFORM"), Sub(f) Ctl(Of TextBox)(f, "TextAction").Text = "me@site.org")
        ' The form object is added before the field, so the last object, whose dialog opens, is
        ' the field.
        closes("FormField", Editing("LMFORM", "LMFFIELD"), Sub(f) Ctl(Of ComboBox)(f, "ComboBoxVariable").Text = "email")
        closes("FormSound", Editing("LMSND"), Nothing)
        closes("FormButton", Editing("LMBUT"), Nothing)
        closes("FormCounter", Editing("LMCOUN"), Nothing)
        closes("FormFlash", Editing("LMFLASH"), Nothing)
        closes("FormTxt", Editing("LMTXT"), Nothing)
        closes("FormTxtBranch", Function()
                                    Dim k As New CLMKernel()
                                    ' The text object's first branch is fetched with GetBranch(0,
                                    ' br). ModifyDialog is then called directly with that branch,
                                    ' a new branch, a new tooltip, the object's name and "en-US".
                                    Dim t As Object = k.GetObjectFromName(k.AddObject("LMTXT")), br As CLMBranch = Nothing
                                    t.GetBranch(0, br)
                                    Dim tb As Object = New LMHypTxtWRP6.CLMTxtBranch(), bo As Object = br, tip As Object = New CLMToolTip()
                                    Return Sub() Call New LMWebCreatorTxtRes6.ComTxtBranch().ModifyDialog(t, tb, bo, tip, t.ObjectName, "en-US")
                                End Function, Nothing)
        ' The joined texts become the failure message, so one failing run names every dialog that
        ' showed a box.
        Assert.True(shown.Count = 0, String.Join(vbLf, shown))
    End Sub

    ' The main window and the dialogs that keep their size come back at the size saved.
    <Fact>
    Public Sub SavedSizes_AreTheSizesRestored()
        Dim pref As New CLMPreference
        pref.Load(New Resources.ResourceManager("GalraRen.webcreator", GetType(FormApp).Assembly).GetString("RES_APPREGBASEKEY"))
        Dim st, l, t, w, h As Long, pct As Double
        ' The current bounds are read first, so the Finally block can write them back.
        pref.GetApplicationBound(st, l, t, w, h, pct)
        ' State 0 with 910 × 640 is saved; the next NewApp must open at that size.
        pref.SetApplicationBound(0, l, t, 910, 640, pct)
        pref.Save()
        Try
            Using app As FormApp = NewApp()
                Assert.Equal(New Drawing.Size(910, 640), app.Size)
            End Using
        Finally
            ' Restoring in Finally leaves the saved preferences as they were even when the start
            ' or the assert fails.
            pref.SetApplicationBound(st, l, t, w, h, pct)
            pref.Save()
        End Try
        Dim k As New CLMKernel()
        k.ScnPath = m_dir & Path.DirectorySeparatorChar
        Dim base As String = Nothing
        ' GetRegKeyBase fills base. Each dialog's saved size is written under base &
        ' "Environnement\" & key.
        k.GetRegKeyBase(base)
        Dim check = Sub(key As String, name As String, make As Func(Of Form))
                        Using r As RegistryKey = Registry.CurrentUser.CreateSubKey(base & "Environnement\" & key)
                            r.SetValue("Width", 610) : r.SetValue("Height", 470) : r.SetValue("X", 40) : r.SetValue("Y", 50) : r.SetValue("WindowState", 0)
                        End Using
                        Dim size As Drawing.Size
                        Using f As Form = make()
                            Drive(Sub() f.ShowDialog(), [Step](name, Sub(x)
                                                                         size = x.Size
                                                                         x.Close()
                                                                     End Sub))
                        End Using
                        ' The dialog's name is on both sides of the comparison, so a failure names
                        ' the dialog whose size was wrong.
                        Assert.Equal(name & " {Width=610, Height=470}", name & " " & size.ToString())
                    End Sub
        check("LibProject", "FormSelectProject", Function() New MellaRex.FormSelectProject(k, "en", "US"))
        check("LibManager", "FormLibManager", Function() New MellaRex.FormLibManager(k))
        check("PageChooser", "FormPageChooser", Function() New MellaRex.FormPageChooser(k))
        ' FormSelectPalette and FormSelectMenu read the same LibSon key.
        check("LibSon", "FormSelectPalette", Function() New MellaRex.FormSelectPalette(k))
        check("LibSon", "FormSelectMenu", Function() New MellaRex.FormSelectMenu(k, k.ScnPath, ""))
        check("OpenProjects", "FormOpenProject", Function() New FormOpenProject(k, "en", "US", New Collection))
    End Sub

    ' Exit keeps the toolbars' places; at the next start they come back there, not scaled again by Mono. (A new start
    ' reads the .config file anew; Mono's ConfigurationManager keeps the appSettings it first read for the whole
    ' process, RefreshSection notwithstanding, so the second start is given a fresh read.)
    <Fact>
    Public Sub Toolbar_ComesBackWhereExitLeftIt()
        Using app As FormApp = NewApp()
            Ctl(Of Control)(app, "C1ToolBar2").Location = New Drawing.Point(60, 0)
            ' Exit saves the toolbar at 60,0 before the app is disposed.
            Click(app, "C1CmdExit")
        End Using
        ' Reflection reaches ConfigurationManager's private static configSystem, and SetF clears
        ' its cfg member, so the next NewApp reads the .config file again.
        SetF(GetType(Configuration.ConfigurationManager).GetField("configSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing), "cfg", Nothing)
        Using app As FormApp = NewApp()
            ' An exact 60,0 shows the saved place was restored without being scaled again.
            Assert.Equal(New Drawing.Point(60, 0), Ctl(Of Control)(app, "C1ToolBar2").Location)
        End Using
    End Sub
End Class
