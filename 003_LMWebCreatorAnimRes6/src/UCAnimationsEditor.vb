' Shows an ordered list of image file names that the user can edit inside a property-grid
' drop-down. Init stores the editor service and kernel, passes the kernel to the file-open helper
' and fills the list from an existing array. The buttons add, delete and reorder entries, and
' after each change CheckImageButtonStates matches the button states to the selection. OK and
' Cancel set DialogResult and close the drop-down through the stored service, so Init must run
' before those handlers.
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports MellaRex

Partial Public Class UCAnimationsEditor

    Private OpenFile As New ClassOpenFile

    Public m_service As IWindowsFormsEditorService
    Private m_kernel As CLMKernel

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Public Sub Init(ByVal _service As IWindowsFormsEditorService, ByVal _kernel As CLMKernel, ByVal _filenames() As String)
        m_service = _service
        m_kernel = _kernel
        ' The file-open helper needs the kernel before butAddImage_Click asks it for files.
        OpenFile.m_kernel = m_kernel

        ' A Nothing array leaves the list empty; UBound on it would throw.
        If Not _filenames Is Nothing Then
            Dim i As Integer
            For i = 0 To UBound(_filenames)
                Dim node As New Node(_filenames(i))
                Me.lbImages.Items.Add(node)
            Next i
        End If

    End Sub

    Private Sub butAddImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAddImage.Click
        Dim i As Integer
        Dim filename() As String = OpenFile.GetImageFiles(Me, "", True, True)
        If Not filename Is Nothing Then
            ' Walking backwards means the last returned name is appended first, so new entries
            ' appear in reverse of the returned order.
            For i = UBound(filename) To 0 Step -1
                Dim node As New Node(filename(i))
                Me.lbImages.Items.Add(node)
            Next i
            ' Selects the newest entry, which raises SelectedIndexChanged.
            Me.lbImages.SelectedIndex = Me.lbImages.Items.Count - 1
            CheckImageButtonStates()
        End If
    End Sub

    Private Sub butDelImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelImage.Click
        If Me.lbImages.SelectedIndex >= 0 Then
            Dim index As Integer = Me.lbImages.SelectedIndex
            Me.lbImages.Items.RemoveAt(Me.lbImages.SelectedIndex)
            ' Keeps the selection at the same position, or on the new last item when the removed
            ' item was last: with 3 items and index 2 removed, the count is 2, so index 1 is
            ' selected; removing the only item leaves no selection.
            If index < Me.lbImages.Items.Count Then
                Me.lbImages.SelectedIndex = index
            Else
                If Me.lbImages.Items.Count > 0 Then
                    Me.lbImages.SelectedIndex = index - 1
                End If
            End If
            CheckImageButtonStates()
        End If
    End Sub

    Private Sub butMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMoveUp.Click
        ' An index of 0 stops a move above the top; the move buttons are disabled while nothing is
        ' selected.
        If Not Me.lbImages.SelectedIndex = 0 Then
            Dim node As Node
            node = Me.lbImages.Items.Item(Me.lbImages.SelectedIndex)
            Dim pic As String = node.LongName
            Dim index As Integer = Me.lbImages.SelectedIndex
            Me.lbImages.Items.RemoveAt(Me.lbImages.SelectedIndex)
            ' A new Node is built from the stored LongName and inserted one place higher.
            node = New Node(pic)
            Me.lbImages.Items.Insert(index - 1, node)
            Me.lbImages.SelectedIndex = index - 1
            CheckImageButtonStates()
        End If
    End Sub

    Private Sub butMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMoveDown.Click
        If Not Me.lbImages.SelectedIndex = Me.lbImages.Items.Count - 1 Then
            Dim node As Node
            node = Me.lbImages.Items.Item(Me.lbImages.SelectedIndex)
            Dim pic As String = node.LongName
            Dim index As Integer = Me.lbImages.SelectedIndex
            Me.lbImages.Items.RemoveAt(Me.lbImages.SelectedIndex)
            ' Same as moving up, but the rebuilt node goes one place lower.
            node = New Node(pic)
            Me.lbImages.Items.Insert(index + 1, node)
            Me.lbImages.SelectedIndex = index + 1
            CheckImageButtonStates()
        End If
    End Sub

    Private Sub CheckImageButtonStates()
        If Me.lbImages.SelectedIndex = -1 Then
            Me.butDelImage.Enabled = False
        Else
            Me.butDelImage.Enabled = True
        End If
        ' Or evaluates both comparisons; with 3 items and index 2 selected, up is enabled and down
        ' is disabled.
        If Me.lbImages.SelectedIndex = 0 Or Me.lbImages.SelectedIndex = -1 Then
            Me.butMoveUp.Enabled = False
        Else
            Me.butMoveUp.Enabled = True
        End If
        If Me.lbImages.SelectedIndex = Me.lbImages.Items.Count - 1 Or Me.lbImages.SelectedIndex = -1 Then
            Me.butMoveDown.Enabled = False
        Else
            Me.butMoveDown.Enabled = True
        End If
    End Sub

    Private Sub lbImages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbImages.SelectedIndexChanged
        CheckImageButtonStates()
    End Sub

    Private Sub lbImages_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbImages.MouseMove
        ' IndexFromPoint returns a negative value when the pointer is not over an item, and then
        ' the tooltip is cleared.
        Dim index = Me.lbImages.IndexFromPoint(e.X, e.Y)
        If index < 0 Then
            ToolTipManager.SetToolTip(Me.lbImages, "")
        Else
            Dim node As Node
            node = Me.lbImages.Items.Item(index)
            ToolTipManager.SetToolTip(Me.lbImages, node.LongName)
        End If
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' The result is set before CloseDropDown so it is already in place when the drop-down
        ' closes.
        DialogResult = System.Windows.Forms.DialogResult.OK
        m_service.CloseDropDown()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        m_service.CloseDropDown()
    End Sub

End Class
