Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports Xunit

' MellaRex's link, anchor, library and mask-colour dialogs, each opened by the code that calls it (the parts' own
' tests cover the other callers). The library is
' a few Lib\mxd*.lml files (and their files) put beside the running executable for the test, removed afterwards.
Public Class MellaRexDialogsTests
    Implements IDisposable

    Private ReadOnly m_id As String = "mxd" & Guid.NewGuid().ToString("N").Substring(0, 8)
    Private ReadOnly m_lib As String = Path.Combine(New FileInfo(Application.ExecutablePath).Directory.FullName, "Lib")
    Private ReadOnly m_libCreated As Boolean = Not Directory.Exists(m_lib)
    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "mxdscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly k As New CLMKernel()

    Public Sub New()
        Dim files As String = Path.Combine(m_lib, m_id)
        Directory.CreateDirectory(files)
        For Each n As String In {"ball", "src", "m1", "thumb"}
            Using b As New Bitmap(12, 8) : b.Save(Path.Combine(files, n & ".bmp")) : End Using
        Next
        File.WriteAllText(Path.Combine(files, "tick.wav"), "RIFF")
        Dim t As New CLMKernel()
        t.AddObject("LMTXT")
        t.SavePage(Path.Combine(files, "home.pag"))
        Dim r As String = "Lib\" & m_id & "\"
        Lml("img", "Images", "Ball", "NULL", r & "ball.bmp", "{", "Masked", r & "thumb.bmp", r & "src.bmp",
            "MASKS {", "GlobalColor1 " & r & "m1.bmp", "GlobalColor2 Value:128", "}", "}")
        Lml("snd", "Sounds", "Tick", "NULL", r & "tick.wav", "}")
        Lml("pag", "Pages", "Home", r & "thumb.bmp", r & "home.pag", "}")
        ' the project: Pages\Home.pag (being edited, with Text1) and Pages\Other.pag (with Image1)
        Dim pages As String = Path.Combine(m_scn, "Pages")
        Directory.CreateDirectory(pages)
        k.ScnPath = m_scn
        k.AddObject("LMTXT")
        k.SavePage(Path.Combine(pages, "Home.pag"))
        Dim o As New CLMKernel()
        o.ScnPath = m_scn
        o.AddObject("LMIMG")
        o.SavePage(Path.Combine(pages, "Other.pag"))
        For Each n As String In {"Home", "Other"}
            Using b As New Bitmap(10, 10) : b.Save(Path.Combine(pages, "~tn_" & n & ".gif"), Imaging.ImageFormat.Gif) : End Using
        Next
    End Sub

    Private Sub Lml(ByVal name As String, ByVal kind As String, ParamArray ByVal entries As String())
        File.WriteAllLines(Path.Combine(m_lib, m_id & name & ".lml"),
                           New String() {"Description {", "Test " & kind, kind, "Read_Write Removable", "}", kind & " {"}.Concat(entries).ToArray())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As String In Directory.GetFiles(m_lib, m_id & "*.lml") : File.Delete(f) : Next
        Directory.Delete(Path.Combine(m_lib, m_id), True)
        If m_libCreated AndAlso Not Directory.EnumerateFileSystemEntries(m_lib).Any() Then Directory.Delete(m_lib)
        Directory.Delete(m_scn, True)
    End Sub

    ' In a library picker, the entry described so is selected and OK pressed.
    Private Shared Sub PickIn(ByVal f As Form, ByVal description As String)
        Dim lv As ListView = Ctl(Of ListView)(f, "ListView")
        lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = description).Selected = True
        Ctl(Of Button)(f, "butOK").PerformClick()
    End Sub

    Private Shared Function Pick(ByVal formType As String, ByVal description As String) As Object()
        Return [Step](formType, Sub(f) PickIn(f, description))
    End Function

    Private Function Edited(ByVal name As String) As Object
        Dim p As Object = Nothing
        k.GetObjectPropertiesFromName(name, p)
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    ' FormSelectImage, from the page's "background from library" editor: a masked image becomes the page's mask source
    ' and masks, in order, with their colours.
    <Fact>
    Public Sub ImageLibrary_PageBackgroundEditor_MaskedImageGivesSourceAndMasks()
        Dim page As Object = Edited("Page")
        Drive(Sub() Call New LMWebCreatorPageRes6.COpenLibrairieEditor().EditValue(New GridHost With {.Inst = page}, Nothing, Nothing),
              [Step]("FormSelectImage", Sub(f)
                                            Dim texts = Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().Select(Function(i) i.Text)
                                            Assert.Contains("Ball", texts)
                                            PickIn(f, "Masked")
                                        End Sub))
        Dim pg As LMHypPageWRP6.CLMPage = page.m_object
        Dim n As Integer, src As String = "", fn As String = "", col As String = ""
        pg.GetNMasks(n)
        Assert.Equal(2, n)
        pg.GetMaskSource(src)
        Assert.Equal(Path.Combine(m_lib, m_id, "src.bmp"), src)
        pg.GetMask(0, fn, col)
        Assert.Equal({Path.Combine(m_lib, m_id, "m1.bmp"), "GlobalColor1"}, {fn, col})
        pg.GetMask(1, fn, col)
        Assert.Equal({"Value:128", "GlobalColor2"}, {fn, col})
    End Sub

    <Fact>
    Public Sub ImageLibrary_Cancel_PicksNothing()
        Dim img As MellaRex.FormSelectImage.LibImage = Nothing
        Dim got As Boolean = True
        Drive(Sub() got = New MellaRex.Util().GetImageFromLibrairie(k, img),
              [Step]("FormSelectImage", Sub(f)
                                            Ctl(Of ListView)(f, "ListView").Items(0).Selected = True
                                            Ctl(Of Button)(f, "butCancel").PerformClick()
                                        End Sub))
        Assert.False(got)
        Assert.Null(img)
    End Sub

    ' FormSelectSound, from the project's "sound from library" editor: the project gets the library's sound.
    <Fact>
    Public Sub SoundLibrary_ProjectSoundEditor_SetsTheProjectSound()
        Dim pr As New LMHypAppWRP6.CLMProject(k)
        pr.LoadFile(Path.Combine(m_scn, "site.lwc"))
        Dim p As New LMWebCreatorProjectRes6.NETComClass()
        p.Init(k, pr, New PropertyGrid())
        Drive(Sub() Call New LMWebCreatorProjectRes6.COpenLibrairieEditor().EditValue(New GridHost With {.Inst = p}, Nothing, Nothing),
              Pick("FormSelectSound", "Tick"))
        Assert.Equal(Path.Combine(m_lib, m_id, "tick.wav"), pr.SoundFilename)
    End Sub

    ' FormSelectPage (New page): the name proposed is the first PageN not in the project; the library page is copied
    ' there with its thumbnail.
    <Fact>
    Public Sub PageLibrary_NewPage_TakesTheFirstFreeNameAndTheThumbnail()
        File.WriteAllText(Path.Combine(m_scn, "Pages", "Page1.pag"), "")
        Dim pagename As String = Nothing
        Drive(Sub() Assert.True(New MellaRex.Util().GetNewPageFromLibrairie(k, pagename)),
              [Step]("FormSelectPage", Sub(f)
                                           Assert.Equal("Page2", Ctl(Of TextBox)(f, "TextPageName").Text)
                                           PickIn(f, "Home")
                                       End Sub))
        Assert.Equal(Path.Combine(m_scn, "Pages", "Page2.pag"), pagename)
        Assert.Equal(File.ReadAllText(Path.Combine(m_lib, m_id, "home.pag")), File.ReadAllText(pagename))
        Assert.True(File.Exists(Path.Combine(m_scn, "Pages", "~tn_Page2.gif")))
    End Sub

    ' FormBranch and FormAnchorPageChooser, from the grid's link editor: an anchor on another page gives that page as
    ' the link and the anchor as its parameter, written to the object's link on OK.
    <Fact>
    Public Sub LinkEditor_AnchorOnAnotherPage_ReachesTheObjectsLink()
        Dim link As MellaRex.CLink = Edited("Text1").m_Links(0)
        Dim other As String = Path.Combine(m_scn, "Pages", "Other.pag")
        Drive(Sub() Call New MellaRex.CLinkEditor().EditValue(New GridHost With {.Inst = link}, Nothing, link),
              [Step]("FormBranch", Sub(fb) fb.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(Ctl(Of Object)(fb, "LmTabBranch1"), "butAnchor").PerformClick()))),
              [Step]("FormAnchorPageChooser", Sub(fa)
                                                  Dim lb As ListBox = Ctl(Of ListBox)(fa, "ListBoxAnchors")
                                                  Assert.Equal({"Text1"}, lb.Items.Cast(Of String)().ToArray())
                                                  Dim lv As ListView = Ctl(Of ListView)(Ctl(Of Object)(fa, "UcPageSelection1"), "ListView")
                                                  Dim it As ListViewItem = lv.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) CStr(i.Tag) = other)
                                                  Assert.True(it IsNot Nothing, "pages listed: " & String.Join("|", lv.Items.Cast(Of ListViewItem)().Select(Function(x) CStr(x.Tag))))
                                                  it.Focused = True
                                                  it.Selected = True
                                                  Assert.Equal({"Image1"}, lb.Items.Cast(Of String)().ToArray())
                                                  lb.SelectedIndex = 0
                                                  Ctl(Of Button)(fa, "butOK").PerformClick()
                                              End Sub),
              [Step]("FormBranch", Sub(fb) Ctl(Of Button)(fb, "butOK").PerformClick()))
        Assert.Equal(other, link.branch.LinkTo)
        Assert.Equal("#ANCHOR_Image1", link.branch.Parameter)
    End Sub

    ' ComBranch (the engine's link dialog): an anchor on the page being edited has no page part; Cancel returns False.
    <Fact>
    Public Sub ComBranch_AnchorOnThisPage_OkReturnsTrue_CancelFalse()
        Dim br As CLMBranch = Nothing
        k.GetObjectFromName("Text1").GetBranch(0, br)
        Dim lang As String = Globalization.CultureInfo.CurrentUICulture.Name
        Dim ok As Boolean
        Drive(Sub() ok = New MellaRex.ComBranch().Execute(br, lang),
              [Step]("FormBranch", Sub(fb) fb.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(Ctl(Of Object)(fb, "LmTabBranch1"), "butAnchor").PerformClick()))),
              [Step]("FormAnchorPageChooser", Sub(fa)
                                                  Ctl(Of ListBox)(fa, "ListBoxAnchors").SelectedItem = "Text1"
                                                  Ctl(Of Button)(fa, "butOK").PerformClick()
                                              End Sub),
              [Step]("FormBranch", Sub(fb) Ctl(Of Button)(fb, "butOK").PerformClick()))
        Assert.True(ok)
        Assert.Equal("#ANCHOR_Text1", br.LinkTo)
        Drive(Sub() ok = New MellaRex.ComBranch().Execute(br, lang),
              [Step]("FormBranch", Sub(fb) Ctl(Of Button)(fb, "butCancel").PerformClick()))
        Assert.False(ok)
    End Sub

    ' ComBranch on a link that opens a new window: the window's name and size stored in the link are shown and kept on OK.
    <Fact>
    Public Sub ComBranch_NewWindowLink_KeepsItsWindowSettings()
        Dim br As CLMBranch = Nothing
        k.GetObjectFromName("Text1").GetBranch(0, br)
        br.LinkTo = "http://www.example.com"
        br.BrowserOpenInNewWindow = True
        br.BrowserWindowName = "Shop"
        br.BrowserSetDefaultWH = True
        br.BrowserW = 300
        br.BrowserH = 200
        Dim ok As Boolean
        Drive(Sub() ok = New MellaRex.ComBranch().Execute(br, Globalization.CultureInfo.CurrentUICulture.Name),
              [Step]("FormBranch", Sub(fb)
                                       Assert.Equal("300", Ctl(Of TextBox)(Ctl(Of Object)(fb, "LmTabBranch1"), "txtWidth").Text)
                                       Ctl(Of Button)(fb, "butOK").PerformClick()
                                   End Sub))
        Assert.True(ok)
        Assert.Equal({"Shop", "300", "200"}, {br.BrowserWindowName, CStr(br.BrowserW), CStr(br.BrowserH)})
    End Sub

    ' UCClolorChooser, from a button's mask-colour editor: with one mask only the first colour can be chosen.
    <Fact>
    Public Sub MaskColours_ButtonWithOneMask_OnlyTheFirstColourIsChosen()
        Dim p As Object = Edited(k.AddObject("LMBUT"))
        Dim b As LMHypButtonWrp6.CLMButton = p.m_object
        b.AddMask(0, "a.bmp", "GlobalColor2")
        Dim host As New GridHost With {.Inst = p}
        host.OnShow = Function(f)
                          Dim c As MellaRex.UCClolorChooser = CType(f, MellaRex.UCClolorChooser)
                          Assert.Equal("GlobalColor2", c.UcLibColorCombo1.Couleur)
                          Assert.False(c.UcLibColorCombo2.Enabled)
                          c.UcLibColorCombo1.Couleur = "GlobalColor3"
                          Run(f, "butOK_Click", Nothing, EventArgs.Empty)
                          Return f.DialogResult
                      End Function
        Call New MelvaTor.CChooseColorUnPressEditor().EditValue(host, host, Nothing)
        Dim n As Integer, fn As String = "", col As String = ""
        b.GetNMasks(0, n)
        b.GetMask(0, 0, fn, col)
        Assert.Equal({"1", "a.bmp", "GlobalColor3"}, {CStr(n), fn, col})
    End Sub
End Class
