Imports System.Linq
Imports System.ComponentModel
Imports System.IO
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports LMWebCreatorProjectRes6
Imports Xunit

''' <summary>
''' Each test builds its own kernel and its own project in a fresh folder, so no project state
''' carries from one test to the next.
''' </summary>
Public Class ProjectTests
    ''' <summary>
    ''' A single meta tag, used both as a starting value of the project's meta tags and as the value
    ''' a grid setter writes.
    ''' </summary>
    Private Const Tag1 As String = "<meta name=""a"" content=""b"">"

    ' A project in a fresh folder, bound to its kernel as the document binds it.
    Private Shared Function NewProject(ByVal k As CLMKernel) As CLMProject
        ' The "N" format gives 32 hex digits without dashes, so the folder name is new for each
        ' call; no directory is created here before LoadFile and Save are given a path inside it.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "prj" & Guid.NewGuid().ToString("N"))
        Dim pr As New CLMProject(k)
        ' LoadFile binds the project to this file name and Save writes it, so pr.filename later
        ' names a file that a second CLMProject can load to check what the setters saved.
        pr.LoadFile(Path.Combine(dir, "site.lwc"))
        pr.Save()
        Return pr
    End Function

    ' As 019's ShowProjectProps opens it.
    Private Shared Function NewForm(ByVal k As CLMKernel, ByVal pr As CLMProject) As FormProject
        Dim f As New FormProject()
        ' Language, kernel and project are set before the form is shown, because the dialog's
        ' controls are expected to show the project's values as soon as it opens.
        f.lang = "en" : f.slang = "US" : f.m_kernel = k : f.project = pr
        Return f
    End Function

    <Fact>
    Public Sub Dialog_ShowsTheProjectAndOkWritesItAndTheGlobalMetaTags()
        Dim k As New CLMKernel()
        Dim pr As CLMProject = NewProject(k)
        ' LoopSound -1 is the VB True value and shows as chkLoop checked; unchecking it writes 0
        ' back. A sound file under ScnPath leaves butPlay enabled.
        pr.SoundFilename = k.ScnPath & "s.wav" : pr.LoopSound = -1 : pr.startPage = "default.htm"
        ' fillPct 75 shows as radFill selected with "75" in txtFill, and alignment 3 as the
        ' position control's Position.
        pr.fillPct = 75 : pr.projectAlignment = 3 : pr.MetaTags = Tag1
        Dim f As FormProject = NewForm(k, pr)
        ' Two meta lines joined by CRLF; OK must store this exact text both on the project and as
        ' the kernel's global meta tags.
        Dim tags As String = Tag1 & vbCrLf & "<meta name=""c"" content=""d"">"
        ' The step runs while the modal dialog is open; ButOk must close it with DialogResult.OK
        ' for the outer assertion to pass.
        Drive(Sub() Assert.Equal(DialogResult.OK, f.ShowDialog()),
              [Step]("FormProject", Sub(d)
                                        Assert.Equal(pr.SoundFilename, Ctl(Of Control)(d, "TextSoundName").Text)
                                        Assert.True(Ctl(Of CheckBox)(d, "chkLoop").Checked)
                                        Assert.True(Ctl(Of Button)(d, "butPlay").Enabled)
                                        Dim cbo As ComboBox = Ctl(Of ComboBox)(d, "cboStartPage")
                                        Assert.Equal("default.htm", cbo.Text)
                                        ' For a project saved as site.lwc, the start page list
                                        ' offers site.html.
                                        Assert.Contains(Of Object)("site.html", cbo.Items.Cast(Of Object)())
                                        Assert.True(Ctl(Of RadioButton)(d, "radFill").Checked)
                                        Assert.Equal("75", Ctl(Of TextBox)(d, "txtFill").Text)
                                        Assert.Equal(3, Ctl(Of LMUtilRes6.LMTextPos)(d, "tpProjectPosition").Position)
                                        Assert.Equal(Tag1, Ctl(Of TextBox)(d, "txtMetaTags").Text)
                                        Ctl(Of TextBox)(d, "txtMetaTags").Text = tags
                                        Ctl(Of CheckBox)(d, "chkLoop").Checked = False
                                        cbo.Text = "site.html"
                                        Ctl(Of LMUtilRes6.LMTextPos)(d, "tpProjectPosition").Position = 8
                                        ' 150 is above the range: after OK fillPct is 100, so a
                                        ' fill above 100 is stored as 100.
                                        Ctl(Of TextBox)(d, "txtFill").Text = "150"
                                        ' Until this click the project keeps its old values; OK
                                        ' writes every edited control at once.
                                        Ctl(Of Button)(d, "ButOk").PerformClick()
                                    End Sub))
        Assert.Equal(0, pr.LoopSound)
        Assert.Equal("site.html", pr.startPage)
        Assert.Equal(8, pr.projectAlignment)
        Assert.Equal(100, pr.fillPct)
        Assert.Equal(tags, pr.MetaTags)
        Assert.Equal(tags, k.GetGlobalMetaTags())
    End Sub

    <Fact>
    Public Sub Dialog_FirstPageFromThePageChooserAndMetaTagsFromTheGenerator()
        Dim k As New CLMKernel()
        Dim pr As CLMProject = NewProject(k)
        Dim page As String = k.ScnPath & "Pages" & Path.DirectorySeparatorChar & "p2.pag"
        Dim f As FormProject = NewForm(k, pr)
        ' Buttons that open a nested modal dialog are posted with BeginInvoke, so the step returns
        ' before that dialog blocks and the next step can handle it; the meta generator is opened
        ' by running its click handler by name with no sender.
        Drive(Sub() f.ShowDialog(),
              [Step]("FormProject", Sub(d) d.BeginInvoke(New Action(Sub() Ctl(Of Button)(d, "ButFirstPageFile").PerformClick()))),
              [Step]("FormPageChooser", Sub(d)
                                            ' The chooser's PageName is set directly, so the
                                            ' project must receive exactly this path, whether or
                                            ' not such a page exists.
                                            CType(d, MellaRex.FormPageChooser).PageName = page
                                            Ctl(Of Button)(d, "butOK").PerformClick()
                                        End Sub),
              [Step]("FormProject", Sub(d) d.BeginInvoke(New Action(Sub() Run(d, "ButMetaGenerator_Click", Nothing, EventArgs.Empty)))),
              [Step]("FormMetaGenerator", Sub(d)
                                              ' The keyword "shop" comes back from the generator
                                              ' as a KEYWORDS meta tag added to txtMetaTags.
                                              Ctl(Of TextBox)(d, "TextKeyWords").Text = "shop"
                                              Ctl(Of Button)(d, "butOK").PerformClick()
                                          End Sub),
              [Step]("FormProject", Sub(d)
                                        Assert.Equal(page, Ctl(Of Control)(d, "TextFirstPage").Text)
                                        Assert.Contains("<META NAME=""KEYWORDS"" CONTENT=""shop"">", Ctl(Of TextBox)(d, "txtMetaTags").Text)
                                        Ctl(Of Button)(d, "ButOk").PerformClick()
                                    End Sub))
        Assert.Equal(page, pr.FirstPageFilename)
        ' OK writes the generated tag to the kernel's global meta tags as well as to the project.
        Assert.Contains("CONTENT=""shop""", k.GetGlobalMetaTags())
    End Sub

    <Fact>
    Public Sub Dialog_SoundDeletePlayStopAndItsEnd()
        Dim k As New CLMKernel()
        Dim pr As CLMProject = NewProject(k)
        pr.SoundFilename = k.ScnPath & "loop.mid"
        Dim f As FormProject = NewForm(k, pr)
        ' Show, not ShowDialog, keeps the test on its own thread so it can pump messages itself
        ' while the preview plays.
        f.Show()
        ' The form's activation handling is raised directly before the buttons are used.
        Run(f, "OnActivated", EventArgs.Empty)
        Dim play As Button = Ctl(Of Button)(f, "butPlay"), stp As Button = Ctl(Of Button)(f, "butStop")
        play.PerformClick()
        Assert.False(play.Enabled) : Assert.True(stp.Enabled)
        ' the preview ends by itself (nothing is played for a MIDI file here): the buttons come back
        Dim t As DateTime = DateTime.Now.AddSeconds(5)
        ' DoEvents lets the end of the preview re-enable the buttons; the loop stops after 5
        ' seconds, and the assertion below then fails if Play is still off.
        While Not play.Enabled AndAlso DateTime.Now < t : Application.DoEvents() : End While
        Assert.True(play.Enabled) : Assert.False(stp.Enabled)
        ' Removing the sound file empties the name and disables both Play and the loop box.
        Ctl(Of Button)(f, "ButDelSoundFile").PerformClick()
        Assert.Equal("", Ctl(Of Control)(f, "TextSoundName").Text)
        Assert.False(play.Enabled)
        Assert.False(Ctl(Of CheckBox)(f, "chkLoop").Enabled)
        ' OK writes the empty sound file name to the project; Close then ends the non-modal form.
        Ctl(Of Button)(f, "ButOk").PerformClick()
        f.Close()
        Assert.Equal("", pr.SoundFilename)
    End Sub

    <Fact>
    Public Sub Grid_SettersUndoAndSaveTheProject()
        Dim k As New CLMKernel()
        Dim pr As CLMProject = NewProject(k)
        pr.FirstPageFilename = k.ScnPath & "start.pag"
        Dim p As New NETComClass()
        ' Init binds the wrapper to the kernel, the project and a grid; properties are then read
        ' and written through TypeDescriptor, as a PropertyGrid does.
        p.Init(k, pr, New PropertyGrid())
        Assert.NotNull(p.m_imagethumbnail)
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p)
        Assert.Equal("Project", props("FirstPageFilename").Category)
        ' A file under ScnPath is shown relative: "start.pag", "./start.pag" and ".\start.pag" all
        ' match.
        Assert.Matches("^(\.[\\/])?start\.pag$", CStr(props("FirstPageFilename").GetValue(p)))
        ' LoopSound stays read-only until a sound file is set, and HTMLStretchValue until a
        ' stretch choice other than the first is made.
        Assert.True(props("LoopSound").IsReadOnly)
        Assert.True(props("HTMLStretchValue").IsReadOnly)
        ' GridHost supplies the instance as the type descriptor context, from which HTMLPageChoice
        ' builds the project's page list.
        Assert.Contains(Of Object)("site.html", New HTMLPageChoice().GetStandardValues(New GridHost With {.Inst = p}).Cast(Of Object)())

        props("SoundFilename").SetValue(p, k.ScnPath & "s.wav")
        props("LoopSound").SetValue(p, True)
        props("HTMLPage").SetValue(p, "site.html")
        ' Choosing the second stretch choice sets fillPct to 100 and unlocks HTMLStretchValue.
        props("HTMLStretch").SetValue(p, p.m_StretchChoice(1))
        Assert.Equal(100, pr.fillPct)
        Assert.False(props("HTMLStretchValue").IsReadOnly)
        ' The value comes in as a string; "40" is stored as fillPct 40.
        props("HTMLStretchValue").SetValue(p, "40")
        props("HTMLPagePosition").SetValue(p, 6)
        props("Metatags").SetValue(p, Tag1)
        Assert.Equal(Tag1, k.GetGlobalMetaTags())
        ' Undo restores the project's meta tags to "" but the file reloaded below still holds
        ' Tag1: the setter saved the project, and the undo does not.
        k.UndoClick()
        Assert.Equal("", pr.MetaTags)

        ' A project without a kernel, used only to read back the saved file.
        Dim back As New CLMProject()
        back.LoadFile(pr.filename)
        Assert.Equal(k.ScnPath & "s.wav", back.SoundFilename)
        ' Only nonzero is checked, because the saved True value may differ from -1.
        Assert.NotEqual(0, back.LoopSound)
        Assert.Equal("site.html", back.startPage)
        Assert.Equal(40, back.fillPct)
        Assert.Equal(6, back.projectAlignment)
        Assert.Equal(Tag1, back.MetaTags)
    End Sub

    <Fact>
    Public Sub Grid_ClearingTheSoundTurnsLoopOff_BadFillIsIgnored()
        Dim k As New CLMKernel()
        Dim pr As CLMProject = NewProject(k)
        pr.SoundFilename = "s.wav" : pr.LoopSound = -1 : pr.fillPct = 30
        Dim p As New NETComClass()
        p.Init(k, pr, New PropertyGrid())
        ' Clearing the sound file also turns the loop off: LoopSound goes from -1 to 0.
        p.SoundFilename = ""
        Assert.Equal(0, pr.LoopSound)
        ' Text that is not a number leaves fillPct at 30.
        p.HTMLStretchValue = "much"
        Assert.Equal(30, pr.fillPct)
        ' A negative fill is stored as 0, and the stretch choice falls back to the first entry.
        p.HTMLStretchValue = "-5"
        Assert.Equal(0, pr.fillPct)
        Assert.Equal(p.m_StretchChoice(0), p.HTMLStretch)
    End Sub
End Class
