Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypMenuWRP6
Imports LMWebCreatorMenuRes6
Imports Xunit

''' <summary>
''' xUnit runs tests that share a collection name one after another, so these dialog tests do not
''' run in parallel with each other.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class MenuTests
    Private Shared Function Item(ByVal m As CLMMenu, ByVal i As Integer) As CLMMenuItem
        ' The menu hands back its item through the second argument, not through a return value.
        Dim it As CLMMenuItem = Nothing
        m.GetMenuItem(i, it)
        Return it
    End Function

    Private Shared Function Count(ByVal m As CLMMenu) As Integer
        Dim n As Integer
        ' The count is filled in through the argument.
        m.GetMenuItemsCount(n)
        Return n
    End Function

    Private Shared Function BoxText(ByVal m As Form) As String
        ' Reads the text the message-box form holds in its "msgbox_text" member.
        Return Ctl(Of String)(m, "msgbox_text")
    End Function

    ' FormItems (shown) on a menu, with n items added through its list, as the Items row shows it.
    Private Shared Function AddItems(ByVal m As CLMMenu, ByVal n As Integer) As FormItems
        Dim f As New FormItems()
        ' Init binds the form to the menu before it is shown, so the list works on that menu.
        f.Init(m)
        f.Show()
        For i As Integer = 1 To n
            ' Runs the list's Add click handler directly, without a mouse click, once per
            ' requested item.
            Run(List(f), "butAdd_Click", Nothing, EventArgs.Empty)
        Next
        Return f
    End Function

    Private Shared Function List(ByVal f As Form) As UCItems
        Return Ctl(Of UCItems)(f, "UcItems1")
    End Function

    Private Shared Function Edited(ByVal f As Form) As NETComClassMenuItem
        ' The list's property grid holds the item wrapper that the editor tests edit.
        Return Ctl(Of PropertyGrid)(List(f), "grdItem").SelectedObject
    End Function

    <Fact>
    Public Sub Grid_OwnRows_ChangeTheMenu_RecalcItsSize_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMMENU")
        Dim m As CLMMenu = p.m_object
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p)
        Dim host As New GridHost With {.Inst = p}
        ' The Frame row offers None, Simple and 3D in this order, which is also the order of
        ' frameStyle 0, 1 and 2 used below.
        Assert.Equal({"None", "Simple", "3D"}, props("Frame").Converter.GetStandardValues(host).Cast(Of String)().ToArray())
        Assert.Equal("Menu", props("Frame").Category)
        Assert.Equal("Simple", props("Frame").GetValue(p))
        ' 3D gives frameStyle 2 and sets the frame width to 2.
        props("Frame").SetValue(p, "3D")
        Assert.Equal(2, m.frameStyle)
        Assert.Equal(2, m.frameWidth)
        props("Orientation").SetValue(p, "Vertical")
        Assert.Equal(1, m.Orientation)
        Assert.Equal("Largest", props("DimItemsRoot").GetValue(p))
        ' Fixed root sizing makes DimRootWidth take effect.
        props("DimItemsRoot").SetValue(p, "Fixed")
        props("DimRootWidth").SetValue(p, "150")
        ' 154 is the 150 entered plus the 3D frame width of 2 on each side.
        Assert.Equal(154, m.w)
        props("AutoOpenRollOver").SetValue(p, False)
        Assert.Equal(0, m.autoOpenRollOver)
        ' Each SetValue is its own undo step, undone in reverse order: AutoOpenRollOver first,
        ' then the root width back to 100.
        k.UndoClick()
        Assert.Equal(1, m.autoOpenRollOver)
        k.UndoClick()
        Assert.Equal(100, m.widthRoot)
        ' Two more undos remove DimItemsRoot and then Orientation, leaving the menu horizontal
        ' again.
        k.UndoClick()
        k.UndoClick()
        Assert.Equal(0, m.Orientation)
        ' The last undo returns the frame to Simple with width 1.
        k.UndoClick()
        Assert.Equal(1, m.frameStyle)
        Assert.Equal(1, m.frameWidth)
    End Sub

    <Fact>
    Public Sub Grid_Vertical_DropsVariableSizing_SizesAndFrameRowsLockByStyle()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMMENU")
        Dim m As CLMMenu = p.m_object
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p)
        Dim host As New GridHost With {.Inst = p}
        Assert.Equal("Largest", p.DimItemsRoot)
        p.DimItemsRoot = "Variable"
        ' Variable is only offered for a horizontal menu; while it is set, the fixed root width
        ' row is read-only.
        Assert.Equal(CInt(LMSizingMode.LMSizingVariable), m.sizingRoot)
        Assert.True(props("DimRootWidth").IsReadOnly)
        ' Going vertical drops Variable sizing to Regular, shown as "Largest", and removes
        ' Variable from the choices.
        p.Orientation = "Vertical"
        Assert.Equal(CInt(LMSizingMode.LMSizingRegular), m.sizingRoot)
        Assert.Equal("Largest", p.DimItemsRoot)
        Assert.Equal({"Largest", "Fixed"}, props("DimItemsRoot").Converter.GetStandardValues(host).Cast(Of String)().ToArray())
        p.DimItemsRoot = "Fixed"
        Assert.False(props("DimRootWidth").IsReadOnly)
        Assert.False(props("FrameWidth").IsReadOnly)
        ' With no frame the width becomes 0 and both frame rows lock.
        p.Frame = "None"
        Assert.Equal(0, m.frameWidth)
        Assert.True(props("FrameWidth").IsReadOnly)
        Assert.True(props("FrameColor").IsReadOnly)
        ' Text that is not a number leaves the width unchanged.
        p.FrameWidth = "abc"
        Assert.Equal(0, m.frameWidth)
        ' A negative sub-menu offset is stored as 0.
        p.SubOffsetX = "-4"
        Assert.Equal(0, m.subOffsetX)
    End Sub

    <Fact>
    Public Sub Grid_Looks_RowsFollowTheStyle_RolloverLocksWithNormalLook_ThicknessRules()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMMENU")
        Dim m As CLMMenu = p.m_object
        ' Only rows marked browsable are kept, so the names are the ones the grid would show for
        ' the normal look.
        Dim normal As String() = TypeDescriptor.GetProperties(p.PropsNormal, {BrowsableAttribute.Yes}).Cast(Of PropertyDescriptor)().Select(Function(d) d.Name).ToArray()
        Assert.Contains("BGColor", normal)
        Assert.DoesNotContain("ImageFilename", normal)
        Assert.DoesNotContain("UseNormalLook", normal)
        ' A negative thickness becomes 0 and makes an undo step; the "abc" after it makes none, so
        ' the single undo brings back the original width of 1.
        p.PropsNormal.FrameThickness = "-3"
        Assert.Equal(0, m.PropsNormal.frameWidth)
        p.PropsNormal.FrameThickness = "abc"
        k.UndoClick()
        Assert.Equal(1, m.PropsNormal.frameWidth)
        ' Embossed is read back as text style 2.
        p.PropsNormal.Style = "Embossed"
        Assert.Equal(2, m.PropsNormal.GetTextStyle())
        p.PropsNormal.BGColor = "Color7"
        Assert.Equal("Color7", m.PropsNormal.BgColorStr)
        Dim over As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p.PropsOver)
        Assert.False(over("BGColor").IsReadOnly)
        ' With UseNormalLook set, the rollover rows repeat the normal look and become read-only;
        ' OffsetX stays editable.
        p.PropsOver.UseNormalLook = True
        Assert.True(m.UseNormalLook)
        Assert.True(over("BGColor").IsReadOnly)
        Assert.True(over("Font").IsReadOnly)
        p.PropsOver.OffsetX = "6"
        Assert.Equal(6, m.PropsOver.OffsetX)
        ' Set straight on the menu to see what a style change does to the normal image.
        m.PropsNormal.BmpFilename = "a.png"
        ' Image style keeps the normal image file; switching to 2D clears it.
        p.MenuStyle = "Image"
        Assert.Equal(1, m.Style)
        Assert.Equal("a.png", m.PropsNormal.BmpFilename)
        p.MenuStyle = "2D"
        Assert.Equal("", m.PropsNormal.BmpFilename)
    End Sub

    <Fact>
    Public Sub Grid_Items_EditsACopy_OkCopiesBackWithUndo_AndHidesTheRolloverObjects()
        Dim k As New CLMKernel()
        Dim txt As CLMObject = k.GetObjectFromName(k.AddObject("LMTXT"))
        ' A text object that starts hidden, the target of the rollover script below.
        txt.IsInitialyVisible = False
        Dim p As NETComClass = NewEdited(k, "LMMENU")
        Dim m As CLMMenu = p.m_object
        ' The script already holds a rollover function for the first item, so it refers to Text1.
        k.LMScript = "function Menu1_Item1_OnMouseEnter()" & vbCrLf & "{" & vbCrLf & "Text1.RollOver(true);" & vbCrLf & "}" & vbCrLf
        ' The items editor works on a copy: both adds are made while the real menu still has 0
        ' items.
        Drive(Sub() Call New CItemsEditor().EditValue(New GridHost With {.Inst = p}, Nothing, ""),
              [Step]("FormItems", Sub(f)
                                      Dim uc As UCItems = Ctl(Of UCItems)(f, "UcItems1")
                                      Ctl(Of Button)(uc, "butAdd").PerformClick()
                                      Ctl(Of Button)(uc, "butAdd").PerformClick()
                                      Assert.Equal(0, Count(m))
                                      Ctl(Of Button)(f, "ButOK").PerformClick()
                                  End Sub))
        ' OK copies the items back: names run Item1, Item2, and the caption defaults to the name.
        Assert.Equal(2, Count(m))
        Assert.Equal("Item1", Item(m, 0).LogicalName)
        Assert.Equal("Item2", Item(m, 1).CaptionNormal)
        ' After OK the text object named in the rollover script is not visible in edit view.
        Assert.False(txt.IsEditVisible)
        ' Copying the items back is one undo step.
        k.UndoClick()
        Assert.Equal(0, Count(m))
    End Sub

    <Fact>
    Public Sub Grid_Items_CancelRestoresTheScript_AndLeavesTheMenu()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMMENU")
        ' The script is changed while the dialog is open, then Cancel restores the saved script
        ' and discards the added item.
        k.LMScript = "function f()" & vbCrLf & "{" & vbCrLf & "}" & vbCrLf
        Drive(Sub() Call New CItemsEditor().EditValue(New GridHost With {.Inst = p}, Nothing, ""),
              [Step]("FormItems", Sub(f)
                                      Ctl(Of Button)(Ctl(Of UCItems)(f, "UcItems1"), "butAdd").PerformClick()
                                      k.LMScript = ""
                                      Ctl(Of Button)(f, "ButCancel").PerformClick()
                                  End Sub))
        Assert.Equal(0, Count(p.m_object))
        Assert.StartsWith("function f()", k.LMScript)
    End Sub

    <Fact>
    Public Sub Items_List_AddsDeletesAndMovesItems_NamesStayUnique()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        ' With three items added, the selection sits on the last one, index 2.
        Using f As FormItems = AddItems(m, 3)
            Dim uc As UCItems = List(f)
            Dim lst As ListBox = Ctl(Of ListBox)(uc, "lstItems")
            Dim names As Func(Of String()) = Function() Enumerable.Range(0, Count(m)).Select(Function(i) Item(m, i).LogicalName).ToArray()
            Assert.Equal(2, lst.SelectedIndex)
            ' Up swaps Item3 with the item above it and the selection follows to index 1.
            Run(uc, "butUp_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Item1", "Item3", "Item2"}, names())
            Assert.Equal(1, lst.SelectedIndex)
            lst.ClearSelected()
            lst.SelectedIndex = 0
            ' Deleting Item1 frees its name, so the next Add takes "Item1" again and it lands
            ' between Item3 and Item2.
            Run(uc, "butDelete_Click", Nothing, EventArgs.Empty)
            Run(uc, "butAdd_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Item3", "Item1", "Item2"}, names())
            ' Down moves the selected item to the end, and Down is then disabled.
            Run(uc, "butDown_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Item3", "Item2", "Item1"}, names())
            Assert.False(Ctl(Of Button)(uc, "butDown").Enabled)
            lst.ClearSelected()
            ' With two items selected, the grid edits both, and Up is disabled.
            lst.SetSelected(0, True)
            lst.SetSelected(2, True)
            Assert.Equal(2, Ctl(Of PropertyGrid)(uc, "grdItem").SelectedObjects.Length)
            Assert.False(Ctl(Of Button)(uc, "butUp").Enabled)
            ' Delete removes every selected item, leaving only Item2.
            Run(uc, "butDelete_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Item2"}, names())
        End Using
    End Sub

    <Fact>
    Public Sub ItemEditor_CaptionsOverrideLooksAndTooltip_WriteTheItem()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Using f As FormItems = AddItems(m, 1)
            Dim net As NETComClassMenuItem = Edited(f)
            Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(net)
            ' The grid shows the item's name with the menu name in front.
            Assert.Equal("Menu1_Item1", props("Name").GetValue(net))
            ' TextNormal and TextOver are written straight to the item's normal and rollover
            ' captions.
            props("TextNormal").SetValue(net, "Home")
            props("TextOver").SetValue(net, "Home!")
            Assert.Equal("Home", Item(m, 0).CaptionNormal)
            Assert.Equal("Home!", Item(m, 0).CaptionRollover)
            Dim host As New GridHost With {.Inst = net}
            ' The item's own look can be expanded in the grid only after Override is set.
            Assert.False(props("PropsNormal").Converter.GetPropertiesSupported(host))
            net.Override = True
            Assert.True(props("PropsNormal").Converter.GetPropertiesSupported(host))
            net.PropsNormal.BGColor = "Color7"
            ' A negative frame thickness on the item is stored as 0, as it is on the menu.
            net.PropsNormal.FrameThickness = "-2"
            net.PropsOver.Style = "Engraved"
            Assert.Equal("Color7", Item(m, 0).PropsNormal.BgColorStr)
            Assert.Equal(0, Item(m, 0).PropsNormal.frameWidth)
            Assert.Equal(0, Item(m, 0).PropsOver.Style)
            ' Setting the tooltip writes the message on the item's tooltip object.
            net.ToolTip = "Go home"
            Dim tip As CLMToolTip = Nothing
            Item(m, 0).GetToolTip(tip)
            Assert.Equal("Go home", tip.Message)
        End Using
    End Sub

    <Fact>
    Public Sub ItemEditor_RollOver_WritesTheItemsEnterAndLeaveFunctions()
        Dim k As New CLMKernel()
        k.AddObject("LMTXT")
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Using f As FormItems = AddItems(m, 1)
            Dim net As NETComClassMenuItem = Edited(f)
            Dim host As New GridHost With {.Inst = net}
            ' OnShow replaces showing the dialog: it ticks Text1 in the rollover list and reports
            ' OK.
            host.OnShow = Function(dlg)
                              Dim ro As MellaRex.UCRollOver = dlg
                              For i As Integer = 0 To ro.lbRollOver.Items.Count - 1
                                  If ro.lbRollOver.GetNameItem(i) = "Text1" Then ro.lbRollOver.SetItemChecked(i, True)
                              Next
                              dlg.DialogResult = DialogResult.OK
                              Return DialogResult.OK
                          End Function
            Call New CMenuItemRollOverEditor().EditValue(host, host, "")
            ' Ticking one object writes two functions for the item, one on enter with true and one
            ' on leave with false.
            Assert.Contains("function Menu1_Item1_OnMouseEnter()", k.LMScript)
            Assert.Contains("Text1.RollOver(true);", k.LMScript)
            Assert.Contains("function Menu1_Item1_OnMouseLeave()", k.LMScript)
            Assert.Contains("Text1.RollOver(false);", k.LMScript)
            ' The property reads back the ticked object's name.
            Assert.Equal("Text1", net.RollOver)
        End Using
    End Sub

    <Fact>
    Public Sub ItemEditor_EventAction_WritesTheItemsFunction()
        Dim k As New CLMKernel()
        k.AddObject("LMTXT")
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Using f As FormItems = AddItems(m, 1)
            Dim net As NETComClassMenuItem = Edited(f)
            Dim host As New GridHost With {.Inst = net}
            host.OnShow = Function(dlg)
                              Dim ea As MellaRex.UCEventAction2 = Ctl(Of MellaRex.UCEventAction2)(dlg, "UcEventAction21")
                              ' An item offers these three events only.
                              Assert.Equal({"Click", "Mouse enter", "Mouse leave"}, Ctl(Of ComboBox)(ea, "cbEAEvents").Items.Cast(Of String)().ToArray())
                              ' One entry, as the list would hold it, is added to become the
                              ' item's click handler.
                              ea.lbEventAction.Items.Add("OnClick : Text1.Hide()")
                              dlg.DialogResult = DialogResult.OK
                              Return DialogResult.OK
                          End Function
            Call New CMenuItemEventActionEditor().EditValue(host, host, "")
            ' The function name is built from the item's full name and the event.
            Assert.Contains("function Menu1_Item1_OnClick()", k.LMScript)
            Assert.Contains("Text1.Hide()", k.LMScript)
        End Using
    End Sub

    <Fact>
    Public Sub ItemEditor_Link_IsEditedInFormBranch_OkWritesTheItemsBranch()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Using f As FormItems = AddItems(m, 1)
            Dim net As NETComClassMenuItem = Edited(f)
            Drive(Sub() Call New CMenuItemLinkEditor().EditValue(New GridHost With {.Inst = net}, Nothing, net.Link),
                  [Step]("FormBranch", Sub(fb)
                                           ' The branch is edited through the tab's m_branch
                                           ' field; OK copies it onto the item's branch.
                                           Ctl(Of CLMBranch)(Ctl(Of Object)(fb, "LmTabBranch1"), "m_branch").LinkTo = "http://site.example/"
                                           Ctl(Of Button)(fb, "butOK").PerformClick()
                                       End Sub))
            Dim br As CLMBranch = Nothing
            Item(m, 0).GetBranch(br)
            Assert.Equal("http://site.example/", br.LinkTo)
        End Using
    End Sub

    <Fact>
    Public Sub Dialog_ShowsTheMenu_EditsIt_OkKeepsTheTemplate()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        m.MenuFilename = "main.mnu"
        Dim modified As Boolean
        ' Records that the kernel raised OnElementModified during the dialog.
        AddHandler k.OnElementModified, Sub() modified = True
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormMenu", Sub(f)
                                                                    ' The dialog title carries the object name in
                                                                    ' brackets.
                                                                    Assert.Equal("Menu (Menu1)", f.Text)
                                                                    Assert.Equal("main.mnu", Ctl(Of Control)(f, "txtFilename").Text)
                                                                    Assert.Equal("Menu1", Ctl(Of TextBox)(f, "txtName").Text)
                                                                    Assert.True(Ctl(Of RadioButton)(f, "radHorz").Checked)
                                                                    Assert.True(Ctl(Of RadioButton)(f, "radSimple").Checked)
                                                                    Ctl(Of TextBox)(f, "txtPosX").Text = "40"
                                                                    Ctl(Of RadioButton)(f, "radVert").Checked = True
                                                                    Ctl(Of RadioButton)(f, "rad3D").Checked = True
                                                                    Ctl(Of RadioButton)(f, "radSubFixed").Checked = True
                                                                    Ctl(Of TextBox)(f, "txtSubWidth").Text = "90"
                                                                    Ctl(Of CheckBox)(f, "chkAutoOpen").Checked = False
                                                                    ' Same look in the item properties is saved as the
                                                                    ' menu's UseNormalLook.
                                                                    Ctl(Of CheckBox)(Ctl(Of UserControl)(f, "UcItemProps1"), "chkSameLook").Checked = True
                                                                    ' One item is added through the list so OK also
                                                                    ' copies items back.
                                                                    Run(Ctl(Of UCItems)(f, "UcItems1"), "butAdd_Click", Nothing, EventArgs.Empty)
                                                                    Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                End Sub))
        Assert.True(modified)
        Assert.Equal(40, m.x)
        Assert.Equal(1, m.Orientation)
        Assert.Equal(2, m.frameStyle)
        Assert.Equal(2, m.frameWidth)
        ' Fixed sub-menu sizing is stored as 1 together with the width 90.
        Assert.Equal(1, m.sizingSub)
        Assert.Equal(90, m.widthSub)
        Assert.Equal(0, m.autoOpenRollOver)
        Assert.True(m.UseNormalLook)
        Assert.Equal(1, Count(m))
        ' OK leaves the chosen template file name as it was.
        Assert.Equal("main.mnu", m.MenuFilename)
    End Sub

    <Fact>
    Public Sub Dialog_Ok_RefusesMissingSizesTemplateAndImages_StaysOpen()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Dim texts As New List(Of String)
        ' Records each message box's text and closes it so FormMenu can be handled again.
        Dim closeBox = [Step]("MessageBoxForm", Sub(b)
                                                     texts.Add(BoxText(b))
                                                     b.Close()
                                                 End Sub)
        ' BeginInvoke delays the click until the Step's action has returned, so the message box it
        ' raises is handled by the following closeBox step instead of blocking this one.
        Dim clickOk = Sub(f As Form) f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButOk").PerformClick()))
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormMenu", Sub(f)
                                     Ctl(Of RadioButton)(f, "radRootFixed").Checked = True
                                     ' "007" is written back as "7" and reaches widthRoot even
                                     ' though this OK is refused for the height.
                                     Ctl(Of TextBox)(f, "txtRootWidth").Text = "007"
                                     ' A height of 0.4 is refused with the height message, and so
                                     ' is "abc" in the next step.
                                     Ctl(Of TextBox)(f, "txtRootHeight").Text = "0.4"
                                     clickOk(f)
                                 End Sub), closeBox,
              [Step]("FormMenu", Sub(f)
                                     Assert.Equal("7", Ctl(Of TextBox)(f, "txtRootWidth").Text)
                                     Assert.Equal(7, m.widthRoot)
                                     Ctl(Of TextBox)(f, "txtRootHeight").Text = "abc"
                                     clickOk(f)
                                 End Sub), closeBox,
              [Step]("FormMenu", Sub(f)
                                     ' With a valid height, OK then stops at the missing template
                                     ' file.
                                     Ctl(Of TextBox)(f, "txtRootHeight").Text = "30"
                                     clickOk(f)
                                 End Sub), closeBox,
              [Step]("FormMenu", Sub(f)
                                     Ctl(Of Control)(f, "txtFilename").Text = "main.mnu"
                                     ' Image style without an image is refused, yet style 1 is
                                     ' already stored on the menu, as the next step checks.
                                     Ctl(Of RadioButton)(f, "radImage").Checked = True
                                     clickOk(f)
                                 End Sub), closeBox,
              [Step]("FormMenu", Sub(f)
                                     Assert.Equal(1, m.Style)
                                     Ctl(Of Button)(f, "ButCancel").PerformClick()
                                 End Sub))
        ' The four refusals in order: height twice, template, image.
        Assert.Equal({"Please enter a height for the menu items.", "Please enter a height for the menu items.", "Please choose a menu template file.", "Please choose an image for the menu."}, texts.ToArray())
    End Sub

    <Fact>
    Public Sub Dialog_Name_ExistingOrEmptyIsRefused_ValidNameRenamesTheMenu()
        Dim k As New CLMKernel()
        k.AddObject("LMTXT")
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Dim texts As New List(Of String)
        Dim closeBox = [Step]("MessageBoxForm", Sub(b)
                                                     texts.Add(BoxText(b))
                                                     b.Close()
                                                 End Sub)
        Dim validate = Sub(f As Form, name As String)
                           Ctl(Of TextBox)(f, "txtName").Text = name
                           ' Validation is run after the Step returns so its message box can be
                           ' closed by the next step.
                           f.BeginInvoke(New MethodInvoker(Sub() Run(f, "txtName_Validating", Nothing, New CancelEventArgs())))
                       End Sub
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormMenu", Sub(f) validate(f, "Text1")), closeBox,
              [Step]("FormMenu", Sub(f) validate(f, "")), closeBox,
              [Step]("FormMenu", Sub(f)
                                     Ctl(Of TextBox)(f, "txtName").Text = "MainMenu"
                                     ' Run directly here because a valid name raises no message
                                     ' box; the menu is renamed at once and the title follows.
                                     Run(f, "txtName_Validating", Nothing, New CancelEventArgs())
                                     Assert.Equal("Menu (MainMenu)", f.Text)
                                     Assert.Equal("MainMenu", m.ObjectName)
                                     Assert.Same(m, k.GetObjectFromName("MainMenu"))
                                     Ctl(Of Button)(f, "ButCancel").PerformClick()
                                 End Sub))
        Assert.Equal({"An object with this name already exists on the page. Please choose another name.", "Please enter a name for the menu."}, texts.ToArray())
    End Sub

    <Fact>
    Public Sub Dialog_LookTab_ImageConfigure_GoesThroughFormImageSetup()
        ' A unique temporary file name, deleted in the Finally block.
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "menutest_" & Guid.NewGuid().ToString("N") & ".png")
        Using b As New Drawing.Bitmap(40, 20)
            b.Save(file, Drawing.Imaging.ImageFormat.Png)
        End Using
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        m.Style = LMMenuStyle.LMMenuStyleImage
        m.PropsNormal.BmpFilename = file
        Try
            Drive(Sub() k.ElementsModifyClick(),
                  [Step]("FormMenu", Sub(f)
                                         Dim img As UCImageProps = Ctl(Of UCImageProps)(Ctl(Of UCItemProps)(f, "UcItemProps1"), "UCImagePropsNormal")
                                         Assert.Equal(file, Ctl(Of Control)(img, "txtBmpFilename").Text)
                                         ' Delayed with BeginInvoke because butConfigure opens
                                         ' FormImageSetup modally, which the next step handles.
                                         f.BeginInvoke(New MethodInvoker(Sub() Run(img, "butConfigure_Click", Nothing, EventArgs.Empty)))
                                     End Sub),
                  [Step]("FormImageSetup", Sub(f)
                                               ' The setup form's first tab is the normal look.
                                               Assert.Equal("Normal", Ctl(Of String())(f, "tabNames")(0))
                                               Ctl(Of Button)(f, "butRotate").PerformClick()
                                               Ctl(Of Button)(f, "butOK").PerformClick()
                                           End Sub),
                  [Step]("FormMenu", Sub(f)
                                         ' The rotation is stored on the normal look together with
                                         ' a rendered bitmap entry.
                                         Assert.Equal(90, m.PropsNormal.GetRotation())
                                         Assert.True(m.PropsNormal.Props.ContainsKey("RenderedBmp"))
                                         Ctl(Of Button)(f, "ButCancel").PerformClick()
                                     End Sub))
        Finally
            IO.File.Delete(file)
        End Try
    End Sub
    <Fact>
    Public Sub Dialog_MenuManager_ChoosesATemplateBesideThePage_AndLoadsIt()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "menutest_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dir)
        Dim k As New CLMKernel()
        Dim other As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        ' Two menus; only the first carries the template, frame and width that the second will
        ' load.
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        other.MenuFilename = "OTHER.MNU"
        other.frameStyle = LMFrameStyle.Frame3D
        other.widthRoot = 77
        k.SetCurrentPageFilename(IO.Path.Combine(dir, "page.pag"))
        ' The page is saved in its own folder so the menu manager can list the templates found
        ' beside it.
        k.SavePage(IO.Path.Combine(dir, "page.pag"))
        Try
            Drive(Sub() k.ElementsModifyClick(),
                  [Step]("FormMenu", Sub(f) f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "butMenuManager").PerformClick()))),
                  [Step]("FormSelectMenu", Sub(f)
                                               Dim lst As ListBox = Ctl(Of ListBox)(f, "ListBoxMenus")
                                               lst.ClearSelected()
                                               ' ClearSelected before picking, so only the one
                                               ' template is selected.
                                               lst.SelectedIndex = lst.Items.IndexOf("OTHER.MNU")
                                               Ctl(Of Button)(f, "butOK").PerformClick()
                                           End Sub),
                  [Step]("FormMenu", Sub(f)
                                         ' Choosing the template loads its frame style and root
                                         ' width into the dialog.
                                         Assert.Equal("OTHER.MNU", Ctl(Of Control)(f, "txtFilename").Text)
                                         Assert.True(Ctl(Of RadioButton)(f, "rad3D").Checked)
                                         Assert.Equal("77", Ctl(Of TextBox)(f, "txtRootWidth").Text)
                                         Ctl(Of Button)(f, "ButOk").PerformClick()
                                     End Sub))
            ' OK writes the loaded values onto the edited menu.
            Assert.Equal("OTHER.MNU", m.MenuFilename)
            Assert.Equal(CInt(LMFrameStyle.Frame3D), m.frameStyle)
            Assert.Equal(77, m.widthRoot)
        Finally
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    <Fact>
    Public Sub Dialog_LookTab_LabelFont_GoesThroughTheFontDialog()
        Dim k As New CLMKernel()
        Dim m As CLMMenu = k.GetObjectFromName(k.AddObject("LMMENU"))
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormMenu", Sub(f)
                                     Dim lbl As UCLabelProps = Ctl(Of UCLabelProps)(Ctl(Of UCItemProps)(f, "UcItemProps1"), "UCLabelPropsNormal")
                                     f.BeginInvoke(New MethodInvoker(Sub() Run(lbl, "butFont_Click", Nothing, EventArgs.Empty)))
                                 End Sub),
              [Step]("DialogForm", Sub(d)
                                       Dim all As New List(Of Control)
                                       ' Walks every nested control, since the font dialog's
                                       ' controls are not given by name here.
                                       Dim walk As Action(Of Control) = Sub(c)
                                                                            all.Add(c)
                                                                            For Each ch As Control In c.Controls : walk(ch) : Next
                                                                        End Sub
                                       walk(d)
                                       ' The first numeric text box shows the current size, 9.
                                       Assert.Equal("9", all.OfType(Of TextBox)().First(Function(t) IsNumeric(t.Text)).Text)
                                       ' Choosing 20 from the size list and pressing OK stores a
                                       ' font string containing "20pt".
                                       all.OfType(Of ListBox)().First(Function(l) l.Items.Contains("20")).SelectedItem = "20"
                                       all.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
                                   End Sub),
              [Step]("FormMenu", Sub(f)
                                     Assert.Contains("20pt", m.PropsNormal.FontStr)
                                     Ctl(Of Button)(f, "ButCancel").PerformClick()
                                 End Sub))
    End Sub
End Class
