Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports System.Windows.Forms.Design
Imports Xunit

<Collection("P013Forms")>
Public Class MelvaTorTests
    ''' <summary>
    ''' A fresh kernel per instance; xUnit builds a new instance of the class for each fact, so no
    ''' test sees another's button or undo history.
    ''' </summary>
    Private m_kernel As New CLMKernel
    ''' <summary>
    ''' Nothing in this class assigns this field except the constructor's call to P013Ui.NewButton,
    ''' and every test reads it from there.
    ''' </summary>
    Private m_nc As MelvaTor.NETComClass
    Private m_but As CLMButton

    ''' <summary>
    ''' Builds the button the tests edit, through the same grid wrapper the tests drive.
    ''' </summary>
    Public Sub New()
        m_but = P013Ui.NewButton(m_kernel, m_nc)
    End Sub

    ''' <summary>Opens the button's dialog as the program does (the engine calls the personality's ModifyDialog).</summary>
    Private Sub Dialog(ByVal act As Action(Of MelvaTor.FormButton))
        ' Registered before the click because ElementsModifyClick is what opens the dialog, so the
        ' action must already be waiting when the form appears.
        P013Ui.WhenShown(act)
        m_kernel.ElementsModifyClick()
        ' Called once the modify call has returned, after the registered action has been given its
        ' chance to run.
        P013Ui.Check()
    End Sub

    Private Shared Sub OK(ByVal f As Form)
        ' The button is found by its name "ButOk", spelled with this casing on this dialog.
        P013Ui.Ctl(Of Button)(f, "ButOk").PerformClick()
    End Sub

    <Fact>
    Public Sub GridTypeKeepsImagesOnlyForBitmapAndIsUndone()
        ' Giving the unpressed state an image is what puts the button in style 3, as the next
        ' assert checks.
        m_nc.ImageUnPress = P013Ui.TempBmp(20, 10, Color.Red)
        Assert.Equal(3, m_but.ButtonStyle)
        ' Begin and end bracket the type change so that it and the image removal it causes become
        ' one undo step.
        m_kernel.UndoPropertyMarkBegin()
        m_nc.Type = m_nc.m_TypeChoice(1)
        m_kernel.UndoPropertyMarkEnd()
        ' Type "2D" is choice 1 and maps to style 1; leaving the bitmap style also clears the
        ' unpressed image filename.
        Assert.Equal(1, m_but.ButtonStyle)
        Assert.Equal("", m_but.FilenameBitmapNotPress)
        Assert.Equal("2D", m_nc.Type)
        ' A single undo restores both the style and the image, which shows they were recorded
        ' together.
        m_kernel.UndoClick()
        Assert.Equal(3, m_but.ButtonStyle)
        Assert.NotEqual("", m_but.FilenameBitmapNotPress)
    End Sub

    <Fact>
    Public Sub SingleStateButtonCannotStartPressed()
        ' Pressed-on-start is accepted only while the button has two states.
        m_nc.P2States = True
        m_nc.InitialyPressed = True
        Assert.True(m_but.IsPressOnStart)
        ' Dropping to one state clears the pressed-on-start flag.
        m_nc.P2States = False
        Assert.False(m_but.IsPressOnStart)
        ' Once the button has one state, a later attempt to start it pressed is refused.
        m_nc.InitialyPressed = True
        Assert.False(m_nc.InitialyPressed)
    End Sub

    <Fact>
    Public Sub Grid2DLooksAndSameAsRaised()
        m_nc.But2DRaised.BGColor = "ARGB:FF112233"
        m_nc.But2DRaised.FrameColorInvisible = True
        ' "3" is taken and the non-numeric "abc" that follows is ignored, so the raised frame
        ' stays at 3.
        m_nc.But2DRaised.FrameThickness = "3"
        m_nc.But2DRaised.FrameThickness = "abc"
        ' A negative thickness is stored as 0, not rejected.
        m_nc.But2DOver.FrameThickness = "-2"
        Assert.Equal(3, m_but.FrameWidthRaised)
        Assert.Equal(0, m_but.FrameWidthOver)
        ' Same2DStyle copies the raised look onto the pressed state: background, invisible frame
        ' and width 3 all come across.
        m_nc.But2DPressed.Same2DStyle = True
        Assert.Equal("ARGB:FF112233", m_but.BgGColorPressedStr)
        Assert.True(m_but.FrameColorInvisiblePressed)
        Assert.Equal(3, m_but.FrameWidthPressed)
    End Sub

    <Fact>
    Public Sub GridLabelsPerStateAndSameAsUp()
        m_nc.LabelUp.Texte = "Go"
        m_nc.LabelUp.Style = m_nc.m_StyleChoice(2)
        m_nc.LabelUp.Position = 4
        ' Both Same flags make the pressed label follow the up label, so text, style 2 and
        ' position 4 are read back from the up label's values.
        m_nc.LabelDn.SameTexte = True
        m_nc.LabelDn.SamePositionStyle = True
        Assert.Equal("Go", m_but.TexteDn)
        Assert.Equal(2, m_but.TexteDnStyle)
        Assert.Equal(4, m_but.TexteDnPosition)
        Assert.Equal(1, m_but.TexteDnOffsetX)
        m_nc.LabelOver.Texte = "Over"
        m_nc.LabelOver.Style = m_nc.m_StyleChoice(2)
        ' An unknown style name is ignored and leaves the earlier choice, style 2, in place.
        m_nc.LabelOver.Style = "unknown"
        Assert.Equal("Over", m_but.TexteOver)
        Assert.Equal(2, m_but.TexteOverStyle)
    End Sub

    <Fact>
    Public Sub GridMaskColourIsChosenAndRegenerated()
        ' Style 3 makes the mask and its bitmap apply.
        m_but.ButtonStyle = 3
        m_but.SetMaskSource(0, "Value:128")
        ' The mask starts as a white 30x12 bitmap coloured red; the editor below is meant to
        ' replace that colour.
        m_but.AddMask(0, P013Ui.TempBmp(30, 12, Color.White), "ARGB:FFFF0000")
        ' The chooser's handler sets green and presses OK, standing in for the user.
        P013Ui.WhenShown(Of MellaRex.UCClolorChooser)(Sub(f)
                                                          f.UcLibColorCombo1.Couleur = "ARGB:FF00FF00"
                                                          P013Ui.Ctl(Of Button)(f, "butOK").PerformClick()
                                                      End Sub)
        ' GridHost is both the context and the service provider, and OnShow really shows the form
        ' modally so the handler registered above runs.
        Dim host As New GridHost With {.Inst = m_nc, .OnShow = Function(f) f.ShowDialog()}
        Call New MelvaTor.CChooseColorUnPressEditor().EditValue(host, host, "")
        P013Ui.Check()
        Dim src As String = "", col As String = ""
        ' Index 0, mask 0; the source and colour are written into the two variables passed in.
        m_but.GetMask(0, 0, src, col)
        Assert.Equal("ARGB:FF00FF00", col)
        ' The mask bitmap was regenerated with the new colour: a pixel inside it is close to pure
        ' green, with 10 levels of slack per channel.
        Using b As New Bitmap(m_but.GetBmpFilename(0))
            Dim c As Color = b.GetPixel(5, 5)
            Assert.True(c.R < 10 AndAlso c.G > 245 AndAlso c.B < 10, c.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub GridLink2StateIsEditedInFormBranchAndUndone()
        ' The two-state link exists only while the button has two states.
        m_nc.P2States = True
        P013Ui.WhenShown(Of MellaRex.FormBranch)(Sub(f)
                                                     Dim d As TextBox = P013Ui.Ctl(Of TextBox)(f, "txtDelay")
                                                     d.Text = "2.5"
                                                     ' Setting Text alone does not commit the delay, so
                                                     ' the validating handler is raised the way a focus
                                                     ' change would raise it.
                                                     P013Ui.Raise(d, "OnValidating", New System.ComponentModel.CancelEventArgs)
                                                     P013Ui.Ctl(Of Button)(f, "butOK").PerformClick()
                                                 End Sub)
        m_kernel.UndoPropertyMarkBegin()
        ' The link editor opens FormBranch on the current two-state link, with undo marking begun
        ' just before.
        Call New MelvaTor.CLinkEditor2State().EditValue(New GridHost With {.Inst = m_nc}, Nothing, m_nc.Link2State)
        P013Ui.Check()
        Assert.Equal(2.5, CDbl(m_nc.Link2State.branch.delay))
        ' Undo takes the delay back to 0.
        m_kernel.UndoClick()
        Assert.Equal(0.0, CDbl(m_nc.Link2State.branch.delay))
    End Sub

    <Fact>
    Public Sub DialogSetsTypeStatesAndLabels()
        Dialog(Sub(f)
                   ' 3D maps to style 2, two states are switched on and the pressed label stops
                   ' reusing the raised text.
                   P013Ui.Ctl(Of RadioButton)(f, "rad3D").Checked = True
                   P013Ui.Ctl(Of CheckBox)(f, "chk2state").Checked = True
                   P013Ui.Ctl(Of TextBox)(f, "txtRaised").Text = "Up"
                   ' Embossed on the raised label gives text style 2.
                   P013Ui.Ctl(Of RadioButton)(f, "radEmbossedRaised").Checked = True
                   P013Ui.Ctl(Of CheckBox)(f, "PressCheckUseRaisedText").Checked = False
                   P013Ui.Ctl(Of TextBox)(f, "txtPressed").Text = "Down"
                   OK(f)
               End Sub)
        Assert.Equal(2, m_but.ButtonStyle)
        Assert.True(m_but.Is2States)
        Assert.Equal("Up", m_but.TexteUp)
        Assert.Equal(2, m_but.TexteUpStyle)
        Assert.Equal("Down", m_but.TexteDn)
    End Sub

    <Fact>
    Public Sub DialogConfigureRotatesThePicture()
        m_but.ButtonStyle = 3
        ' A 40x20 blue picture, so a quarter turn can be seen in the width.
        m_but.FilenameBitmapNotPress = P013Ui.TempBmp(40, 20, Color.Blue)
        Dialog(Sub(f)
                   ' Registered inside the dialog's action because FormImageSetup opens only when
                   ' butConfigure is clicked.
                   P013Ui.WhenShown(Of LMImageSetup.FormImageSetup)(Sub(s)
                                                                        P013Ui.Ctl(Of Button)(s, "butRotate").PerformClick()
                                                                        P013Ui.Ctl(Of Button)(s, "butOK").PerformClick()
                                                                    End Sub)
                   P013Ui.Ctl(Of Button)(f, "butConfigure").PerformClick()
                   OK(f)
               End Sub)
        ' One rotate press gives 90 degrees on image 0, and the button's width becomes the
        ' picture's 20-pixel height.
        Assert.Equal(90, m_but.GetRotation(0))
        Assert.Equal(20, m_but.w)
    End Sub

    <Fact>
    Public Sub DialogSelectsANewLibraryButton()
        Dialog(Sub(f)
                   ' Nested handlers: FormSelectButton's butNew opens FormLibButton, whose OK
                   ' accepts the new library button.
                   P013Ui.WhenShown(Of LMWebCreatorButtonLibRes6.FormSelectButton)(Sub(s)
                                                                                       P013Ui.WhenShown(Of LMWebCreatorButtonLibRes6.FormLibButton)(Sub(lb) P013Ui.Ctl(Of Button)(lb, "butOK").PerformClick())
                                                                                       P013Ui.Ctl(Of Button)(s, "butNew").PerformClick()
                                                                                   End Sub)
                   P013Ui.Ctl(Of Button)(f, "btnSelFromLib").PerformClick()
                   OK(f)
               End Sub)
        Dim n As Integer
        ' The count for image 2 is written into n; choosing a library button gives it one mask and
        ' a bitmap file.
        m_but.GetNMasks(2, n)
        Assert.Equal(3, m_but.ButtonStyle)
        Assert.Equal(1, n)
        Assert.NotEqual("", m_but.GetBmpFilename(2))
    End Sub
    <Fact>
    Public Sub Dialog2DLookPositionAndShowPressed()
        Dialog(Sub(f)
                   P013Ui.Ctl(Of RadioButton)(f, "rad2D").Checked = True
                   Dim uc As Control = P013Ui.Ctl(Of Control)(f, "UC2DRaised")
                   P013Ui.Ctl(Of TextBox)(uc, "txtEpaisseur").Text = "4"
                   P013Ui.Ctl(Of CheckBox)(uc, "chkTransFond").Checked = True
                   Dim tp As Control = P013Ui.Ctl(Of Control)(f, "LmTextPosRaised")
                   ' A left click at five sixths of the width and mid height on the raised
                   ' text-position control picks position 3.
                   P013Ui.Raise(tp, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, tp.Width * 5 \ 6, tp.Height \ 2, 0))
                   P013Ui.Ctl(Of CheckBox)(f, "chkShowPressed").Checked = True
                   OK(f)
               End Sub)
        Dim br As CLMBranch = Nothing
        ' The branch for index 0 is written into br; chkShowPressed is saved on it as IsShowStamp.
        m_but.GetBranch(0, br)
        Assert.Equal(1, m_but.ButtonStyle)
        Assert.Equal(4, m_but.FrameWidthRaised)
        Assert.True(m_but.BgGColorInvisibleRaised)
        ' Position 3 is the place chosen by the mouse-down on LmTextPosRaised.
        Assert.Equal(3, m_but.TexteUpPosition)
        Assert.True(br.IsShowStamp)
    End Sub
End Class
