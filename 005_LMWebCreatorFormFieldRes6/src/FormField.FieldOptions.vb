' Drives the options part of the form-field dialog. Radio buttons switch which size, row and
' column controls are visible, and Validating handlers check numeric and name input. Button
' handlers add, edit, delete and reorder entries in the two checked lists through a modal FormItem
' dialog. Each list entry is held as one display string, "label  [value]", which the edit handlers
' split back apart with GetValueAndAssValueFormString. Check-state helpers allow at most one
' checked entry in the combo list, and in the list box too unless multiple selection is on;
' m_kernel is handed to every FormItem and is also used for name checks and help.
Imports LMHypKernelWrp6
Imports LMHypFormFieldWRP6
Imports MellaRex


Partial Public Class FormField
    Inherits System.Windows.Forms.Form

    '
    '***************************************************************
    '
    '  Callback CheckedChanged
    '
    '***************************************************************
    '

    Private Sub RadioText1Line_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioText1Line.CheckedChanged
        ' CheckedChanged fires when a radio is both checked and unchecked, so only the newly
        ' checked radio rewrites the layout. Single-line text shows the size and max fields with
        ' the one-line input box, and hides columns, rows and the multi-line box.
        If (RadioText1Line.Checked) Then
            TextBoxCols.Visible = False
            TextBoxRows.Visible = False
            TextBoxSize.Visible = True
            TextBoxMax.Visible = True
            TextBoxInputText.Visible = True
            TextBoxInputMultiLinesText.Visible = False
            ComboTextWrap.Visible = False
            LabelSize.Visible = True
            LabelMax.Visible = True
            LabelCols.Visible = False
            LabelRows.Visible = False
            LabelWrap.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Multi-line text shows columns, rows and the multi-line input, and hides size and max.
    ''' ComboTextWrap and LabelWrap stay hidden here too, so none of the three radios ever shows the
    ''' wrap choice.
    ''' </summary>
    Private Sub RadioTextNLines_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTextMultiLines.CheckedChanged
        If (RadioTextMultiLines.Checked) Then
            TextBoxCols.Visible = True
            TextBoxRows.Visible = True
            TextBoxSize.Visible = False
            TextBoxMax.Visible = False
            TextBoxInputText.Visible = False
            TextBoxInputMultiLinesText.Visible = True
            ComboTextWrap.Visible = False
            LabelSize.Visible = False
            LabelMax.Visible = False
            LabelCols.Visible = True
            LabelRows.Visible = True
            LabelWrap.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Password fields use exactly the same visibility set as single-line text, because both are
    ''' one-line inputs sized by size and max.
    ''' </summary>
    Private Sub RadioTextPassword_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioTextPassword.CheckedChanged
        If (RadioTextPassword.Checked) Then
            TextBoxCols.Visible = False
            TextBoxRows.Visible = False
            TextBoxSize.Visible = True
            TextBoxMax.Visible = True
            TextBoxInputText.Visible = True
            TextBoxInputMultiLinesText.Visible = False
            ComboTextWrap.Visible = False
            LabelSize.Visible = True
            LabelMax.Visible = True
            LabelCols.Visible = False
            LabelRows.Visible = False
            LabelWrap.Visible = False
        End If
    End Sub

    Private Sub ComboBoxVariable_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBoxVariable.Validating
        ' Without a kernel there is nothing to validate the name against, so any text is accepted.
        If m_kernel Is Nothing Then
            Exit Sub
        End If
        ' An empty name is let through here and is not treated as invalid.
        If ComboBoxVariable.Text = "" Then
            Exit Sub
        End If
        Dim vbhelp As New VBHelpers
        ' The button the user presses is ignored, so both OK and Cancel leave e.Cancel set and
        ' focus stays on the combo until a valid name is entered.
        If Not vbhelp.IsObjectNameValid(m_kernel, ComboBoxVariable.Text) Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
        End If

    End Sub


    ''' <summary>
    ''' Columns must be an integer of at least 3, and an empty box is allowed. For example "2" fails
    ''' the range check, while "abc" makes CInt throw and reaches the Catch branch with the same
    ''' message. CInt also rounds, so "2.6" becomes 3 and passes.
    ''' </summary>
    Private Sub TextBoxCols_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxCols.Validating
        If (TextBoxCols.Text = "") Then
            Exit Sub
        End If
        Try
            Dim MyInt As Integer
            MyInt = CInt(TextBoxCols.Text)
            If (MyInt < 3) Then
                Dim retval As Integer
                retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                ' Cancel reverts the box with TextBox.Undo and lets focus leave. OK sets e.Cancel
                ' so the user stays in the box to correct it.
                If (retval = MsgBoxResult.Cancel) Then
                    TextBoxCols.Undo()
                Else
                    e.Cancel = True
                End If
            End If
        Catch
            Dim retval As Integer
            retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            If (retval = MsgBoxResult.Cancel) Then
                TextBoxCols.Undo()
            Else
                e.Cancel = True
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Rows follow the same rule as columns: empty, or an integer of 3 or more, with the same
    ''' Undo-or-stay choice on failure.
    ''' </summary>
    Private Sub TextBoxRows_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxRows.Validating
        If (TextBoxRows.Text = "") Then
            Exit Sub
        End If
        Try
            Dim MyInt As Integer
            MyInt = CInt(TextBoxRows.Text)
            If (MyInt < 3) Then
                Dim retval As Integer
                retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                If (retval = MsgBoxResult.Cancel) Then
                    TextBoxRows.Undo()
                Else
                    e.Cancel = True
                End If
            End If
        Catch
            Dim retval As Integer
            retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_COLSROWS"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            If (retval = MsgBoxResult.Cancel) Then
                TextBoxRows.Undo()
            Else
                e.Cancel = True
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Size only has to be a non-negative integer, so 0 is accepted and -1 or non-numeric text is
    ''' rejected.
    ''' </summary>
    Private Sub TextBoxSize_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxSize.Validating
        If (TextBoxSize.Text = "") Then
            Exit Sub
        End If
        Try
            Dim MyInt As Integer
            MyInt = CInt(TextBoxSize.Text)
            If (MyInt < 0) Then
                Dim retval As Integer
                retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                ' 2 is the value of MsgBoxResult.Cancel, so this branch behaves like the columns
                ' handler: Cancel undoes the edit and OK keeps focus.
                If retval = 2 Then
                    TextBoxSize.Undo()
                Else
                    e.Cancel = True
                End If
            End If
        Catch
            Dim retval As Integer
            retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            If retval = 2 Then
                TextBoxSize.Undo()
            Else
                e.Cancel = True
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Max uses the same non-negative integer rule and the same message as size.
    ''' </summary>
    Private Sub TextBoxMax_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxMax.Validating
        If (TextBoxMax.Text = "") Then
            Exit Sub
        End If
        Try
            Dim MyInt As Integer
            MyInt = CInt(TextBoxMax.Text)
            If (MyInt < 0) Then
                Dim retval As Integer
                retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                If retval = 2 Then
                    TextBoxMax.Undo()
                Else
                    e.Cancel = True
                End If
            End If
        Catch
            Dim retval As Integer
            retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            If retval = 2 Then
                TextBoxMax.Undo()
            Else
                e.Cancel = True
            End If
        End Try

    End Sub
    ''' <summary>
    ''' List size is checked with the size/max rule and message, so 0 is allowed.
    ''' </summary>
    Private Sub TextBoxListSize_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TextBoxListSize.Validating
        If (TextBoxListSize.Text = "") Then
            Exit Sub
        End If
        Try
            Dim MyInt As Integer
            MyInt = CInt(TextBoxListSize.Text)
            If (MyInt < 0) Then
                Dim retval As Integer
                retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                If retval = 2 Then
                    TextBoxListSize.Undo()
                Else
                    e.Cancel = True
                End If
            End If
        Catch
            Dim retval As Integer
            retval = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TEXT_SIZEMAX"), MsgBoxStyle.OkCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            If retval = 2 Then
                TextBoxListSize.Undo()
            Else
                e.Cancel = True
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The item dialog is modal. An entry is added only on OK with a non-empty value, and an empty
    ''' associated value adds just the label. For example "Red" with value "1" becomes "Red  [1]",
    ''' with two spaces before the bracket, which is the form the edit handlers parse back.
    ''' </summary>
    Private Sub ButAddItemListbox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButAddItemListbox.Click
        Dim NewItem As New FormItem
        NewItem.m_kernel = m_kernel

        NewItem.ShowDialog()
        If (NewItem.DialogResult = DialogResult.OK) And (NewItem.TextValue.Text <> "") Then
            Dim MyLabelItem As String = NewItem.TextValue.Text
            If (NewItem.TextAssValue.Text <> "") Then
                MyLabelItem = MyLabelItem & "  [" & NewItem.TextAssValue.Text & "]"
            End If
            CheckedListBoxListBox.Items.Add(MyLabelItem)
        End If
        ' ShowDialog does not dispose the form when it closes, so it is disposed here after its
        ' text fields have been read.
        NewItem.Dispose()
        NewItem = Nothing
    End Sub
    ''' <summary>
    ''' This is the same add flow as for the list box, but it fills the combo's entry list.
    ''' </summary>
    Private Sub ButAddItemCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButAddItemCombobox.Click
        Dim NewItem As New FormItem
        NewItem.m_kernel = m_kernel

        NewItem.ShowDialog()
        If (NewItem.DialogResult = DialogResult.OK) And (NewItem.TextValue.Text <> "") Then
            Dim MyLabelItem As String = NewItem.TextValue.Text
            If (NewItem.TextAssValue.Text <> "") Then
                MyLabelItem = MyLabelItem & "  [" & NewItem.TextAssValue.Text & "]"
            End If
            CheckedListBoxCombo.Items.Add(MyLabelItem)
        End If
        NewItem.Dispose()
        NewItem = Nothing
    End Sub
    ''' <summary>
    ''' With no selection there is nothing to delete.
    ''' </summary>
    Private Sub ButDelItemListbox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDelItemListbox.Click
        If (CheckedListBoxListBox.SelectedIndex = -1) Then
            Exit Sub
        End If
        Dim MyPos As Object
        MyPos = CheckedListBoxListBox.SelectedIndex
        CheckedListBoxListBox.Items.RemoveAt(CType(MyPos, Integer))
        ' After removal, the same index is selected again, which is now the next entry. If the
        ' last entry was removed, the new last one is selected instead: with 3 entries, removing
        ' index 2 leaves 2, so index 1 is selected. An emptied list keeps no selection.
        If (CheckedListBoxListBox.Items.Count > MyPos) Then
            CheckedListBoxListBox.SelectedIndex = CType(MyPos, Integer)
        Else
            If (CheckedListBoxListBox.Items.Count > 0) Then
                CheckedListBoxListBox.SelectedIndex = CheckedListBoxListBox.Items.Count - 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' This is the same delete-and-reselect logic as for the list box, applied to the combo
    ''' entries.
    ''' </summary>
    Private Sub ButDelItemCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButDelItemCombobox.Click
        If (CheckedListBoxCombo.SelectedIndex = -1) Then
            Exit Sub
        End If
        Dim MyPos As Object
        MyPos = CheckedListBoxCombo.SelectedIndex
        CheckedListBoxCombo.Items.RemoveAt(CType(MyPos, Integer))
        If (CheckedListBoxCombo.Items.Count > MyPos) Then
            CheckedListBoxCombo.SelectedIndex = CType(MyPos, Integer)
        Else
            If (CheckedListBoxCombo.Items.Count > 0) Then
                CheckedListBoxCombo.SelectedIndex = CheckedListBoxCombo.Items.Count - 1
            End If
        End If
    End Sub
    ''' <summary>
    ''' Editing splits the stored "label  [value]" string into its two parts and pre-fills the
    ''' dialog with them. On OK with a non-empty label, the entry at the same index is replaced by a
    ''' rebuilt string.
    ''' </summary>
    Private Sub ButModItemListbox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButModItemListbox.Click
        If (CheckedListBoxListBox.SelectedIndex = -1) Then
            Exit Sub
        End If

        Dim MyValueItem As String
        Dim MyLabelItem As String
        Dim MyObject As Object
        MyObject = CheckedListBoxListBox.Items(CheckedListBoxListBox.SelectedIndex)
        GetValueAndAssValueFormString(CStr(MyObject), MyLabelItem, MyValueItem)

        Dim NewItem As New FormItem
        NewItem.m_kernel = m_kernel
        NewItem.TextValue.Text = MyLabelItem
        NewItem.TextAssValue.Text = MyValueItem

        NewItem.ShowDialog()
        If (NewItem.DialogResult = DialogResult.OK) And (NewItem.TextValue.Text <> "") Then
            Dim MyNewLabelItem As String = NewItem.TextValue.Text
            If (NewItem.TextAssValue.Text <> "") Then
                MyNewLabelItem = MyNewLabelItem & "  [" & NewItem.TextAssValue.Text & "]"
            End If
            CheckedListBoxListBox.Items(CheckedListBoxListBox.SelectedIndex) = MyNewLabelItem
        End If
        NewItem.Dispose()
        NewItem = Nothing

    End Sub
    ''' <summary>
    ''' This is the same edit flow as for the list box, replacing the selected combo entry in place.
    ''' </summary>
    Private Sub ButModItemCombo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButModItemCombobox.Click
        If (CheckedListBoxCombo.SelectedIndex = -1) Then
            Exit Sub
        End If

        Dim MyValueItem As String
        Dim MyLabelItem As String
        Dim MyObject As Object
        MyObject = CheckedListBoxCombo.Items(CheckedListBoxCombo.SelectedIndex)
        GetValueAndAssValueFormString(CStr(MyObject), MyLabelItem, MyValueItem)

        Dim NewItem As New FormItem
        NewItem.m_kernel = m_kernel
        NewItem.TextValue.Text = MyLabelItem
        NewItem.TextAssValue.Text = MyValueItem

        NewItem.ShowDialog()
        If (NewItem.DialogResult = DialogResult.OK) And (NewItem.TextValue.Text <> "") Then
            Dim MyNewLabelItem As String = NewItem.TextValue.Text
            If (NewItem.TextAssValue.Text <> "") Then
                MyNewLabelItem = MyNewLabelItem & "  [" & NewItem.TextAssValue.Text & "]"
            End If
            CheckedListBoxCombo.Items(CheckedListBoxCombo.SelectedIndex) = MyNewLabelItem
        End If
        NewItem.Dispose()
        NewItem = Nothing
    End Sub

    ''' <summary>
    ''' Each index is visited, and only fully checked entries are set to unchecked; indeterminate
    ''' states are left as they are.
    ''' </summary>
    Private Sub UnCheckAllForListBox()
        Dim i As Object
        For i = 0 To CheckedListBoxListBox.Items.Count - 1
            If (CheckedListBoxListBox.GetItemCheckState(CInt(i)) = CheckState.Checked) Then
                CheckedListBoxListBox.SetItemCheckState(CInt(i), CheckState.Unchecked)
            End If
        Next
    End Sub
    Private Sub UnCheckAllForCombo()
        Dim i As Object
        For i = 0 To CheckedListBoxCombo.Items.Count - 1
            If (CheckedListBoxCombo.GetItemCheckState(CInt(i)) = CheckState.Checked) Then
                CheckedListBoxCombo.SetItemCheckState(CInt(i), CheckState.Unchecked)
            End If
        Next
    End Sub

    ''' <summary>
    ''' In single-selection mode, when more than one entry is checked, every check is cleared and
    ''' only the currently selected entry is checked again. With multiple selection on, nothing is
    ''' changed.
    ''' </summary>
    Private Sub ValidCheckForListBox()
        If Not CheckBoxListMultipleSelection.Checked Then
            If (CheckedListBoxListBox.CheckedItems.Count > 1) Then
                UnCheckAllForListBox()
                CheckedListBoxListBox.SetItemCheckState(CheckedListBoxListBox.SelectedIndex, CheckState.Checked)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The combo list has no multiple-selection option, so it always collapses to one checked
    ''' entry, the selected one.
    ''' </summary>
    Private Sub ValidCheckForComboBox()
        If (CheckedListBoxCombo.CheckedItems.Count > 1) Then
            UnCheckAllForCombo()
            CheckedListBoxCombo.SetItemCheckState(CheckedListBoxCombo.SelectedIndex, CheckState.Checked)
        End If
    End Sub

    ''' <summary>
    ''' Check limits are enforced after the selection changes and again on double-click, since
    ''' either can follow a change of check state.
    ''' </summary>
    Private Sub CheckedListBoxListBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxListBox.SelectedValueChanged
        ValidCheckForListBox()
    End Sub
    Private Sub CheckedListBoxCombo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxCombo.SelectedValueChanged
        ValidCheckForComboBox()
    End Sub
    Private Sub CheckedListBoxListBox_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxListBox.DoubleClick
        ValidCheckForListBox()
    End Sub
    Private Sub CheckedListBoxCombo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxCombo.DoubleClick
        ValidCheckForComboBox()
    End Sub
    ''' <summary>
    ''' Turning multiple selection off clears every check instead of keeping one, so the user must
    ''' check a default again.
    ''' </summary>
    Private Sub CheckBoxListMultipleSelection_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxListMultipleSelection.CheckedChanged
        If Not CheckBoxListMultipleSelection.Checked Then
            UnCheckAllForListBox()
        End If
    End Sub

    '
    '***************************************************************
    '
    '  Callback Button Up Down
    '
    '***************************************************************
    '
    Private Sub ButListBoxUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButListBoxUp.Click
        ' Scanning starts at index 1 because the top entry cannot move up. A moved entry lands at
        ' i-1 while the loop goes on to i+1, so it is never visited twice.
        If CheckedListBoxListBox.SelectedIndex = -1 Then : Exit Sub : End If
        Dim i As Object
        Dim MyValue As Object
        Dim MyCheck As Object
        Dim MyCount As Object
        MyCount = CheckedListBoxListBox.Items.Count
        ' Unlike the combo version there is no Exit For, so the scan goes on after a move and can
        ' move further selected entries.
        For i = 1 To MyCount - 1
            If (CheckedListBoxListBox.GetSelected(CInt(i))) Then

                MyValue = CheckedListBoxListBox.Items(i)
                ' The check state is read before RemoveAt because removing the entry discards it,
                ' and the inserted copy starts unchecked until it is restored below.
                MyCheck = CType(CheckedListBoxListBox.GetItemCheckState(CInt(i)), Integer)
                CheckedListBoxListBox.Items.RemoveAt(CType(i, Integer))
                CheckedListBoxListBox.Items.Insert(CType(i - 1, Integer), MyValue)
                CheckedListBoxListBox.SetSelected(CInt(i - 1), True)
                CheckedListBoxListBox.SetItemCheckState(CInt(i - 1), MyCheck)

            End If
        Next i
    End Sub
    ''' <summary>
    ''' The combo version stops at the first selected entry it moves, so only one entry moves up per
    ''' click.
    ''' </summary>
    Private Sub ButComboBoxUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButComboBoxUp.Click
        If (CheckedListBoxCombo.SelectedIndex = -1) Then
            Exit Sub
        End If
        Dim i As Object
        Dim MyValue As Object
        Dim MyCheck As Integer
        Dim MyCount As Object
        MyCount = CheckedListBoxCombo.Items.Count
        For i = 1 To MyCount - 1
            If CheckedListBoxCombo.GetSelected(CInt(i)) Then
                MyValue = CheckedListBoxCombo.Items(i)
                MyCheck = CheckedListBoxCombo.GetItemCheckState(CInt(i))
                CheckedListBoxCombo.Items.RemoveAt(CInt(i))
                CheckedListBoxCombo.Items.Insert(CInt(i - 1), MyValue)
                CheckedListBoxCombo.SetSelected(CInt(i - 1), True)
                CheckedListBoxCombo.SetItemCheckState(CInt(i - 1), MyCheck)
                Exit For
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Scanning runs from the second-to-last index down to 0, so the last entry cannot move down.
    ''' The descending order means an entry moved to i+1 is not met again.
    ''' </summary>
    Private Sub ButListBoxDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButListBoxDown.Click
        If (CheckedListBoxListBox.SelectedIndex = -1) Then
            Exit Sub
        End If
        Dim i As Object
        Dim MyCheck As Integer
        Dim MyValue As Object
        Dim MyCount As Object
        MyCount = CheckedListBoxListBox.Items.Count
        ' Like the upward move, the list box version has no Exit For and keeps scanning lower
        ' indexes after a move.
        For i = MyCount - 2 To 0 Step -1
            If CheckedListBoxListBox.GetSelected(CInt(i)) Then
                MyValue = CheckedListBoxListBox.Items(CInt(i))
                ' The check state is saved before removal and reapplied at i+1, so the moved entry
                ' keeps its checkmark.
                MyCheck = CheckedListBoxListBox.GetItemCheckState(CInt(i))
                CheckedListBoxListBox.Items.RemoveAt(CInt(i))
                CheckedListBoxListBox.Items.Insert(CInt(i + 1), MyValue)
                CheckedListBoxListBox.SetSelected(CInt(i + 1), True)
                CheckedListBoxListBox.SetItemCheckState(CInt(i + 1), MyCheck)

            End If
        Next i
    End Sub

    ''' <summary>
    ''' The combo version moves the first selected entry it finds from the bottom and then stops.
    ''' </summary>
    Private Sub ButComboBoxDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButComboBoxDown.Click
        If (CheckedListBoxCombo.SelectedIndex = -1) Then
            Exit Sub
        End If
        Dim i As Object
        Dim MyValue As Object
        Dim MyCount As Object
        Dim MyCheck As Integer
        MyCount = CheckedListBoxCombo.Items.Count
        For i = MyCount - 2 To 0 Step -1
            If CheckedListBoxCombo.GetSelected(CInt(i)) Then
                MyValue = CheckedListBoxCombo.Items(CInt(i))
                MyCheck = CheckedListBoxCombo.GetItemCheckState(CInt(i))
                CheckedListBoxCombo.Items.RemoveAt(CInt(i))
                CheckedListBoxCombo.Items.Insert(CInt(i + 1), MyValue)
                CheckedListBoxCombo.SetSelected(CInt(i + 1), True)
                CheckedListBoxCombo.SetItemCheckState(CInt(i + 1), MyCheck)
                Exit For
            End If
        Next i
    End Sub

    '
    '***************************************************************
    '
    '  Set Formfield properties
    '
    '***************************************************************
    '

    Public Sub SetTitle()
        ' The caption combines the stored title with the field's object name, so "Field" and
        ' "Text1" give "Field (Text1)". It has to be called again whenever the object name
        ' changes.
        Me.Text = m_title & " (" & m_formfield.ObjectName & ")"
    End Sub

    '
    ' Help
    '

    Private Sub HelpDlg()
        ' Help depends on the active tab: the General tab passes the request to its own control,
        ' and every other tab asks the kernel for help with the fixed value 61.
        Dim MyPage As TabPage
        MyPage = TabControl1.TabPages(TabControl1.SelectedIndex)
        If MyPage Is TabGeneral Then
            LmTabGeneral1.Help()
        Else
            m_kernel.Help(61)
        End If
    End Sub

    ''' <summary>
    ''' The Help button just delegates to HelpDlg, so the tab-based choice is made in one place.
    ''' </summary>
    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

End Class
