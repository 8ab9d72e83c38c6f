Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports LMWebCreatorButtonLibRes6
Imports Xunit

''' <summary>
''' Tests sharing this xUnit collection run one at a time, never in parallel.
''' </summary>
<Collection("P013Forms")>
Public Class ButtonLibTests
    ''' <summary>
    ''' Writes a library (Lib\p013test.lml beside the program, kind Buttons) holding one button: a raised picture,
    ''' and a pressed state made of a grey source with one blue mask; runs body; removes it again.
    ''' </summary>
    Private Shared Sub WithLibrary(ByVal body As Action)
        Dim app As String = New IO.FileInfo(Application.ExecutablePath).Directory.FullName
        Dim dir As String = IO.Path.Combine(app, "Lib", "p013test")
        Dim lml As String = IO.Path.Combine(app, "Lib", "p013test.lml")
        IO.Directory.CreateDirectory(dir)
        Try
            ' raise.bmp is 60 x 20 and mask.bmp is 50 x 20; the widths differ so the tests can
            ' tell which picture set the button's width.
            For Each n As String In {"raise", "mask"}
                Using b As New Bitmap(If(n = "raise", 60, 50), 20)
                    b.Save(IO.Path.Combine(dir, n & ".bmp"), Imaging.ImageFormat.Bmp)
                End Using
            Next
            ' The library lists two buttons; the second one points to a .lbt file that is never
            ' written.
            IO.File.WriteAllLines(lml, {"Description {", "Test buttons", "Buttons", "Removable", "}", "Buttons {", "Blue button", "NULL", "Lib\p013test\blue.lbt", "-", "Broken button", "NULL", "Lib\p013test\missing.lbt", "}"})
            ' The blue button has a raised picture and a pressed state with source "Value:128" and
            ' one mask coloured ARGB:FF0000FF.
            IO.File.WriteAllLines(IO.Path.Combine(dir, "blue.lbt"), {"Raise {", "Lib\p013test\raise.bmp", "}", "Press {", "Value:128", "MASKS {", "ARGB:FF0000FF Lib\p013test\mask.bmp", "}", "}"})
            body()
        Finally
            ' The library is removed in Finally even when body fails.
            IO.File.Delete(lml)
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ''' <summary>Opens the grid's ButtonLibrary editor on a new button; act works the FormSelectButton it shows.</summary>
    Private Shared Function FromGrid(ByVal act As Action(Of FormSelectButton)) As CLMButton
        Dim nc As MelvaTor.NETComClass = Nothing
        ' NewButton returns the button and fills nc, passed by reference, with its grid object.
        Dim but As CLMButton = P013Ui.NewButton(New CLMKernel, nc)
        ' act is registered before the modal editor opens, and Check follows the editor once it
        ' returns.
        P013Ui.WhenShown(act)
        Call New MelvaTor.COpenLibrairieEditor().EditValue(New GridHost With {.Inst = nc}, Nothing, "")
        P013Ui.Check()
        Return but
    End Function

    Private Shared Sub Pick(ByVal f As FormSelectButton, ByVal text As String)
        ' Selects only the items whose text matches and clears the others, then confirms.
        For Each it As ListViewItem In P013Ui.Ctl(Of ListView)(f, "ListView").Items
            it.Selected = (it.Text = text)
        Next
        P013Ui.Ctl(Of Button)(f, "butOK").PerformClick()
    End Sub

    <Fact>
    Public Sub ButtonPickedFromTheLibraryIsLoadedIntoTheButton()
        Dim but As CLMButton = Nothing
        WithLibrary(Sub() but = FromGrid(Sub(f) Pick(f, "Blue button")))
        Dim src As String = "", col As String = ""
        ' Picking the blue entry loads it into the button, starting with a button style of 3.
        Assert.Equal(3, but.ButtonStyle)
        Assert.EndsWith("raise.bmp", but.FilenameBitmapNotPress)
        ' Index 1 is the pressed state, which keeps the source and mask colour from the .lbt file.
        but.GetMaskSource(1, src)
        Assert.Equal("Value:128", src)
        but.GetMask(1, 0, src, col)
        Assert.Equal("ARGB:FF0000FF", col)
        ' The width is 50, taken from the mask picture and not from the 60 pixels of the raised
        ' one.
        Assert.Equal(50, but.w)
        Assert.NotEqual("", but.GetBmpFilename(1))
    End Sub

    <Fact>
    Public Sub UnreadableLibraryEntryKeepsTheDialogOpen()
        Dim stillOpen As Boolean
        Dim but As CLMButton = Nothing
        WithLibrary(Sub() but = FromGrid(Sub(f)
                                             Pick(f, "Broken button")
                                             ' The broken entry leaves the form shown with no
                                             ' result, so the test cancels it itself.
                                             stillOpen = f.Visible AndAlso f.DialogResult = DialogResult.None
                                             P013Ui.Ctl(Of Button)(f, "butCancel").PerformClick()
                                         End Sub))
        Assert.True(stillOpen)
        ' Nothing was loaded, so the button still has no raised picture.
        Assert.True(String.IsNullOrEmpty(but.FilenameBitmapNotPress))
    End Sub

    <Fact>
    Public Sub NewLibraryButtonIsMadeAndLoadedIntoTheButton()
        Dim but As CLMButton = FromGrid(Sub(f)
                                            ' The handler for the FormLibButton that New opens is
                                            ' registered before New is clicked.
                                            P013Ui.WhenShown(Of FormLibButton)(Sub(lb)
                                                                                   P013Ui.Ctl(Of UCButLibStandard)(lb, "UcButLibStdPressed").PrimaryColor = "FF0000"
                                                                                   P013Ui.Ctl(Of Button)(lb, "butOK").PerformClick()
                                                                               End Sub)
                                            P013Ui.Ctl(Of Button)(f, "butNew").PerformClick()
                                        End Sub)
        Dim src As String = "", col As String = ""
        but.GetMaskSource(1, src)
        but.GetMask(1, 0, src, col)
        ' A red primary colour gives the pressed mask ARGB:FFFF0000; state 0 gets grey B4B4B4, and
        ' the button becomes 75 x 23.
        Assert.Equal("ARGB:FFFF0000", col)
        Assert.EndsWith("S1_1_1.bmp", src.Replace("\", "/"))
        but.GetMask(0, 0, src, col)
        Assert.Equal("ARGB:FFB4B4B4", col)
        Assert.Equal(New Integer() {75, 23}, New Integer() {but.w, but.h})
    End Sub

    <Fact>
    Public Sub PictogramStatesTakeTheRaisedIconWhenAsked()
        ' A unique temp folder acts as the program folder and holds two 8 x 8 icons.
        Dim app As String = IO.Path.Combine(IO.Path.GetTempPath(), "p013lib" & Guid.NewGuid().ToString("N")) & "/"
        IO.Directory.CreateDirectory(app & "Lib/Materials/Buttons/Icons")
        For Each n As String In {"Arrow", "Home"}
            Using b As New Bitmap(8, 8)
                b.Save(app & "Lib/Materials/Buttons/Icons/" & n & ".bmp", Imaging.ImageFormat.Bmp)
            End Using
        Next
        Dim f As New FormLibButton(New CLMKernel, app)
        P013Ui.WhenShown(Of FormLibButton)(Sub(lb)
                                               P013Ui.Ctl(Of RadioButton)(lb, "radPicto").Checked = True
                                               Assert.False(P013Ui.Ctl(Of Panel)(lb, "panStandard").Visible)
                                               ' The pressed state is set to use the raised icon,
                                               ' and the raised state picks the icon at index 1.
                                               P013Ui.Ctl(Of UCButLibPicto)(lb, "UcButLibPictoPressed").chkUseRaised.Checked = True
                                               P013Ui.Ctl(Of UCButLibPicto)(lb, "UcButLibPictoRaised").cboIcon.SelectedIndex = 1
                                               P013Ui.Ctl(Of Button)(lb, "butOK").PerformClick()
                                           End Sub)
        Assert.Equal(DialogResult.OK, f.ShowDialog())
        P013Ui.Check()
        ' The folder is deleted before the asserts, which only compare file names.
        IO.Directory.Delete(app, True)
        ' Pressed mask 2 takes Home, the raised icon chosen above, while the Over state keeps
        ' Arrow.
        Assert.EndsWith("Pictogram\P1_1.bmp", CType(f.Bouton.Press.Masks(1), Mask).Filename)
        Assert.EndsWith("Icons\Home.bmp", CType(f.Bouton.Press.Masks(2), Mask).Filename)
        Assert.EndsWith("Icons\Arrow.bmp", CType(f.Bouton.Over.Masks(2), Mask).Filename)
    End Sub
End Class
