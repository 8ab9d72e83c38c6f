Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypAnimWRP6
Imports LMWebCreatorAnimRes6
Imports Xunit

''' <summary>
''' Tests in the same xUnit collection run one after another, never in parallel, so the dialogs
''' these tests open do not overlap with those of other tests in that collection.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class AnimTests
    ''' <summary>
    ''' Looks the property up through TypeDescriptor, as the property grid does, so the object's own
    ''' category, display name, read-only state, converter and editor all apply; a missing name
    ''' gives Nothing.
    ''' </summary>
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    ''' <summary>
    ''' Builds a step for a MessageBoxForm that records its text in shown when a list is given, then
    ''' clicks each button whose caption equals button; when no caption matches, nothing is clicked.
    ''' </summary>
    Private Shared Function Answer(ByVal button As String, Optional ByVal shown As List(Of String) = Nothing) As Object()
        Return [Step]("MessageBoxForm", Sub(m)
                                            If shown IsNot Nothing Then shown.Add(Ctl(Of String)(m, "msgbox_text"))
                                            For Each b As Button In m.Controls.OfType(Of Button)()
                                                If b.Text = button Then b.PerformClick()
                                            Next
                                        End Sub)
    End Function

    ' A w x h picture in the temp folder.
    Private Shared Function Png(ByVal name As String, ByVal w As Integer, ByVal h As Integer) As String
        ' The file is created first and then overwritten by the PNG saved below, so its size on
        ' disk is that of a real w by h picture.
        Dim p As String = TempFile(name, 1)
        Using b As New Drawing.Bitmap(w, h)
            b.Save(p, Drawing.Imaging.ImageFormat.Png)
        End Using
        Return p
    End Function

    ''' <summary>
    ''' Gets the editor the grid would open for that property, as declared on its descriptor.
    ''' </summary>
    Private Shared Function Editor(ByVal p As Object, ByVal name As String) As UITypeEditor
        Return Prop(p, name).GetEditor(GetType(UITypeEditor))
    End Function

    ''' <summary>
    ''' Returns the engine object that the grid object wraps, held in its m_object field.
    ''' </summary>
    Private Shared Function Anim(ByVal p As NETComClass) As CLMAnim
        Return p.m_object
    End Function

    <Fact>
    Public Sub Grid_TechnologyAndOptions_ReadOnlyByMode_WithUndo()
        ' Each test makes its own kernel, so the undo history that UndoClick walks back holds only
        ' that test's changes.
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLC")
        Dim a As CLMAnim = Anim(p)
        Dim tech As PropertyDescriptor = Prop(p, "Technology")
        Assert.Equal("Animation", tech.Category)
        Assert.Equal("Seconds per image", Prop(p, "SecondsByImage").DisplayName)
        Assert.Equal(p.m_TechnoChoice(0), tech.GetValue(p))
        ' Only the first technology choice is offered here, which is why Technology reads as
        ' read-only just below.
        Assert.Equal({p.m_TechnoChoice(0)}, tech.Converter.GetStandardValues(New GridHost With {.Inst = p}).Cast(Of String)())
        Assert.True(tech.IsReadOnly) ' no QuickTime here
        Assert.False(Prop(p, "ControlBar").IsReadOnly)
        Assert.True(Prop(p, "SecondsByImage").IsReadOnly)
        ' The value is written straight through the descriptor, so the test reaches the QuickTime
        ' state even though the grid would not let the user choose it.
        tech.SetValue(p, p.m_TechnoChoice(1))
        Prop(p, "AutoStart").SetValue(p, False)
        Prop(p, "PLoop").SetValue(p, True)
        Prop(p, "ControlBar").SetValue(p, True)
        Assert.True(a.IsUsingQuicktime And Not a.AutoStart And a.Loop And a.ControlBar)
        ' Four undos, one for each of the four SetValue calls above, return all four values to
        ' their starting state.
        For i As Integer = 1 To 4 : k.UndoClick() : Next
        Assert.True(Not a.IsUsingQuicktime And a.AutoStart And Not a.Loop And Not a.ControlBar)
        ' In image series mode everything flips: Technology reads empty, ControlBar becomes
        ' read-only and SecondsByImage becomes editable.
        a.IsIAnim = True
        Assert.Equal("", tech.GetValue(p))
        Assert.True(Prop(p, "ControlBar").IsReadOnly)
        Assert.False(Prop(p, "SecondsByImage").IsReadOnly)
    End Sub

    <Fact>
    Public Sub Grid_SecondsByImage_StoredAsFramesPerSecond_ZeroIsOne_TextRefused_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLC")
        Dim a As CLMAnim = Anim(p)
        Dim sec As PropertyDescriptor = Prop(p, "SecondsByImage")
        ' A new object reads "1" second per image although its FramesBySec is 0, as the last undo
        ' below shows, so zero frames per second is displayed as one second.
        Assert.Equal("1", sec.GetValue(p))
        ' The value is stored inverted: "2" seconds gives 1 / 2 = 0.5 frames per second, and
        ' reading it back gives "2" again.
        sec.SetValue(p, "2")
        Assert.Equal(0.5, a.FramesBySec)
        Assert.Equal("2", sec.GetValue(p))
        ' Zero cannot be inverted, so "0" is stored as 1 frame per second.
        sec.SetValue(p, "0")
        Assert.Equal(1.0, a.FramesBySec)
        Dim shown As New List(Of String)
        ' Text that is not a number shows one message, which is answered OK, and leaves 1.0 in
        ' place; it adds no undo entry, because two undos are enough to reach the start.
        Drive(Sub() sec.SetValue(p, "slow"), Answer("OK", shown))
        Assert.Equal({"The number of seconds per image must be a number."}, shown)
        Assert.Equal(1.0, a.FramesBySec)
        ' Undo walks the value back from 1.0 to 0.5, and then to the initial 0.
        k.UndoClick()
        Assert.Equal(0.5, a.FramesBySec)
        k.UndoClick()
        Assert.Equal(0.0, a.FramesBySec)
    End Sub

    <Fact>
    Public Sub Grid_AnimationFile_FromDiskLeavesTheImageSeries_FromTheLibraryForEachSelected_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLC")
        Dim p2 As NETComClass = NewEdited(k, "LMFLC")
        Dim a As CLMAnim = Anim(p)
        Dim img As String = Png("series1.png", 8, 8)
        Dim clip As String = TempFile("clip.avi", 100)
        ' The scene folder is set to the temp folder, so the chosen clip is shown relative to it
        ' as "clip.avi".
        k.ScnPath = Path.GetDirectoryName(clip) & Path.DirectorySeparatorChar
        a.IsIAnim = True
        a.ListAnimFilenames = {img}
        Dim host As New GridHost With {.Inst = p}
        ' Choosing a video from disk through the AnimationFilename editor takes the object out of
        ' image series mode and empties its image list.
        Drive(Sub() Editor(p, "AnimationFilename").EditValue(host, host, ""), [Step]("DialogForm", Sub(f) PickInDialog(f, clip)))
        Assert.False(a.IsIAnim)
        Assert.Empty(a.ListAnimFilenames)
        Assert.Equal("clip.avi", Prop(p, "AnimationFilename").GetValue(p))
        ' Three undos bring back the series flag and its list and leave Filename empty again.
        For i As Integer = 1 To 3 : k.UndoClick() : Next
        Assert.True(a.IsIAnim)
        Assert.Equal({img}, a.ListAnimFilenames)
        Assert.Equal("", a.Filename)
        a.IsIAnim = False
        a.Filename = clip
        Dim libClip As String = TempFile("libclip.avi", 10)
        Dim libFile As String = TempLib("Anims", "Library clip", libClip)
        ' The host's instance is an array holding both objects, as with a multiple selection in
        ' the grid, so the library pick is written to each of them.
        Dim multi As New GridHost With {.Inst = New Object() {p, p2}}
        Try
            ' The library file is removed in Finally, so a failing pick does not leave it behind
            ' for other tests.
            Drive(Sub() Editor(p, "AnimLibrary").EditValue(multi, multi, ""), PickFromLib("FormSelectAnim", "Library clip"))
        Finally
            File.Delete(libFile)
        End Try
        Assert.Equal({libClip, libClip}, {a.Filename, Anim(p2).Filename})
        ' Two undos give p back the clip it had before the library pick.
        k.UndoClick()
        k.UndoClick()
        Assert.Equal(clip, a.Filename)
    End Sub

    <Fact>
    Public Sub Grid_ImageList_EditedInItsEditor_ReachesEachObjectAsASeries_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLC")
        Dim a As CLMAnim = Anim(p)
        a.Filename = TempFile("video.avi", 10)
        Dim imgA As String = Png("a.png", 4, 4), imgB As String = Png("b.png", 4, 4), imgC As String = Png("c.png", 4, 4)
        k.ScnPath = Path.GetDirectoryName(imgA) & Path.DirectorySeparatorChar
        Dim host As New GridHost With {.Inst = p}
        ' Works the image list editor directly. Adding A and then B leaves B, at index 1,
        ' selected. Moving it up gives B, A. Adding C and deleting the selected C leaves B, A.
        ' Then the editor is confirmed. Each add opens one file dialog, answered in order by the
        ' three steps below.
        host.OnShow = Function(f)
                          Dim lb As ListBox = Ctl(Of ListBox)(f, "lbImages")
                          Run(f, "butAddImage_Click", Nothing, EventArgs.Empty)
                          Run(f, "butAddImage_Click", Nothing, EventArgs.Empty)
                          Assert.Equal(1, lb.SelectedIndex)
                          Run(f, "butMoveUp_Click", Nothing, EventArgs.Empty)
                          Run(f, "butAddImage_Click", Nothing, EventArgs.Empty)
                          Run(f, "butDelImage_Click", Nothing, EventArgs.Empty)
                          Run(f, "ButOk_Click", Nothing, EventArgs.Empty)
                          Return f.DialogResult
                      End Function
        Drive(Sub() Editor(p, "AnimationFilenames").EditValue(host, host, ""),
              [Step]("DialogForm", Sub(f) PickInDialog(f, imgA)),
              [Step]("DialogForm", Sub(f) PickInDialog(f, imgB)),
              [Step]("DialogForm", Sub(f) PickInDialog(f, imgC)))
        Assert.True(a.IsIAnim)
        ' The edited order, not the order in which images were added, reaches the object, and the
        ' video file is cleared.
        Assert.Equal({imgB, imgA}, a.ListAnimFilenames)
        Assert.Equal("", a.Filename)
        ' The grid shows the list as names relative to the scene folder, joined by commas.
        Assert.Equal("b.png,a.png", Prop(p, "AnimationFilenames").GetValue(p))
        ' Three undos restore the video: the series flag goes off, the list empties and the video
        ' file returns.
        For i As Integer = 1 To 3 : k.UndoClick() : Next
        Assert.False(a.IsIAnim)
        Assert.Empty(a.ListAnimFilenames)
        Assert.EndsWith("video.avi", a.Filename)
    End Sub

    <Fact>
    Public Sub Grid_LinkLoop_LoopCountWarnsWithoutLoop_LinkEditedInFormBranch_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMFLC")
        Dim a As CLMAnim = Anim(p)
        ' The loop link object is the one held at index 1 of Links.
        Dim link As CLinkLoop = p.LinkLoop
        Assert.Same(link, p.Links(1))
        Dim n As PropertyDescriptor = Prop(link, "NLoop")
        Assert.Equal("Number of loops", n.DisplayName)
        Dim shown As New List(Of String)
        ' With Loop off, "5" is still stored, but the first warning is shown.
        Drive(Sub() n.SetValue(link, "5"), Answer("OK", shown))
        Assert.Equal(5, a.NLoop)
        a.Loop = True
        ' With Loop on, text that is not a whole number shows the second message and keeps 5.
        Drive(Sub() n.SetValue(link, "x"), Answer("OK", shown))
        Assert.Equal(5, a.NLoop)
        Assert.Equal({"The number of loops is used only when the animation loops: set Loop to True.", "The number of loops must be a whole number."}, shown)
        ' Two undos return NLoop to its starting value of 1.
        k.UndoClick()
        k.UndoClick()
        Assert.Equal(1, a.NLoop)
        Dim host As New GridHost With {.Inst = p}
        ' The LinkLoop editor opens FormBranch. The delay box is validated explicitly before OK,
        ' so its text is taken as the branch delay.
        Drive(Sub() Editor(p, "LinkLoop").EditValue(host, host, p.LinkLoop),
              [Step]("FormBranch", Sub(fb)
                                       Dim d As TextBox = Ctl(Of TextBox)(Ctl(Of Object)(fb, "LmTabBranch1"), "txtDelay")
                                       d.Text = "2.5"
                                       Run(d, "OnValidating", New CancelEventArgs())
                                       Ctl(Of Button)(fb, "butOK").PerformClick()
                                   End Sub))
        Dim br As CLMBranch = Nothing
        ' The delay the form wrote lands on branch 1, and one undo sets it back to 0.
        a.GetBranch(1, br)
        Assert.Equal(2.5, CDbl(br.delay))
        k.UndoClick()
        Assert.Equal(0.0, CDbl(br.delay))
    End Sub

    ' ---- FormAnim, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    Private Shared Function NewAnim(ByVal k As CLMKernel) As CLMAnim
        ' Adds an object of kind "LMFLC" and fetches it back by the name that AddObject returns.
        Return CType(k.GetObjectFromName(k.AddObject("LMFLC")), CLMAnim)
    End Function

    <Fact>
    Public Sub Dialog_Video_OpensFilled_FileFromDiskAndLibrary_PreviewPlays_LoopCountChecked_OkWrites()
        Dim k As New CLMKernel()
        Dim a As CLMAnim = NewAnim(k)
        ' The file is made 14000 bytes long so that the size label reads "14 KB".
        Dim movie As String = TempFile("movie.avi", 14000)
        a.Filename = movie
        Dim other As String = TempFile("other.avi", 10)
        Dim libClip As String = TempFile("libmovie.avi", 10)
        Dim libFile As String = TempLib("Anims", "Library movie", libClip)
        Dim shown As String() = Nothing
        ' bad captures the Cancel flag from validating a loop count of "0".
        Dim bad As New CancelEventArgs()
        Dim guard As BoxGuard = Nothing
        Try
            ' ElementsModifyClick opens FormAnim for the object; each step then works that form or
            ' the dialog it has just opened, in the order listed.
            Drive(Sub() k.ElementsModifyClick(),
                  [Step]("FormAnim", Sub(f)
                                         Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAnim")
                                         ' The opening values are read here and checked after the
                                         ' form closes: file, size, download time, the video radio
                                         ' button and an image rate box that is disabled.
                                         shown = {Ctl(Of Control)(f, "txtFilename").Text, Ctl(Of Label)(f, "lblSizeWithCompression").Text, Ctl(Of Label)(f, "lblDownloadTime").Text,
                                                  CStr(Ctl(Of RadioButton)(f, "radAnimationVideo").Checked), CStr(Ctl(Of TextBox)(f, "txtImagesRate").Enabled)}
                                         Assert.EndsWith("(" & a.ObjectName & ")", f.Text)
                                         Dim play As Button = Ctl(Of Button)(f, "butPlay"), halt As Button = Ctl(Of Button)(f, "butStop")
                                         ' Play disables itself and enables Stop; Stop then
                                         ' enables Play again.
                                         play.PerformClick()
                                         Assert.True(halt.Enabled And Not play.Enabled)
                                         halt.PerformClick()
                                         Assert.True(play.Enabled)
                                         Ctl(Of CheckBox)(f, "chkAutoStart").Checked = False
                                         Ctl(Of CheckBox)(f, "chkControlBar").Checked = True
                                         Ctl(Of CheckBox)(f, "chkLoop").Checked = True
                                         Dim txt As TextBox = Ctl(Of TextBox)(f, "txtNLoop")
                                         Assert.True(txt.Enabled)
                                         txt.Text = "0"
                                         ' The validation is posted with BeginInvoke so that this
                                         ' step returns before the modal message box appears; the
                                         ' Answer step that follows presses its OK. The browse and
                                         ' library buttons below are pressed the same way.
                                         f.BeginInvoke(New Action(Sub() Run(f, "txtNLoop_Validating", txt, bad)))
                                     End Sub),
                  Answer("OK"),
                  [Step]("FormAnim", Sub(f) f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butFNSelUp").PerformClick()))),
                  [Step]("DialogForm", Sub(f) PickInDialog(f, other)),
                  [Step]("FormAnim", Sub(f)
                                         ' The file picked from disk reaches the object while the
                                         ' form is still open.
                                         Assert.Equal(other, a.Filename)
                                         f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "btnSelFromLib").PerformClick()))
                                     End Sub),
                  PickFromLib("FormSelectAnim", "Library movie"),
                  [Step]("FormAnim", Sub(f)
                                         Assert.Equal(libClip, Ctl(Of Control)(f, "txtFilename").Text)
                                         Dim txt As TextBox = Ctl(Of TextBox)(f, "txtNLoop")
                                         txt.Text = "12"
                                         ' "12" passes validation, so no message box follows this
                                         ' time.
                                         Run(f, "txtNLoop_Validating", txt, New CancelEventArgs())
                                         guard = New BoxGuard()
                                         Ctl(Of Button)(f, "ButOk").PerformClick()
                                     End Sub))
        Finally
            File.Delete(libFile)
        End Try
        guard.Dispose()
        ' 14000 bytes show as "14 KB", and video mode leaves the image rate box disabled.
        Assert.Equal({movie, "14 KB", "2 sec", "True", "False"}, shown)
        ' The loop count of "0" was refused by its validation.
        Assert.True(bad.Cancel)
        Assert.Equal(libClip, a.Filename)
        Assert.True(Not a.AutoStart And a.ControlBar And a.Loop)
        Assert.Equal(12, a.NLoop)
    End Sub

    <Fact>
    Public Sub Dialog_ImageSeries_ImagesAddedRemovedAndReorderedReachTheObject_SecondsPerImage_TabsAndHelp()
        Dim k As New CLMKernel()
        Dim a As CLMAnim = NewAnim(k)
        Dim imgA As String = Png("first.png", 20, 10), imgB As String = Png("second.png", 20, 10)
        Dim guard As BoxGuard = Nothing
        Dim sizes As String() = Nothing
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormAnim", Sub(f)
                                     Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAnim")
                                     ' Checking the series radio button writes to the object at
                                     ' once and enables the image rate box; Delete stays disabled
                                     ' while the list is empty.
                                     Ctl(Of RadioButton)(f, "radAnimSeries").Checked = True
                                     Assert.True(a.IsIAnim)
                                     Assert.True(Ctl(Of TextBox)(f, "txtImagesRate").Enabled)
                                     Assert.False(Ctl(Of Button)(f, "butDelImage").Enabled)
                                     ' Posted so that the file dialog it opens can be answered by
                                     ' the next step.
                                     f.BeginInvoke(New Action(Sub() Run(f, "butAddImage_Click", Nothing, EventArgs.Empty)))
                                 End Sub),
              [Step]("DialogForm", Sub(f) PickInDialog(f, imgA)),
              [Step]("FormAnim", Sub(f) f.BeginInvoke(New Action(Sub() Run(f, "butAddImage_Click", Nothing, EventArgs.Empty)))),
              [Step]("DialogForm", Sub(f) PickInDialog(f, imgB)),
              [Step]("FormAnim", Sub(f)
                                     Assert.Equal({imgA, imgB}, a.ListAnimFilenames)
                                     ' The size label and the object's width and height come from
                                     ' the added 20 x 10 pictures.
                                     sizes = {Ctl(Of Label)(f, "lblSize").Text, CStr(a.w), CStr(a.h)}
                                     Dim lb As ListBox = Ctl(Of ListBox)(f, "lbImages")
                                     ' The last image added is selected, so MoveUp and MoveDown
                                     ' swap it with its neighbour, and each swap reaches the
                                     ' object at once.
                                     Assert.Equal(1, lb.SelectedIndex)
                                     Ctl(Of Button)(f, "butMoveUp").PerformClick()
                                     Assert.Equal({imgB, imgA}, a.ListAnimFilenames)
                                     Ctl(Of Button)(f, "butMoveDown").PerformClick()
                                     Assert.Equal({imgA, imgB}, a.ListAnimFilenames)
                                     lb.SelectedIndex = 0
                                     ' Deleting the first image leaves only one, so neither move
                                     ' button stays enabled.
                                     Ctl(Of Button)(f, "butDelImage").PerformClick()
                                     Assert.Equal({imgB}, a.ListAnimFilenames)
                                     Assert.False(Ctl(Of Button)(f, "butMoveUp").Enabled Or Ctl(Of Button)(f, "butMoveDown").Enabled)
                                     Dim rate As TextBox = Ctl(Of TextBox)(f, "txtImagesRate")
                                     ' 0.25 seconds per image is stored as 1 / 0.25 = 4 frames per
                                     ' second.
                                     rate.Text = "0.25"
                                     Run(f, "txtImagesRate_Validating", rate, New CancelEventArgs())
                                     Dim tabs As TabControl = Ctl(Of TabControl)(f, "TabControl1")
                                     ' Help is pressed on every tab page so that each tab's help
                                     ' case runs.
                                     For Each tp As TabPage In tabs.TabPages
                                         tabs.SelectedTab = tp
                                         Ctl(Of Button)(f, "ButHelp").PerformClick()
                                     Next
                                     guard = New BoxGuard()
                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                 End Sub))
        guard.Dispose()
        Assert.Equal({"2 KB", "20", "10"}, sizes)
        Assert.True(a.IsIAnim)
        Assert.Equal({imgB}, a.ListAnimFilenames)
        Assert.Equal(4.0, a.FramesBySec)
    End Sub
End Class
