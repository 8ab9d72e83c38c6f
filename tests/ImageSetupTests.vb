Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports LMImageSetup
Imports Xunit

''' <summary>Drives the parts' modal dialogs from a timer, as a user would (no window manager under xvfb).</summary>
Friend NotInheritable Class P013Ui
    ''' <summary>
    ''' Holds the exception caught on a timer tick inside a dialog, so Check can rethrow it on the
    ''' test's side once the modal call has returned. Every WhenShown writes to this one field.
    ''' </summary>
    Private Shared m_failure As Exception

    Public Shared Function Ctl(Of T As Control)(ByVal parent As Control, ByVal name As String) As T
        ' Find searches nested controls too, and the first match is used. With no match, indexing
        ' the empty result throws, and a control of another type fails the cast.
        Return CType(parent.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>Runs act on the next shown form of type T (activated first, as a window manager would).</summary>
    Public Shared Sub WhenShown(Of T As Form)(ByVal act As Action(Of T))
        ' A Windows Forms timer ticks through the message loop that a modal dialog keeps running,
        ' which is how act gets to run while ShowDialog is blocking. At 200 ticks of 50 ms it
        ' gives up after about ten seconds.
        Dim tm As New Timer With {.Interval = 50}
        Dim ticks As Integer = 0
        AddHandler tm.Tick, Sub()
                                ticks += 1
                                If ticks > 200 Then tm.Stop() : Return
                                ' The first visible open form of type T is taken; hidden forms of
                                ' that type are passed over.
                                For Each f As Form In Application.OpenForms
                                    If TypeOf f Is T AndAlso f.Visible Then
                                        ' Stopping before act runs keeps the timer from firing
                                        ' again while act opens or closes forms.
                                        tm.Stop()
                                        Try
                                            Raise(f, "OnActivated", EventArgs.Empty)
                                            act(CType(f, T))
                                        Catch ex As Exception
                                            m_failure = ex
                                            f.DialogResult = DialogResult.Abort
                                        End Try
                                        ' Each call handles one form only; a later dialog needs
                                        ' its own WhenShown.
                                        Return
                                    End If
                                Next
                            End Sub
        tm.Start()
    End Sub

    ''' <summary>Rethrows what failed inside a dialog.</summary>
    Public Shared Sub Check()
        ' Clearing the field before throwing keeps one failure from being reported again by a
        ' later Check.
        Dim ex As Exception = m_failure
        m_failure = Nothing
        If ex IsNot Nothing Then Throw New Exception("In dialog: " & ex.ToString())
    End Sub

    Public Shared Sub Raise(ByVal c As Control, ByVal method As String, ByVal e As EventArgs)
        ' The protected handler is looked up by name and by the exact run-time type of e. So e
        ' must not be Nothing, and an OnMouseDown call needs MouseEventArgs.
        c.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, New Type() {e.GetType()}, Nothing).Invoke(c, New Object() {e})
    End Sub

    Public Shared Sub Drag(ByVal c As Control, ByVal x1 As Integer, ByVal y1 As Integer, ByVal x2 As Integer, ByVal y2 As Integer)
        ' Press at the start point, one move to the end point, and release there, all with the
        ' left button, so the control sees a drag from (x1,y1) to (x2,y2).
        Raise(c, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x1, y1, 0))
        Raise(c, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, x2, y2, 0))
        Raise(c, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, x2, y2, 0))
    End Sub

    ''' <summary>A button object made by the engine stand-in and its grid personality, as the program joins them.</summary>
    Public Shared Function NewButton(ByVal kernel As CLMKernel, ByRef nc As MelvaTor.NETComClass) As CLMButton
        ' The kernel names the new object. Its property object is fetched by that name, handed
        ' back through nc, and bound by Init to the kernel and a fresh grid.
        Dim name As String = kernel.AddObject("LMBUT")
        Dim p As Object = Nothing
        kernel.GetObjectPropertiesFromName(name, p)
        nc = CType(p, MelvaTor.NETComClass)
        nc.Init(kernel, New PropertyGrid)
        Return CType(kernel.GetObjectFromName(name), CLMButton)
    End Function

    Public Shared Function TempBmp(ByVal w As Integer, ByVal h As Integer, ByVal c As Color) As String
        ' A new GUID in each name keeps files from separate calls apart. The bitmap is filled with
        ' one colour and saved as BMP.
        Dim f As String = IO.Path.Combine(IO.Path.GetTempPath(), "p013_" & Guid.NewGuid().ToString("N") & ".bmp")
        Using b As New Bitmap(w, h)
            Using g As Graphics = Graphics.FromImage(b)
                g.Clear(c)
            End Using
            b.Save(f, Imaging.ImageFormat.Bmp)
        End Using
        Return f
    End Function
End Class

''' <summary>
''' Tests sharing this xUnit collection run one after another, which matters because the failure
''' field and the scan of open forms are shared.
''' </summary>
<Collection("P013Forms")>
Public Class ImageSetupTests
    ''' <summary>
    ''' A picture button (40 x 20 raised picture, and a pressed one when asked) set up through the grid's Configure
    ''' (MelvaTor.CSettingEditor), act working the FormImageSetup that it opens.
    ''' </summary>
    Private Shared Function Configure(ByVal act As Action(Of FormImageSetup), Optional ByVal pressed As Boolean = False) As CLMButton
        Dim nc As MelvaTor.NETComClass = Nothing
        Dim but As CLMButton = P013Ui.NewButton(New CLMKernel, nc)
        but.ButtonStyle = 3
        but.FilenameBitmapNotPress = P013Ui.TempBmp(40, 20, Color.FromArgb(10, 20, 30))
        If pressed Then but.FilenameBitmapPress = P013Ui.TempBmp(30, 30, Color.White)
        ' WhenShown has to be armed before EditValue, since EditValue blocks in the modal
        ' FormImageSetup until act closes it.
        P013Ui.WhenShown(act)
        ' The settings editor is reached through a host whose Inst is the button's property
        ' object; both other arguments are Nothing.
        Call New MelvaTor.CSettingEditor().EditValue(New GridHost With {.Inst = nc}, Nothing, Nothing)
        ' Assertions that failed inside act surface here.
        P013Ui.Check()
        Return but
    End Function

    Private Shared Sub OK(ByVal f As Form)
        P013Ui.Ctl(Of Button)(f, "butOK").PerformClick()
    End Sub

    Private Shared Function Crop(ByVal but As CLMButton, ByVal state As Integer) As String
        ' Right and bottom are inclusive, so the whole 40 x 20 picture reads "0,0,39,19".
        Dim l, t, r, b As Integer
        but.GetCropRgn(state, l, t, r, b)
        Return l & "," & t & "," & r & "," & b
    End Function

    <Fact>
    Public Sub RotateTurnsThePictureAndItsCrop()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of Button)(f, "butRotate").PerformClick()
                                             OK(f)
                                         End Sub)
        ' A quarter turn swaps the sides, so the crop covers the 20 x 40 result (right 19, bottom
        ' 39) and the width becomes 20.
        Assert.Equal(90, but.GetRotation(0))
        Assert.Equal("0,0,19,39", Crop(but, 0))
        Assert.Equal(20, but.w)
    End Sub

    <Fact>
    Public Sub FlipsAreApplied()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of CheckBox)(f, "chkHorizontalFlip").Checked = True
                                             P013Ui.Ctl(Of CheckBox)(f, "chkVerticalFlip").Checked = True
                                             OK(f)
                                         End Sub)
        Assert.True(but.GetFlipHorz(0))
        Assert.True(but.GetFlipVert(0))
    End Sub

    <Fact>
    Public Sub CropTypedIsApplied()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of TextBox)(f, "txtLeft").Text = "5"
                                             P013Ui.Ctl(Of TextBox)(f, "txtTop").Text = "-3"
                                             P013Ui.Ctl(Of TextBox)(f, "txtWidth").Text = "10"
                                             P013Ui.Ctl(Of TextBox)(f, "txtHeight").Text = "6"
                                             OK(f)
                                         End Sub)
        ' Top -3 is raised to 0. Left 5 with width 10 ends at column 5 + 10 - 1 = 14, and top 0
        ' with height 6 ends at row 5.
        Assert.Equal("5,0,14,5", Crop(but, 0))
        Assert.Equal(10, but.w)
    End Sub

    <Fact>
    Public Sub CropDraggedOnThePreviewIsApplied()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of CheckBox)(f, "chkCropSelect").Checked = True
                                             ' The drag runs from bottom right (30,15) to top left
                                             ' (3,4). The crop comes out ordered as 3,4,30,15, and
                                             ' the select box unticks itself after the drag.
                                             P013Ui.Drag(P013Ui.Ctl(Of Panel)(f, "panImage1"), 30, 15, 3, 4)
                                             Assert.False(P013Ui.Ctl(Of CheckBox)(f, "chkCropSelect").Checked)
                                             OK(f)
                                         End Sub)
        Assert.Equal("3,4,30,15", Crop(but, 0))
    End Sub

    <Fact>
    Public Sub TransparencyTypedIsClampedAndApplied()
        Dim r, g, b As Integer, inv As Boolean
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of CheckBox)(f, "chkTransActive").Checked = True
                                             P013Ui.Ctl(Of TextBox)(f, "txtRed").Text = "300"
                                             P013Ui.Ctl(Of TextBox)(f, "txtGreen").Text = "7"
                                             P013Ui.Ctl(Of TextBox)(f, "txtBlue").Text = "x"
                                             OK(f)
                                         End Sub)
        but.GetTransColor(0, r, g, b, inv)
        Assert.True(inv)
        ' Red 300 is capped at 255, green 7 is kept, and the non-numeric blue becomes 0.
        Assert.Equal({255, 7, 0}, {r, g, b})
    End Sub

    <Fact>
    Public Sub TransparencyPickedOnThePreviewTakesThePixelColour()
        Dim r, g, b As Integer, inv As Boolean
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of CheckBox)(f, "chkTransSelect").Checked = True
                                             ' A release alone at (2,2) picks the colour.
                                             ' Configure filled the picture with (10,20,30), so
                                             ' that is what is read back.
                                             P013Ui.Raise(P013Ui.Ctl(Of Panel)(f, "panImage1"), "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 2, 2, 0))
                                             OK(f)
                                         End Sub)
        but.GetTransColor(0, r, g, b, inv)
        Assert.True(inv)
        Assert.Equal({10, 20, 30}, {r, g, b})
    End Sub

    <Fact>
    Public Sub ApplyAllCopiesCropAndTransparencyToEveryPicture()
        Dim r, g, b As Integer, inv As Boolean
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of TextBox)(f, "txtLeft").Text = "2"
                                             P013Ui.Ctl(Of TextBox)(f, "txtWidth").Text = "8"
                                             P013Ui.Ctl(Of Button)(f, "butCropApplyAll").PerformClick()
                                             P013Ui.Ctl(Of CheckBox)(f, "chkTransActive").Checked = True
                                             P013Ui.Ctl(Of TextBox)(f, "txtRed").Text = "40"
                                             P013Ui.Ctl(Of Button)(f, "butTransApplyAll").PerformClick()
                                             OK(f)
                                         End Sub, True)
        ' The pressed picture (index 1) gets the copied crop. Left 2 with width 8 ends at 9, and
        ' the height of 20 from the first picture ends at 19, though this picture is 30 high.
        Assert.Equal("2,0,9,19", Crop(but, 1))
        but.GetTransColor(1, r, g, b, inv)
        Assert.True(inv)
        Assert.Equal(40, r)
        ' A crop wider than the smaller pressed picture (30 x 30) ends at its last column.
        but = Configure(Sub(f)
                            P013Ui.Ctl(Of TextBox)(f, "txtLeft").Text = "2"
                            P013Ui.Ctl(Of TextBox)(f, "txtWidth").Text = "38"
                            P013Ui.Ctl(Of Button)(f, "butCropApplyAll").PerformClick()
                            OK(f)
                        End Sub, True)
        Assert.Equal("2,0,29,19", Crop(but, 1))
    End Sub

    <Fact>
    Public Sub SelectionWhoseLaterButtonHasMorePicturesIsConfigured()
        Dim kernel As New CLMKernel
        Dim nc1 As MelvaTor.NETComClass = Nothing, nc2 As MelvaTor.NETComClass = Nothing
        Dim but1 As CLMButton = P013Ui.NewButton(kernel, nc1)
        Dim but2 As CLMButton = P013Ui.NewButton(kernel, nc2)
        but1.ButtonStyle = 3
        but1.FilenameBitmapNotPress = P013Ui.TempBmp(40, 20, Color.Red)
        but2.ButtonStyle = 3
        but2.FilenameBitmapNotPress = P013Ui.TempBmp(40, 20, Color.Red)
        but2.FilenameBitmapPress = P013Ui.TempBmp(30, 30, Color.White)
        P013Ui.WhenShown(Of FormImageSetup)(Sub(f)
                                                P013Ui.Ctl(Of Button)(f, "butRotate").PerformClick()
                                                OK(f)
                                            End Sub)
        ' Inst holds both property objects, so one dialog configures the whole selection. The
        ' second button has a pressed picture and the first has not.
        Call New MelvaTor.CSettingEditor().EditValue(New GridHost With {.Inst = New Object() {nc1, nc2}}, Nothing, Nothing)
        P013Ui.Check()
        Assert.Equal(90, but1.GetRotation(0))
        Assert.Equal(90, but2.GetRotation(0))
    End Sub

    <Fact>
    Public Sub ResetCropTakesTheWholePicture()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of TextBox)(f, "txtLeft").Text = "5"
                                             P013Ui.Ctl(Of TextBox)(f, "txtHeight").Text = "3"
                                             P013Ui.Ctl(Of Button)(f, "butCropReset").PerformClick()
                                             OK(f)
                                         End Sub)
        ' Reset drops the typed left 5 and height 3 and returns to the full 40 x 20 picture.
        Assert.Equal("0,0,39,19", Crop(but, 0))
    End Sub

    <Fact>
    Public Sub HalfTurnWithBothFlipsIsStoredAsNoChange()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of Button)(f, "butRotate").PerformClick()
                                             P013Ui.Ctl(Of Button)(f, "butRotate").PerformClick()
                                             P013Ui.Ctl(Of CheckBox)(f, "chkHorizontalFlip").Checked = True
                                             P013Ui.Ctl(Of CheckBox)(f, "chkVerticalFlip").Checked = True
                                             OK(f)
                                         End Sub)
        ' Two quarter turns make a half turn, and a half turn equals a horizontal plus a vertical
        ' flip. The four changes cancel, so nothing is stored.
        Assert.Equal(0, but.GetRotation(0))
        Assert.False(but.GetFlipHorz(0))
        Assert.False(but.GetFlipVert(0))
    End Sub

    <Fact>
    Public Sub CancelLeavesTheButtonAsItWas()
        Dim but As CLMButton = Configure(Sub(f)
                                             P013Ui.Ctl(Of Button)(f, "butRotate").PerformClick()
                                             P013Ui.Ctl(Of Button)(f, "butCancel").PerformClick()
                                         End Sub)
        ' The rotation made before Cancel is discarded.
        Assert.Equal(0, but.GetRotation(0))
    End Sub
End Class
