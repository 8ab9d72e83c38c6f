Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypFormFieldWRP6
Imports Xunit
Imports FF = LMWebCreatorFormFieldRes6.NETComClass

''' <summary>
''' Both test classes share this xUnit collection, so xUnit runs them one after another rather than
''' in parallel while they open and drive modal dialogs.
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class FormFieldTests
    ''' <summary>
    ''' Properties are read through TypeDescriptor, so they come out as a PropertyGrid would see
    ''' them, and each call sees the set as rebuilt after the latest change.
    ''' </summary>
    Private Shared Function Props(ByVal p As Object) As PropertyDescriptorCollection
        Return TypeDescriptor.GetProperties(p)
    End Function

    ''' <summary>
    ''' Only the property names, used below for subset and intersection checks on which grid rows
    ''' are present.
    ''' </summary>
    Private Shared Function Names(ByVal p As Object) As String()
        Return Props(p).Cast(Of PropertyDescriptor)().Select(Function(d) d.Name).ToArray()
    End Function

    ' A page with a form and a field of the given type, the field's editor as the grid gets it.
    Private Shared Function NewField(ByVal k As CLMKernel, ByVal type As Integer) As FF
        ' A form must be on the page first, as Dialog_IsRefusedWithoutAFormOnThePage shows; its
        ' name is discarded, and the OwnerForm list later offers exactly this one form.
        k.AddObject("LMFORM")
        ' AddObject returns the new object's name, which is then resolved to the object itself.
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        ' The type is set before the editor is fetched, so the editor's first property set already
        ' matches it.
        o.Type = type
        Dim p As Object = Nothing
        ' The editor comes back through the by-reference argument and is used late-bound.
        k.GetObjectPropertiesFromName(o.ObjectName, p)
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    ''' <summary>
    ''' GetListValue fills three parallel arrays by reference, so index 0 holds the labels, 1 the
    ''' associated values and 2 the selection flags, as the assertions below index them.
    ''' </summary>
    Private Shared Function Lists(ByVal f As CLMFormField) As Object()
        Dim l(), v() As String, s() As Integer
        f.GetListValue(l, v, s)
        Return {l, v, s}
    End Function

    ''' <summary>
    ''' A dialog step that records the message box's text, in order, into texts and then closes the
    ''' box.
    ''' </summary>
    Private Shared Function CloseBox(ByVal texts As List(Of String)) As Object()
        Return [Step]("MessageBoxForm", Sub(m)
                                            texts.Add(MessageTests.BoxText(m))
                                            m.Close()
                                        End Sub)
    End Function

    ' ---- grid ----
    <Fact>
    Public Sub Grid_RowsFollowTheFieldType_FFTypeRebuildsTheGrid_WithUndo()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 1)
        Dim n As String() = Names(p)
        ' Type 1 shows the text-field rows.
        Assert.Subset(New HashSet(Of String)(n), New HashSet(Of String)({"OwnerForm", "Variable", "FFType", "Enable", "Value", "Empty", "MustAlpha", "MustDigit", "MustMail", "Size", "MaxChars", "TextType"}))
        ' The rows that belong to lists, multi-line text, check marks and buttons are absent.
        Assert.Empty(n.Intersect({"Cols", "Rows", "Items", "NBLines", "AllowMultiSelect", "InitialyCheck", "Action"}))
        Assert.Equal("Form field", Props(p)("FFType").Category)
        ' The labels come in this display order, which is not the stored order: this test shows
        ' "List box" stores 2, "Button" 7 and "Radio button" is read from 5.
        Assert.Equal({"Text", "Radio button", "Check box", "List box", "Combo box", "Hidden", "Button"}, Props(p)("FFType").Converter.GetStandardValues(New GridHost With {.Inst = p}).Cast(Of String)().ToArray())
        ' Setting FFType through the descriptor changes the stored type, and the next Names call
        ' sees the rebuilt row set.
        Props(p)("FFType").SetValue(p, "List box")
        Assert.Equal(2, p.m_ff.Type)
        n = Names(p)
        Assert.Subset(New HashSet(Of String)(n), New HashSet(Of String)({"Items", "NBLines", "AllowMultiSelect"}))
        Assert.Empty(n.Intersect({"Value", "Size", "TextType", "Empty"}))
        Props(p)("FFType").SetValue(p, "Button")
        Props(p)("Action").SetValue(p, "Reset")
        ' "Reset" is stored as ButtonAction 2.
        Assert.Equal({7, 2}, {p.m_ff.Type, p.m_ff.ButtonAction})
        ' Each grid change is its own undo step, so the first undo only puts the action back to 1
        ' and the second puts the type back to 2, not to the original 1.
        k.UndoClick()
        Assert.Equal(1, p.m_ff.ButtonAction)
        k.UndoClick()
        Assert.Equal(2, p.m_ff.Type)
        ' a type changed elsewhere (undo, dialog) is seen when the grid reads FFType
        p.m_ff.Type = 5
        ' A type written straight to the field, without the grid, is still what GetValue reports
        ' (5 reads as "Radio button"), and the row set follows it.
        Assert.Equal("Radio button", Props(p)("FFType").GetValue(p))
        Assert.Contains("InitialyCheck", Names(p))
    End Sub

    <Fact>
    Public Sub Grid_TextType_SwapsSizeForColsAndRows_NumbersAreChecked()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 1)
        ' "Multiple lines" sets Multilines, and the Size row gives way to Cols and Rows.
        Props(p)("TextType").SetValue(p, "Multiple lines")
        Assert.True(p.m_ff.Multilines)
        Assert.Contains("Cols", Names(p))
        Assert.DoesNotContain("Size", Names(p))
        Dim texts As New List(Of String)
        p.Cols = "40"
        ' 2 is below the minimum of 3, so a message is shown and Cols keeps 40.
        Drive(Sub() p.Cols = "2", CloseBox(texts))
        Assert.Equal(40, p.m_ff.Cols)
        ' An empty entry is not refused; it stores -1 and shows no message.
        p.Rows = ""
        Assert.Equal(-1, p.m_ff.Rows)
        ' Switching to Password also turns Multilines off.
        Props(p)("TextType").SetValue(p, "Password")
        Assert.Equal({False, True}, {p.m_ff.Multilines, p.m_ff.Password})
        ' MaxChars writes the field's MaxLength.
        p.MaxChars = "12"
        ' -3 is refused, and Size keeps -1.
        Drive(Sub() p.Size = "-3", CloseBox(texts))
        ' Non-numeric text is refused, and MaxLength keeps 12.
        Drive(Sub() p.MaxChars = "many", CloseBox(texts))
        Assert.Equal({-1, 12}, {p.m_ff.Size, p.m_ff.MaxLength})
        ' One message for each refused entry, in the order made; the empty Rows entry added none.
        Assert.Equal({"Columns and rows must be whole numbers of at least 3.", "The size and the maximum length must be whole numbers of 0 or more.",
                      "The size and the maximum length must be whole numbers of 0 or more."}, texts.ToArray())
    End Sub

    <Fact>
    Public Sub Grid_VariableIsCheckedAsAScriptName_OwnerFormsAndVariablesOffered()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 1)
        Dim host As New GridHost With {.Inst = p}
        ' A second field, made without the helper, whose variable must also appear in the Variable
        ' list.
        Dim other As CLMFormField = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        other.Variable = "email"
        p.Variable = "name"
        Dim texts As New List(Of String)
        ' The space makes the name invalid, so a message is shown and the variable stays "name".
        Drive(Sub() p.Variable = "my name", CloseBox(texts))
        ' An empty name is ignored without a message, since texts ends up with just one entry.
        p.Variable = ""
        Assert.Equal("name", p.m_ff.Variable)
        Assert.Equal({"The name must start with a letter and contain only letters, digits and underscores."}, texts.ToArray())
        ' The list holds every field's variable on the page; it is sorted here because its order
        ' is not checked.
        Assert.Equal({"email", "name"}, Props(p)("Variable").Converter.GetStandardValues(host).Cast(Of String)().OrderBy(Function(s) s).ToArray())
        Dim forms As String() = Props(p)("OwnerForm").Converter.GetStandardValues(host).Cast(Of String)().ToArray()
        Assert.Single(forms)
        p.OwnerForm = forms(0)
        Assert.Equal(forms(0), p.m_ff.OwnerForm)
        ' Undo puts back the new field's empty owner form.
        k.UndoClick()
        Assert.Equal("", p.m_ff.OwnerForm)
    End Sub

    <Fact>
    Public Sub Grid_FlagsAndValue_WriteTheField_WithUndo()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 4)
        ' Seven property writes, and each is one undo step, hence the seven undos below.
        p.Enable = False : p.Value = "yes" : p.InitialyCheck = True
        p.Empty = True : p.MustAlpha = True : p.MustDigit = True : p.MustMail = True
        Dim f As CLMFormField = p.m_ff
        ' Enable maps to Enabled, InitialyCheck to Checked and Empty to Required.
        Assert.Equal({False, True, True, True, True, True}, {f.Enabled, f.Checked, f.Required, f.MustAlpha, f.MustDigit, f.MustMail})
        Assert.Equal("yes", f.Value)
        For i As Integer = 1 To 7 : k.UndoClick() : Next
        ' After all seven undos every flag is back to a new field's default.
        Assert.Equal({True, False, False, False, False, False}, {f.Enabled, f.Checked, f.Required, f.MustAlpha, f.MustDigit, f.MustMail})
        Assert.Equal("", f.Value)
    End Sub

    <Fact>
    Public Sub Grid_AllowMultiSelectOff_ClearsTheSelections_UndoRestoresThem()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 2)
        ' Both items start selected.
        p.m_ff.SetListValue({"a", "b"}, {"1", "2"}, {1, 1})
        ' Turning multi-select on keeps the existing selections.
        p.AllowMultiSelect = True
        Assert.Equal({1, 1}, Lists(p.m_ff)(2))
        ' Turning it off clears every selection flag to 0 but leaves the labels.
        p.AllowMultiSelect = False
        Assert.False(p.m_ff.AllowMultiSelect)
        Assert.Equal({0, 0}, Lists(p.m_ff)(2))
        Assert.Equal({"a", "b"}, Lists(p.m_ff)(0))
        ' A single undo restores both the flag and the cleared selections, so the two are one undo
        ' step.
        k.UndoClick()
        Assert.True(p.m_ff.AllowMultiSelect)
        Assert.Equal({1, 1}, Lists(p.m_ff)(2))
    End Sub

    <Fact>
    Public Sub Grid_ItemsEditor_AddsThroughFormItem_OkWritesTheList_CancelKeepsIt()
        Dim k As New CLMKernel()
        Dim p As FF = NewField(k, 3)
        ' "Large" starts selected, and only "Small" has an associated value.
        p.m_ff.SetListValue({"Small", "Large"}, {"s", ""}, {0, 1})
        Dim shown As String() = Nothing
        ' Runs the items editor once and finishes with OK or Cancel as given.
        Dim edit = Sub(ok As Boolean)
                       Dim host As New GridHost With {.Inst = p}
                       ' OnShow gets the editor's form; the test shows it modelessly, clicks
                       ' through it, hides it and returns its DialogResult.
                       host.OnShow = Function(f)
                                         ' The list as first shown is captured before any change.
                                         Dim l As CheckedListBox = Ctl(Of CheckedListBox)(f, "CheckedListBoxCombo")
                                         shown = l.Items.Cast(Of String)().ToArray()
                                         f.Show()
                                         ' Add opens the FormItem dialog, handled by the step
                                         ' below; the new item lands at index 2.
                                         Ctl(Of Button)(f, "ButAddItemCombobox").PerformClick()
                                         l.SelectedIndex = 2
                                         ' Moving item 2 up places "Medium" between "Small" and
                                         ' "Large".
                                         Ctl(Of Button)(f, "ButComboBoxUp").PerformClick()
                                         Ctl(Of Button)(f, If(ok, "ButOk", "ButCancel")).PerformClick()
                                         f.Hide()
                                         Return f.DialogResult
                                     End Function
                       ' EditValue returns "" on both OK and Cancel; the list is written to the
                       ' field itself, not through the returned value.
                       Drive(Sub() Assert.Equal("", New LMWebCreatorFormFieldRes6.CItemsEditor().EditValue(host, host, "")),
                             [Step]("FormItem", Sub(f)
                                                    Ctl(Of TextBox)(f, "TextValue").Text = "Medium"
                                                    Ctl(Of TextBox)(f, "TextAssValue").Text = "m"
                                                    ' Help does not close the item dialog.
                                                    Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                    Ctl(Of Button)(f, "ButOK").PerformClick()
                                                End Sub))
                   End Sub
        edit(False)
        ' A label with an associated value is shown followed by two spaces and the value in
        ' brackets; an empty value adds nothing.
        Assert.Equal({"Small  [s]", "Large"}, shown)
        ' Cancel leaves the field's list untouched.
        Assert.Equal({"Small", "Large"}, Lists(p.m_ff)(0))
        edit(True)
        Assert.Equal({"Small", "Medium", "Large"}, Lists(p.m_ff)(0))
        Assert.Equal({"s", "m", ""}, Lists(p.m_ff)(1))
        ' The new item is written unselected, and "Large" keeps its selection at its new index.
        Assert.Equal({0, 0, 1}, Lists(p.m_ff)(2))
        ' One undo reverts the whole list written by OK.
        k.UndoClick()
        Assert.Equal({"Small", "Large"}, Lists(p.m_ff)(0))
        ' A bracket in an item's own text is written back as it was.
        p.m_ff.SetListValue({"Size [cm]", "Width"}, {"", "w"}, {0, 0})
        Dim okHost As New GridHost With {.Inst = p}
        okHost.OnShow = Function(f)
                            f.Show()
                            Ctl(Of Button)(f, "ButOk").PerformClick()
                            f.Hide()
                            Return f.DialogResult
                        End Function
        ' OK with no edits writes the list back as it came.
        Call New LMWebCreatorFormFieldRes6.CItemsEditor().EditValue(okHost, okHost, "")
        Assert.Equal({"Size [cm]", "Width"}, Lists(p.m_ff)(0))
        Assert.Equal({"", "w"}, Lists(p.m_ff)(1))
    End Sub

    ' ---- FormField, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    <Fact>
    Public Sub Dialog_IsRefusedWithoutAFormOnThePage()
        Dim k As New CLMKernel()
        Dim o As CLMObject = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        Dim modified As Boolean
        ' Records whether the engine reports a modified element.
        AddHandler k.OnElementModified, Sub() modified = True
        Dim texts As New List(Of String)
        ' With no form on the page only the message box appears.
        Drive(Sub() k.ElementsModifyClick(), CloseBox(texts))
        Assert.Equal({"Put a form on the page before adding form fields."}, texts.ToArray())
        Assert.False(modified)
        ' A refused dialog writes nothing, so the type stays 0.
        Assert.Equal(0, o.Type)
    End Sub

    <Fact>
    Public Sub Dialog_NewFieldIsAText_MultiLineSettingsAreWritten()
        Dim k As New CLMKernel()
        Dim form As String = k.AddObject("LMFORM")
        Dim o As CLMFormField = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        Dim texts As New List(Of String)
        ' Catches the Cancel flag set by the Cols validation handler.
        Dim cols As New CancelEventArgs()
        ' Setting DialogResult to OK closes the modal box.
        Dim answerOk As Object() = [Step]("MessageBoxForm", Sub(m)
                                                               texts.Add(MessageTests.BoxText(m))
                                                               m.DialogResult = DialogResult.OK
                                                           End Sub)
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormField", Sub(f)
                                      Ctl(Of ComboBox)(f, "ComboBoxVariable").Text = "comments"
                                      ' "abc" in Size, with the Size box active, is what Enter
                                      ' below validates.
                                      f.ActiveControl = Ctl(Of TextBox)(f, "TextBoxSize")
                                      f.ActiveControl.Text = "abc"
                                      ' Posted with BeginInvoke so the Enter key runs after this
                                      ' step returns, letting the next step answer the message box
                                      ' it opens.
                                      f.BeginInvoke(New MethodInvoker(Sub() Run(f, "ProcessDialogKey", Keys.Enter)))
                                  End Sub),
              answerOk,
              [Step]("FormField", Sub(f)
                                      ' The refused Enter wrote nothing to the field.
                                      Assert.Equal("", o.Variable)
                                      Ctl(Of TextBox)(f, "TextBoxSize").Text = ""
                                      Ctl(Of ComboBox)(f, "ComboBoxVariable").Text = ""
                                      ' A new field of type 0 opens as a text field with the
                                      ' page's form chosen as owner.
                                      Assert.True(Ctl(Of RadioButton)(f, "RadioText").Checked)
                                      Assert.True(Ctl(Of Panel)(f, "PanelTextField").Visible)
                                      Assert.Equal(form, Ctl(Of ComboBox)(f, "ComboBoxOwnerForm").Text)
                                      Ctl(Of Button)(f, "ButHelp").PerformClick()
                                      ' Multi-line swaps the Size box for Cols.
                                      Ctl(Of RadioButton)(f, "RadioTextMultiLines").Checked = True
                                      Assert.True(Ctl(Of TextBox)(f, "TextBoxCols").Visible)
                                      Assert.False(Ctl(Of TextBox)(f, "TextBoxSize").Visible)
                                      Ctl(Of TextBox)(f, "TextBoxCols").Text = "2"
                                      ' The validation handler is called directly; 2 is below the
                                      ' minimum of 3, so it shows a message and sets Cancel,
                                      ' checked after the dialog.
                                      f.BeginInvoke(New MethodInvoker(Sub() Run(f, "TextBoxCols_Validating", Nothing, cols)))
                                  End Sub),
              answerOk,
              [Step]("FormField", Sub(f)
                                      Ctl(Of TextBox)(f, "TextBoxCols").Text = "40"
                                      Ctl(Of TextBox)(f, "TextBoxRows").Text = "6"
                                      ' Wrap index 2 is stored as WrapType 3.
                                      Ctl(Of ComboBox)(f, "ComboTextWrap").SelectedIndex = 2
                                      ' For a multi-line field this box becomes the field's Value.
                                      Ctl(Of TextBox)(f, "TextBoxInputMultiLinesText").Text = "Your message"
                                      Ctl(Of CheckBox)(f, "CheckBoxValidRequired").Checked = True
                                      Ctl(Of CheckBox)(f, "CheckBoxEnable").Checked = False
                                      ' OK with the variable still empty shows a message and
                                      ' leaves the dialog open for the last step.
                                      f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButOk").PerformClick()))
                                  End Sub),
              CloseBox(texts),
              [Step]("FormField", Sub(f)
                                      Ctl(Of ComboBox)(f, "ComboBoxVariable").Text = "comments"
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Assert.True(cols.Cancel)
        ' The three refusals in the order they happened.
        Assert.Equal({"The size and the maximum length must be whole numbers of 0 or more.", "Columns and rows must be whole numbers of at least 3.", "Please enter the field's variable name."}, texts.ToArray())
        ' Size is -1 because its box was emptied, and Cols and Rows come from the multi-line
        ' boxes.
        Assert.Equal({1, 40, 6, 3, -1}, {o.Type, o.Cols, o.Rows, o.WrapType, o.Size})
        Assert.Equal({True, True, False}, {o.Multilines, o.Required, o.Enabled})
        Assert.Equal("Your message", o.Value)
        Assert.Equal("comments", o.Variable)
        Assert.Equal(form, o.OwnerForm)
        ' The dialog keeps the name the kernel gave the field.
        Assert.Equal("Field1", o.ObjectName)
    End Sub

    <Fact>
    Public Sub Dialog_ListItems_AddModifyDeleteMoveAndCheck()
        Dim k As New CLMKernel()
        k.AddObject("LMFORM")
        Dim o As CLMFormField = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        ' A variable is set so OK is not refused for a missing name.
        o.Type = 1 : o.Variable = "colour"
        Dim items As CheckedListBox = Nothing
        ' Builds two steps: the Add click is posted so the modal FormItem dialog opens after the
        ' step returns, then FormItem is filled in and confirmed; the list control is also
        ' captured.
        Dim add = Function(text As String, value As String) [Step]("FormField", Sub(f)
                                    items = Ctl(Of CheckedListBox)(f, "CheckedListBoxListBox")
                                    f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButAddItemListbox").PerformClick()))
                                End Sub).Concat([Step]("FormItem", Sub(f)
                                   Ctl(Of TextBox)(f, "TextValue").Text = text
                                   Ctl(Of TextBox)(f, "TextAssValue").Text = value
                                   Ctl(Of Button)(f, "ButOK").PerformClick()
                               End Sub)).ToArray()
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormField", Sub(f)
                                      Ctl(Of RadioButton)(f, "RadioList").Checked = True
                                      Assert.True(Ctl(Of Panel)(f, "PanelListField").Visible)
                                      Assert.False(Ctl(Of Panel)(f, "PanelTextField").Visible)
                                      ' The list size defaults to 2.
                                      Assert.Equal("2", Ctl(Of TextBox)(f, "TextBoxListSize").Text)
                                  End Sub),
              add("Red", "r"), add("Green", ""), add("Blue", "b"),
              [Step]("FormField", Sub(f)
                                      Assert.Equal({"Red  [r]", "Green", "Blue  [b]"}, items.Items.Cast(Of String)().ToArray())
                                      ' Blue moves up, giving Red, Blue, Green; Blue is then
                                      ' checked at index 1, and Red moving down gives Blue, Red,
                                      ' Green.
                                      items.SelectedIndex = 2
                                      Ctl(Of Button)(f, "ButListBoxUp").PerformClick()
                                      items.SetItemChecked(1, True)
                                      items.SelectedIndex = 0
                                      Ctl(Of Button)(f, "ButListBoxDown").PerformClick()
                                      Assert.Equal({"Blue  [b]", "Red  [r]", "Green"}, items.Items.Cast(Of String)().ToArray())
                                      ' The check mark moves with its item, so Blue at index 0
                                      ' stays checked.
                                      Assert.True(items.GetItemChecked(0))
                                      items.SelectedIndex = 2
                                      Ctl(Of Button)(f, "ButDelItemListbox").PerformClick()
                                      ' Deleting the last item, Green, moves the selection onto
                                      ' the new last item.
                                      Assert.Equal(1, items.SelectedIndex)
                                      ' Modify opens FormItem filled with the selected item's
                                      ' label and value.
                                      f.BeginInvoke(New MethodInvoker(Sub() Ctl(Of Button)(f, "ButModItemListbox").PerformClick()))
                                  End Sub),
              [Step]("FormItem", Sub(f)
                                     Assert.Equal("Red", Ctl(Of TextBox)(f, "TextValue").Text)
                                     Assert.Equal("r", Ctl(Of TextBox)(f, "TextAssValue").Text)
                                     Ctl(Of TextBox)(f, "TextValue").Text = "Rouge"
                                     Ctl(Of Button)(f, "ButOK").PerformClick()
                                 End Sub),
              [Step]("FormField", Sub(f) Ctl(Of Button)(f, "ButOk").PerformClick()))
        ' A list field is stored as type 2, and Size keeps the default of 2.
        Assert.Equal({2, 2}, {o.Type, o.Size})
        Assert.Equal({"Blue", "Rouge"}, Lists(o)(0))
        Assert.Equal({"b", "r"}, Lists(o)(1))
        ' Blue, the checked item, is written as selected.
        Assert.Equal({1, 0}, Lists(o)(2))
    End Sub

    <Fact>
    Public Sub Dialog_ComboItemsLoad_OnlyTheSelectedItemStaysChecked()
        Dim k As New CLMKernel()
        k.AddObject("LMFORM")
        Dim o As CLMFormField = k.GetObjectFromName(k.AddObject("LMFFIELD"))
        o.Type = 3 : o.Variable = "size"
        o.SetListValue({"Small", "Large"}, {"s", ""}, {0, 1})
        Drive(Sub() k.ElementsModifyClick(), [Step]("FormField", Sub(f)
                                                                     Assert.True(Ctl(Of Panel)(f, "PanelComboField").Visible)
                                                                     Dim items As CheckedListBox = Ctl(Of CheckedListBox)(f, "CheckedListBoxCombo")
                                                                     Assert.Equal({"Small  [s]", "Large"}, items.Items.Cast(Of String)().ToArray())
                                                                     Assert.True(items.GetItemChecked(1))
                                                                     ' Once Small is checked and selected, Large loses
                                                                     ' its check, leaving Small as the only checked item.
                                                                     items.SetItemChecked(0, True)
                                                                     items.SelectedIndex = 0
                                                                     Assert.Equal({0}, items.CheckedIndices.Cast(Of Integer)().ToArray())
                                                                     ' Help is clicked again with the General tab
                                                                     ' showing.
                                                                     Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                                                     Ctl(Of Button)(f, "ButHelp").PerformClick()
                                                                     Ctl(Of Button)(f, "ButOk").PerformClick()
                                                                 End Sub))
        ' Small is now written as the selected item.
        Assert.Equal({1, 0}, Lists(o)(2))
        Assert.Equal({"Small", "Large"}, Lists(o)(0))
    End Sub
End Class
