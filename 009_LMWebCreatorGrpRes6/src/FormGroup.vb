' Dialog that edits one CLMGroup: its name, whether it is initially visible and which page objects
' belong to it. On first activation it reads the group's settings and current member names into
' m_ListSelectedNames. The two radio buttons rebuild the checked list from the kernel's object
' list and re-check the names held in that array, saving the current checks first when a filter is
' switched off. OK writes visibility, collects the checked names (stripping the "  (group)" suffix
' shown on objects owned by another group), may ask for confirmation, and applies the list to the
' group.
Imports LMHypGrpWRP6
Imports LMHypKernelWrp6
Imports MellaRex
Imports System.Resources
Imports System.Threading

Public Class FormGroup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be assigned by the caller before the form is first activated, because OnActivated
    ''' dereferences it and fetches m_kernel from it.
    ''' </summary>
    Public m_group As CLMGroup
    Public m_kernel As CLMKernel

    ''' <summary>
    ''' Member names without any group suffix, shared by FillGroupTab, SaveObjectList,
    ''' SelectItemsFromList and ApplyList; it outlives list rebuilds so checks carry across filter
    ''' changes.
    ''' </summary>
    Private m_ListSelectedNames() As String

    Private m_title As String
    Public lang As String
    Public slang As String

    ''' <summary>
    ''' OnActivated runs each time the form regains focus, so this flag limits the loading to the
    ''' first activation.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Bitmap handles filled by GetListObjectNameFull, indexed in step with its names array.
    ''' </summary>
    Private m_hbitmaps() As Integer

    Private m_ResMan As ResourceManager = New ResourceManager("LMWebCreatorGrpRes6.strings", Me.GetType().Assembly)

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()

        ' The culture is set before InitializeComponent so that localized form resources load in
        ' the requested language.
        Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'Required by the Windows Form Designer
        InitializeComponent()
    End Sub

#End Region

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click


        ' Visibility is written before the list is saved, so answering No to the warning leaves
        ' this setting changed while keeping the dialog open.
        m_group.IsInitialyVisible = chkDisplayAppear.Checked

        'sauvegarde dans la liste de selection
        If Not (SaveObjectList(True)) Then Exit Sub
        m_group.ApplyList(m_ListSelectedNames)

        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub

    ''' <summary>
    ''' warnOtherGroup is False when switching filters, so the confirmation appears only on OK; the
    ''' result is False only when the user answers No.
    ''' </summary>
    Private Function SaveObjectList(ByVal warnOtherGroup As Boolean) As Boolean
        If lbElements.Items.Count > 0 Then

            Dim ibl As Boolean = False

            m_ListSelectedNames = Nothing
            ' With no checked items the bounds become 0 To -1, which yields an empty array rather
            ' than Nothing.
            ReDim Preserve m_ListSelectedNames(0 To Me.lbElements.CheckedItemsCount - 1)

            Dim loop1 As Integer
            Dim str As String

            For loop1 = 0 To Me.lbElements.CheckedItemsCount - 1
                ' Checked items are read from last to first, e.g. with three checked, loop1 = 0
                ' stores checked item 2 at index 0.
                str = Me.lbElements.GetCheckedItem(Me.lbElements.CheckedItemsCount - 1 - loop1)
                ' Only show-all mode adds the "  (group)" suffix, so "Img1  (Grp2)" becomes "Img1"
                ' and marks that an object would move from another group.
                If (str.IndexOf("  (") <> -1) And str.EndsWith(")") Then
                    str = str.Substring(0, str.IndexOf("  ("))
                    ibl = True
                End If
                m_ListSelectedNames(loop1) = str
            Next loop1

            If ibl And warnOtherGroup Then
                Dim result As Integer = MsgBox(m_ResMan.GetString("RES_OBJ_FROM_OTHER_GROUP"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, m_ResMan.GetString("RES_WARNING"))
                If result = MsgBoxResult.No Then Return (False)
            End If

        End If
        ' An empty list box returns True without touching m_ListSelectedNames, so the names loaded
        ' by FillGroupTab stay in effect.
        Return (True)
    End Function

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then Exit Sub

        m_title = Me.Text

        SetTitle()
        m_group.GetKernel(m_kernel)

        FillGeneralTab()
        FillGroupTab()

        m_blnInitDone = True
    End Sub

    Private Sub FillGeneralTab()
        Dim hauteur, largeur As Integer
        m_group.GetDefaultWH(largeur, hauteur)
        m_kernel.GetDefaultPosition(0, 0, largeur, hauteur)
    End Sub

    Private Sub FillGroupTab()
        txtName.Text = m_group.ObjectName
        chkDisplayAppear.Checked = m_group.IsInitialyVisible

        'Remplit la liste des objets du groupe
        m_group.GetListObjects(m_ListSelectedNames)

        ' Setting this radio raises its CheckedChanged handler when it was not already checked,
        ' and that handler fills the list and re-checks the loaded names.
        RadioShowNotUse.Checked = True
    End Sub

    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_group.ObjectName & ")"
    End Sub

    '-------------------------------------------------------
    Private Sub HelpDlg()
        Call m_kernel.Help(88)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormGroup_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops any further help processing for this request.
        hlpevent.Handled = True
    End Sub

    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        ' Skips validation until OnActivated has fetched the kernel.
        If (m_kernel Is Nothing) Then Exit Sub
        Dim helper As New VBHelpers

        If (txtName.Text = "") Then
            MsgBox(m_ResMan.GetString("RES_EMPTY_NAME"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        If Not (helper.IsObjectNameValid(m_kernel, txtName.Text)) Then
            MsgBox(m_ResMan.GetString("RES_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        ' "Page" is refused as a name in addition to names the kernel already knows.
        If (m_kernel.IsObjectNameExist(txtName.Text) = True) Or (txtName.Text = "Page") Then
            MsgBox(m_ResMan.GetString("RES_BAD_NAME_EXISTS"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

        ' The name is written to the group as soon as validation passes, not at OK, so it persists
        ' even if the dialog is later cancelled.
        m_group.ObjectName = txtName.Text
        SetTitle()
    End Sub

    Private Sub RadioShowAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioShowAll.CheckedChanged
        ' When this radio is switched off, the current checks are saved silently so they can be
        ' re-applied after the other filter rebuilds the list.
        If (Me.lbElements.Items.Count > 0) And (Me.RadioShowAll.Checked = False) Then
            Me.SaveObjectList(False)
        End If
        If (Me.RadioShowAll.Checked = True) Then
            Me.RefreshElementList(True)
            Me.SelectItemsFromList(Me.m_ListSelectedNames)
        End If
    End Sub

    Private Sub RadioShowNotUse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioShowNotUse.CheckedChanged
        If (Me.lbElements.Items.Count > 0) And (Me.RadioShowNotUse.Checked = False) Then
            Me.SaveObjectList(False)
        End If
        If (Me.RadioShowNotUse.Checked = True) Then
            Me.RefreshElementList(False)
            Me.SelectItemsFromList(Me.m_ListSelectedNames)
        End If
    End Sub

    Public Sub RefreshElementList(ByVal showAll As Boolean)
        Dim hbitmaps() As Integer
        Dim objectTypes() As Integer
        Dim namesList() As String
        Dim i As Object

        '-----------fills the names list
        Me.lbElements.ItemsClear()

        ' Bitmaps are requested 2 pixels smaller than the row height so that they fit inside a
        ' row.
        Dim hauteur As Integer = Me.lbElements.ItemHeight - 2
        m_kernel.GetListObjectNameFull(namesList, objectTypes, hbitmaps, m_hbitmaps, hauteur, hauteur)

        Dim m_groupListObject As String()

        Dim str As String
        m_group.GetListObjects(m_groupListObject)

        Me.lbElements.BeginUpdate()

        'Charge la liste globale
        Dim lmObject As CLMObject
        ' Walks the names from the highest index down to index 1, adding items in reverse order.
        For i = UBound(namesList) To 1 Step -1 'reverse order

            str = ""
            m_kernel.GetObjectFromName(namesList(CInt(i)), lmObject)
            If (Not (lmObject Is Nothing)) Then
                str = lmObject.Info
            End If

            ' Groups themselves are never listed; ungrouped objects and this group's members
            ' always appear, and members of other groups appear only when showAll is set, with
            ' their group name appended.
            If (Not (lmObject Is Nothing)) AndAlso Not (lmObject.IsGroup) Then
                If lmObject.GroupName = "" Then
                    Me.lbElements.Add(namesList(CInt(i)), str, 0, Me.m_hbitmaps(CInt(i)))
                ElseIf lmObject.GroupName = Me.m_group.ObjectName Then
                    Me.lbElements.Add(namesList(CInt(i)), str, 0, Me.m_hbitmaps(CInt(i)))
                ElseIf showAll Then
                    Me.lbElements.Add(namesList(CInt(i)) & "  (" & lmObject.GroupName & ")", str, 0, Me.m_hbitmaps(CInt(i)))
                End If
            End If

        Next i

        Me.lbElements.EndUpdate()
    End Sub

    ''' <summary>
    ''' Compares each name with every row after stripping any group suffix and checks each match;
    ''' rows are never unchecked here, and a Nothing list does nothing.
    ''' </summary>
    Public Sub SelectItemsFromList(ByRef list() As String)

        If (list Is Nothing) Then Exit Sub

        Dim name As String
        Dim i As Integer
        For i = 0 To UBound(list)
            Dim loop1 As Integer
            For loop1 = 0 To Me.lbElements.Items.Count - 1

                name = Me.lbElements.GetNameItem(loop1)
                Dim name2 As String = list(i)

                If (name.IndexOf("  (") <> -1) And name.EndsWith(")") Then
                    name = name.Substring(0, name.IndexOf("  ("))
                End If

                If (name2 = name) Then
                    Me.lbElements.SetItemChecked(loop1, True)
                End If

            Next loop1
        Next i

    End Sub

    ''' <summary>
    ''' Escape cancels the dialog, and Enter moves focus to OK and then runs its click handler
    ''' directly, so the dialog closes only if SaveObjectList succeeds.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.ButOk.Focus()
            Me.ButOk_Click(Nothing, Nothing)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

End Class
