Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports Xunit

''' <summary>
''' Shares the collection with FormFieldTests, so xUnit runs the two classes one after another.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class FormTests
    ''' <summary>
    ''' Stores the action text directly, prefix included, before any dialog opens.
    ''' </summary>
    Private Shared Function NewFormObject(ByVal k As CLMKernel, ByVal action As String) As CLMObject
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMFORM"))
        o.Action = action
        Return o
    End Function

    <Fact>
    Public Sub Grid_ActionType_OffersTheDialogsLabels_RePrefixesTheAction_WithUndo()
        Dim k As New CLMKernel()
        Dim p As LMWebCreatorFormRes6.NETComClass = NewEdited(k, "LMFORM")
        ' The "mailto:" prefix makes the grid report the kind "E Mail".
        p.m_object.Action = "mailto:me@site.org"
        Dim pd As PropertyDescriptor = TypeDescriptor.GetProperties(p)("ActionType")
        Dim host As New GridHost With {.Inst = p}
        Assert.Equal({"E Mail", "URL", "Javascript"}, pd.Converter.GetStandardValues(host).Cast(Of String)().ToArray())
        Assert.Equal("Form", pd.Category)
        Assert.Equal("E Mail", pd.GetValue(p))
        pd.SetValue(p, "Javascript")
        Assert.Equal("javascript:me@site.org", p.m_object.Action)
        pd.SetValue(p, "URL")
        Assert.Equal("me@site.org", p.m_object.Action)
        ' Undo restores the action as it was before the last kind change.
        k.UndoClick()
        Assert.Equal("javascript:me@site.org", p.m_object.Action)
    End Sub

    <Fact>
    Public Sub Grid_Action_KeepsThePrefix_EmptyIsRefusedWithItsMessage()
        Dim k As New CLMKernel()
        Dim p As LMWebCreatorFormRes6.NETComClass = NewEdited(k, "LMFORM")
        p.m_object.Action = "javascript:send()"
        ' Action shows the text without its prefix and writes it back with the current prefix
        ' added.
        Assert.Equal("send()", p.Action)
        p.Action = "check()"
        Assert.Equal("javascript:check()", p.m_object.Action)
        Dim caption As String = Nothing
        ' An empty action is refused with a message box captioned "Error", and the stored action
        ' stays as it was.
        Drive(Sub() p.Action = "", [Step]("MessageBoxForm", Sub(m)
                                                                 caption = m.Text
                                                                 m.Close()
                                                             End Sub))
        Assert.Equal("Error", caption)
        Assert.Equal("javascript:check()", p.m_object.Action)
    End Sub

    <Fact>
    Public Sub Dialog_ShowsTheKindAndText_OkWritesThePrefixedAction()
        Dim k As New CLMKernel()
        Dim o As CLMObject = NewFormObject(k, "mailto:me@site.org")
        Dim modified As Boolean
        AddHandler k.OnElementModified, Sub() modified = True
        ' The dialog shows the kind as a radio button and the action text without its prefix; OK
        ' writes the prefixed action and raises OnElementModified.
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormFormulaire", Sub(f)
                                                                          Assert.True(Ctl(Of RadioButton)(f, "RadioEMail").Checked)
                                                                          Assert.Equal("me@site.org", Ctl(Of TextBox)(f, "TextAction").Text)
                                                                          Ctl(Of RadioButton)(f, "RadioJavascript").Checked = True
                                                                          Assert.True(Ctl(Of Label)(f, "LabelJavascript").Visible)
                                                                          Ctl(Of TextBox)(f, "TextAction").Text = "send()"
                                                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                      End Sub))
        Assert.True(modified)
        Assert.Equal("javascript:send()", o.Action)
    End Sub

    <Fact>
    Public Sub Dialog_EmptyActionIsRefused_ThenAUrlIsWrittenPlain()
        Dim k As New CLMKernel()
        Dim o As CLMObject = NewFormObject(k, "javascript:send()")
        Dim caption As String = Nothing
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormFormulaire", Sub(f)
                                           Ctl(Of TextBox)(f, "TextAction").Text = ""
                                           ' OK is posted with BeginInvoke so the message box it
                                           ' raises can be handled by the next step.
                                           f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButOk").PerformClick()))
                                       End Sub),
              [Step]("MessageBoxForm", Sub(m)
                                           caption = m.Text
                                           m.Close()
                                       End Sub),
              [Step]("FormFormulaire", Sub(f)
                                           ' The refused OK left the action unchanged and the
                                           ' dialog open.
                                           Assert.Equal("javascript:send()", o.Action)
                                           Ctl(Of RadioButton)(f, "RadioURL").Checked = True
                                           Ctl(Of TextBox)(f, "TextAction").Text = "http://example.org/post"
                                           Ctl(Of Button)(f, "ButOk").PerformClick()
                                       End Sub))
        Assert.Equal("Error", caption)
        ' With the URL kind, the text is written without any prefix.
        Assert.Equal("http://example.org/post", o.Action)
    End Sub

    <Fact>
    Public Sub Dialog_GeneralTabShowsTheForm_HelpOnEachTab()
        Dim k As New CLMKernel()
        Dim o As CLMObject = NewFormObject(k, "x")
        Dim title As String = Nothing
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormFormulaire", Sub(f)
                                                                          ' Help is clicked on the first tab and then again on
                                                                          ' the General tab.
                                                                          Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                          Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                                                          Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                          ' The General tab's control is found as a plain
                                                                          ' Object, and its inner controls are found inside it
                                                                          ' the same way.
                                                                          Dim g As Object = Ctl(Of Object)(f, "LmTabGeneral1")
                                                                          Assert.Equal(o.ObjectName, Ctl(Of TextBox)(g, "txtName").Text)
                                                                          Ctl(Of TextBox)(g, "txtName").Text = "Contact"
                                                                          ' Running the name's validation handler renames the
                                                                          ' object, and the dialog's title then ends with the
                                                                          ' new name in parentheses.
                                                                          Run(g, "txtName_Validating", Nothing, New CancelEventArgs())
                                                                          title = f.Text
                                                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                      End Sub))
        Assert.Equal("Contact", o.ObjectName)
        Assert.EndsWith(" (Contact)", title)
    End Sub
End Class
