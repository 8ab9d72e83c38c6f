Imports System.ComponentModel
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypTxtWRP6
Imports LMWebCreatorTxtRes6
Imports Xunit

''' <summary>
''' xUnit runs the test classes of one named collection one after another, never in parallel, so the
''' modal dialogs these tests open cannot overlap with those of another class in the same
''' collection.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class TxtTests
    ''' <summary>
    ''' Looks up a property by name through TypeDescriptor, the same path the property grid uses, so
    ''' display name, category, editor and SetValue are exercised as the grid would; an unknown name
    ''' gives Nothing.
    ''' </summary>
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    <Fact>
    Public Sub Grid_BackgroundColourAndInvisibleFlag_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMTXT")
        Dim bg As PropertyDescriptor = Prop(p, "BGColor")
        ' The display name and category are the texts the grid shows for the colour row.
        Assert.Equal("Background color", bg.DisplayName)
        Assert.Equal("Text", bg.Category)
        bg.SetValue(p, "ARGB:FF102030")
        Prop(p, "BkColorInvisible").SetValue(p, False)
        Assert.Equal("ARGB:FF102030", p.m_object.BgColorStr)
        Assert.False(p.m_object.BgColorInvisible)
        ' Undo is last in, first out: each SetValue made one step, so the first undo reverses the
        ' flag set second and the second undo reverses the colour.
        k.UndoClick()
        Assert.True(p.m_object.BgColorInvisible)
        k.UndoClick()
        ' The restored default is in the comma form, not the "ARGB:" form the colour was set with.
        Assert.Equal("255, 255, 255", p.m_object.BgColorStr)
    End Sub

    <Fact>
    Public Sub Grid_Margins_NegativeBecomesZero_TextIsIgnored_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMTXT")
        Dim txt As CLMTxt = p.m_object
        p.Marge.Left = "12"
        ' A negative margin is stored as 0 rather than refused.
        p.Marge.Top = "-5"
        ' Text that is not a number leaves the right margin at its default 0 and, as the last undo
        ' shows, adds no undo step.
        p.Marge.Right = "abc"
        p.Marge.Bottom = "7"
        Assert.Equal({12, 0, 0, 7}, {txt.margeleft, txt.margetop, txt.margeright, txt.margebottom})
        ' Left, Top and Bottom made three steps; the first undo reverses Bottom (7 back to 0).
        k.UndoClick()
        Assert.Equal(0, txt.margebottom)
        k.UndoClick()
        ' The third undo reaches Left (12 back to 0); had "abc" made a step, this undo would have
        ' reversed Right instead and Left would still read 12.
        k.UndoClick()
        Assert.Equal(0, txt.margeleft) ' "abc" made no undo step
    End Sub

    <Fact>
    Public Sub Grid_Links_RolloverReadFromAndWrittenToTheScript_WithUndo_ActionsOfTheLink()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMTXT")
        Dim other As String = k.AddObject("LMCOUN")
        Dim link As CLinkTxt = p.Links(0)
        ' The rollover list is read from the script function named object_branch_OnMouseEnter, so
        ' the name must match that pattern exactly.
        Dim name As String = p.m_object.ObjectName & "_" & link.GetBranchName() & "_OnMouseEnter"
        ' Lines are separated by CRLF; the two RollOver(true) calls give the two names, in script
        ' order, joined by a comma.
        k.LMScript = "function " & name & "()" & vbCrLf & "{" & vbCrLf & "Button1.RollOver(true);" & vbCrLf & "Image2.RollOver(true);" & vbCrLf & "}"
        Dim roll As PropertyDescriptor = Prop(link, "RollOver")
        Assert.Equal("Button1,Image2", roll.GetValue(link))
        ' the grid's drop-down: tick the other object only
        Dim host As New GridHost With {.Inst = link}
        host.OnShow = Function(f)
                          Dim lb As MellaRex.LMCheckedListBox = CType(f, MellaRex.UCRollOver).lbRollOver
                          ' Ticks only the item whose name is the counter added above and unticks
                          ' all the others, Button1 and Image2 included.
                          For i As Integer = 0 To lb.Items.Count - 1 : lb.SetItemChecked(i, lb.GetNameItem(i) = other) : Next
                          ' The OK handler is called directly, and the DialogResult it sets is
                          ' returned as the form's answer.
                          Run(f, "ButOk_Click", Nothing, EventArgs.Empty)
                          Return f.DialogResult
                      End Function
        ' The starting value handed to the editor is an empty string; the result comes back
        ' through the link's property.
        CType(roll.GetEditor(GetType(Drawing.Design.UITypeEditor)), Drawing.Design.UITypeEditor).EditValue(host, host, "")
        Assert.Equal(other, roll.GetValue(link))
        ' A single undo reverses the whole drop-down edit, so both earlier names come back
        ' together.
        k.UndoClick()
        Assert.Equal("Button1,Image2", roll.GetValue(link))
        ' The rollover set on OnMouseEnter is not an action of the link: the action text stays
        ' empty and only OnClick is listed as an event.
        Assert.Equal("", Prop(link, "Event_Action").GetValue(link))
        Dim ev() As String = Nothing
        link.GetEventsName(ev)
        Assert.Equal({"OnClick"}, ev)
    End Sub

    ' ---- FormTxt, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    Private Shared Function NewText(ByVal k As CLMKernel) As CLMTxt
        ' AddObject returns the new object's name, which is then used to fetch the object itself
        ' as a text.
        Return CType(k.GetObjectFromName(k.AddObject("LMTXT")), CLMTxt)
    End Function

    <Fact>
    Public Sub FormTxt_OkClampsTheMarginsAndShowsTheRuler()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        txt.margetop = 5
        Dim shown As String = Nothing
        ' The asserts on txt show that the dialog edits the text just added.
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormTxt", Sub(f)
                                                                  shown = Ctl(Of TextBox)(f, "txtTop").Text
                                                                  Ctl(Of CheckBox)(f, "CheckRuler").Checked = True
                                                                  Ctl(Of TextBox)(f, "txtTop").Text = "abc"
                                                                  Ctl(Of TextBox)(f, "txtBottom").Text = "-5"
                                                                  Ctl(Of TextBox)(f, "txtLeft").Text = "2500"
                                                                  Ctl(Of TextBox)(f, "txtRight").Text = "30"
                                                                  Ctl(Of Button)(f, "ButOk").PerformClick()
                                                              End Sub))
        ' The dialog opened showing the stored top margin, captured before it was overwritten.
        Assert.Equal("5", shown)
        ' The array order is top, bottom, left, right: "abc" and "-5" both become 0, 2500 is
        ' clamped to 1000, and 30 is kept.
        Assert.Equal({0, 0, 1000, 30}, {txt.margetop, txt.margebottom, txt.margeleft, txt.margeright})
        Assert.True(txt.ShowTabRuler)
        ' Reopening and pressing OK without touching the box keeps the ruler on, so the box opens
        ' ticked from the stored value.
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormTxt", Sub(f) Ctl(Of Button)(f, "ButOk").PerformClick()))
        Assert.True(txt.ShowTabRuler)
    End Sub

    <Fact>
    Public Sub FormTxt_TransparencyKeepsTheColour_GeneralTabAndHelp_EscapeKeepsMargins()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        ' The background colour 10,20,30 is stored together with the transparent flag set.
        txt.SetDocumentBackgroundColor(10, 20, 30, True)
        txt.margeleft = 8
        Dim preview As Color
        Dim r, g, b As Integer, t As Boolean
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormTxt", Sub(f)
                                                                  ' Unticking transparency takes effect on the object
                                                                  ' at once: the colour read inside the dialog, before
                                                                  ' Escape, already has the flag off.
                                                                  Ctl(Of CheckBox)(f, "CheckTransDocumentBkColor").Checked = False
                                                                  preview = Ctl(Of Panel)(f, "PanelBackground").BackColor
                                                                  ' Help is pressed once on the opening tab and once
                                                                  ' on the General tab; both calls must return without
                                                                  ' leaving a window the steps would have to close.
                                                                  Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                  Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                                                  Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                  Assert.Equal(txt.ObjectName, Ctl(Of TextBox)(Ctl(Of Object)(f, "LmTabGeneral1"), "txtName").Text)
                                                                  Assert.EndsWith("(" & txt.ObjectName & ")", f.Text)
                                                                  Ctl(Of TextBox)(f, "txtLeft").Text = "99"
                                                                  txt.GetDocumentBackgroundColor(r, g, b, t)
                                                                  ' Sends Escape through ProcessDialogKey, as a key
                                                                  ' press reaches the form; the dialog closes without
                                                                  ' applying the typed left margin.
                                                                  Run(f, "ProcessDialogKey", Keys.Escape)
                                                              End Sub))
        Assert.Equal({10, 20, 30}, {r, g, b})
        Assert.False(t)
        ' The preview shows the kept colour rather than a default, so unticking restores what was
        ' stored under the transparent flag.
        Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), preview.ToArgb())
        Assert.Equal(8, txt.margeleft)
    End Sub

    ' ---- the engine's in-page text editor called these COM classes ----
    <Fact>
    Public Sub HighLight_TransparentOrColour_CancelKeepsTheValues()
        Dim k As New CLMKernel()
        Dim kp As Object = k
        ' These are passed to ModifyDialog and written back, as the later asserts on inv and on
        ' the colour show.
        Dim r As Byte = 10, g As Byte = 20, b As Byte = 30, inv As Byte = 0
        Dim ret As Long
        Drive(Sub() ret = New ComHighLight().ModifyDialog(kp, r, g, b, inv, "en-US"),
              [Step]("FormHighLight", Sub(f)
                                          ' The sample panel opens with the colour passed in.
                                          Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), Ctl(Of Panel)(f, "PanelSample").BackColor.ToArgb())
                                          Ctl(Of CheckBox)(f, "CheckTransColor").Checked = True
                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                      End Sub))
        ' OK answers -1, and ticking the box comes back as inv = 1.
        Assert.Equal(-1L, ret)
        Assert.Equal(1, CInt(inv))
        ' a transparent highlight opens as yellow; unticking it gives that colour back
        Drive(Sub() ret = New ComHighLight().ModifyDialog(kp, r, g, b, inv, "en-US"),
              [Step]("FormHighLight", Sub(f)
                                          Assert.True(Ctl(Of CheckBox)(f, "CheckTransColor").Checked)
                                          Ctl(Of CheckBox)(f, "CheckTransColor").Checked = False
                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                      End Sub))
        ' With inv now 1, the dialog opened ticked; unticking gives yellow 255,255,0 with inv back
        ' to 0.
        Assert.Equal({255, 255, 0, 0}, {CInt(r), CInt(g), CInt(b), CInt(inv)})
        Drive(Sub() ret = New ComHighLight().ModifyDialog(kp, r, g, b, inv, "en-US"),
              [Step]("FormHighLight", Sub(f)
                                          Ctl(Of CheckBox)(f, "CheckTransColor").Checked = True
                                          Ctl(Of Button)(f, "ButCancel").PerformClick()
                                      End Sub))
        ' Cancel answers 0 and leaves inv at 0 even though the box had been ticked.
        Assert.Equal(0L, ret)
        Assert.Equal(0, CInt(inv))
    End Sub

    ''' <summary>
    ''' Opens FormTxtBranch through ComTxtBranch for the given text, branch and text-branch data,
    ''' runs act on it and returns the dialog's answer; withTip False passes Nothing for the
    ''' tooltip.
    ''' </summary>
    Private Shared Function BranchDialog(ByVal txt As CLMTxt, ByVal tb As CLMTxtBranch, ByVal br As CLMBranch, ByVal act As Action(Of Form), Optional ByVal withTip As Boolean = True) As Long
        Dim ret As Long
        ' Each argument is passed as an Object, the form ModifyDialog takes.
        Dim t As Object = txt, tbo As Object = tb, bo As Object = br, tip As Object = If(withTip, New CLMToolTip(), Nothing)
        Drive(Sub() ret = New ComTxtBranch().ModifyDialog(t, tbo, bo, tip, txt.ObjectName, "en-US"), [Step]("FormTxtBranch", act))
        Return ret
    End Function

    <Fact>
    Public Sub TxtBranch_OkWritesTheLinkStyles_CancelWritesNothing()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        Dim br As CLMBranch = Nothing
        txt.GetBranch(0, br)
        ' Giving the branch a target is what makes OK answer 1 here; the branch without a target
        ' in the next test answers 0.
        br.LinkTo = "http://example.org/"
        Dim tb As New CLMTxtBranch()
        Dim ret As Long = BranchDialog(txt, tb, br, Sub(f)
                                                        Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "LmTabHyperTextProperties")
                                                        ' With a target, the active-link style opens ticked,
                                                        ' with blue 0,0,255 as its colour.
                                                        Assert.True(Ctl(Of CheckBox)(f, "CheckALink").Checked)
                                                        Assert.Equal(Color.FromArgb(0, 0, 255).ToArgb(), Ctl(Of Panel)(f, "PanelALinkColor").BackColor.ToArgb())
                                                        Ctl(Of Panel)(f, "PanelALinkColor").BackColor = Color.FromArgb(200, 0, 0)
                                                        Ctl(Of CheckBox)(f, "CheckAStrike").Checked = True
                                                        Ctl(Of CheckBox)(f, "CheckAUnderline").Checked = False
                                                        Ctl(Of Button)(f, "ButOk").PerformClick()
                                                    End Sub)
        Assert.Equal(1L, ret)
        Dim used, strike, under, trans As Boolean, r, g, b, br1, bg1, bb1 As Integer
        ' Only used, the colour, strike and underline are checked; the remaining outputs are read
        ' and left unchecked.
        tb.GetDataActiveLink(used, r, g, b, strike, under, br1, bg1, bb1, trans)
        Assert.Equal({200, 0, 0}, {r, g, b})
        Assert.True(used And strike And Not under)
        ret = BranchDialog(txt, tb, br, Sub(f)
                                            Ctl(Of CheckBox)(f, "CheckAStrike").Checked = False
                                            Ctl(Of Button)(f, "ButCancel").PerformClick()
                                        End Sub)
        ' Cancel answers -1 and writes nothing, so strike stays as the OK run saved it.
        Assert.Equal(-1L, ret)
        tb.GetDataActiveLink(used, r, g, b, strike, under, br1, bg1, bb1, trans)
        Assert.True(strike)
    End Sub

    <Fact>
    Public Sub TxtBranch_TickingVisitedLoadsTheTextColours_NoTargetNoActionGivesZero_AlsoWithoutTooltip()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        ' A distinctive text colour, so the visited-link panel can be seen to take it.
        txt.SetTextColor(1, 2, 3, False)
        Dim br As CLMBranch = Nothing
        txt.GetBranch(0, br)
        Dim tb As New CLMTxtBranch()
        Dim ret As Long = BranchDialog(txt, tb, br, Sub(f)
                                                        Assert.False(Ctl(Of CheckBox)(f, "CheckVLink").Checked)
                                                        ' Ticking the visited style fills its colour from
                                                        ' the text colour and turns underline on.
                                                        Ctl(Of CheckBox)(f, "CheckVLink").Checked = True
                                                        Assert.Equal(Color.FromArgb(1, 2, 3).ToArgb(), Ctl(Of Panel)(f, "PanelVLinkColor").BackColor.ToArgb())
                                                        Assert.True(Ctl(Of CheckBox)(f, "CheckVUnderline").Checked)
                                                        Ctl(Of Button)(f, "ButOk").PerformClick()
                                                    End Sub)
        ' With no target and no action, OK answers 0, yet the visited style is still saved.
        Assert.Equal(0L, ret)
        Dim used, strike, under, trans As Boolean, r, g, b, br1, bg1, bb1 As Integer
        tb.GetDataVisitedLink(used, r, g, b, strike, under, br1, bg1, bb1, trans)
        Assert.True(used)
        Assert.Equal({1, 2, 3}, {r, g, b})
        ' given no tooltip, the action tab leaves its tooltip part off and OK still answers
        ret = BranchDialog(txt, tb, br, Sub(f) Ctl(Of Button)(f, "ButOk").PerformClick(), False)
        Assert.Equal(0L, ret)
    End Sub

    ''' <summary>
    ''' Sets one tab stop: position typed, alignment and leader chosen by radio button name, then
    ''' Set.
    ''' </summary>
    Private Shared Sub SetStop(ByVal f As Form, ByVal pos As String, ByVal align As String, ByVal leader As String)
        Ctl(Of TextBox)(f, "TextTab").Text = pos
        Ctl(Of RadioButton)(f, align).Checked = True
        Ctl(Of RadioButton)(f, leader).Checked = True
        Ctl(Of Button)(f, "ButSet").PerformClick()
    End Sub

    <Fact>
    Public Sub Tabs_StopsAreKeptInOrderWithAlignmentAndLeader()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        Dim t As Object = txt
        Dim ok As Boolean
        Drive(Sub() ok = New ComTab().ModifyDialog(t, "en-US"), [Step]("FormTab", Sub(f)
                                                                                      Ctl(Of NumericUpDown)(f, "NUDTabDefault").Value = 40
                                                                                      SetStop(f, "40", "RadioCenter", "RadioL2")
                                                                                      SetStop(f, "10", "RadioRight", "RadioL1")
                                                                                      SetStop(f, "25", "RadioDecimal", "RadioL4")
                                                                                      ' A second stop at 40 replaces the centred one
                                                                                      ' rather than adding a duplicate.
                                                                                      SetStop(f, "40", "RadioLeft", "RadioL3")
                                                                                      ' "040" parses to the same position, 40, so it again
                                                                                      ' replaces the stop there.
                                                                                      SetStop(f, "040", "RadioLeft", "RadioL3")
                                                                                      Ctl(Of TextBox)(f, "TextTab").Text = "25"
                                                                                      ' Clear removes the stop at the position in the box,
                                                                                      ' 25, leaving only 10 and 40.
                                                                                      Ctl(Of Button)(f, "ButClear").PerformClick()
                                                                                      Ctl(Of CheckBox)(f, "CheckRuler").Checked = True
                                                                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                                  End Sub))
        Assert.True(ok)
        Dim def, ruler As Integer, pos(), al(), le() As Integer
        txt.GetTabData(def, ruler, pos, al, le)
        Assert.Equal(40, def)
        Assert.NotEqual(0, ruler)
        ' Stops come back sorted by position: 10 before 40, though 40 was entered first.
        Assert.Equal({10, 40}, pos)
        Assert.Equal({FormTab.ARIGHT, FormTab.ALEFT}, al)
        Assert.Equal({FormTab.LEAD1, FormTab.LEAD3}, le)
    End Sub

    <Fact>
    Public Sub Tabs_BadValueIsRefusedWithAMessage_NoMoreThan32Stops()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        ' Starts with default 25, ruler off and one left stop at 5 with the first leader.
        txt.SetTabData(25, False, {5}, {FormTab.ALEFT}, {FormTab.LEAD1})
        Dim t As Object = txt
        Dim caption As String = Nothing
        Drive(Sub() Call New ComTab().ModifyDialog(t, "en-US"),
              [Step]("FormTab", Sub(f)
                                    Ctl(Of TextBox)(f, "TextTab").Text = "4x"
                                    ' The Set click is queued with BeginInvoke, so it runs from
                                    ' the form's message loop after this step returns, and the
                                    ' message box it opens is met by the next step.
                                    f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButSet").PerformClick()))
                                End Sub),
              [Step]("MessageBoxForm", Sub(m)
                                           caption = m.Text
                                           m.Close()
                                       End Sub),
              [Step]("FormTab", Sub(f)
                                    ' Tries forty stops at 10 to 400; with the existing stop at 5,
                                    ' only 10 to 310 (31 stops) fit under the limit of 32.
                                    For i As Integer = 1 To 40 : SetStop(f, CStr(i * 10), "RadioLeft", "RadioL1") : Next
                                    Ctl(Of Button)(f, "ButOk").PerformClick()
                                End Sub))
        Assert.Equal("Error", caption)
        Dim def, ruler As Integer, pos(), al(), le() As Integer
        txt.GetTabData(def, ruler, pos, al, le)
        Assert.Equal(32, pos.Length)
        Assert.Equal(5, pos(0))
        ' The last kept stop is 31 × 10 = 310; 320 and above were refused.
        Assert.Equal(310, pos(31))
    End Sub

    Private Shared Function Paragraph(ByVal txt As CLMTxt, ByVal button As String) As Long
        Dim t As Object = txt
        ' -9 is not one of the dialog's answers, so an unset result would fail the asserts.
        Dim ret As Long = -9
        Drive(Sub() ret = New ComParagraph().ModifyDialog(t, "en-US"), [Step]("FormParagraph", Sub(f)
                                                                                                   Dim al As ComboBox = Ctl(Of ComboBox)(f, "ComboAlign")
                                                                                                   ' The alignment list has Center at index 1; index 2
                                                                                                   ' is stored as alignment 2.
                                                                                                   Assert.Equal("Center", al.Items(1))
                                                                                                   al.SelectedIndex = 2
                                                                                                   Ctl(Of NumericUpDown)(f, "NUDLeft").Value = 15
                                                                                                   Ctl(Of NumericUpDown)(f, "NUDRight").Value = 5
                                                                                                   Ctl(Of NumericUpDown)(f, "NUDFirstLine").Value = 20
                                                                                                   Ctl(Of NumericUpDown)(f, "NUDBefore").Value = 6
                                                                                                   Ctl(Of NumericUpDown)(f, "NUDAfter").Value = 12
                                                                                                   ' Line-spacing index 1 is stored as 1.
                                                                                                   Ctl(Of ComboBox)(f, "ComboLineSpacing").SelectedIndex = 1
                                                                                                   Ctl(Of Button)(f, button).PerformClick()
                                                                                               End Sub))
        Return ret
    End Function

    <Fact>
    Public Sub Paragraph_OkTabsAndCancelReturn1_2_0()
        Dim k As New CLMKernel()
        Dim txt As CLMTxt = NewText(k)
        Dim a, l, r, fl, bf, af, ls As Integer
        ' Cancel answers 0 and leaves every paragraph value at 0.
        Assert.Equal(0L, Paragraph(txt, "ButCancel"))
        txt.GetParagraphData(a, l, r, fl, bf, af, ls)
        Assert.Equal({0, 0, 0, 0, 0, 0, 0}, {a, l, r, fl, bf, af, ls})
        ' The Tabs button answers 2 and still applies the entered values.
        Assert.Equal(2L, Paragraph(txt, "ButTabs"))
        txt.GetParagraphData(a, l, r, fl, bf, af, ls)
        Assert.Equal({2, 15, 5, 20, 6, 12, 1}, {a, l, r, fl, bf, af, ls})
        ' Resetting to zero shows that the OK run writes the values itself rather than leaving
        ' those of the Tabs run.
        txt.SetParagraphData(0, 0, 0, 0, 0, 0, 0)
        Assert.Equal(1L, Paragraph(txt, "ButOk"))
        txt.GetParagraphData(a, l, r, fl, bf, af, ls)
        Assert.Equal({2, 15, 5, 20, 6, 12, 1}, {a, l, r, fl, bf, af, ls})
    End Sub
End Class
