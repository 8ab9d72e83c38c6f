Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.IO
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports LMWebCreatorPageRes6
Imports Xunit

' The page (007): its personality in the grid (GetObjectPropertiesFromName("Page")) and FormPage, opened by the
' engine for Page properties / Insert > Password (PageModifyClick) and Insert > Page meta tags (PageMetatag).
Public Class PageTests
    ''' <summary>
    ''' Two meta tags joined by a CRLF. The tests write this text through the grid's editor and
    ''' through the dialog, then expect the page's Metatags to equal it exactly, so a change to the
    ''' separator must be matched in those assertions.
    ''' </summary>
    Private Const Tags As String = "<meta name=""author"" content=""me"">" & vbCrLf & "<meta name=""keywords"" content=""shop"">"

    ''' <summary>
    ''' Gets the page's grid personality from the kernel by its fixed page name through a ByRef out
    ''' argument, then calls Init with the kernel and a new PropertyGrid. The late-bound call to
    ''' Init needs Option Strict off, and the grid tests read or write properties only after this
    ''' step.
    ''' </summary>
    Private Shared Function Edited(ByVal k As CLMKernel) As NETComClass
        Dim p As Object = Nothing
        k.GetObjectPropertiesFromName(CLMKernel.PageName, p)
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    ''' <summary>
    ''' Looks a property up by name among the descriptors TypeDescriptor reports for the object.
    ''' These carry the category, display name, read-only state and editor the grid would use. An
    ''' unknown name gives Nothing, so the next call on it throws.
    ''' </summary>
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    ''' <summary>
    ''' Opens the property's UITypeEditor as the grid would, with a GridHost as both context and
    ''' editor service. The editing runs inside Drive, so the given steps act on each modal dialog
    ''' the editor opens. The value the editor returns is dropped, and the tests check the page
    ''' object instead.
    ''' </summary>
    Private Shared Sub Edit(ByVal p As Object, ByVal name As String, ByVal ParamArray steps As Object())
        Dim host As New GridHost With {.Inst = p}
        Dim ed As UITypeEditor = Prop(p, name).GetEditor(GetType(UITypeEditor))
        ' The current value is read inside the lambda, so it is the value when the editor starts,
        ' after Drive has started its timer.
        Drive(Sub() ed.EditValue(host, host, Prop(p, name).GetValue(p)), steps)
    End Sub

    ''' <summary>
    ''' Writes a 4x4 bitmap of one colour under the temp folder's pagetests directory, creating that
    ''' directory first, and returns the full path. A file of the same name is overwritten, so each
    ''' test passes its own names.
    ''' </summary>
    Private Shared Function Bmp(ByVal name As String, ByVal c As Color) As String
        Dim f As String = Path.Combine(Path.GetTempPath(), "pagetests", name)
        Directory.CreateDirectory(Path.GetDirectoryName(f))
        Using b As New Bitmap(4, 4)
            Using g As Graphics = Graphics.FromImage(b) : g.Clear(c) : End Using
            b.Save(f, Imaging.ImageFormat.Bmp)
        End Using
        Return f
    End Function

    ' A project folder with a page Pages\Denied.pag, to choose as the error page in the page chooser.
    Private Shared Function ErrorPage(ByVal k As CLMKernel) As String
        ' Six characters of a new GUID keep each call's project folder apart from those of other
        ' tests and earlier runs.
        Dim scn As String = Path.Combine(Path.GetTempPath(), "pagetests", "scn" & Guid.NewGuid().ToString("N").Substring(0, 6))
        Directory.CreateDirectory(Path.Combine(scn, "Pages"))
        ' The grid is expected to show the chosen error page relative to this folder, as
        ' Pages\Denied.pag.
        k.ScnPath = scn
        Dim err As String = Path.Combine(scn, "Pages", "Denied.pag")
        ' A separate kernel saves an empty page to the file, so the chooser has a real page to
        ' pick and the kernel under test keeps its own page.
        Call New CLMKernel().SavePage(err)
        Return err
    End Function

    ' The library picker, given one entry (a file and its masks) in place of the Lib folder's, picks it.
    Private Shared Function PickImage(ByVal file As String, ByVal ParamArray masks As String()) As Object()
        ' Builds the single step for FormSelectImage. Masks come in pairs of file then colour, so
        ' (src, m, "GlobalColor1") gives one mask; an odd count reads past the array's end.
        Return [Step]("FormSelectImage", Sub(f)
                                             Dim e As New MellaRex.FormSelectImage.LibImage With {.Filename = file, .Description = "entry"}
                                             For i As Integer = 0 To masks.Length - 1 Step 2
                                                 e.Masks.Add(New MellaRex.FormSelectImage.Mask With {.Filename = masks(i), .Color = masks(i + 1)})
                                             Next
                                             ' The entry goes into the list with the LibImage as
                                             ' its Tag and is selected before OK is clicked, as a
                                             ' user's choice would be.
                                             Dim lv As ListView = Ctl(Of ListView)(f, "ListView")
                                             lv.Items.Add("entry").Tag = e
                                             lv.Items(lv.Items.Count - 1).Selected = True
                                             Ctl(Of Button)(f, "butOK").PerformClick()
                                         End Sub)
    End Function

    ' ---- the grid ----
    <Fact>
    Public Sub Grid_TitleAndRightClick_WithUndo_FileNameWithoutFolder()
        Dim k As New CLMKernel()
        Dim p As NETComClass = Edited(k)
        Dim pg As CLMPage = p.m_object
        ' The filename includes folders, but the grid's PageFilename is expected to show only
        ' "home.htm" and to be read-only.
        pg.Filename = "site\pages\home.htm"
        Assert.Equal("home.htm", Prop(p, "PageFilename").GetValue(p))
        Assert.True(Prop(p, "PageFilename").IsReadOnly)
        Assert.Equal("Page", Prop(p, "Title").Category)
        Assert.Equal("Password", Prop(p, "PageLogin").Category)
        Assert.Equal("Block right click", Prop(p, "BlockRightClick").DisplayName)
        ' These are two separate grid edits, so they give two undo steps. These are undone last
        ' first: right click, then the title back to "".
        Prop(p, "Title").SetValue(p, "Welcome")
        Prop(p, "BlockRightClick").SetValue(p, True)
        Assert.Equal("Welcome", pg.CaptionTitle)
        Assert.True(pg.BlockRightClick)
        k.UndoClick()
        Assert.False(pg.BlockRightClick)
        k.UndoClick()
        Assert.Equal("", pg.CaptionTitle)
    End Sub

    <Fact>
    Public Sub Grid_PasswordOn_GivesTheMissingLoginAndUnlocksItsProperties_SessionInMinutes_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = Edited(k)
        Dim pg As CLMPage = p.m_object
        ' The password is set directly while protection is still off, to show that turning
        ' protection on keeps it.
        pg.Password = "Secret"
        ' While IsPassword is off, each of the four password fields is expected to be read-only.
        ' The name is passed as the assertion message, so a failure names the property.
        For Each n As String In {"PageLogin", "PagePassword", "TimeSession", "PasswordPageError"}
            Assert.True(Prop(p, n).IsReadOnly, n)
        Next
        ' Turning protection on is expected to fill the empty login with "p123", keep "Secret" and
        ' unlock the fields.
        Prop(p, "IsPassword").SetValue(p, True)
        Assert.True(pg.IsPassword)
        Assert.Equal({"p123", "Secret"}, {pg.Login, pg.Password})
        Assert.False(Prop(p, "PageLogin").IsReadOnly)
        Prop(p, "PageLogin").SetValue(p, "member_1")
        ' The session is entered in minutes as text and stored in seconds: "15" becomes 15 * 60 =
        ' 900, and the grid shows it back as "15".
        Prop(p, "TimeSession").SetValue(p, "15")
        Assert.Equal(900, pg.TimeSession)
        Assert.Equal("15", Prop(p, "TimeSession").GetValue(p))
        ' Four undos walk back the edits. The session returns to 1800 seconds, and the login
        ' returns to "p123". Then the login is cleared to "" and the flag is turned off, so
        ' turning protection on takes two undo steps.
        k.UndoClick()
        Assert.Equal(1800, pg.TimeSession)
        k.UndoClick()
        Assert.Equal("p123", pg.Login)
        k.UndoClick()
        Assert.Equal("", pg.Login)
        k.UndoClick()
        Assert.False(pg.IsPassword)
    End Sub

    <Fact>
    Public Sub Grid_TileFromFileShownRelative_ColourFromTheDialogClearsIt_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = Edited(k)
        Dim pg As CLMPage = p.m_object
        Dim tile As String = Bmp("tile.bmp", Color.Red)
        ' The project folder is the tile's folder, so the grid is expected to show the tile
        ' relative to it as "tile.bmp". The open-file dialog is also pointed at that folder.
        k.ScnPath = Path.GetDirectoryName(tile)
        k.SetOpenFileInitialDirectory("Path_Images", tile)
        ' Under Mono the file dialog is a "DialogForm"; PickInDialog types the tile's path into it
        ' and presses Open.
        Edit(p, "TuileFile", [Step]("DialogForm", Sub(f) PickInDialog(f, tile)))
        Assert.Equal(tile, pg.BackgroundFile)
        Assert.True(pg.BackgroundFileFlag)
        Assert.Equal("tile.bmp", Prop(p, "TuileFile").GetValue(p))
        ' While a tile is in use, BGColor is expected to show Nothing.
        Assert.Null(Prop(p, "BGColor").GetValue(p))
        ' Choosing a colour is expected to clear the tile file and its flag, so tile and colour
        ' exclude each other. The two undos bring back white, "255, 255, 255", and the tile.
        Edit(p, "BGColor", ColorSteps(k, Color.FromArgb(10, 20, 30)))
        Assert.Equal("10, 20, 30", pg.BgGColorStr)
        Assert.Equal("", pg.BackgroundFile)
        Assert.False(pg.BackgroundFileFlag)
        Assert.Equal("10, 20, 30", Prop(p, "BGColor").GetValue(p))
        k.UndoClick()
        k.UndoClick()
        Assert.Equal("255, 255, 255", pg.BgGColorStr)
        Assert.Equal(tile, pg.BackgroundFile)
    End Sub

    <Fact>
    Public Sub Grid_TileFromTheLibrary_PlainImageBecomesTheTile_MaskedOneTheMaskSource()
        Dim k As New CLMKernel()
        Dim p As NETComClass = Edited(k)
        Dim pg As CLMPage = p.m_object
        Dim plain As String = Bmp("plain.bmp", Color.Blue), src As String = Bmp("src.bmp", Color.White), m As String = Bmp("m.bmp", Color.White)
        ' A library entry without masks is expected to become the tile itself.
        Edit(p, "PageTuileLibrary", PickImage(plain))
        Assert.Equal(plain, pg.BackgroundFile)
        Assert.True(pg.BackgroundFileFlag)
        ' With one mask pair, the entry is expected to become the mask source with one mask (m,
        ' "GlobalColor1") and to clear the tile and its flag.
        Edit(p, "PageTuileLibrary", PickImage(src, m, "GlobalColor1"))
        Dim n As Integer, s As String = "", mf As String = "", mc As String = ""
        ' Each getter fills the local passed to it by reference.
        pg.GetNMasks(n)
        pg.GetMaskSource(s)
        pg.GetMask(0, mf, mc)
        Assert.Equal(1, n)
        Assert.Equal({src, m, "GlobalColor1"}, {s, mf, mc})
        Assert.Equal("", pg.BackgroundFile)
        Assert.False(pg.BackgroundFileFlag)
    End Sub

    <Fact>
    Public Sub Grid_ErrorPage_ThroughThePageChooser_OnlyWhenProtected()
        Dim k As New CLMKernel()
        Dim err As String = ErrorPage(k)
        Dim p As NETComClass = Edited(k)
        Dim ed As UITypeEditor = Prop(p, "PasswordPageError").GetEditor(GetType(UITypeEditor))
        Dim host As New GridHost With {.Inst = p}
        ' The editor's style follows protection. It is None while IsPassword is off, so the grid
        ' offers no button, and Modal once IsPassword is on.
        Assert.Equal(UITypeEditorEditStyle.None, ed.GetEditStyle(host))
        p.IsPassword = True
        Assert.Equal(UITypeEditorEditStyle.Modal, ed.GetEditStyle(host))
        ' The chooser step sets PageName and presses OK. The page is expected to store the full
        ' path while the grid shows it relative to ScnPath.
        Edit(p, "PasswordPageError", [Step]("FormPageChooser", Sub(f)
                                                                   CType(f, MellaRex.FormPageChooser).PageName = err
                                                                   Ctl(Of Button)(f, "butOK").PerformClick()
                                                               End Sub))
        Assert.Equal(err, p.m_object.PageError)
        Assert.Equal(Path.Combine("Pages", "Denied.pag"), Prop(p, "PasswordPageError").GetValue(p))
        ' Cancelling the chooser is expected to leave the stored error page as it was.
        Edit(p, "PasswordPageError", [Step]("FormPageChooser", Sub(f) Ctl(Of Button)(f, "butCancel").PerformClick()))
        Assert.Equal(err, p.m_object.PageError)
    End Sub

    <Fact>
    Public Sub Grid_MetaTags_OwnFromTheDropDown_ProjectTagsLockThem()
        Dim k As New CLMKernel()
        ' Project-wide tags that differ from the page's own, so the switch to project tags can be
        ' told apart.
        k.SetGlobalMetaTags("<meta name=""site"" content=""x"">")
        Dim p As NETComClass = Edited(k)
        Dim pg As CLMPage = p.m_object
        pg.UseProjectMeta = False
        Dim shown As String = Nothing
        Dim host As New GridHost With {.Inst = p}
        ' Plays the editor's dialog. It records the text the dialog shows, replaces it, and runs
        ' the private OK handler by reflection. Its DialogResult goes back to the editor through
        ' GridHost.ShowDialog.
        host.OnShow = Function(f)
                          Dim d As MellaRex.UCMetatagsEditor = CType(f, MellaRex.UCMetatagsEditor)
                          shown = d.EditText
                          d.EditText = Tags
                          Run(d, "butOK_Click", Nothing, EventArgs.Empty)
                          Return d.DialogResult
                      End Function
        pg.Metatags = "<meta name=""old"" content=""1"">"
        ' The editor is started with the page's current tags, which the dialog is expected to show
        ' unchanged.
        Prop(p, "Metatags").GetEditor(GetType(UITypeEditor)).EditValue(host, host, p.Metatags)
        Assert.Equal("<meta name=""old"" content=""1"">", shown)
        Assert.Equal(Tags, pg.Metatags)
        Assert.False(Prop(p, "Metatags").IsReadOnly)
        ' Using project tags is expected to copy the global tags into the page and lock Metatags.
        ' Two undos restore the flag and the page's own tags.
        Prop(p, "UseProjectMetatag").SetValue(p, True)
        Assert.True(pg.UseProjectMeta)
        Assert.Equal(k.GetGlobalMetaTags(), pg.Metatags)
        Assert.True(Prop(p, "Metatags").IsReadOnly)
        k.UndoClick()
        k.UndoClick()
        Assert.False(pg.UseProjectMeta)
        Assert.Equal(Tags, pg.Metatags)
    End Sub

    ' ---- FormPage ----

    <Fact>
    Public Sub Dialog_TitleColourPasswordAndOwnMetaTags_OkWritesThePage()
        Dim k As New CLMKernel()
        Dim pg As CLMPage = k.GetObjectFromName(CLMKernel.PageName)
        pg.CaptionTitle = "Old"
        pg.UseProjectMeta = False
        ' The dialog is expected to open showing this colour, with the colour option checked.
        pg.SetColor(1, 2, 3, False)
        Dim changed As Boolean = False
        ' Records whether pressing OK raises the kernel's page-change event.
        AddHandler k.OnPageChange, Sub() changed = True
        ' A list joins the steps into one flat run of name/action pairs, because the colour
        ' dialog's steps fall between two FormPage steps.
        Dim steps As New List(Of Object)
        steps.AddRange([Step]("FormPage", Sub(f)
                                              Assert.Equal("Old", Ctl(Of TextBox)(f, "TextTitle").Text)
                                              Assert.Equal(Color.FromArgb(1, 2, 3).ToArgb(), Ctl(Of Panel)(f, "PanelColor").BackColor.ToArgb())
                                              Assert.True(Ctl(Of RadioButton)(f, "RadioColor").Checked)
                                              Assert.True(Ctl(Of Panel)(f, "MainPanelPassword").Visible)
                                              Assert.False(Ctl(Of Panel)(f, "PanelPassword").Enabled)
                                              ' The colour button opens a modal dialog, so the
                                              ' click is posted with BeginInvoke. The step then
                                              ' returns, and Drive's timer keeps ticking inside
                                              ' the new dialog's message loop.
                                              f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "ButColor").PerformClick()))
                                          End Sub))
        steps.AddRange(ColorSteps(k, Color.FromArgb(200, 100, 50)))
        steps.AddRange([Step]("FormPage", Sub(f)
                                              Ctl(Of TextBox)(f, "TextTitle").Text = "Members"
                                              ' Checking CheckPassword is expected to enable the
                                              ' password panel.
                                              Ctl(Of CheckBox)(f, "CheckPassword").Checked = True
                                              Assert.True(Ctl(Of Panel)(f, "PanelPassword").Enabled)
                                              Ctl(Of TextBox)(f, "TextLogin").Text = "member"
                                              Ctl(Of TextBox)(f, "TextPassword").Text = "pass_2"
                                              ' The session is entered in minutes: "20" is
                                              ' expected to be stored as 20 * 60 = 1200 seconds.
                                              Ctl(Of TextBox)(f, "TextSessionTime").Text = "20"
                                              Ctl(Of CheckBox)(f, "chkBlockRightClick").Checked = True
                                              Ctl(Of TextBox)(f, "txtMetaTags").Text = Tags
                                              Ctl(Of Button)(f, "ButOk").PerformClick()
                                          End Sub))
        Drive(Sub() k.PageModifyClick(), steps.ToArray())
        Dim r, g, b As Byte, fl As Boolean
        pg.GetColor(r, g, b, fl)
        Assert.Equal({200, 100, 50}, {CInt(r), CInt(g), CInt(b)})
        Assert.Equal("Members", pg.CaptionTitle)
        Assert.True(pg.IsPassword)
        Assert.Equal({"member", "pass_2"}, {pg.Login, pg.Password})
        Assert.Equal(1200, pg.TimeSession)
        Assert.True(pg.BlockRightClick)
        Assert.False(pg.UseProjectMeta)
        Assert.Equal(Tags, pg.Metatags)
        Assert.True(changed)
    End Sub

    <Fact>
    Public Sub Dialog_MetaTagsOpensOnItsTab_GeneratorFillsTheBox_ProjectTagsKeepNoOwnTags()
        Dim k As New CLMKernel()
        k.SetGlobalMetaTags("<meta name=""site"" content=""x"">")
        Dim pg As CLMPage = k.GetObjectFromName(CLMKernel.PageName)
        pg.Metatags = Tags
        pg.UseProjectMeta = False
        ' PageMetatag is expected to open FormPage with its meta tab selected and the page's own
        ' tags in the box.
        Drive(Sub() k.PageMetatag(),
              [Step]("FormPage", Sub(f)
                                     Assert.Same(Ctl(Of TabPage)(f, "TabMeta"), Ctl(Of TabControl)(f, "TabControl1").SelectedTab)
                                     Assert.Equal(Tags, Ctl(Of TextBox)(f, "txtMetaTags").Text)
                                     ' The generator is a modal dialog, so its button is posted,
                                     ' as the colour button is.
                                     f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "ButMetaGenerator").PerformClick()))
                                 End Sub),
              [Step]("FormMetaGenerator", Sub(f)
                                              Ctl(Of TextBox)(f, "TextKeyWords").Text = "garden"
                                              Ctl(Of Button)(f, "butOK").PerformClick()
                                          End Sub),
              [Step]("FormPage", Sub(f)
                                     Dim t As TextBox = Ctl(Of TextBox)(f, "txtMetaTags")
                                     ' The generator is expected to add the keywords it was given
                                     ' as CONTENT="garden".
                                     Assert.Contains("CONTENT=""garden""", t.Text)
                                     ' Using project tags is expected to show the global tags
                                     ' read-only and to disable the generator. On OK the page then
                                     ' keeps no tags of its own, so Metatags becomes "".
                                     Ctl(Of CheckBox)(f, "chkUseProject").Checked = True
                                     Assert.Equal(k.GetGlobalMetaTags(), t.Text)
                                     Assert.True(t.ReadOnly)
                                     Assert.False(Ctl(Of Button)(f, "ButMetaGenerator").Enabled)
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        Assert.True(pg.UseProjectMeta)
        Assert.Equal("", pg.Metatags)
    End Sub

    <Fact>
    Public Sub Dialog_BackgroundFromTheLibraryWithMasksIsRegenerated_FromFile_MaskColourFromItsCombo()
        Dim k As New CLMKernel()
        Dim pg As CLMPage = k.GetObjectFromName(CLMKernel.PageName)
        Dim src As String = Bmp("dsrc.bmp", Color.Black), m As String = Bmp("dm.bmp", Color.White), tile As String = Bmp("dtile.bmp", Color.Green)
        ' The file dialog opened later in this test starts in the tile's folder.
        k.SetOpenFileInitialDirectory("Path_Images", tile)
        Drive(Sub() k.PageModifyClick(),
              [Step]("FormPage", Sub(f)
                                     ' With no masked image yet, the mask colour combo is expected
                                     ' to be hidden.
                                     Assert.False(Ctl(Of Control)(f, "UcLibColorCombo1").Visible)
                                     ' Choosing the file option is expected to enable the
                                     ' background-file panel.
                                     Ctl(Of RadioButton)(f, "RadioBkFilename").Checked = True
                                     Assert.True(Ctl(Of Panel)(f, "PanelGrpBkFile").Enabled)
                                     f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "btnSelFromLib").PerformClick()))
                                 End Sub),
              PickImage(src, m, "GlobalSelect"),
              [Step]("FormPage", Sub(f)
                                     ' A masked library entry is expected to be turned at once
                                     ' into a new background file. Its path is shown in
                                     ' LmBackgroundFile, and its pixel is checked against a fixed
                                     ' colour.
                                     Dim gen As String = pg.BackgroundFile
                                     Assert.Equal(gen, Ctl(Of Control)(f, "LmBackgroundFile").Text)
                                     Using b As New Bitmap(gen)
                                         Assert.Equal(Color.FromArgb(&HCC, 0, 0).ToArgb(), b.GetPixel(1, 1).ToArgb())
                                     End Using
                                     ' The file button opens a modal dialog, so its click is
                                     ' posted.
                                     f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butFNSelUp").PerformClick()))
                                 End Sub),
              [Step]("DialogForm", Sub(f) PickInDialog(f, tile)),
              [Step]("FormPage", Sub(f)
                                     ' A tile chosen from a file is expected to replace the
                                     ' generated background.
                                     Assert.Equal(tile, pg.BackgroundFile)
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        Assert.Equal(tile, pg.BackgroundFile)
        Assert.True(pg.BackgroundFileFlag)
        ' On reopening, the combo for the first mask is expected to be visible with the mask's
        ' colour, and the second combo hidden.
        Drive(Sub() k.PageModifyClick(),
              [Step]("FormPage", Sub(f)
                                     Dim c1 As MellaRex.UCLibColorCombo = Ctl(Of MellaRex.UCLibColorCombo)(f, "UcLibColorCombo1")
                                     Assert.True(c1.Visible)
                                     Assert.False(Ctl(Of Control)(f, "UcLibColorCombo2").Visible)
                                     Assert.Equal("GlobalSelect", c1.Couleur)
                                     c1.Couleur = "ARGB:FF00FF00"
                                     ' The combo's private LostFocus handler is run by reflection,
                                     ' as when focus leaves its text box. OK is then expected to
                                     ' write the typed colour into the page's first mask.
                                     Run(c1, "TextBoxTrans_LostFocus", Nothing, EventArgs.Empty)
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        Dim mf As String = "", mc As String = ""
        pg.GetMask(0, mf, mc)
        Assert.Equal({m, "ARGB:FF00FF00"}, {mf, mc})
    End Sub

    <Fact>
    Public Sub Dialog_ErrorPageChosenAndDeleted_WithoutTheOptionNoPasswordPanel_GeneralTabAndHelp_EscapeKeepsTheTitle()
        Dim k As New CLMKernel()
        Dim pg As CLMPage = k.GetObjectFromName(CLMKernel.PageName)
        ' A title that the later Escape must leave untouched.
        pg.CaptionTitle = "Kept"
        Dim err As String = ErrorPage(k)
        Drive(Sub() k.PageModifyClick(),
              [Step]("FormPage", Sub(f)
                                     ' With no error page yet, the delete button is expected to be
                                     ' disabled.
                                     Assert.False(Ctl(Of Button)(f, "butDelLink").Enabled)
                                     Ctl(Of CheckBox)(f, "CheckPassword").Checked = True
                                     ' The button opens the page chooser modally, so its click is
                                     ' posted.
                                     f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butExistingPage").PerformClick()))
                                 End Sub),
              [Step]("FormPageChooser", Sub(f)
                                            CType(f, MellaRex.FormPageChooser).PageName = err
                                            Ctl(Of Button)(f, "butOK").PerformClick()
                                        End Sub),
              [Step]("FormPage", Sub(f)
                                     Dim pe As Control = Ctl(Of Control)(f, "txtPageError")
                                     Assert.Equal(err, pe.Text)
                                     Assert.True(Ctl(Of Button)(f, "butDelLink").Enabled)
                                     ' Deleting the link is expected to clear the error page and
                                     ' to disable the button again.
                                     Ctl(Of Button)(f, "butDelLink").PerformClick()
                                     Assert.Equal("", pe.Text)
                                     Assert.False(Ctl(Of Button)(f, "butDelLink").Enabled)
                                     Ctl(Of Button)(f, "ButHelp").PerformClick()
                                     Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                     Ctl(Of Button)(f, "ButHelp").PerformClick()
                                     ' The general tab is expected to show the page's fixed name
                                     ' in a disabled box, so the page cannot be renamed there.
                                     Dim g As Object = Ctl(Of Object)(f, "LmTabGeneral1")
                                     Assert.Equal(CLMKernel.PageName, Ctl(Of TextBox)(g, "txtName").Text)
                                     Assert.False(Ctl(Of TextBox)(g, "txtName").Enabled)
                                     Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAction")
                                     Ctl(Of TextBox)(f, "TextTitle").Text = "Dropped"
                                     ' ProcessDialogKey is called directly with Escape. The dialog
                                     ' is expected to close without writing, so the edited title
                                     ' is dropped and "Kept" stays.
                                     Run(f, "ProcessDialogKey", Keys.Escape)
                                 End Sub))
        Assert.Equal("Kept", pg.CaptionTitle)
        ' With SHOW_PAGEPASSWORD set to 0, the password panel is expected to be hidden. OK is then
        ' expected to leave protection and the 600-second session as they were.
        k.SetApplicationData("SHOW_PAGEPASSWORD", 0)
        pg.IsPassword = True
        pg.TimeSession = 600
        Drive(Sub() k.PageModifyClick(),
              [Step]("FormPage", Sub(f)
                                     Assert.False(Ctl(Of Panel)(f, "MainPanelPassword").Visible)
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        Assert.True(pg.IsPassword)
        Assert.Equal(600, pg.TimeSession)
    End Sub
End Class
