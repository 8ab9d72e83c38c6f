Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypFlashWRP6
Imports LMWebCreatorFlashRes6
Imports Xunit

' Files and library entries for the media parts' tests (flash, sound, animation).
Friend Module MediaFiles
    ' A file of n bytes in the temp folder.
    Public Function TempFile(ByVal name As String, ByVal n As Integer) As String
        ' All test media go under one "mediatests" folder in the temp path; an existing file is
        ' overwritten.
        Dim p As String = Path.Combine(Path.GetTempPath(), "mediatests", name)
        Directory.CreateDirectory(Path.GetDirectoryName(p))
        ' New Byte(n - 1) gives n zero bytes, so the size is exact: 2560 bytes shows as "3 KB" and
        ' 875000 as "854 KB" in FormFlash.
        File.WriteAllBytes(p, New Byte(n - 1) {})
        Return p
    End Function

    ' A library (Lib\*.lml beside the program, read by MellaRex.FormSelectLib) with one entry of a kind; delete it after.
    Public Function TempLib(ByVal kind As String, ByVal desc As String, ByVal file As String) As String
        ' Library files are looked up next to the running executable, so the file goes into a Lib
        ' folder there.
        Dim dir As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Lib")
        Directory.CreateDirectory(dir)
        ' The zz_tests_ prefix keeps test libraries apart from real ones; callers delete the file
        ' in a Finally.
        Dim p As String = Path.Combine(dir, "zz_tests_" & kind & ".lml")
        IO.File.WriteAllLines(p, {"Description {", "Tests", kind, "0", kind & " {", desc, "NULL", file, "-", "}"})
        Return p
    End Function

    ' The library picker's steps: choose the entry described so, then OK.
    Public Function PickFromLib(ByVal formType As String, ByVal desc As String) As Object()
        Return [Step](formType, Sub(f)
                                    Dim lv As ListView = Ctl(Of ListView)(f, "ListView")
                                    For Each it As ListViewItem In lv.Items
                                        ' Selects only the item whose text equals desc and clears
                                        ' the rest, so no earlier selection remains; if no item
                                        ' matches, nothing is selected.
                                        it.Selected = (it.Text = desc)
                                    Next
                                    Ctl(Of Button)(f, "butOK").PerformClick()
                                End Sub)
    End Function

    ' MellaRex.Util.ChooseColor's steps (flat, as Step's): its tip (unless switched off), then the colour dialog.
    Public Function ColorSteps(ByVal k As CLMKernel, ByVal c As Drawing.Color) As Object()
        Dim steps As New List(Of Object)
        ' A FormDYK_Pipette is created just to read DontShow, so the steps match whether the tip
        ' will appear; Using disposes it at once.
        Using tip As New MellaRex.FormDYK_Pipette(k)
            If Not tip.DontShow Then steps.AddRange([Step]("FormDYK_Pipette", Sub(f) f.Close()))
        End Using
        ' The colour dialog comes after the tip, in the order the dialogs open.
        steps.AddRange([Step]("DialogForm", Sub(f) PickInDialog(f, c)))
        Return steps.ToArray()
    End Function

    ' Keeps the text of, and closes, any message box that no step expects.
    Public Class BoxGuard
        Implements IDisposable
        Public ReadOnly Texts As New List(Of String)
        ''' <summary>
        ''' The 50 ms timer ticks on the UI thread while messages are pumped, so an unexpected box
        ''' is found while a step or a wait is running.
        ''' </summary>
        Private WithEvents m_timer As New Timer With {.Interval = 50, .Enabled = True}
        Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles m_timer.Tick
            Dim m As Form = OpenForm("MessageBoxForm")
            ' No box open on this tick: try again on the next one.
            If m Is Nothing Then Return
            Texts.Add(Ctl(Of String)(m, "msgbox_text"))
            m.Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            ' Stopping the timer ends the checks; Texts keeps what was collected.
            m_timer.Dispose()
        End Sub
    End Class
End Module

''' <summary>
''' xUnit runs the tests of one collection one after another, never in parallel with each other.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class FlashTests
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    ''' <summary>
    ''' inst may be a single instance or an array for several selected objects; Drive answers the
    ''' editor's dialogs with the given steps.
    ''' </summary>
    Private Shared Sub Edit(ByVal editor As UITypeEditor, ByVal inst As Object, ByVal value As String, ByVal ParamArray steps As Object()())
        Dim host As New GridHost With {.Inst = inst}
        Drive(Sub() editor.EditValue(host, host, value), steps)
    End Sub

    <Fact>
    Public Sub Grid_Options_LabelsAreTheDialogsComboItems_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLASH")
        Dim fl As CLMFlash = p.m_object
        Dim q As PropertyDescriptor = Prop(p, "Quality")
        Assert.Equal("Flash", q.Category)
        Assert.Equal("Window mode", Prop(p, "WMode").DisplayName)
        Dim items As New List(Of String)
        ' The en-US dialog's quality combo is the reference list for the grid's labels.
        Using frm As New FormFlash("en-US")
            For Each i As Object In Ctl(Of ComboBox)(frm, "ComboQuality").Items : items.Add(CStr(i)) : Next
        End Using
        Dim std As ICollection = q.Converter.GetStandardValues(New GridHost With {.Inst = p})
        Assert.Equal(items, std.Cast(Of String)())
        q.SetValue(p, items(2))
        Prop(p, "Scale").SetValue(p, p.m_ScaleChoice(3))
        Prop(p, "WMode").SetValue(p, p.m_WModeChoice(1))
        For Each n As String In {"AutoStart", "PLoop", "ControlBar", "OverwriteBgGColor"}
            ' AutoStart is set off and the other three on, the opposite of their starting values.
            Prop(p, n).SetValue(p, n <> "AutoStart")
        Next
        Assert.Equal({2, 3, 1}, {fl.Quality, fl.Scale, fl.WMode})
        Assert.True(Not fl.AutoStart And fl.Loop And fl.ControlBar And fl.OverwriteBgGColor)
        Assert.Equal(items(2), q.GetValue(p))
        ' An unknown label is ignored, and Quality stays at 2.
        q.SetValue(p, "no such quality")
        Assert.Equal(2, fl.Quality)
        ' Undo is pressed eight times, enough to cover the seven accepted changes; after that
        ' every option is back at its starting value.
        For i As Integer = 1 To 8 : k.UndoClick() : Next
        Assert.Equal({0, 0, 0}, {fl.Quality, fl.Scale, fl.WMode})
        Assert.True(fl.AutoStart And Not (fl.Loop Or fl.ControlBar Or fl.OverwriteBgGColor))
    End Sub

    <Fact>
    Public Sub Grid_FlashFilename_FromDiskShownRelative_FromTheLibraryForEachSelected_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLASH")
        Dim p2 As NETComClass = NewEdited(k, "LMFLASH")
        Dim movie As String = TempFile("intro.swf", 100)
        ' With ScnPath set to the movie's folder, with a trailing separator, the grid shows the
        ' file relative to it, "intro.swf".
        k.ScnPath = Path.GetDirectoryName(movie) & Path.DirectorySeparatorChar
        Dim fe As UITypeEditor = Prop(p, "FlashFilename").GetEditor(GetType(UITypeEditor))
        Edit(fe, p, "", [Step]("DialogForm", Sub(f) PickInDialog(f, movie)))
        Assert.Equal(movie, p.m_object.Filename)
        Assert.Equal("intro.swf", Prop(p, "FlashFilename").GetValue(p))
        k.UndoClick()
        Assert.Equal("", p.m_object.Filename)
        Dim libMovie As String = TempFile("libFile.swf", 10)
        Dim libFile As String = TempLib("Flashs", "Library movie", libMovie)
        Try
            ' Both objects are passed, and each one gets the library movie.
            Edit(Prop(p, "FlashLibrary").GetEditor(GetType(UITypeEditor)), New Object() {p, p2}, "", PickFromLib("FormSelectFlash", "Library movie"))
        Finally
            File.Delete(libFile)
        End Try
        Assert.Equal(libMovie, p.m_object.Filename)
        Assert.Equal(libMovie, p2.m_object.Filename)
    End Sub

    <Fact>
    Public Sub Grid_BackgroundColour_ThroughTheColourDialog_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLASH")
        ' Colours are held as "r, g, b" strings; the editor starts from this value.
        p.BGColor = "1, 2, 3"
        Edit(Prop(p, "BGColor").GetEditor(GetType(UITypeEditor)), p, p.BGColor, ColorSteps(k, Drawing.Color.FromArgb(10, 20, 30)))
        Assert.Equal("10, 20, 30", p.m_object.BgGColorStr)
        k.UndoClick()
        Assert.Equal("1, 2, 3", p.m_object.BgGColorStr)
    End Sub

    ' ---- FormFlash, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    Private Shared Function NewFlash(ByVal k As CLMKernel) As CLMFlash
        Return CType(k.GetObjectFromName(k.AddObject("LMFLASH")), CLMFlash)
    End Function

    <Fact>
    Public Sub Dialog_ShowsTheMovieAndItsSettings_PreviewPlays_OkWritesAll()
        Dim k As New CLMKernel()
        Dim fl As CLMFlash = NewFlash(k)
        fl.Filename = TempFile("movie.swf", 2560)
        ' Scale 2 is shown in the dialog as "Exact fit".
        fl.Scale = 2
        fl.SetBgGColor(1, 2, 3)
        Dim shown As String() = Nothing
        Dim preview As AxShockwaveFlashObjects.AxShockwaveFlash = Nothing
        Dim steps As New List(Of Object)([Step]("FormFlash", Sub(f)
                                                                        ' Captured before any change, to check what the
                                                                        ' dialog loaded from the object.
                                                                        shown = {Ctl(Of Control)(f, "txtFilename").Text, Ctl(Of Label)(f, "lblSize").Text, Ctl(Of Label)(f, "lblTime").Text, Ctl(Of ComboBox)(f, "ComboScale").Text, CStr(Ctl(Of CheckBox)(f, "chkAutoStart").Checked)}
                                    Assert.EndsWith("(" & fl.ObjectName & ")", f.Text)
                                    Ctl(Of Button)(f, "butPlay").PerformClick()
                                    ' Play puts exactly one flash control in the preview panel;
                                    ' later the test checks that it received the movie path and
                                    ' was disposed.
                                    preview = Ctl(Of Panel)(f, "panPreview").Controls.OfType(Of AxShockwaveFlashObjects.AxShockwaveFlash)().Single()
                                    Ctl(Of Button)(f, "butStop").PerformClick()
                                    Ctl(Of CheckBox)(f, "chkAutoStart").Checked = False
                                    Ctl(Of CheckBox)(f, "chkLoop").Checked = True
                                    Ctl(Of CheckBox)(f, "chkControlBar").Checked = True
                                    Ctl(Of CheckBox)(f, "chkBackground").Checked = True
                                    Ctl(Of ComboBox)(f, "ComboQuality").SelectedIndex = 2
                                    Ctl(Of ComboBox)(f, "ComboScale").SelectedIndex = 1
                                    Ctl(Of ComboBox)(f, "ComboWMode").SelectedIndex = 2
                                    ' Queued so the colour dialog opens after this step returns,
                                    ' to be answered by the colour steps added next.
                                    f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butColFond").PerformClick()))
                                End Sub))
        steps.AddRange(ColorSteps(k, Drawing.Color.FromArgb(40, 50, 60)))
        steps.AddRange([Step]("FormFlash", Sub(f)
                                          ' Once chosen, the colour is shown in the sample panel,
                                          ' before OK writes it.
                                          Assert.Equal(Drawing.Color.FromArgb(40, 50, 60).ToArgb(), Ctl(Of Panel)(f, "PanelBgColorSample").BackColor.ToArgb())
                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                      End Sub))
        Dim modified As Boolean = False
        ' Set by the engine's OnElementModified event when OK writes the changes.
        AddHandler k.OnElementModified, Sub() modified = True
        Drive(Sub() k.ElementsModifyClick(), steps.ToArray())
        Assert.Equal({fl.Filename, "3 KB", "1 sec", "Exact fit", "True"}, shown)
        Assert.Equal(fl.Filename, preview.Movie)
        Assert.True(preview.IsDisposed)
        Assert.True(modified)
        Assert.True(Not fl.AutoStart And fl.Loop And fl.ControlBar And fl.OverwriteBgGColor)
        Assert.Equal({2, 1, 2}, {fl.Quality, fl.Scale, fl.WMode})
        Assert.Equal("40, 50, 60", fl.BgGColorStr)
    End Sub

    <Fact>
    Public Sub Dialog_FileFromDiskWithLongDownload_ThenFromTheLibrary_Help_EscapeKeepsTheOptions()
        Dim k As New CLMKernel()
        Dim fl As CLMFlash = NewFlash(k)
        ' 875000 bytes: the dialog shows "854 KB" and a download time of "2 min 5 sec".
        Dim big As String = TempFile("big.swf", 875000)
        Dim libMovie As String = TempFile("lib2.swf", 10)
        Dim libFile As String = TempLib("Flashs", "Library movie", libMovie)
        Dim time As String = Nothing, size As String = Nothing, play As Boolean
        Try
            Drive(Sub() k.ElementsModifyClick(),
                  [Step]("FormFlash", Sub(f)
                                                                                    ' With no file chosen yet, Play is disabled.
                                                                                    play = Ctl(Of Button)(f, "butPlay").Enabled
                                          ' Queued, like every click that opens a dialog here, so
                                          ' the next step can answer that dialog.
                                          f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butFNSelUp").PerformClick()))
                                      End Sub),
                  [Step]("DialogForm", Sub(f) PickInDialog(f, big)),
                  [Step]("FormFlash", Sub(f)
                                                                                    time = Ctl(Of Label)(f, "lblTime").Text
                                                                                    size = Ctl(Of Label)(f, "lblSize").Text
                                          Assert.True(Ctl(Of Button)(f, "butPlay").Enabled)
                                          f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "btnSelFromLib").PerformClick()))
                                      End Sub),
                  PickFromLib("FormSelectFlash", "Library movie"),
                  [Step]("FormFlash", Sub(f)
                                                                                    Assert.Equal(libMovie, Ctl(Of Control)(f, "txtFilename").Text)
                                          Ctl(Of Button)(f, "ButHelp").PerformClick()
                                          ' Help is pressed once on the tab first shown and once
                                          ' on the General tab.
                                          Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                          Ctl(Of Button)(f, "ButHelp").PerformClick()
                                          Ctl(Of CheckBox)(f, "chkLoop").Checked = True
                                          ' Escape closes the dialog without writing: the object
                                          ' keeps its empty filename and Loop stays off, although
                                          ' the dialog had a library movie and Loop checked.
                                          Run(f, "ProcessDialogKey", Keys.Escape)
                                      End Sub))
        Finally
            File.Delete(libFile)
        End Try
        Assert.False(play)
        Assert.Equal("2 min 5 sec", time)
        Assert.Equal("854 KB", size)
        Assert.Equal("", fl.Filename)
        Assert.False(fl.Loop)
    End Sub
End Class
