Imports LMHypMenuWRP6

''' <summary>
''' The items of a menu: the list (add, delete, move up/down) and a grid that edits the selected
''' items through NETComClassMenuItem. Used by FormMenu and FormItems.
''' </summary>
Public Class UCItems
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Set only by Init, so it is Nothing until then, and CheckButtons keeps Add disabled while it
    ''' is.
    ''' </summary>
    Private m_menu As CLMMenu
    ''' <summary>
    ''' Filled by Init from the menu and passed to each NETComClassMenuItem wrapper built in
    ''' ShowSelection.
    ''' </summary>
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorMenuRes6.strings", GetType(UCItems).Assembly)
    Friend WithEvents lstItems As New ListBox
    Friend WithEvents grdItem As New PropertyGrid
    Friend WithEvents butAdd As New Button
    Friend WithEvents butDelete As New Button
    Friend WithEvents butUp As New Button
    Friend WithEvents butDown As New Button

    Public Sub New()
        MyBase.New()
        Dim pan As New Panel, bar As New FlowLayoutPanel
        lstItems.Dock = DockStyle.Fill
        lstItems.SelectionMode = SelectionMode.MultiExtended
        lstItems.DrawMode = DrawMode.OwnerDrawFixed
        lstItems.IntegralHeight = False
        butAdd.Text = ResMan.GetString("RES_ADD_ITEM")
        butDelete.Text = ResMan.GetString("RES_DELETE_ITEM")
        butUp.Text = ResMan.GetString("RES_MOVE_UP")
        butDown.Text = ResMan.GetString("RES_MOVE_DOWN")
        For Each b As Button In New Button() {butAdd, butDelete, butUp, butDown}
            b.AutoSize = True
            bar.Controls.Add(b)
        Next
        bar.Dock = DockStyle.Bottom
        bar.AutoSize = True
        pan.Dock = DockStyle.Left
        pan.Width = 180
        pan.Controls.Add(lstItems)
        pan.Controls.Add(bar)
        grdItem.Dock = DockStyle.Fill
        grdItem.ToolbarVisible = False
        ' The Fill grid is added before the left-docked panel so it takes the space the panel
        ' leaves, as lstItems does beside the bottom button bar.
        Controls.Add(grdItem)
        Controls.Add(pan)
        CheckButtons()
    End Sub

    ''' <summary>
    ''' Enter and Escape close the dialog only while no value is being typed in the grid.
    ''' </summary>
    Public ReadOnly Property CanClose() As Boolean
        Get
            Return Not grdItem.ContainsFocus
        End Get
    End Property

    Public Sub Init(ByRef menu As CLMMenu)
        m_menu = menu
        ' GetKernel fills m_kernel through its argument; ShowSelection needs it, so Init must run
        ' before any item is shown.
        m_menu.GetKernel(m_kernel)
        ' Selects the first item if the menu has any, which loads it into the grid.
        Fill(0)
    End Sub

    ''' <summary>
    ''' Builds a new list from the menu on every call. Each edit starts from this copy, changes it
    ''' and writes it back through Store, so the menu stays the only source of the items.
    ''' </summary>
    Private Function Items() As List(Of CLMMenuItem)
        Dim l As New List(Of CLMMenuItem), n As Integer, item As CLMMenuItem = Nothing
        m_menu.GetMenuItemsCount(n)
        For i As Integer = 0 To n - 1
            m_menu.GetMenuItem(i, item)
            l.Add(item)
        Next
        Return l
    End Function

    Private Sub Fill(ByVal selIndex As Integer)
        lstItems.BeginUpdate()
        lstItems.Items.Clear()
        For Each item As CLMMenuItem In Items()
            lstItems.Items.Add(item)
        Next
        lstItems.EndUpdate()
        ' Clamps the wanted selection to the last item. For example, with 3 items a request for 5
        ' selects index 2, and an empty list gives -1.
        If selIndex >= lstItems.Items.Count Then selIndex = lstItems.Items.Count - 1
        ' Setting SelectedIndex raises SelectedIndexChanged, which shows the item. With no items
        ' nothing would raise it, so ShowSelection is called directly to clear the grid and update
        ' the buttons.
        If selIndex >= 0 Then lstItems.SelectedIndex = selIndex Else ShowSelection()
    End Sub

    Private Sub Store(ByVal items As List(Of CLMMenuItem), ByVal selIndex As Integer)
        ' The whole item array is replaced in one call, and RecalcWH follows so the menu's size
        ' reflects the new list before it is redisplayed.
        m_menu.SetProp("Items", items.ToArray())
        m_menu.RecalcWH()
        Fill(selIndex)
    End Sub

    Private Sub ShowSelection()
        Dim sel As New List(Of NETComClassMenuItem)
        For Each item As CLMMenuItem In lstItems.SelectedItems
            Dim net As New NETComClassMenuItem, it As CLMMenuItem = item
            ' Each selected item gets its own wrapper; giving the grid several objects lets it
            ' edit the values they share together.
            net.Init(m_kernel, grdItem, m_menu, it, lstItems)
            sel.Add(net)
        Next
        grdItem.SelectedObjects = sel.ToArray()
        CheckButtons()
    End Sub

    Private Sub CheckButtons()
        butAdd.Enabled = Not m_menu Is Nothing
        butDelete.Enabled = lstItems.SelectedIndices.Count > 0
        ' Moving works only on a single selection, and not past either end.
        butUp.Enabled = lstItems.SelectedIndices.Count = 1 AndAlso lstItems.SelectedIndex > 0
        butDown.Enabled = lstItems.SelectedIndices.Count = 1 AndAlso lstItems.SelectedIndex < lstItems.Items.Count - 1
    End Sub

    Private Sub lstItems_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstItems.SelectedIndexChanged
        ShowSelection()
    End Sub

    Private Sub lstItems_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles lstItems.DrawItem
        e.DrawBackground()
        If e.Index >= 0 Then
            Dim item As CLMMenuItem = lstItems.Items(e.Index)
            ' Owner drawing shows CaptionNormal instead of the item's default text. Index is -1
            ' when there is nothing to draw.
            TextRenderer.DrawText(e.Graphics, item.CaptionNormal, e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
        End If
        e.DrawFocusRectangle()
    End Sub

    ''' <summary>
    ''' A new item goes after the selection (or at the end), named Item1, Item2... after the first
    ''' free number; the name is also its first caption.
    ''' </summary>
    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd.Click
        Dim l As List(Of CLMMenuItem) = Items()
        Dim n As Integer = 1
        ' Finds the first free number, ignoring case. With Item1 and Item3 present, n stops at 2.
        While l.Exists(Function(i) String.Equals(i.LogicalName, "Item" & n, StringComparison.OrdinalIgnoreCase))
            n += 1
        End While
        Dim item As New CLMMenuItem
        item.Props("LogicalName") = "Item" & n
        item.CaptionNormal = "Item" & n
        item.CaptionRollover = "Item" & n
        ' Inserts after the selected index listed last, or appends: with 3 items and none
        ' selected, pos is 3.
        Dim pos As Integer = If(lstItems.SelectedIndices.Count > 0, lstItems.SelectedIndices(lstItems.SelectedIndices.Count - 1) + 1, l.Count)
        l.Insert(pos, item)
        Store(l, pos)
    End Sub

    Private Sub butDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelete.Click
        Dim l As List(Of CLMMenuItem) = Items()
        If lstItems.SelectedIndices.Count = 0 Then Exit Sub
        Dim first As Integer = lstItems.SelectedIndex
        ' Removes from the end of the selected indices so that earlier removals do not shift the
        ' positions still to be removed.
        For i As Integer = lstItems.SelectedIndices.Count - 1 To 0 Step -1
            l.RemoveAt(lstItems.SelectedIndices(i))
        Next
        ' Reselects at the first removed position, which Fill clamps. Deleting indices 3 and 4 of
        ' 5 items asks for 3 and gets 2.
        Store(l, first)
    End Sub

    Private Sub MoveItem(ByVal delta As Integer)
        Dim l As List(Of CLMMenuItem) = Items()
        Dim i As Integer = lstItems.SelectedIndex
        ' No move without a selection or past either end, e.g. index 0 with delta -1.
        If i < 0 OrElse i + delta < 0 OrElse i + delta >= l.Count Then Exit Sub
        Dim item As CLMMenuItem = l(i)
        l.RemoveAt(i)
        l.Insert(i + delta, item)
        ' The selection follows the moved item to its new position.
        Store(l, i + delta)
    End Sub

    Private Sub butUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butUp.Click
        MoveItem(-1)
    End Sub

    Private Sub butDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDown.Click
        MoveItem(1)
    End Sub
End Class
