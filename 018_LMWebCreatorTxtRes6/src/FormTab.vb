Option Strict Off
Option Explicit On
Imports LMHypTxtWRP6.CLMTxt
Imports System.Resources
Public Class FormTab
    Inherits System.Windows.Forms.Form


#Region " Variables Membres d'Instance "
    Dim ResMan As New ResourceManager("LMWebCreatorTxtRes6.strings", Me.GetType.Assembly)
    Public txt As LMHypTxtWRP6.CLMTxt

#End Region

    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' The culture is set before InitializeComponent so the form's resources load in that
        ' language. It stays in force for the whole thread after the dialog closes.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'ALL
    Dim positions() As Integer
    Dim alignments() As Integer
    Dim leaders() As Integer

    ''' <summary>
    ''' Alignment codes stored in alignments and passed to txt.
    ''' </summary>
    Public Const ALEFT As Integer = 1
    Public Const ACENTER As Integer = 2
    Public Const ARIGHT As Integer = 3
    Public Const ADECIMAL As Integer = 4

    ''' <summary>
    ''' Leader codes stored in leaders. LEAD1 through LEAD4 map to RadioL1 through RadioL4.
    ''' </summary>
    Public Const LEAD1 As Integer = 0
    Public Const LEAD2 As Integer = 46
    Public Const LEAD3 As Integer = 45
    Public Const LEAD4 As Integer = 44

    Private m_blnInitDone As Boolean = False

    ''' <summary>
    ''' Activated fires each time the dialog regains focus, so the flag limits loading to the first
    ''' time. txt must be assigned before the form is shown.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If Not m_blnInitDone Then
            Dim info As Integer
            txt.GetTabData(NUDTabDefault.Value, info, positions, alignments, leaders)
            If info Then CheckRuler.Checked = True
            If Not positions Is Nothing Then
                Dim i As Integer
                'Initialise ListBoxTab
                For i = 0 To UBound(positions)
                    ListBoxTab.Items.Add(positions(i))
                Next i
                ' After the loop, i equals the number of positions. For example, UBound 2 leaves i
                ' at 3. A non-zero value means there is a first item to select.
                If i Then ListBoxTab.SelectedIndex = 0
            End If
            m_blnInitDone = True
        End If
    End Sub

    Private Sub SetFormValue(ByVal idx As Object)
        'Init FormValue to current values
        'Alignment
        If alignments(idx) = ALEFT Then
            RadioLeft.Checked = True
        ElseIf alignments(idx) = ACENTER Then
            RadioCenter.Checked = True
        ElseIf alignments(idx) = ARIGHT Then
            RadioRight.Checked = True
        ElseIf alignments(idx) = ADECIMAL Then
            RadioDecimal.Checked = True
        End If
        'Leaders
        If leaders(idx) = LEAD1 Then
            RadioL1.Checked = True
        ElseIf leaders(idx) = LEAD2 Then
            RadioL2.Checked = True
        ElseIf leaders(idx) = LEAD3 Then
            RadioL3.Checked = True
        ElseIf leaders(idx) = LEAD4 Then
            RadioL4.Checked = True
        End If

    End Sub

    Private Sub ListBoxTab_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxTab.SelectedIndexChanged
        Dim intIndex As Integer
        'Get the selection index
        intIndex = ListBoxTab.SelectedIndex
        'If some selection then copy the position value in the text box
        If intIndex > -1 Then
            ' List index and array index always match. ListBoxTab, positions, alignments and
            ' leaders are kept parallel and in the same ascending order.
            TextTab.Text = positions(intIndex)
            TextTab.Focus()
            TextTab.SelectAll()
        End If
    End Sub

    Private Sub TextTab_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextTab.TextChanged
        'So here the only element in the list box should be the same a the text box (the bad values are filtered by validation code in ButSet_Click)
        Dim intIndex As Integer
        'ButSet and ButClear are enabled only when TextTab is not empty
        If TextTab.Text.Length = 0 Then
            'TextTab empty
            ButSet.Enabled = False
            ButClear.Enabled = False
        Else
            'Enable all buttons
            ButSet.Enabled = True
            ButClear.Enabled = True
            'Show the values of the matching element
            intIndex = ListBoxTab.FindStringExact(TextTab.Text)
            ' Typing a position already in the list loads its alignment and leader into the radio
            ' buttons.
            If intIndex >= 0 Then
                SetFormValue(intIndex)
            End If
            'Set the ListBox selection to nothing on TextChanged
            If intIndex <> ListBoxTab.SelectedIndex Then ListBoxTab.SelectedIndex = -1
        End If
    End Sub

    Private Sub ButClearAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButClearAll.Click
        'Clear the list, positions...
        positions = Nothing
        alignments = Nothing
        leaders = Nothing

        ListBoxTab.Items.Clear()
        TextTab.Text = ""
        TextTab.Focus()
    End Sub

    Private Function InsertInListBox(ByVal ListBox As System.Windows.Forms.ListBox, ByVal Text As String) As Object
        Dim idx, i, elem
        Dim objPos As New Object
        'Insert in the right place

        'Check where to add the value
        idx = ListBox.Items.Count
        ' Positions are compared as integers, and the new one goes before the first larger value.
        ' For example, inserting 25 into 10, 20, 30 returns index 2.
        objPos = Convert.ToInt32(Text)
        For i = 0 To ListBox.Items.Count - 1
            elem = Convert.ToInt32(ListBox.Items(i))
            If elem > objPos Then
                ListBox.Items.Insert(i, Text)
                InsertInListBox = i
                Exit Function
            End If
        Next
        'If Target then add on the end of list
        ListBox.Items.Insert(idx, Text)
        InsertInListBox = idx
    End Function

    Private Sub RemoveElem(ByRef tab() As Integer, ByVal idx As Integer)
        Dim i, tabidx
        Dim newtab() As Integer
        ' The result is one element shorter. A one-element array becomes a zero-length array.
        ReDim Preserve newtab(UBound(tab) - 1)
        tabidx = 0
        For i = 0 To UBound(tab)
            If i <> idx Then
                newtab(tabidx) = tab(i)
                tabidx = tabidx + 1
            End If
        Next i
        'Renvoie la table
        tab = newtab
    End Sub

    Private Sub PrepareToInsertElem(ByRef tab() As Integer, ByVal idx As Integer, ByVal count As Integer)
        Dim i, tabidx
        ' count is the new length, already including the inserted slot. Slot idx gets 0 and the
        ' caller fills it. When tab is Nothing and count is 1, tab is never read.
        Dim newtab(0 To count - 1) As Integer
        tabidx = 0
        For i = 0 To count - 1
            If i = idx Then
                newtab(i) = 0
            Else
                newtab(i) = tab(tabidx)
                tabidx = tabidx + 1
            End If
        Next

        'Renvoie la table
        tab = newtab
    End Sub


    Private Sub ButClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButClear.Click
        Dim idx As Integer
        'Determine the element index to remove
        idx = ListBoxTab.FindStringExact(TextTab.Text)
        If idx >= 0 Then
            'Remove from the array
            RemoveElem(positions, idx)
            RemoveElem(alignments, idx)
            RemoveElem(leaders, idx)

            'Delete the element from the listBox (index)
            ListBoxTab.Items.RemoveAt(idx)
        End If
        'Clear the TextBox
        TextTab.Text = ""
        'Set the focus on the text box
        TextTab.Focus()

        'Replace the cursor on the list (after delete)
        If (idx < ListBoxTab.Items.Count) Then
            ' Selecting the next item raises SelectedIndexChanged, which refills TextTab. If
            ' nothing was found, idx is -1 and the selection is cleared.
            ListBoxTab.SelectedIndex = idx
        Else
            If ListBoxTab.Items.Count > 0 Then
                'Set the selection to the last element
                ListBoxTab.SelectedIndex = ListBoxTab.Items.Count - 1
            End If
        End If

    End Sub

    Private Sub ButSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButSet.Click
        'Add the element position in the list
        Dim blnObj As New Object
        Dim idx As Integer
        Try
            blnObj = Convert.ToInt32(TextTab.Text)
        Catch
            Dim strMessage As Object = ResMan.GetString("RES_ERM_BADTABSTOPVALUE")
            MsgBox(strMessage, MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub 'Bail out if bad number
        End Try

        idx = ListBoxTab.FindStringExact(blnObj.ToString())

        ' An existing position is not re-inserted; only its alignment and leader are overwritten
        ' below.
        If idx < 0 Then
            'New value if idx < 0
            'Limitation fixe a 32 valeurs
            If ListBoxTab.Items.Count >= 32 Then
                Exit Sub
            End If

            'Insert the new element (not allowed to insert an element in the array => recreate the array)
            idx = InsertInListBox(ListBoxTab, blnObj.ToString())
            'Create a new integer with 1 elem more
            PrepareToInsertElem(positions, idx, ListBoxTab.Items.Count)
            PrepareToInsertElem(alignments, idx, ListBoxTab.Items.Count)
            PrepareToInsertElem(leaders, idx, ListBoxTab.Items.Count)
        End If

        'Modify the array element
        positions(idx) = CInt(TextTab.Text)
        'Set the focus to TextTab
        TextTab.Focus()
        TextTab.SelectAll()

        If RadioLeft.Checked = True Then
            alignments(idx) = ALEFT
        ElseIf RadioCenter.Checked = True Then
            alignments(idx) = ACENTER
        ElseIf RadioRight.Checked = True Then
            alignments(idx) = ARIGHT
        ElseIf RadioDecimal.Checked = True Then
            alignments(idx) = ADECIMAL
        End If

        If RadioL1.Checked = True Then
            leaders(idx) = LEAD1
        ElseIf RadioL2.Checked = True Then
            leaders(idx) = LEAD2
        ElseIf RadioL3.Checked = True Then
            leaders(idx) = LEAD3
        ElseIf RadioL4.Checked = True Then
            leaders(idx) = LEAD4
        End If

    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Dim blnRuler As Boolean
        blnRuler = CheckRuler.Checked
        ' positions, alignments and leaders may be Nothing here after Clear All.
        txt.SetTabData(NUDTabDefault.Value, blnRuler, positions, alignments, leaders)
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            ' Escape closes without calling SetTabData, so all edits are dropped.
            DialogResult = DialogResult.Cancel
            Me.Close()
            Return True

        ElseIf keyData = Keys.Enter Then
            ' Enter anywhere saves and closes. A value typed in TextTab but not yet Set is not
            ' included.
            DialogResult = DialogResult.OK
            'on peut "forcer" ici le appuie sur un touche "ok"
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True

        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
