' Provides a drop-down editor form in which the user edits a list of items, each shown in a
' checked list box as its value alone or as "value  [associated value]". Init loads the list from
' three parallel arrays and stores the editor service and kernel. The add, modify, delete, up and
' down buttons then change the list, with add and modify taking their text from a FormItem dialog.
' GetValueAndAssValueFormString splits a label back into its two parts, so every label built here
' keeps the two-space-and-bracket format. Unless m_allowmultiselect is set, at most one item is
' left checked, and OK and Cancel set DialogResult and close the drop-down through the stored
' service.
Option Explicit On

Imports LMHypKernelWrp6

Public Class UCFFItems

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stored by Init and used by the OK and Cancel buttons to close the drop-down, so Init must
    ''' run before either button is clicked or the call fails on Nothing.
    ''' </summary>
    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService
    ''' <summary>
    ''' False keeps at most one item checked; see ValidCheckForComboBox.
    ''' </summary>
    Public m_allowmultiselect As Boolean = False
    ''' <summary>
    ''' Handed to each FormItem dialog opened by the add and modify buttons.
    ''' </summary>
    Public m_kernel As CLMKernel

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Splits a label built by Init or by the add and modify handlers. A label is split only when
    ''' it ends in "]" and contains "  [", and then at the last such marker; otherwise value is the
    ''' whole string and associate is empty. The value part is the first i - 3 characters, which is
    ''' everything before the two spaces.
    ''' </summary>
    Public Sub GetValueAndAssValueFormString(ByVal str As String, ByRef value As String, ByRef associate As String)
        value = str
        associate = ""
        Dim i As Object
        Dim j As Object
        i = InStrRev(value, "  [")
        If i > 0 AndAlso value.EndsWith("]") Then
            i = i + 2
            j = Len(value)
            value = Mid(str, 1, CInt((i - 3)))
            ' Takes the text between the last "  [" and the closing "]". For "Red  [1]", i is 6
            ' and j is 8, giving the length-1 text "1".
            associate = Mid(str, CInt(i + 1), CInt((j - i - 1)))
        End If
    End Sub


    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Me.DialogResult = DialogResult.OK
        Me.m_service.CloseDropDown()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.m_service.CloseDropDown()
    End Sub


    ''' <summary>
    ''' Adds one item per ListValue entry, in order, and checks each item whose ListSelected entry
    ''' is nonzero. ListAssValue and ListSelected are read at the same indexes, so each must be at
    ''' least as long as ListValue. An empty associated value gives a label without brackets.
    ''' </summary>
    Public Function Init(ByVal service As System.Windows.Forms.Design.IWindowsFormsEditorService, ByVal kernel As CLMKernel, ByVal ListValue() As String, ByVal ListAssValue() As String, ByVal ListSelected() As Integer) As Object
        Dim i As Integer
        Dim index2 As Object
        Dim ExpressionStr As String
        Dim ListBox1 As New System.Windows.Forms.ListBox
        Dim Parser As LMScriptParserPrj.CLMScriptParser

        Parser = New LMScriptParserPrj.CLMScriptParser

        With Me
            Me.m_service = service
            Me.m_kernel = kernel
            For i = 0 To ListValue.Length - 1

                ExpressionStr = ListValue(i)
                If ListAssValue(i) <> "" Then
                    ExpressionStr = ExpressionStr + "  [" + ListAssValue(i) + "]"
                End If

                index2 = CheckedListBoxCombo.Items.Add(ExpressionStr)

                If ListSelected(i) <> 0 Then
                    CheckedListBoxCombo.SetItemCheckState(CInt(index2), CheckState.Checked)
                End If
            Next i
        End With
    End Function

#Region "CheckBoxCombo"

    ''' <summary>
    ''' Opens FormItem and appends a new unchecked item at the end, but only when the dialog returns
    ''' OK with a nonempty value.
    ''' </summary>
    Private Sub ButAddItemCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAddItemCombobox.Click
        Dim Label1 As String

        Dim p1 As New FormItem
        p1.m_kernel = m_kernel

        p1.ShowDialog()

        If p1.DialogResult = DialogResult.OK And p1.TextValue.Text <> "" Then

            Label1 = p1.TextValue.Text
            If p1.TextAssValue.Text <> "" Then
                Label1 = Label1 & "  [" & p1.TextAssValue.Text & "]"
            End If

            CheckedListBoxCombo.Items.Add(Label1)

        End If
        p1.Dispose()
        p1 = Nothing
    End Sub


    Private Sub ButDelItemCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDelItemCombobox.Click
        Dim Index2 As Object
        If CheckedListBoxCombo.SelectedIndex = -1 Then Exit Sub
        Index2 = CheckedListBoxCombo.SelectedIndex
        CheckedListBoxCombo.Items.RemoveAt(CInt(Index2))

        ' Keeps the selection at the same position, which now holds the following item, or selects
        ' the new last item when the last one was removed. With 3 items and index 2 removed, Count
        ' is 2, so index 1 is selected. An emptied list is left with no selection.
        If CheckedListBoxCombo.Items.Count > Index2 Then
            CheckedListBoxCombo.SelectedIndex = CInt(Index2)
        Else
            If CheckedListBoxCombo.Items.Count > 0 Then CheckedListBoxCombo.SelectedIndex = CheckedListBoxCombo.Items.Count - 1
        End If

    End Sub

    ''' <summary>
    ''' Prefills FormItem with the two parts of the selected label. The label is replaced in place
    ''' only when the dialog returns OK with a nonempty value; otherwise it stays unchanged.
    ''' </summary>
    Private Sub ButModItemCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButModItemCombobox.Click
        Dim Index2 As Object
        Dim NewLabel As Object
        Dim ctrl As String = ""
        Dim assctrl As String = ""

        If CheckedListBoxCombo.SelectedIndex = -1 Then Exit Sub

        Index2 = CheckedListBoxCombo.Items(CheckedListBoxCombo.SelectedIndex)

        GetValueAndAssValueFormString(CStr(Index2), ctrl, assctrl)

        With New FormItem
            .m_kernel = m_kernel
            .TextValue.Text = ctrl
            .TextAssValue.Text = assctrl
            .ShowDialog()

            If .DialogResult = DialogResult.OK And .TextValue.Text <> "" Then
                NewLabel = .TextValue.Text
                If .TextAssValue.Text <> "" Then
                    NewLabel = NewLabel & "  [" & .TextAssValue.Text & "]"
                End If
                CheckedListBoxCombo.Items(CheckedListBoxCombo.SelectedIndex) = NewLabel
            End If
            .Dispose()
        End With

    End Sub


    ''' <summary>
    ''' Clears every checked item; used before re-checking a single item in single-check mode.
    ''' </summary>
    Private Sub UnCheckAllForCombo()
        Dim index As Object
        For index = 0 To CheckedListBoxCombo.Items.Count - 1
            If CheckedListBoxCombo.GetItemCheckState(CInt(index)) = CheckState.Checked Then CheckedListBoxCombo.SetItemCheckState(CInt(index), CheckState.Unchecked)
        Next
    End Sub


    ''' <summary>
    ''' In single-check mode, when more than one item is checked, this clears all checks and checks
    ''' only the selected item. It runs on selection change and on double click, so the rule is
    ''' restored at those events rather than at every check.
    ''' </summary>
    Private Sub ValidCheckForComboBox()
        If m_allowmultiselect = False Then
            If CheckedListBoxCombo.CheckedItems.Count > 1 Then
                UnCheckAllForCombo()
                CheckedListBoxCombo.SetItemCheckState(CheckedListBoxCombo.SelectedIndex, CheckState.Checked)
            End If
        End If
    End Sub

    Private Sub CheckedListBoxCombo_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxCombo.SelectedValueChanged
        ValidCheckForComboBox()
    End Sub


    Private Sub CheckedListBoxCombo_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckedListBoxCombo.DoubleClick
        ValidCheckForComboBox()
    End Sub

    Private Sub ButComboBoxUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButComboBoxUp.Click
        Dim Index2 As Object
        Dim lNumItems As Object
        Dim CheckState1 As Object
        Dim Text1 As String

        If CheckedListBoxCombo.SelectedIndex = -1 Then Exit Sub
        lNumItems = CheckedListBoxCombo.Items.Count

        ' Starts at 1 because the top item cannot move up. The first selected item is removed and
        ' reinserted one place earlier, and its selection and check state are set again because
        ' the removal discards them. For 3 items with index 1 selected, the item moves to index 0.
        For Index2 = 1 To lNumItems - 1
            If CheckedListBoxCombo.GetSelected(CInt(Index2)) = True Then
                Text1 = CStr(CheckedListBoxCombo.Items(CInt(Index2)))
                CheckState1 = CheckedListBoxCombo.GetItemCheckState(CInt(Index2))
                CheckedListBoxCombo.Items.RemoveAt(CInt(Index2))
                CheckedListBoxCombo.Items.Insert(CInt(Index2 - 1), CStr(Text1))
                CheckedListBoxCombo.SetSelected(CInt(Index2 - 1), True)
                CheckedListBoxCombo.SetItemCheckState(CInt(Index2 - 1), CType(CheckState1, CheckState))
                Exit For
            End If
        Next Index2
    End Sub

    Private Sub ButComboBoxDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButComboBoxDown.Click
        Dim Index2 As Object
        Dim lNumItems As Object
        Dim CheckState1 As Object
        Dim Text1 As String

        If CheckedListBoxCombo.SelectedIndex = -1 Then Exit Sub
        lNumItems = CheckedListBoxCombo.Items.Count


        ' Starts at Count - 2 because the last item cannot move down. Otherwise it mirrors the up
        ' button, moving the first selected item one place later and restoring its selection and
        ' check state.
        For Index2 = lNumItems - 2 To 0 Step -1
            If CheckedListBoxCombo.GetSelected(CInt(Index2)) = True Then
                Text1 = CStr(CheckedListBoxCombo.Items(CInt(Index2)))
                CheckState1 = CheckedListBoxCombo.GetItemCheckState(CInt(Index2))
                CheckedListBoxCombo.Items.RemoveAt(CInt(Index2))
                CheckedListBoxCombo.Items.Insert(CInt(Index2 + 1), CStr(Text1))
                CheckedListBoxCombo.SetSelected(CInt(Index2 + 1), True)
                CheckedListBoxCombo.SetItemCheckState(CInt(Index2 + 1), CType(CheckState1, CheckState))
                Exit For
            End If
        Next Index2
    End Sub

#End Region

End Class
