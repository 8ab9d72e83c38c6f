Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports C1.Win.C1Command
Imports LMHypAppWRP6
Imports LMHypImageWRP6
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports GalraRen
Imports Xunit

' The engine stand-in's files and values in the forms the program's own code reads: page titles and the project's
' first page in the saved files, "r, g, b" colours, the tooltip as the alt text, regenerating images.
Public Class EngineFormatsTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "fmtscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private ReadOnly app As FormApp = NewApp()

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    ' The opened project's kernel, with the tool window showing its pages.
    Private Function Open() As CLMKernel
        app.OpenDocument(m_lwc, False)
        Dim tw As FormToolObjects = app.m_FormToolbarElements
        Ctl(Of TabControl)(tw, "TabControl1").SelectedTab = Ctl(Of TabPage)(tw, "TabPages")
        Return CType(app.ActiveMdiChild, FormDocument).m_kernel
    End Function

    Private Sub SaveTitled(ByVal k As CLMKernel, ByVal title As String)
        CType(k.FindObject(CLMKernel.PageName), CLMPage).CaptionTitle = title
        Click(app, "C1CmdSave")
    End Sub

    Private Sub GoToPage(ByVal i As Integer)
        Ctl(Of ListBox)(app.m_FormToolbarElements, "ListBoxPages").ClearSelected()
        Ctl(Of ListBox)(app.m_FormToolbarElements, "ListBoxPages").SelectedIndex = i
        Ctl(Of Button)(app.m_FormToolbarElements, "butGotoPage").PerformClick()
    End Sub

    ' Draws a row of the pages tab as its list paints it; returns the title it shows.
    Private Function PageRowTitle(ByVal i As Integer) As String
        Dim tw As FormToolObjects = app.m_FormToolbarElements
        Dim pages As ListBox = Ctl(Of ListBox)(tw, "ListBoxPages")
        Using b As New Bitmap(250, 103), g As Graphics = Graphics.FromImage(b)
            Run(tw, "ListBoxPages_DrawItem", pages, New DrawItemEventArgs(g, pages.Font, New Rectangle(0, 0, 250, 103), i, DrawItemState.None))
        End Using
        Return Ctl(Of Collection)(tw, "colPageInfo").Cast(Of Object)().Where(Function(x) Ctl(Of String)(x, "pagefn") = CStr(pages.Items(i))).Select(Function(x) Ctl(Of String)(x, "logicalName")).Single()
    End Function

    ' After saving, the pages tab and the page chooser read each page's title from its file.
    <Fact>
    Public Sub PageTitles_AfterSaving_ThePagesTabAndThePageChooserListEveryPageByItsTitle()
        Dim k As CLMKernel = Open()
        SaveTitled(k, "Home")
        GoToPage(1)
        SaveTitled(k, "Products")
        Assert.Equal("Home", PageRowTitle(0))
        Assert.Equal("Products", PageRowTitle(1))
        Drive(Sub() Call New MellaRex.FormPageChooser(k).ShowDialog(),
              [Step]("FormPageChooser", Sub(f)
                                            Dim lv As ListView = Ctl(Of ListView)(Ctl(Of Object)(f, "UcPageSelection1"), "ListView")
                                            Assert.Equal({"Products (Other.pag)"}, lv.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
                                            f.Close()
                                        End Sub))
    End Sub

    ' Once saved (the project with its first page, the page's thumbnail), the open box shows the project's thumbnail.
    <Fact>
    Public Sub OpenBox_ShowsTheSavedProjectsThumbnail()
        Dim k As CLMKernel = Open()
        Click(app, "C1CmdSave")
        PageRowTitle(0)
        app.m_bidonkernel.SetOpenFileInitialDirectory("Path_Projects", m_scn)
        Drive(Sub() Click(app, "C1CmdOpen"),
              [Step]("FormOpenProject", Sub(f)
                                            Ctl(Of CheckBox)(f, "chkShowThumbnail").Checked = True
                                            Dim prj As FormOpenProject.CProject = CType(CType(f, FormOpenProject).m_projects(1), FormOpenProject.CProject)
                                            Assert.EndsWith("~tn_index.gif", prj.Thumbnail)
                                            Assert.True(File.Exists(prj.Thumbnail))
                                            Ctl(Of Button)(f, "butCancel").PerformClick()
                                        End Sub))
    End Sub

    ' The grid's colour row "..." opens the colour dialog on a new page, button and text, and writes the colour.
    <Fact>
    Public Sub ColourRow_OpensAndWritesAColour_OnANewPageButtonAndText()
        Dim k As New CLMKernel()
        Dim page As Object = Nothing
        k.GetObjectPropertiesFromName(CLMKernel.PageName, page)
        page.Init(k, New PropertyGrid())
        Dim button As MelvaTor.NETComClass = NewEdited(k, "LMBUT")
        For Each inst As Object In {page, button.But2DRaised, NewEdited(k, "LMTXT")}
            Dim row As PropertyDescriptor = TypeDescriptor.GetProperties(inst)("BGColor")
            Dim host As New GridHost With {.Inst = inst}
            Drive(Sub() row.GetEditor(GetType(UITypeEditor)).EditValue(host, host, row.GetValue(inst)), ColorSteps(k, Color.FromArgb(10, 20, 30)))
            Assert.Equal("10, 20, 30", row.GetValue(inst))
        Next
    End Sub

    ' The alt text typed in the image dialog's Action tab is in the page's HTML (the browser preview).
    <Fact>
    Public Sub AltText_TypedInTheImageDialog_IsInThePagesHtml()
        Dim k As CLMKernel = Open()
        k.AddObject("LMIMG")
        Drive(Sub() Click(app, "C1CmdProperties"),
              [Step]("FormImage", Sub(f)
                                      Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAction")
                                      Ctl(Of TextBox)(Ctl(Of Object)(f, "LmTabAction"), "txtToolTip").Text = "Our shop"
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Click(app, "C1CmdSave")
        Dim seen As String = Path.Combine(m_scn, "seen.txt"), browser As String = Path.Combine(m_scn, "browser.sh")
        Script(browser, "cat ""$1"" > '" & seen & "'")
        Dim pref As CLMPreference = Ctl(Of CLMPreference)(app, "m_preference")
        Dim old As String = pref.InternetExplorer
        pref.InternetExplorer = browser
        Try
            Click(app, "C1CmdIE")
            Assert.Contains("title=""Our shop""", Written(seen))
        Finally
            pref.InternetExplorer = old
        End Try
    End Sub

    ' Refresh objects is on for a selected image with a mask, and paints the mask's colour ("r, g, b") into it.
    <Fact>
    Public Sub RefreshObjects_IsEnabledOnASelectedImageWithAMask_AndRegeneratesIt()
        Dim k As CLMKernel = Open()
        Dim img As CLMImage = CType(k.FindObject(k.AddObject("LMIMG")), CLMImage)
        app.UpdateMenu()
        Assert.False(Ctl(Of C1Command)(app, "C1CmdRefreshObjects").Enabled)
        Dim mask As String = Path.Combine(m_scn, "mask.bmp")
        Using b As New Bitmap(8, 8), g As Graphics = Graphics.FromImage(b)
            g.Clear(Color.White)
            b.Save(mask, Imaging.ImageFormat.Bmp)
        End Using
        img.SetMaskSource("Value:128")
        img.AddMask(mask, "255, 0, 0")
        app.UpdateMenu()
        Assert.True(Ctl(Of C1Command)(app, "C1CmdRefreshObjects").Enabled)
        Click(app, "C1CmdRefreshObjects")
        Using b As New Bitmap(img.Filename)
            Dim px As Color = b.GetPixel(2, 2)
            Assert.True(px.R > 200 AndAlso px.G < 20, px.ToString())
        End Using
    End Sub
End Class
