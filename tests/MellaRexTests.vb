Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports MellaRex
Imports Xunit

' MellaRex's own jobs through the engine stand-in: the base object grid, the link tab, colour picker and palettes,
' masks, menu library, metatag generator, library manager, new project from template, publish delta, file-not-found
' prompt, the open-file pickers and the position editor. Each test works in its own project folder.
Public Class MellaRexTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "mxt" & Guid.NewGuid().ToString("N").Substring(0, 8)) & Path.DirectorySeparatorChar
    Private ReadOnly k As New CLMKernel()

    Public Sub New()
        Directory.CreateDirectory(m_scn)
        k.ScnPath = m_scn
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.Delete(m_scn, True)
    End Sub

    ' The base grid of a new object, as a personality sets it up (SetObjectBase, then Init with the grid).
    Private Function Grid(ByVal name As String) As ClassBasePropertiesObject
        Dim p As New ClassBasePropertiesObject()
        p.SetObjectBase(k.GetObjectFromName(name))
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    Private Shared Function Click(ByVal f As Object, ByVal button As String) As Object
        Return Run(f, button & "_Click", Nothing, EventArgs.Empty)
    End Function

    ' A message box or input box (Mono shows them as MessageBoxForm / Form): type the text if any, press the button.
    Private Shared Function Answer(ByVal formType As String, ByVal button As String, Optional ByVal text As String = Nothing) As Object()
        Return [Step](formType, Sub(f)
                                    If text IsNot Nothing Then f.Controls.OfType(Of TextBox)().First().Text = text
                                    f.Controls.OfType(Of Button)().First(Function(b) b.Text = button).PerformClick()
                                End Sub)
    End Function

    ' Mono's open-file dialog makes thumbnails of the pictures it lists on a thread of its own: it is answered once that
    ' is done (half a second after it shows), since closing it before stops the process.
    Private Shared Function Settled(ByVal act As Action(Of Form)) As Object()
        Return [Step]("DialogForm", Sub(f)
                                        Dim t As New Timer With {.Interval = 500}
                                        AddHandler t.Tick, Sub()
                                                               t.Dispose()
                                                               act(f)
                                                           End Sub
                                        t.Start()
                                    End Sub)
    End Function

    ' A file chosen in the open-file dialog (which must have started in a real folder).
    Private Shared Function PickFile(ByVal file As String) As Object()
        Return Settled(Sub(f) PickInDialog(f, file))
    End Function

    ' Each dialog keeps its size in the registry; Mono widens a dialog laid out for another font at each opening, so
    ' the dialogs shown here start from their designer size.
    Private Sub FreshWindowState(ByVal dialog As String)
        Dim key As String = Nothing
        k.GetRegKeyBase(key)
        Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(key & "Environnement\" & dialog, False)
    End Sub

    Private Sub SetAndUndo(ByVal row As PropertyDescriptor, ByVal comp As Object, ByVal value As Object, ByVal read As Func(Of Object), ByVal expected As Object)
        Dim before As Object = read()
        row.SetValue(comp, value)
        Assert.Equal(expected, read())
        k.UndoClick()
        Assert.Equal(before, read())
    End Sub

    <Fact>
    Public Sub BaseGrid_EachRowSetsTheObject_AndUndoPutsItBack()
        Dim p As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        Dim o As CLMObject = p.m_object
        Dim rows As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p)
        SetAndUndo(rows("Name"), p, "Hero", Function() o.ObjectName, "Hero")
        SetAndUndo(rows("X"), p, "40", Function() o.x, 40)
        SetAndUndo(rows("Y"), p, "30", Function() o.y, 30)
        SetAndUndo(rows("Height"), p, "77", Function() o.h, 77)
        SetAndUndo(rows("Visible"), p, False, Function() o.IsInitialyVisible, False)
        SetAndUndo(rows("PublishOnInternet"), p, False, Function() o.PublishOnInternet, False)
        SetAndUndo(rows("Delai_App"), p, "2", Function() o.DelayApp, 2.0)
        SetAndUndo(rows("Delai_DisApp"), p, "3", Function() o.DelayDisp, 3.0)
        SetAndUndo(rows("Effect"), p, "Fade", Function() o.EffectAppId, 16)
        SetAndUndo(rows("ToolTip"), p, "Hello", Function() o.TextToolTip, "Hello")
        ' Width is one undo step; the grid's caller then ends the step, as after every row.
        rows("Width").SetValue(p, "120")
        Assert.Equal(120, o.w)
        k.UndoPropertyMarkEnd()
        k.UndoClick()
        Assert.NotEqual(120, o.w)
        ' with two objects selected the grid sets the width of each, then ends the step once; the next undo takes back
        ' the next edit, and only that
        Dim p2 As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        rows("Width").SetValue(p, "130")
        TypeDescriptor.GetProperties(p2)("Width").SetValue(p2, "130")
        k.UndoPropertyMarkEnd()
        SetAndUndo(rows("X"), p, "45", Function() o.x, 45)
        Assert.Equal(130, o.w)
        ' the link row is the object's first link; its delay is undone like the rest
        Dim link As CLink = CType(rows("Link").GetValue(p), CLink)
        Dim br As CLMBranch = Nothing
        o.GetBranch(0, br)
        Assert.Same(br, link.branch)
        SetAndUndo(TypeDescriptor.GetProperties(link)("Delay"), link, "3", Function() br.delay, 3.0F)
        ' categories and yes/no texts come from the part's tables
        Assert.Equal("Options", rows("X").Category)
        Assert.Equal("Links and actions", rows("Link").Category)
        Assert.Equal("Yes", rows("Visible").Converter.ConvertToString(True))
    End Sub

    <Fact>
    Public Sub BaseGrid_Maximized_FillsThePage_AndLocksPositionAndSize()
        Dim p As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        Dim rows As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p)
        rows("Maximize").SetValue(p, True)
        Dim w, h As Integer
        k.GetWH(w, h)
        Assert.Equal({0, 0, w, h}, {p.m_object.x, p.m_object.y, p.m_object.w, p.m_object.h})
        Assert.True(rows("X").IsReadOnly)
        Assert.True(rows("Width").IsReadOnly)
        Assert.False(rows("Name").IsReadOnly)
        rows("X").SetValue(p, "50")
        Assert.Equal(0, p.m_object.x)
    End Sub

    <Fact>
    Public Sub BaseGrid_NameOfAnotherObject_IsRefusedWithAMessage()
        Dim p As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        k.AddObject("LMTXT")
        k.SetListNameSelect(New String() {"Text1"})
        Drive(Sub() TypeDescriptor.GetProperties(p)("Name").SetValue(p, "Text2"), Answer("MessageBoxForm", "OK"))
        Assert.Equal("Text1", p.m_object.ObjectName)
    End Sub

    ' The rollover editor (drop-down UCRollOver) writes the enter/leave functions of the page script.
    <Fact>
    Public Sub BaseGrid_RollOverEditor_WritesTheScript_AndUndo()
        Dim p As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        k.AddObject("LMTXT")
        Dim host As New GridHost With {.Inst = p}
        host.OnShow = Function(f)
                          Dim lb As LMCheckedListBox = CType(f, UCRollOver).lbRollOver
                          lb.SetItemChecked(Enumerable.Range(0, lb.Items.Count).First(Function(i) lb.GetNameItem(i) = "Text2"), True)
                          Click(f, "ButOk")
                          Return f.DialogResult
                      End Function
        Call New CRollOverEditor().EditValue(host, host, p.RollOver)
        Assert.Equal("Text2", p.RollOver)
        k.UndoClick()
        Assert.Equal("", p.RollOver)
    End Sub

    ' The event-action editor (UCEventAction): an event, a checked element and one of its actions, added on OK.
    <Fact>
    Public Sub BaseGrid_EventActionEditor_AddsTheActionToTheEventsFunction()
        Dim p As ClassBasePropertiesObject = Grid(k.AddObject("LMTXT"))
        k.AddObject("LMTXT")
        Dim host As New GridHost With {.Inst = p}
        host.OnShow = Function(f)
                          Dim ea As Object = Ctl(Of Object)(f, "UcEventAction21")
                          Ctl(Of ComboBox)(ea, "cbEAEvents").SelectedIndex = 0
                          Dim lb As LMCheckedListBox = Ctl(Of LMCheckedListBox)(ea, "lbElements")
                          Dim i As Integer = Enumerable.Range(0, lb.Items.Count).First(Function(n) lb.GetNameItem(n) = "Text2")
                          lb.SelectedIndex = i
                          lb.SetItemChecked(i, True)
                          Ctl(Of ComboBox)(ea, "cbEAActions").SelectedItem = "Hide"
                          Click(f, "ButOk")
                          Return f.DialogResult
                      End Function
        Call New CEventActionEditor().EditValue(host, host, p.Event_Action)
        Dim actions As String() = Nothing
        Call New LMScriptParserPrj.CLMScriptParser().GetEventActionInFunction(k.LMScript, "Text1_OnClick", actions)
        Assert.Equal({"Text2.Hide"}, actions)
    End Sub

    ' LMCheckedListBox, the checked list of the action and rollover tabs: an empty list has nothing checked; the checked
    ' names are the entries' own though an entry was inserted ahead of them; without CheckOnClick, a click in the
    ' checkbox of the first row ticks that row though another row was drawn last.
    <Fact>
    Public Sub CheckedList_EmptyList_InsertedEntry_ClickInTheFirstRowsCheckbox()
        Using f As New Form()
            Dim lb As New LMCheckedListBox With {.DrawMode = DrawMode.OwnerDrawFixed, .ItemHeight = 32, .Height = 150}
            f.Controls.Add(lb)
            Assert.Equal(0, lb.CheckedItemsCount())
            Assert.Null(lb.GetCheckedItem(0))
            lb.Add("Text1", "", 0, 0)
            lb.Add("Image1", "", 0, 0)
            lb.Insert(0, "Button1", "", 0, 0)
            lb.SetItemChecked(0, True)
            lb.SetItemChecked(1, True)
            Assert.Equal({"Text1", "Button1"}, {lb.GetCheckedItem(0), lb.GetCheckedItem(1)})
            f.Show()
            lb.Refresh()
            Application.DoEvents()
            Run(lb, "LMCheckedListBox_MouseUp", lb, New MouseEventArgs(MouseButtons.Left, 1, 20, 16, 0))
            Assert.Equal(1, lb.CheckedItemsCount())
            Assert.Equal("Text1", lb.GetCheckedItem(0))
        End Using
    End Sub

    ' The link tab (LMTabBranch) on an object's first link, inside its dialog.
    Private Function LinkTab(ByRef br As CLMBranch) As LMTabBranch
        k.GetObjectFromName(k.AddObject("LMTXT")).GetBranch(0, br)
        Dim tab As New LMTabBranch()
        Dim dlg As New Form()
        dlg.Controls.Add(tab)
        tab.SetKernel(k)
        tab.SetBranch(br)
        Return tab
    End Function

    <Fact>
    Public Sub LinkTab_UrlEmailGadgetAndDelete()
        Dim br As CLMBranch = Nothing
        Dim tab As LMTabBranch = LinkTab(br)
        Drive(Sub() Click(tab, "butURL"), Answer("Form", "OK", "www.example.com"))
        Assert.Equal("http://www.example.com", br.LinkTo)
        Drive(Sub() Click(tab, "butEmail"), Answer("Form", "OK", "me@example.com"))
        Assert.Equal("mailto:me@example.com", br.LinkTo)
        Drive(Sub() Click(tab, "butGadget"), [Step]("FormGadget", Sub(f)
                                                                       Ctl(Of ListBox)(f, "lbGadgets").SelectedItem = "Print page"
                                                                       Click(f, "butOK")
                                                                   End Sub))
        Assert.Equal({"GADGET : 3", "3"}, {br.LinkTo, CStr(br.GadgetID)})
        Assert.Equal("GADGET : Print page", Ctl(Of Control)(tab, "txtLink").Text)
        Click(tab, "butDelLink")
        Assert.Equal({"", "0"}, {br.LinkTo, CStr(br.GadgetID)})
        Assert.False(Ctl(Of Button)(tab, "butDelLink").Enabled)
    End Sub

    <Fact>
    Public Sub LinkTab_File_IsLinked_ButAPageFileIsRefused()
        Dim br As CLMBranch = Nothing
        Dim tab As LMTabBranch = LinkTab(br)
        Directory.CreateDirectory(Path.Combine(m_scn, "Pages"))
        Dim doc As String = Path.Combine(m_scn, "doc.txt")
        Dim pag As String = Path.Combine(m_scn, "home.pag")
        File.WriteAllText(doc, "x")
        File.WriteAllText(pag, "x")
        Drive(Sub() Click(tab, "butFile"), PickFile(doc))
        Assert.Equal(doc, br.LinkTo)
        Drive(Sub() Click(tab, "butFile"), PickFile(pag), Answer("MessageBoxForm", "OK"))
        Assert.Equal(doc, br.LinkTo)
    End Sub

    ' The page chooser (FormPageChooser with UCPageSelection) lists the pages of the project's Pages folder.
    <Fact>
    Public Sub LinkTab_Page_IsChosenInThePageChooser()
        Dim br As CLMBranch = Nothing
        Dim tab As LMTabBranch = LinkTab(br)
        Dim pages As String = Path.Combine(m_scn, "Pages")
        Directory.CreateDirectory(pages)
        Dim about As String = Path.Combine(pages, "About.pag")
        Dim other As New CLMKernel()
        other.ScnPath = m_scn
        other.SavePage(about)
        FreshWindowState("PageChooser")
        Drive(Sub() Click(tab, "butPage"), [Step]("FormPageChooser", Sub(f)
                                                                         Dim ps As Object = Ctl(Of Object)(f, "UcPageSelection1")
                                                                         Dim lv As ListView = Ctl(Of ListView)(ps, "ListView")
                                                                         Dim it As ListViewItem = lv.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) CStr(i.Tag) = about)
                                                                         Assert.True(it IsNot Nothing, "folders listed: " & String.Join("|", Ctl(Of ComboBox)(ps, "ComboBoxFolder").Items.Cast(Of Object)()))
                                                                         lv.FocusedItem = it
                                                                         it.Selected = True
                                                                         Click(f, "butOK")
                                                                     End Sub))
        Assert.Equal(about, br.LinkTo)
    End Sub

    ' The colour picker of a colour combo: the pipette tip first, then the colour dialog, where the eyedropper's
    ' SetColor sets the colour that OK takes.
    <Fact>
    Public Sub ColorPicker_EyedropperColour_BecomesTheCombosColour()
        Dim combo As New UCLibColorCombo()
        combo.Init(k)
        combo.Couleur = "GlobalColor1"
        Drive(Sub() Click(combo, "butColorPicker"),
              [Step]("FormDYK_Pipette", Sub(f) Ctl(Of Button)(f, "butNo").PerformClick()),
              [Step]("DialogForm", Sub(f)
                                       Ctl(Of LMColorPicker)(f, "owner").SetColor(Color.FromArgb(16, 32, 48))
                                       f.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                   End Sub))
        Assert.Equal("ARGB:FF102030", combo.Couleur)
    End Sub

    <Fact>
    Public Sub Palette_ColourChosenInThePalette_BecomesTheCombosColour()
        Dim combo As New UCLibColorCombo()
        combo.Init(k)
        Drive(Sub() Click(combo, "butPalette"), [Step]("FormChooseColorInPalette", Sub(f)
                                                                                       Ctl(Of ListBox)(Ctl(Of Object)(f, "UCCPal"), "ListBoxPalette").SelectedIndex = 6
                                                                                       Click(f, "butOK")
                                                                                   End Sub))
        Assert.Equal("Color7", combo.Couleur)
        Assert.Equal("Colour 7", combo.TexteCouleur)
    End Sub

    ' The palette library (FormSelectPalette): add, duplicate, delete and import *.LMPAL files of the project.
    <Fact>
    Public Sub PaletteLibrary_AddDuplicateDeleteImport()
        Dim f As New FormSelectPalette(k)
        Run(f, "OnActivated", EventArgs.Empty)
        Dim lb As ListBox = Ctl(Of ListBox)(f, "ListBoxPalettes")
        Drive(Sub() Click(f, "butAdd"), [Step]("FormPaletteName", Sub(d)
                                                                      Ctl(Of TextBox)(d, "txtPaletteName").Text = "Blue"
                                                                      Click(d, "ButOk")
                                                                  End Sub))
        Dim blue As String = Path.Combine(m_scn, "Blue.LMPAL")
        Dim lines As String() = File.ReadAllLines(blue)
        Assert.Equal("MASKCOLOR {", lines(0))
        Assert.Equal("GlobalColor1 100 51 102 153", lines(1))
        Assert.Equal(12, lines.Length)
        lb.SelectedItem = blue
        Drive(Sub() Click(f, "butDuplicate"), [Step]("FormPaletteName", Sub(d)
                                                                            Ctl(Of TextBox)(d, "txtPaletteName").Text = "Green"
                                                                            Click(d, "ButOk")
                                                                        End Sub))
        Dim green As String = Path.Combine(m_scn, "Green.LMPAL")
        Assert.Equal(File.ReadAllText(blue), File.ReadAllText(green))
        lb.SelectedItem = green
        Drive(Sub() Click(f, "butDelete"), Answer("MessageBoxForm", "Yes"))
        Assert.False(File.Exists(green))
        Assert.Equal({blue}, lb.Items.Cast(Of String)().ToArray())
        Dim outside As String = Path.Combine(m_scn, "out")
        Directory.CreateDirectory(outside)
        File.Copy(blue, Path.Combine(outside, "Sea.LMPAL"))
        Drive(Sub() Click(f, "butImport"), PickFile(Path.Combine(outside, "Sea.LMPAL")))
        Assert.True(File.Exists(Path.Combine(m_scn, "Sea.LMPAL")))
        Assert.Equal(2, lb.Items.Count)
        f.Dispose()
    End Sub

    ' The mask list (FormMaskAdmin) and its mask dialog (FormLinkMask): a grey value out of 0..255, or not a number, is
    ' refused.
    <Fact>
    Public Sub Masks_AddedWithAGreyValue_ComeBackAsTheyWereGiven()
        Dim adm As New FormMaskAdmin()
        adm.Init(k)
        adm.PushMask("GlobalColor1", "a.bmp")
        Drive(Sub() Click(adm, "butAdd"),
              [Step]("FormLinkMask", Sub(f)
                                         Ctl(Of UCLibColorCombo)(f, "UcLibColorCombo1").Couleur = "GlobalColor2"
                                         Ctl(Of RadioButton)(f, "radGreyValue").Checked = True
                                         Ctl(Of TextBox)(f, "txtGreyValue").Text = "300"
                                         f.BeginInvoke(New MethodInvoker(Sub() Click(f, "butOK")))
                                     End Sub),
              Answer("MessageBoxForm", "OK"),
              [Step]("FormLinkMask", Sub(f)
                                         Ctl(Of TextBox)(f, "txtGreyValue").Text = "12a"
                                         f.BeginInvoke(New MethodInvoker(Sub() Click(f, "butOK")))
                                     End Sub),
              Answer("MessageBoxForm", "OK"),
              [Step]("FormLinkMask", Sub(f)
                                         Ctl(Of TextBox)(f, "txtGreyValue").Text = "128"
                                         Click(f, "butOK")
                                     End Sub))
        Assert.Equal(2, adm.GetMaskCount())
        Dim col As String = Nothing, src As String = Nothing
        adm.GetMask(0, col, src)
        Assert.Equal({"GlobalColor1", "a.bmp"}, {col, src})
        adm.GetMask(1, col, src)
        Assert.Equal({"GlobalColor2", "Value:128"}, {col, src})
        Dim item As ListViewItem = Ctl(Of ListView)(adm, "ListViewMasks").Items(1)
        Assert.Equal({"Global colour 2", "Grey value: 128"}, {item.Text, item.SubItems(2).Text})
    End Sub

    ' The menu library (FormSelectMenu): a new name is listed, a file duplicated and deleted, and OK gives the file.
    <Fact>
    Public Sub MenuLibrary_AddDuplicateDelete()
        Dim main As String = Path.Combine(m_scn, "Main.MNU")
        File.WriteAllText(main, "menu")
        Dim f As New FormSelectMenu(k, m_scn, "")
        Run(f, "OnActivated", EventArgs.Empty)
        Dim lb As ListBox = Ctl(Of ListBox)(f, "ListBoxMenus")
        Drive(Sub() Click(f, "butAdd"), [Step]("FormMenuName", Sub(d)
                                                                   Ctl(Of TextBox)(d, "txtMenuName").Text = "Top"
                                                                   Click(d, "ButOk")
                                                               End Sub))
        Assert.Equal({"Main.MNU", "Top.MNU"}, lb.Items.Cast(Of String)().ToArray())
        lb.SelectedItem = "Main.MNU"
        Drive(Sub() Click(f, "butDuplicate"), [Step]("FormMenuName", Sub(d)
                                                                         Ctl(Of TextBox)(d, "txtMenuName").Text = "Copy"
                                                                         Click(d, "ButOk")
                                                                     End Sub))
        Dim copy As String = Path.Combine(m_scn, "Copy.MNU")
        Assert.Equal("menu", File.ReadAllText(copy))
        lb.SelectedItem = "Copy.MNU"
        Drive(Sub() Click(f, "butDelete"), Answer("MessageBoxForm", "Yes"))
        Assert.False(File.Exists(copy))
        lb.SelectedItem = "Main.MNU"
        Click(f, "butOK")
        Assert.Equal(main, f.Filename)
        Assert.Equal(DialogResult.OK, f.DialogResult)
    End Sub

    ' The metatag editor's generator (FormMetaGenerator): the tags made from the fields, charset by default.
    <Fact>
    Public Sub MetatagGenerator_FieldsBecomeTheEditorsTags()
        Dim ed As New UCMetatagsEditor()
        ed.m_kernel = k
        Drive(Sub() Click(ed, "ButMetaGenerator"), [Step]("FormMetaGenerator", Sub(f)
                                                                                   Ctl(Of TextBox)(f, "TextKeyWords").Text = "web, editor"
                                                                                   Ctl(Of TextBox)(f, "TextAuthor").Text = "Ann"
                                                                                   Ctl(Of TextBox)(f, "txtCharset").Text = ""
                                                                                   Ctl(Of TextBox)(f, "TextLanguage").Text = "en"
                                                                                   Click(f, "butOK")
                                                                               End Sub))
        Dim tags As String() = ed.EditText.Split(New String() {vbCrLf}, StringSplitOptions.None)
        Assert.Equal(6, tags.Length)
        Assert.Equal("<META HTTP-EQUIV=""CONTENT-TYPE"" CONTENT=""TEXT/HTML; CHARSET=iso-8859-1"">", tags(0))
        Assert.Equal("<META NAME=""KEYWORDS"" CONTENT=""web, editor"">", tags(1))
        Assert.Equal("<META NAME=""AUTHOR"" CONTENT=""Ann"">", tags(3))
        Assert.Equal("<META HTTP-EQUIV=""CONTENT-LANGUAGE"" CONTENT=""en"">", tags(5))
    End Sub

    ' A removable library beside the program (Lib\*.lml and its folder) is listed by the library manager and removed.
    <Fact>
    Public Sub LibraryManager_ListsARemovableLibrary_AndRemovesItsFiles()
        Dim libDir As String = Path.Combine(New FileInfo(Application.ExecutablePath).Directory.FullName, "Lib")
        Dim id As String = "mxt" & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim lml As String = Path.Combine(libDir, id & ".lml")
        Directory.CreateDirectory(Path.Combine(libDir, id))
        File.WriteAllText(Path.Combine(libDir, id, "a.bmp"), "x")
        File.WriteAllLines(lml, {"Description {", "Wood " & id, "Images", "Read_Write Removable", "}", "Images {", "}"})
        FreshWindowState("LibManager")
        Dim f As New FormLibManager(k)
        Drive(Sub() f.ShowDialog(), [Step]("FormLibManager", Sub(d)
                                                                 Dim lv As ListView = Ctl(Of ListView)(d, "ListView")
                                                                 Dim names As Func(Of String()) = Function() lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
                                                                 Assert.DoesNotContain("Default library", names())
                                                                 lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Wood " & id).Selected = True
                                                                 Click(d, "butRemove")
                                                                 Assert.DoesNotContain("Wood " & id, names())
                                                                 Click(d, "butOK")
                                                             End Sub))
        Assert.False(File.Exists(lml))
        Assert.False(Directory.Exists(Path.Combine(libDir, id)))
        f.Dispose()
    End Sub

    ' New project from the library's template (FormSelectProject): the template folder is copied under the proposed
    ' name, its project file renamed and stamped with the library it came from; the engine then opens it.
    <Fact>
    Public Sub NewProject_FromTheBlankTemplate()
        k.SetOpenFileInitialDirectory("Path_Projects", m_scn)
        ' opened as Util.GetNewProjectFromLibrairie opens it, once activated (Xvfb has no window manager to do it)
        FreshWindowState("LibProject")
        Dim f As New FormSelectProject(k, "en", "US")
        Run(f, "OnActivated", EventArgs.Empty)
        Drive(Sub() Assert.Equal(DialogResult.OK, f.ShowDialog()),
              [Step]("FormSelectProject", Sub(d)
                                              Assert.Equal("Project1", Ctl(Of TextBox)(d, "TextProjectName").Text)
                                              Dim lv As ListView = Ctl(Of ListView)(d, "ListView")
                                              Dim it As ListViewItem = lv.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "Blank project")
                                              lv.FocusedItem = it
                                              it.Selected = True
                                              Click(d, "butOK")
                                          End Sub))
        Dim filename As String = f.ProjectSelect.Filename
        Dim lwc As String = Path.Combine(m_scn, "Project1", "Project1.lwc")
        Assert.Equal(lwc, New FileInfo(filename).FullName)
        Dim lines As String() = File.ReadAllLines(lwc)
        Dim at As Integer = Array.IndexOf(lines, "LIB_FROM {")
        Assert.Equal({"default.lml", "Blank project", "}"}, lines.Skip(at + 1).Take(3).ToArray())
        Dim prj As New LMHypAppWRP6.CLMProject(k)
        prj.LoadFile(lwc)
        Assert.Equal(Path.Combine(m_scn, "Project1", "index.pag"), prj.FirstPageFilename)
    End Sub

    ' Publishing delta (ComDelta with FormDelta): full, changes only (offered when a delta folder exists) or none;
    ' DoDelta copies the new and changed files of the full output into the delta folder and drops the backup.
    <Fact>
    Public Sub PublishDelta_ChoiceAndChangedFiles()
        Dim d As New ComDelta()
        d.SetScnPath(m_scn)
        Dim full As String = Path.Combine(m_scn, "Publish", "Site")
        Dim backup As String = Path.Combine(m_scn, "Publish", "Backup")
        Dim delta As String = Path.Combine(m_scn, "Publish", "Changes")
        For Each f As String() In {({full, "index.html", "new"}), ({full, "same.html", "x"}), ({full, "img/a.gif", "A"}), ({backup, "index.html", "old"}), ({backup, "same.html", "x"})}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(f(0), f(1))))
            File.WriteAllText(Path.Combine(f(0), f(1)), f(2))
        Next
        Dim r As Integer = -9
        Drive(Sub() r = d.CheckFTP("en-US", k), [Step]("FormDelta", Sub(f)
                                                                        Assert.False(Ctl(Of RadioButton)(f, "radDelta").Enabled)
                                                                        Ctl(Of RadioButton)(f, "radComplete").Checked = True
                                                                        Click(f, "butOK")
                                                                    End Sub))
        Assert.Equal(1, r)
        Directory.CreateDirectory(delta)
        Drive(Sub() r = d.CheckFTP("en-US", k), [Step]("FormDelta", Sub(f)
                                                                        Ctl(Of RadioButton)(f, "radDelta").Checked = True
                                                                        Click(f, "butOK")
                                                                    End Sub))
        Assert.Equal(2, r)
        Drive(Sub() r = d.CheckFTP("en-US", k), [Step]("FormDelta", Sub(f) Click(f, "butOK")))
        Assert.Equal(0, r)
        d.DoDelta()
        Assert.Equal("new", File.ReadAllText(Path.Combine(delta, "index.html")))
        Assert.Equal("A", File.ReadAllText(Path.Combine(delta, "img", "a.gif")))
        Assert.False(File.Exists(Path.Combine(delta, "same.html")))
        Assert.False(Directory.Exists(backup))
    End Sub

    <Fact>
    Public Sub FileNotFound_DeleteIgnoreOrStop()
        Dim answers As New List(Of Long)
        For Each choice As String In {"radDelete", "radIgnore", "radStop"}
            Dim c As String = choice
            Drive(Sub() answers.Add(New ComFileNotFound().Execute("C:\site\a.gif", "Home", "Image1", "en-US")),
                  [Step]("FormFileNotFound", Sub(f)
                                                 Assert.Equal("C:\site\a.gif", Ctl(Of Control)(f, "TextFileNotFile").Text)
                                                 Ctl(Of RadioButton)(f, c).Checked = True
                                                 Click(f, "butOK")
                                             End Sub))
        Next
        Drive(Sub() answers.Add(New ComFileNotFound().Execute("a.gif", "Home", "Image1", "en-US")), [Step]("FormFileNotFound", Sub(f) Click(f, "butCancel")))
        Assert.Equal({0L, 1L, -1L, -1L}, answers.ToArray())
    End Sub

    ' ClassOpenFile remembers the folder of the chosen file per kind and starts the next picker there; a cancelled
    ' single-file picker gives back the file it was given.
    <Fact>
    Public Sub OpenFilePickers_RememberTheirFolders()
        Dim pics As String = Path.Combine(m_scn, "pics")
        Directory.CreateDirectory(pics)
        Dim png As String = Path.Combine(pics, "a.png")
        Using b As New Bitmap(4, 4) : b.Save(png, Imaging.ImageFormat.Png) : End Using
        k.SetOpenFileInitialDirectory("Path_Images", m_scn)
        Dim ofile As New MellaRex.ClassOpenFile With {.m_kernel = k}
        Dim got As String = Nothing
        Drive(Sub() got = ofile.GetImageFile(Nothing, "", True), PickFile(png))
        Assert.Equal(png, got)
        Dim remembered As String = Nothing
        k.GetOpenFileInitialDirectory("Path_Images", remembered)
        Assert.Equal(pics, remembered)
        Drive(Sub() got = ofile.GetImageFile(Nothing, "", True),
              Settled(Sub(f)
                          Assert.Equal(pics, Ctl(Of OpenFileDialog)(f, "owner").InitialDirectory)
                          f.Controls.OfType(Of Button)().First(Function(b) b.Text = "Cancel").PerformClick()
                      End Sub))
        Assert.Equal("", got)
        k.GetOpenFileInitialDirectory("Path_Images", remembered)
        Assert.Equal(pics, remembered)
    End Sub

    Private Class PositionEditor
        Inherits CPositionEditor
        Public Value As String
        Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
            Value = str
        End Sub
        Public Overrides Function GetPropertygrid(ByVal objet As Object) As PropertyGrid
            Return New PropertyGrid()
        End Function
    End Class

    ' The text-position editor: a click in the top-right cell of its nine-cell picker (LMTextPos) gives code 6.
    <Fact>
    Public Sub PositionEditor_ClickInACell_GivesThatCellsCode()
        Dim ed As New PositionEditor()
        Dim host As New GridHost With {.Inst = New Object()}
        host.OnShow = Function(f)
                          Dim tp As LMUtilRes6.LMTextPos = Ctl(Of LMUtilRes6.LMTextPos)(f, "TextPos")
                          Run(tp, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, tp.Width - 2, 2, 0))
                          Return f.DialogResult
                      End Function
        ed.EditValue(host, host, 0)
        Assert.Equal("6", ed.Value)
        Using bm As New Bitmap(20, 20), g As Graphics = Graphics.FromImage(bm)
            ed.PaintValue(New Drawing.Design.PaintValueEventArgs(host, 6, g, New Rectangle(0, 0, 20, 20)))
        End Using
    End Sub

    ' An entry of the list: the list reads only its m_object.
    Private Class Entry
        Public m_object As Object
    End Class

    ' LM2CheckedListBox (the object list with the page and the project as its last two rows, which get no eye or lock):
    ' an entry of a group no object has is dropped, the checked names are the checked entries' own after an insert at
    ' the top, and once every row is drawn the first row's left edge flips nothing while its eye flips it.
    <Fact>
    Public Sub CheckedList2_UnknownGroup_CheckedNames_AndEyeOfAnyRow()
        Dim key As String = Nothing
        k.GetRegKeyBase(key)
        Dim env As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(key & "Environnement")
        env.SetValue("NePasAfficherInfoOeil", 1)    ' no eye tip (FormDYK_Eye) before the eye flips
        Dim f As New Form With {.Width = 300, .Height = 300}
        Dim lb As New LM2CheckedListBox With {.m_kernel = k, .DrawMode = DrawMode.OwnerDrawVariable, .Dock = DockStyle.Fill}
        f.Controls.Add(lb)
        ' The list's resx holds no icons: the eye and lock lists get two blank ones each, or drawing stops at the first row.
        For Each icons As String In {"ImageListVisible", "ImageListLockUnlock"}
            Ctl(Of ImageList)(lb, icons).Images.AddRange({New Bitmap(16, 16), New Bitmap(16, 16)})
        Next
        Try
            Dim a As String = k.AddObject("LMIMG"), b As String = k.AddObject("LMIMG"), c As String = k.AddObject("LMIMG")
            Dim lost As String = k.AddObject("LMIMG")
            k.FindObject(lost).GroupName = "NoSuchGroup"
            lb.Add(a, "", New Entry With {.m_object = k.FindObject(a)}, 0, 0, 0, Nothing)
            lb.Add(b, "", New Entry With {.m_object = k.FindObject(b)}, 0, 0, 0, Nothing)
            lb.Add(lost, "", New Entry With {.m_object = k.FindObject(lost)}, 0, 0, 0, Nothing)
            Assert.Equal(2, lb.Items.Count)
            lb.Insert(0, c, "", New Entry With {.m_object = k.FindObject(c)}, 0, 0, 0, Nothing)
            lb.SetItemChecked1(1, True)
            lb.SetItemChecked1(2, True)
            Assert.Equal({a, b}, {lb.GetCheckedItem1(0), lb.GetCheckedItem1(1)})

            f.Show()
            lb.Refresh()
            Application.DoEvents()
            Dim r As Rectangle = lb.GetItemRectangle(0)
            Dim y As Integer = r.Y + r.Height \ 2
            Run(lb, "LMCheckedListBox_MouseDown", lb, New MouseEventArgs(MouseButtons.Left, 1, 2, y, 0))
            Assert.Equal(2, lb.GetCheckedItems1Count())
            Run(lb, "LMCheckedListBox_MouseDown", lb, New MouseEventArgs(MouseButtons.Left, 1, lb.Width - 55 + 8, y, 0))
            Assert.Equal({a, b, c}, {lb.GetCheckedItem1(0), lb.GetCheckedItem1(1), lb.GetCheckedItem1(2)})
        Finally
            f.Dispose()
            env.DeleteValue("NePasAfficherInfoOeil", False)
            env.Close()
        End Try
    End Sub
End Class
