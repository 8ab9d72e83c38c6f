Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports Xunit

''' <summary>
''' The xUnit collection attribute puts this class in the "CounterTxtDialogs" collection, so its
''' tests never run in parallel with other test classes in that same collection.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class MessageTests
    ' The text of a message box shown under Mono (its MessageBoxForm keeps it in msgbox_text).
    Friend Shared Function BoxText(ByVal m As Form) As String
        ' Tests call this on forms reached by a "MessageBoxForm" step, and they compare the string
        ' it reads against the exact refusal texts the dialogs show.
        Return Ctl(Of String)(m, "msgbox_text")
    End Function

    Private Shared Function Props(ByVal p As Object) As PropertyDescriptorCollection
        ' TypeDescriptor returns the same descriptors a property grid uses, with their converters,
        ' categories and read-only flags, so every write below goes through the grid's path and
        ' not the plain setter.
        Return TypeDescriptor.GetProperties(p)
    End Function

    <Fact>
    Public Sub Grid_TargetAndAnimation_ReadOnlyRulesAndChoicesFollowTheTarget_WithUndo()
        Dim k As New CLMKernel()
        Dim p As LMWebCreatorMessageRes6.NETComClass = NewEdited(k, "LMMSG")
        Dim host As New GridHost With {.Inst = p}
        Assert.Equal("Message", Props(p)("Target").Category)
        ' The descriptor's converter turns the display name into the stored code, so "Bouncing"
        ' becomes 1.
        Props(p)("AnimationType").SetValue(p, "Bouncing")
        Assert.Equal(1, p.m_object.animationType)
        Assert.False(Props(p)("Speed").IsReadOnly)
        Assert.False(Props(p)("AnimationType").IsReadOnly)
        ' Six animation choices are offered while the message still has the target it was created
        ' with.
        Assert.Equal(6, Props(p)("AnimationType").Converter.GetStandardValues(host).Count)
        Props(p)("Target").SetValue(p, "Title bar")
        Assert.Equal(1, p.m_object.Target)
        Assert.Equal(0, p.m_object.animationType) ' bouncing is not for the title bar
        ' Bouncing is refused while the target is the title bar, so the stored value stays at 0
        ' rather than becoming 1.
        Props(p)("AnimationType").SetValue(p, "Bouncing")
        Assert.Equal(0, p.m_object.animationType)
        ' Under the title bar with plain text (animation 0), Speed turns read-only.
        Assert.True(Props(p)("Speed").IsReadOnly)
        Props(p)("AnimationType").SetValue(p, "Marquee")
        ' Moving to the message box resets the animation to 0 even though Marquee was just chosen,
        ' so the stored pair is {2, 0}.
        Props(p)("Target").SetValue(p, "Message box")
        Assert.Equal({2, 0}, {p.m_object.Target, p.m_object.animationType})
        Assert.True(Props(p)("AnimationType").IsReadOnly)
        Assert.True(Props(p)("Speed").IsReadOnly)
        ' The converter still lists three animations for the message box, while the property
        ' itself has become read-only.
        Assert.Equal({"Plain text", "Bouncing", "Flashing"}, Props(p)("AnimationType").Converter.GetStandardValues(host).Cast(Of String)().ToArray())
        Assert.Equal({"Status bar", "Title bar", "Message box"}, Props(p)("Target").Converter.GetStandardValues(host).Cast(Of String)().ToArray())
        ' A single undo reverts only the last target change, from message box (2) back to title
        ' bar (1).
        k.UndoClick()
        Assert.Equal(1, p.m_object.Target)
    End Sub

    <Fact>
    Public Sub Grid_ActiveAndMessage_WithUndo()
        Dim k As New CLMKernel()
        Dim p As LMWebCreatorMessageRes6.NETComClass = NewEdited(k, "LMMSG")
        Props(p)("Message").SetValue(p, "Welcome!")
        Props(p)("Active").SetValue(p, False)
        Assert.Equal("Welcome!", p.m_object.Message)
        Assert.False(p.m_object.IsInitialyVisible)
        ' Each grid write is its own undo step, and undo works in reverse order: first Active
        ' comes back (IsInitialyVisible True), then the message goes back to empty.
        k.UndoClick()
        Assert.True(p.m_object.IsInitialyVisible)
        k.UndoClick()
        Assert.Equal("", p.m_object.Message)
    End Sub

    <Fact>
    Public Sub Grid_SpeedEditor_OkWritesEachSelectedMessage_CancelKeepsIt()
        Dim k As New CLMKernel()
        Dim a As LMWebCreatorMessageRes6.NETComClass = NewEdited(k, "LMMSG")
        Dim b As LMWebCreatorMessageRes6.NETComClass = NewEdited(k, "LMMSG")
        ' Shown speed and stored speed run in opposite directions; the asserted pairs fit stored =
        ' 1000 − 10 × shown, e.g. 20 → 800, 70 → 300, 100 → 0.
        a.Speed = 20
        ' -1 cannot be a trackbar position, so the assert at 81 proves the editor opened with the
        ' trackbar at the current speed, 20.
        Dim shown As Integer = -1
        ' The edit lambda wraps one instance or an array of them in a GridHost. Its OnShow hook
        ' gets the speed dialog, records the trackbar's starting value and moves it to v. It then
        ' calls the OK or Cancel handler by name and returns the dialog's result to EditValue.
        Dim edit = Function(inst As Object, v As Integer, ok As Boolean)
                       Dim host As New GridHost With {.Inst = inst}
                       host.OnShow = Function(f)
                                         Dim t As TrackBar = CType(f, MellaRex.UCMsgSpeed).TrackBarSpeed
                                         shown = t.Value
                                         t.Value = v
                                         Run(f, If(ok, "butOK_Click", "butCancel_Click"), Nothing, EventArgs.Empty)
                                         Return f.DialogResult
                                     End Function
                       Return New LMWebCreatorMessageRes6.NETComClass.CSpeedEditor().EditValue(host, host, a.Speed)
                   End Function
        ' Cancel makes EditValue return the value it was given (20), and the stored 800 is left
        ' unchanged.
        Assert.Equal(20, edit(a, 55, False))
        Assert.Equal(20, shown)
        Assert.Equal(800, a.m_object.speed)
        ' An array of both instances is what a multi-selection looks like. OK writes 70 to each of
        ' them, which gives 300 stored on a and on b.
        Assert.Equal(70, edit(New Object() {a, b}, 70, True))
        Assert.Equal({300, 300}, {a.m_object.speed, b.m_object.speed})
        Assert.Equal(70, b.Speed)
        a.Speed = 150
        ' 150 is clamped to 100, and 1000 − 10 × 100 = 0.
        Assert.Equal(0, a.m_object.speed) ' shown speed is clamped to 0..100
    End Sub

    ' ---- FormMessage, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    <Fact>
    Public Sub Dialog_EditsTextTargetAnimationSpeedAndInitialState()
        Dim k As New CLMKernel()
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMMSG"))
        ' Animation 3 shows as Marquee, and stored speed 200 shows as trackbar 80 (1000 − 800).
        o.Message = "Hello" : o.animationType = 3 : o.speed = 200
        Dim ok As Boolean
        ' The flag proves at 115 that OK raised OnElementModified.
        AddHandler k.OnElementModified, Sub() ok = True
        ' Drive starts the engine's modify command; the step runs once a "FormMessage" form is
        ' open.
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormMessage", Sub(f)
                                                                       Assert.Equal("Hello", Ctl(Of TextBox)(f, "txtMessage").Text)
                                                                       Assert.Equal(80, Ctl(Of TrackBar)(f, "TrackBarSpeed").Value)
                                                                       Assert.True(Ctl(Of RadioButton)(f, "radMarquee").Checked)
                                                                       ' Choosing the message box target disables both the
                                                                       ' animation-type and speed panels.
                                                                       Ctl(Of RadioButton)(f, "radMsgBox").Checked = True
                                                                       Assert.False(Ctl(Of Panel)(f, "panType").Enabled)
                                                                       Assert.False(Ctl(Of Panel)(f, "panSpeed").Enabled)
                                                                       Ctl(Of RadioButton)(f, "radTitleBar").Checked = True
                                                                       Ctl(Of RadioButton)(f, "radRtlSlide").Checked = True
                                                                       Assert.True(Ctl(Of Panel)(f, "panSpeed").Enabled)
                                                                       Ctl(Of TrackBar)(f, "TrackBarSpeed").Value = 40
                                                                       ' Setting Value in code does not raise the
                                                                       ' TrackBar's Scroll event, which comes only from
                                                                       ' user input, so the handler is called by name to
                                                                       ' copy 40 into the dialog.
                                                                       Run(f, "TrackBarSpeed_Scroll", Nothing, EventArgs.Empty)
                                                                       Ctl(Of TextBox)(f, "txtMessage").Text = "Sale today"
                                                                       Ctl(Of CheckBox)(f, "chkInitialyActive").Checked = False
                                                                       ' Help is pressed before OK; OK must still go on to
                                                                       ' save the changes.
                                                                       Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                       Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                   End Sub))
        Assert.True(ok)
        Assert.Equal("Sale today", o.Message)
        ' Title bar is 1, right-to-left slide is 4, and trackbar 40 is stored as 1000 − 400 = 600.
        Assert.Equal({1, 4, 600}, {o.Target, o.animationType, o.speed})
        Assert.False(o.IsInitialyVisible)
    End Sub

    <Fact>
    Public Sub Dialog_NameIsChecked_EmptyPageAndTakenAreRefused()
        Dim k As New CLMKernel()
        ' This object's name is the one that is already taken when the dialog edits the second
        ' object.
        Dim other As String = k.AddObject("LMMSG")
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMMSG"))
        Dim texts As New List(Of String)
        Dim title As String = Nothing
        Dim tryName = Function(name As String) [Step]("FormMessage", Sub(f)
                                                                         Ctl(Of TextBox)(f, "txtName").Text = name
                                                                         ' BeginInvoke posts the Validating handler to run
                                                                         ' after the step returns. The message box it raises
                                                                         ' is then handled by the following closeBox step.
                                                                         f.BeginInvoke(New MethodInvoker(Sub() Run(f, "txtName_Validating", Nothing, New CancelEventArgs())))
                                                                     End Sub)
        Dim closeBox = [Step]("MessageBoxForm", Sub(m)
                                                    texts.Add(BoxText(m))
                                                    m.Close()
                                                End Sub)
        ' The refusals come in the order shown at 151: an empty name; "Page", which is refused as
        ' already used; the other object's name; and "9lives", which starts with a digit.
        Drive(Sub() k.ElementsModifyClick(), tryName(""), closeBox, tryName("Page"), closeBox, tryName(other), closeBox, tryName("9lives"), closeBox,
              [Step]("FormMessage", Sub(f)
                                        ' Enter with a refused name keeps the dialog open.
                                        Ctl(Of TextBox)(f, "txtName").Focus()
                                        Ctl(Of TextBox)(f, "txtName").Text = ""
                                        ' Enter goes through ProcessDialogKey with an empty name.
                                        ' The dialog shows the empty-name message and stays open,
                                        ' which is why another FormMessage step follows.
                                        f.BeginInvoke(New MethodInvoker(Sub() Run(f, "ProcessDialogKey", Keys.Enter)))
                                    End Sub), closeBox,
              [Step]("FormMessage", Sub(f)
                                        Dim e As New CancelEventArgs()
                                        Ctl(Of TextBox)(f, "txtName").Text = "Ticker"
                                        ' Called directly with a valid name, Validating leaves
                                        ' Cancel False and shows no box.
                                        Run(f, "txtName_Validating", Nothing, e)
                                        Assert.False(e.Cancel)
                                        ' The title is read before OK, and it already ends with
                                        ' the new name in parentheses.
                                        title = f.Text
                                        Ctl(Of Button)(f, "ButOk").PerformClick()
                                    End Sub))
        Assert.Equal({"The name cannot be empty.", "This name is already used by another object.", "This name is already used by another object.",
                      "The name must start with a letter and contain only letters, digits and underscores.", "The name cannot be empty."}, texts.ToArray())
        Assert.Equal("Ticker", o.ObjectName)
        Assert.EndsWith(" (Ticker)", title)
    End Sub
End Class
