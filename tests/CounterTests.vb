Imports System.Linq
Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports Xunit


''' <summary>
''' Tests in the same xUnit collection run one after another, so the dialogs these tests show never
''' run in parallel with other tests in the CounterTxtDialogs collection.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class CounterTests
    ''' <summary>
    ''' Runs the HtmlCode grid editor on inst, which is a single object or an array of objects for a
    ''' multi-selection; OnShow takes the place of showing the modal dialog.
    ''' </summary>
    Private Shared Function Edit(ByVal inst As Object, ByVal text As String, ByVal ok As Boolean) As Object
        Dim host As New GridHost With {.Inst = inst}
        host.OnShow = Function(f)
                          CType(f, MellaRex.UCStringEditor).EditText = text
                          ' Puts text into the editor, then calls its OK or Cancel click handler;
                          ' the DialogResult that handler leaves on the form becomes the dialog's
                          ' result.
                          Run(f, If(ok, "butOK_Click", "butCancel_Click"), Nothing, EventArgs.Empty)
                          Return f.DialogResult
                      End Function
        ' The host serves as both the editor's context and its service provider; the tests expect
        ' the passed value back, because the code is written onto the instances, not returned.
        Return New LMWebCreatorCounterRes6.CCounterEditor().EditValue(host, host, "unused")
    End Function

    <Fact>
    Public Sub GridHtmlCode_DropDownWritesTheCodeAndUndoRestoresIt()
        Dim k As New CLMKernel()
        Dim p As LMWebCreatorCounterRes6.NETComClass = NewEdited(k, "LMCOUN")
        p.HtmlCode = "<b>old</b>"
        Dim modified As Integer = 0
        ' The test only checks that the event was raised at least once, not how many times.
        AddHandler k.OnElementModified, Sub() modified += 1
        Assert.Equal("unused", Edit(p, "<img src=""c.gif"">", True))
        Assert.Equal("<img src=""c.gif"">", p.m_object.HtmlCode)
        Assert.True(modified > 0)
        ' Undo restoring the old code shows the grid's write went through the engine, not just
        ' onto the wrapper.
        k.UndoClick()
        Assert.Equal("<b>old</b>", p.m_object.HtmlCode)
        ' The grid groups the property under the category that TypeDescriptor reports, here
        ' "Counter".
        Assert.Equal("Counter", TypeDescriptor.GetProperties(p)("HtmlCode").Category)
    End Sub

    <Fact>
    Public Sub GridHtmlCode_CancelLeavesTheCode_MultiSelectionWritesEach()
        Dim k As New CLMKernel()
        Dim a As LMWebCreatorCounterRes6.NETComClass = NewEdited(k, "LMCOUN")
        Dim b As LMWebCreatorCounterRes6.NETComClass = NewEdited(k, "LMCOUN")
        a.HtmlCode = "A"
        ' Cancel must leave "A" untouched.
        Edit(a, "X", False)
        Assert.Equal("A", a.m_object.HtmlCode)
        ' With both objects passed as the selection, each one receives "Y".
        Edit(New Object() {a, b}, "Y", True)
        Assert.Equal("Y", a.m_object.HtmlCode)
        Assert.Equal("Y", b.m_object.HtmlCode)
    End Sub

    ' The engine opens the counter's dialog (ElementsModifyClick -> NETComClass.ModifyDialog).
    Private Shared Function Dialog(ByVal k As CLMKernel, ByVal ParamArray steps As Object()()) As Boolean
        ' Set by any OnElementModified raised while the dialog runs, so the result tells whether
        ' the engine saw a change; the Escape case expects False.
        Dim modified As Boolean = False
        AddHandler k.OnElementModified, Sub() modified = True
        Drive(Sub() k.ElementsModifyClick(), steps)
        Return modified
    End Function

    <Fact>
    Public Sub Dialog_ShowsTheCodeAndOkWritesTheEditedCode()
        Dim k As New CLMKernel()
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMCOUN"))
        o.HtmlCode = "old"
        Dim shown As String = Nothing
        ' shown is read inside the step and checked afterwards, because the text box is
        ' overwritten before OK is clicked.
        Assert.True(Dialog(k, [Step]("FormCounter", Sub(f)
                                                         Dim t As TextBox = Ctl(Of TextBox)(f, "TextHtmlCode")
                                                         shown = t.Text
                                                         t.Text = "<script>n=1</script>"
                                                         Ctl(Of Button)(f, "ButOk").PerformClick()
                                                     End Sub)))
        Assert.Equal("old", shown)
        Assert.Equal("<script>n=1</script>", o.HtmlCode)
    End Sub

    <Fact>
    Public Sub Dialog_ClearThenOkEmptiesTheCode_EscapeKeepsIt()
        Dim k As New CLMKernel()
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMCOUN"))
        o.HtmlCode = "old"
        Assert.False(Dialog(k, [Step]("FormCounter", Sub(f)
                                                          Ctl(Of TextBox)(f, "TextHtmlCode").Text = "new"
                                                          ' Escape is sent through ProcessDialogKey, which
                                                          ' closes the dialog without writing "new" and
                                                          ' without raising a modification.
                                                          Run(f, "ProcessDialogKey", Keys.Escape)
                                                      End Sub)))
        Assert.Equal("old", o.HtmlCode)
        Assert.True(Dialog(k, [Step]("FormCounter", Sub(f)
                                                         ' Clear empties the box; OK then writes the empty
                                                         ' string, and this counts as a modification.
                                                         Ctl(Of Button)(f, "ButClear").PerformClick()
                                                         Assert.Equal("", Ctl(Of TextBox)(f, "TextHtmlCode").Text)
                                                         Ctl(Of Button)(f, "ButOk").PerformClick()
                                                     End Sub)))
        Assert.Equal("", o.HtmlCode)
    End Sub

    <Fact>
    Public Sub Dialog_GeneralTabShowsTheCounterAndRenamesItIntoTheTitle_HelpOnEachTab()
        Dim k As New CLMKernel()
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMCOUN"))
        Dim title As String = Nothing
        ' The modified flag is ignored here; the test checks the name and the title instead.
        Dialog(k, [Step]("FormCounter", Sub(f)
                                             Dim tabs As TabControl = Ctl(Of TabControl)(f, "TabControl1")
                                             ' Help is clicked once on the tab that opens first
                                             ' and again after switching to General; nothing is
                                             ' asserted about it.
                                             Ctl(Of Button)(f, "ButHelp").PerformClick()
                                             tabs.SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                             Ctl(Of Button)(f, "ButHelp").PerformClick()
                                             ' The General tab's user control is looked up as
                                             ' Object, and its text boxes are then found inside it
                                             ' by name.
                                             Dim g As Object = Ctl(Of Object)(f, "LmTabGeneral1")
                                             Assert.Equal(o.ObjectName, Ctl(Of TextBox)(g, "txtName").Text)
                                             Assert.Equal(CStr(o.w), Ctl(Of TextBox)(g, "txtWidth").Text)
                                             Ctl(Of TextBox)(g, "txtName").Text = "Hits"
                                             ' The validating handler is called directly, since no
                                             ' focus change happens to trigger it; this is what
                                             ' renames the object and updates the form's title.
                                             Run(g, "txtName_Validating", Nothing, New CancelEventArgs())
                                             ' The title is read before OK closes the form, and
                                             ' afterwards must end with " (Hits)".
                                             title = f.Text
                                             Ctl(Of Button)(f, "ButOk").PerformClick()
                                         End Sub))
        Assert.Equal("Hits", o.ObjectName)
        Assert.EndsWith(" (Hits)", title)
    End Sub
End Class
