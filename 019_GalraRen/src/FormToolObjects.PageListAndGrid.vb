' Manages the objects list (ListBox1) and the pages list (ListBoxPages) of a tool window that
' works on the active FormDocument's kernel. Reordering objects changes the list rows first, then
' sends the kernel the flattened order of user IDs, with closed groups expanded to their children.
' The last row of ListBox1 is kept out of that order, and its selection is what IsProjectSelect
' reports. The pages list is owner-drawn from PageInfo entries cached in colPageInfo, which hold
' thumbnails and logical names, and the kernel's current page is drawn bold. Changing pages goes
' through SwitchToPage, which reloads the document, refreshes the panels and normalises the page's
' meta tags.
Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves each selected entry of ListBox1 down one slot. A child of a group swaps only with a
    ''' following sibling of the same group. A top-level entry jumps over the next entry, and over
    ''' that entry's children if it is a group, and takes its own children with it. Only the list
    ''' rows move during the loop; the kernel gets the final order at the end.
    ''' </summary>
    Private Sub ButDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButDown.Click
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel
        Dim name As Object
        Dim i As Integer
        Dim ubund As Object
        Dim element As ListObjectInfo
        Dim elem As LMHypKernelWrp6.CLMObject
        Dim str() As String
        Dim str2() As String
        Dim index As Integer
        Dim group As Boolean
        Dim j As Object
        Dim elem2 As LMHypKernelWrp6.CLMObject
        Dim k1 As Object
        Dim m As Object
        Dim sn As Object

        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        form = CType(m_app.ActiveMdiChild, FormDocument)
        kernel = form.m_kernel
        ' InProcess stays True for the whole reorder and is cleared only after OrderObjects
        ' returns.
        InProcess = True
        ubund = ListBox1.Items.Count
        ' Scanning from the bottom up means that moving entry i never shifts entries still to be
        ' visited above it. The loop starts at Count-4, so entries from Count-3 on are never the
        ' ones picked up to move.
        i = ubund - 4
        Do While i >= 0
            If ListBox1.GetSelected(i) Then
                element = CType(ListBox1.Items.Item(i), ListObjectInfo)
                elem = element.GetObject()
                name = elem.ObjectName
                ' Entries with IsGroupLock set stay where they are.
                If Not elem.IsGroupLock Then
                    ' A non-empty GroupName marks a child. It moves only if the next row belongs
                    ' to the same group, so a child never leaves its group.
                    If elem.GroupName <> "" Then
                        element = CType(ListBox1.Items.Item(i + 1), ListObjectInfo)
                        elem2 = element.GetObject()
                        If elem2.GroupName = elem.GroupName Then
                            element = CType(ListBox1.Items.Item(i), ListObjectInfo)
                            ListBox1.Items.RemoveAt(i)
                            ListBox1.Items.Insert(i + 1, element)
                            ' Selection is applied again at the new index after the remove and
                            ' insert.
                            ListBox1.SetSelected(i + 1, True)
                        End If
                    Else
                        element = CType(ListBox1.Items.Item(i), ListObjectInfo)
                        elem = element.GetObject()
                        sn = 0
                        ' For a group head, sn becomes the number of children that follow it,
                        ' found by scanning to the first row with an empty GroupName. For a plain
                        ' entry sn stays 0.
                        If elem.IsGroup Then
                            For sn = 0 To ubund - 3
                                element = CType(ListBox1.Items.Item(i + 1 + sn), ListObjectInfo)
                                elem = element.GetObject()
                                If elem.GroupName = "" Then Exit For
                            Next
                        End If

                        k1 = 0
                        element = CType(ListBox1.Items.Item(i + 1 + sn), ListObjectInfo)
                        elem = element.GetObject()
                        ' When the entry just below this block is a group, k1 counts its children,
                        ' so the move jumps over the whole neighbouring group.
                        If elem.IsGroup Then
                            For k1 = 0 To ubund - 3
                                element = CType(ListBox1.Items.Item(i + 1 + sn + 1 + k1), ListObjectInfo)
                                elem = element.GetObject()
                                If elem.GroupName = "" Then Exit For
                            Next
                        End If
                        ' m is where the head lands after its own removal. Example: head A at i
                        ' with children a1 and a2, and a plain B below, gives sn=2, k1=0, m=i+1.
                        ' a2 goes to i+3, a1 to i+2, then A to i+1, giving B,A,a1,a2.
                        m = i + 1 + k1
                        ' The move is skipped when the block's last child would land past index
                        ' Count-3.
                        If m + sn <= ubund - 3 Then
                            ' Children are moved last first, each to m+j, so earlier moves do not
                            ' shift the rows still to be read. A row whose GroupName is not the
                            ' head's name ends the loop.
                            For j = sn To 1 Step -1
                                element = CType(ListBox1.Items.Item(i + j), ListObjectInfo)
                                elem = element.GetObject()
                                If elem.GroupName = "" Then Exit For
                                If elem.GroupName = name Then
                                    ' Each child's selection state is read before removal and
                                    ' restored at its new index.
                                    group = ListBox1.GetSelected(i + j)
                                    ListBox1.Items.RemoveAt(i + j)
                                    ListBox1.Items.Insert(m + j, element)
                                    If group Then
                                        ListBox1.SetSelected(m + j, True)
                                    End If
                                Else
                                    Exit For
                                End If
                            Next
                            element = CType(ListBox1.Items.Item(i), ListObjectInfo)
                            ListBox1.Items.RemoveAt(i)
                            ListBox1.Items.Insert(m, element)
                            ListBox1.SetSelected(m, True)
                        End If
                    End If

                End If
            End If
            i = i - 1
        Loop
        'Reorder elems list
        'ListBox1 has reordered
        index = 0
        'Create elems list
        ubund = ListBox1.Items.Count
        ' Rebuilds the full order from the list, leaving out the last row. Children of closed
        ' groups are not rows in the list, so GroupGetChildsName supplies them, and they are
        ' appended after their head in reverse array order.
        For i = 0 To ubund - 2
            ReDim Preserve str(index)
            element = CType(ListBox1.Items.Item(i), ListObjectInfo)
            str(index) = element.UserID
            index = index + 1

            elem = element.GetObject()
            If elem.IsGroup And Not elem.IsGroupOpen Then
                elem.GroupGetChildsName(str2)
                For j = UBound(str2) To 0 Step -1
                    ReDim Preserve str(index)
                    str(index) = str2(j)
                    index = index + 1
                Next
            End If
        Next
        ' The kernel receives the same flat ID order that BuildFullListElemsFromToolobjects
        ' produces.
        kernel.OrderObjects(str)
        InProcess = False
    End Sub

    Private Sub FormToolObjects_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles Me.VisibleChanged
    End Sub

    Private Sub PanelBack_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelBack.EnabledChanged
    End Sub

    ''' <summary>
    ''' Owner-draws one row of the pages list: the background, a square thumbnail, the page's
    ''' logical name, its path relative to the project folder, and the focus rectangle. The row that
    ''' matches the kernel's current page filename gets bold text, a shaded thumbnail and a
    ''' bracketed path.
    ''' </summary>
    Private Sub ListBoxPages_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) _
        Handles ListBoxPages.DrawItem
        If ListBoxPages.Items.Count <= 0 Then Exit Sub
        If e.Index < 0 Then Exit Sub
        ' An index past the item count gets only the background.
        If e.Index >= ListBoxPages.Items.Count Then
            e.DrawBackground()
            Exit Sub
        End If
        Dim pth As Image
        Dim X As Integer
        Dim Y As Integer
        Dim brush As SolidBrush
        Dim brush2 As SolidBrush
        Dim Font As Font
        Dim thumbnailfn As String
        Dim rect As Rectangle
        Dim filen As Integer
        Dim str As String
        Dim s As Object
        Dim pagename As String
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel
        Dim selected As Boolean
        Dim insertOk As Boolean
        Dim firstCol As Color
        Dim info As PageInfo
        Dim ii As Integer
        Dim UBnd As Integer
        Dim Page As LMHypPageWRP6.CLMPage
        Dim pagaFilen As Object
        Dim size As Integer
        Dim posx As Integer
        Dim posy As Integer
        Dim f As FontStyle
        Dim str2 As String
        Dim found As Boolean

        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        form = CType(m_app.ActiveMdiChild, FormDocument)
        If form Is Nothing Then Exit Sub
        If form.m_project Is Nothing Then Exit Sub

        kernel = form.m_kernel
        selected = False

        ' If the kernel call fails, the row is drawn as not current.
        Try
            pagename = form.m_kernel.GetCurrentPageFilename()
            If ListBoxPages.Items.Item(e.Index) = pagename Then
                selected = True
            End If
        Catch ex As Exception
        End Try

        ' Highlight colours follow the list's own selection, which is separate from the
        ' current-page marking held in selected.
        s = e.State And DrawItemState.Selected
        If CBool(s) Then
            brush = New SolidBrush(SystemColors.Highlight)
            e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            brush.Dispose()
            firstCol = SystemColors.HighlightText
        Else
            e.DrawBackground()
            firstCol = SystemColors.WindowText
        End If

        ' The thumbnail is a square two pixels shorter than the row, so a 41 pixel row gives a 39
        ' pixel square.
        size = e.Bounds.Height - 2

        insertOk = False
        ' GeneratePageThumbnail sets insertOk. When it is True, any cached entry for this page is
        ' discarded and rebuilt below, so the new thumbnail replaces the old one.
        thumbnailfn = m_app.m_apputil.GeneratePageThumbnail(kernel, Me.Handle, CStr(ListBoxPages.Items.Item(e.Index)), insertOk)
        info = Nothing
        found = False
        ' colPageInfo is a one-based Collection searched linearly by page filename. When a match
        ' is found, ii holds its index after the loop.
        UBnd = colPageInfo.Count
        For ii = 1 To UBnd
            info = CType(colPageInfo.Item(ii), PageInfo)
            If info.pagefn = ListBoxPages.Items.Item(e.Index) Then
                found = True
                Exit For
            End If
        Next
        If found And insertOk Then
            colPageInfo.Remove(ii)
            found = False
        End If
        If Not found Then
            info = New PageInfo
            info.pagefn = CStr(ListBoxPages.Items.Item(e.Index))
            info.thumbfn = thumbnailfn
            Try
                ' GetThumbnailImage copies the image at its own size, so the file-backed image can
                ' be disposed at once and the lock Image.FromFile keeps on the file is released.
                ' If loading fails, thumb stays empty and only the thumbnail is skipped.
                pth = Image.FromFile(thumbnailfn)
                info.thumb = pth.GetThumbnailImage(pth.Width, pth.Height, Nothing, IntPtr.Zero)
                pth.Dispose()
                pth = Nothing
            Catch
                pth = Nothing
                info.thumb = Nothing
            End Try
            ' A new entry is added even when the thumbnail failed, so the next paint finds it and
            ' does not load again unless insertOk is set.
            colPageInfo.Add(info)
        End If

        X = e.Bounds.X + 2
        Y = e.Bounds.Y + 2
        If Not (info.thumb Is Nothing) Then
            posx = X
            posy = Y
            If selected Then
                ' For the current page a grey square is drawn first and the image is offset two
                ' pixels up and left over it, leaving a grey edge at the bottom and right.
                brush2 = New SolidBrush(Color.FromArgb(150, 150, 150))
                e.Graphics.FillRectangle(brush2, posx, posy, size, size)
                brush2.Dispose()
                rect = New Rectangle(posx - 2, posy - 2, size, size)
                e.Graphics.DrawImage(info.thumb, rect, 0, 0, info.thumb.Width, info.thumb.Height, GraphicsUnit.Pixel)
            Else
                rect = New Rectangle(posx, posy, size, size)
                e.Graphics.DrawImage(info.thumb, rect, 0, 0, info.thumb.Width, info.thumb.Height, GraphicsUnit.Pixel)
            End If
        End If

        ' While TextBox1 is visible, no text is drawn for any row.
        If Not TextBox1.Visible Then
            ' The logical name is read once per cached entry from the page file. It is the line
            ' that follows a "PAGE {" line, and "NULL" means none. If the file has several such
            ' lines, the last one wins.
            If info.logicalName = "" AndAlso System.IO.File.Exists(CStr(ListBoxPages.Items.Item(e.Index))) Then
                filen = FreeFile()
                FileOpen(filen, CStr(ListBoxPages.Items.Item(e.Index)), OpenMode.Input)
                Do While Not EOF(filen)
                    str2 = LineInput(filen)
                    If str2 = "PAGE {" Then
                        info.logicalName = LineInput(filen)
                        If info.logicalName = "NULL" Then
                            info.logicalName = ""
                        End If
                    End If
                Loop
                FileClose(filen)
            End If
            ' For the current page, the caption of the kernel's "Page" object replaces the cached
            ' name. Without that object the method returns before drawing text or the focus
            ' rectangle.
            If selected Then
                Page = Nothing
                form.m_kernel.GetObjectFromName("Page", Page)
                If Page Is Nothing Then
                    Exit Sub
                End If
                info.logicalName = Page.CaptionTitle
            End If

            If selected Then
                f = FontStyle.Bold
            Else
                f = FontStyle.Regular
            End If
            str = ""

            ' Strips the project folder from the page path. Example: project "C:\Site\a.prj" has
            ' its last "\" at 8, so page "C:\Site\p1" shows as "...p1". With no separator in the project
            ' path, no path text is drawn.
            pagaFilen = InStrRev(form.m_project.filename, IO.Path.DirectorySeparatorChar, , CompareMethod.Binary)
            If pagaFilen > 0 Then
                If selected Then
                    str = "[ ..." & Mid(CStr(ListBoxPages.Items.Item(e.Index)), pagaFilen + 1, Len(ListBoxPages.Items.Item(e.Index)) - pagaFilen) & " ]"
                Else
                    str = "..." & Mid(CStr(ListBoxPages.Items.Item(e.Index)), pagaFilen + 1, Len(ListBoxPages.Items.Item(e.Index)) - pagaFilen)
                End If
            End If

            brush = New SolidBrush(firstCol)
            Font = New Font("Arial", 8, f)
            ' Text starts five pixels right of the thumbnail square.
            X = X + size + 5
            ' Without a logical name the path is centred as one line. Otherwise the name and the
            ' path sit half a font height above and below that centre. Example: a row 41 high at Y
            ' 0 with Font.Height 13 gives Y=14, the name at 7.5 and the path at 20.5.
            If info.logicalName = "" Then
                Y = e.Bounds.Y + (e.Bounds.Height - Me.Font.Height) / 2
                e.Graphics.DrawString(str, Font, brush, New PointF(X, Y))
            Else
                Y = e.Bounds.Y + (e.Bounds.Height - Me.Font.Height) / 2
                e.Graphics.DrawString(info.logicalName, Font, brush, New PointF(X, Y - Me.Font.Height / 2))
                e.Graphics.DrawString(str, Font, brush, New PointF(X, Y + Me.Font.Height / 2))
            End If
            brush.Dispose()
            Font.Dispose()
        End If

        s = e.State And DrawItemState.Focus
        If CBool(s) Then
            e.DrawFocusRectangle()
        End If
    End Sub

    ''' <summary>
    ''' Ends the kernel's undo property mark for this edit. It then rebuilds the objects list and
    ''' selection unless the last row of ListBox1 is selected; an empty list is always rebuilt.
    ''' </summary>
    Private Sub PropertyGrid_PropertyValueChanged(ByVal s As Object, ByVal e As System.Windows.Forms.PropertyValueChangedEventArgs) _
        Handles PropertyGrid.PropertyValueChanged
        Dim sel As Object
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel

        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        form = CType(m_app.ActiveMdiChild, FormDocument)
        kernel = form.m_kernel
        kernel.UndoPropertyMarkEnd()
        sel = ListBox1.Items.Count
        If sel > 0 Then
            If Not ListBox1.GetSelected(sel - 1) Then
                RefreshList()
                RefreshSelectionOld()
                RefreshSelectionNew()
            End If
        Else
            RefreshList()
            RefreshSelectionOld()
            RefreshSelectionNew()
        End If

        ' it is necessary to change the panel height
        If e.ChangedItem.PropertyDescriptor.Name = "Width" Or e.ChangedItem.PropertyDescriptor.Name = "Height" Then
            form.UpdatePlayerPanel()
        End If
    End Sub

    Private Sub Splitter1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter1.SplitterMoved
        ' Stores the elements panel's share of Panel3's height after the splitter is dragged, so
        ' Panel3_SizeChanged can apply it again.
        m_percentelems = PanelElements.Size.Height / Panel3.Size.Height
    End Sub

    Public Sub Panel3_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Panel3.SizeChanged
        ' Keeps the stored ratio when Panel3 resizes. Example: 150 of 300 gives 0.5, so Panel3 at
        ' 400 makes PanelElements 200 high.
        PanelElements.Size = New Size(PanelElements.Size.Width, Panel3.Size.Height * m_percentelems)
    End Sub

    ''' <summary>
    ''' Fills listnames with the user IDs in list order. It skips the last row and expands closed
    ''' groups to their children in reverse array order, matching the order ButDown_Click sends to
    ''' the kernel. Each ID is also used as the key, so a repeated ID makes Collection.Add throw.
    ''' </summary>
    Private Sub BuildFullListElemsFromToolobjects(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal listnames As Collection)
        Dim i As Object
        Dim ubnd As Object
        Dim group As LMHypKernelWrp6.CLMObject
        Dim object1 As ListObjectInfo
        Dim strarray() As String
        Dim j As Object

        ubnd = ListBox1.Items.Count
        For i = 0 To ubnd - 2
            object1 = CType(ListBox1.Items.Item(i), ListObjectInfo)
            listnames.Add(object1.UserID, object1.UserID)
            group = object1.GetObject()
            If group.IsGroup And Not group.IsGroupOpen Then
                group.GroupGetChildsName(strarray)
                For j = UBound(strarray) To 0 Step -1
                    listnames.Add(strarray(j), strarray(j))
                Next
            End If
        Next
    End Sub


    ''' <summary>
    ''' Turns a press on ListBox1 into a drag. The timer runs from MouseDown until MouseUp. Ticks do
    ''' nothing until the pointer leaves the press point g_downpos; then the timer stops and the row
    ''' under the pointer is dragged.
    ''' </summary>
    Private Sub TimerClickDown_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerClickDown.Tick
        Dim list As ListBox
        Dim pos As Point
        Dim i As Integer
        If Form.MousePosition = (ListBox1.PointToScreen(g_downpos)) Then
            Exit Sub
        End If
        TimerClickDown.Enabled = False
        list = ListBox1
        ' Right-button presses, and presses with only Shift or only Control held, do not start a
        ' drag.
        If Control.MouseButtons = MouseButtons.Right Then Exit Sub
        pos = list.PointToClient(Form.MousePosition)
        If Control.ModifierKeys = Keys.Shift Or Control.ModifierKeys = Keys.Control Then Exit Sub
        ' The selection handler runs first, so the selection is up to date before the drag starts.
        ListBox1_SelectedIndexChanged(Nothing, Nothing)
        i = list.IndexFromPoint(pos)
        ' &HFFFF is the value ListBox.IndexFromPoint returns when no row is under the point.
        If i <> &HFFFF Then
            If i >= 0 Then list.DoDragDrop(list.Items.Item(i), DragDropEffects.Move)
        End If
    End Sub

    Private Sub ListBoxObjects_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseUp
        TimerClickDown.Enabled = False
    End Sub

    Private Sub ListBoxObjects_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseDown
        TimerClickDown.Enabled = True
    End Sub

    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel

        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        form = CType(m_app.ActiveMdiChild, FormDocument)
        kernel = form.m_kernel
        ' Forwards the popup to the document form's own handler.
        form.ContextMenu1_Popup(sender, e)
    End Sub

    Private Sub ListBoxPages_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPages.DoubleClick
        Dim newpage As String
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        If ListBoxPages.SelectedIndex < 0 Then Exit Sub
        form = CType(m_app.ActiveMdiChild, FormDocument)
        kernel = form.m_kernel
        ' Double-clicking the page that is already loaded does nothing.
        If ListBoxPages.SelectedItem = form.m_kernel.GetCurrentPageFilename() Then Exit Sub

        newpage = CStr(ListBoxPages.SelectedItem)
        SwitchToPage(newpage)
    End Sub

    ''' <summary>
    ''' Loads newPage into the active document and refreshes the tool panels. It does nothing while
    ''' kernel.IsSave returns 0, and shows a warning when the file is missing. Afterwards the page's
    ''' meta tags are normalised, and they are saved only if they changed.
    ''' </summary>
    Public Sub SwitchToPage(ByVal newPage As String)
        Dim form As FormDocument
        Dim kernel As LMHypKernelWrp6.CLMKernel
        Dim save As Object
        Dim page As LMHypPageWRP6.CLMPage
        Dim meta As String
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub


        form = CType(m_app.ActiveMdiChild, FormDocument)
        kernel = form.m_kernel
        save = kernel.IsSave()
        'If page wasn't saved don't change it
        If save = 0 Then Exit Sub
        If Not System.IO.File.Exists(newPage) Then
            MsgBox(m_ResMan.GetString("RES_PAGE_NOT_FOUND"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING"))
            Exit Sub
        End If



        ' The current selection and the loaded file are cleared before the new page loads, and the
        ' panels are then refreshed from the new content.
        kernel.UnSelectAll()
        kernel.ClearLoadedFile()
        form.m_document.LoadFile(newPage)
        CheckControlContext()
        RefreshList()
        RefreshStyleSelection()
        RefreshColors()

        ' Moves the pages list selection to the loaded page when SwitchToPage is called from
        ' outside the list.
        If ListBoxPages.SelectedItem <> newPage Then
            ListBoxPages.ClearSelected()
            ListBoxPages.SelectedItem = newPage
        End If


        ' Repainting redraws every row, which moves the bold current-page marking to the new page.
        ListBoxPages.Refresh()

        page = Nothing
        kernel.GetObjectFromName("Page", page)
        meta = page.Metatags
        ' Short meta forms are rewritten with case-sensitive matching, for example <META
        ' KEYWORDS="x"> becomes <META NAME="KEYWORDS" CONTENT="x">.
        meta = Replace(meta, "<META KEYWORDS=", "<META NAME=""KEYWORDS"" CONTENT=", , , CompareMethod.Binary)
        meta = Replace(meta, "<META DESCRIPTION=", "<META NAME=""DESCRIPTION"" CONTENT=", , , CompareMethod.Binary)
        ' A charset declaration is prepended only when the page does not use project meta tags and
        ' no CHARSET text appears in any letter case.
        If Not page.UseProjectMeta And InStr(UCase(meta), "CHARSET") = 0 Then
            meta = "<META HTTP-EQUIV=""CONTENT-TYPE"" CONTENT=""TEXT/HTML; CHARSET=iso-8859-1"">" & vbCrLf & meta
        End If
        ' SaveClick runs only when the meta text actually changed.
        If meta <> page.Metatags Then
            page.Metatags = meta
            kernel.SaveClick()
        End If
    End Sub

    ''' <summary>
    ''' Returns True when the last row of ListBox1 is selected; an empty list gives False.
    ''' </summary>
    Public Function IsProjectSelect() As Boolean
        If ListBox1.Items.Count > 0 Then
            If ListBox1.GetSelected(ListBox1.Items.Count - 1) Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub ListBoxPages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxPages.SelectedIndexChanged
        CheckControlContext()
    End Sub

    Private Sub butGotoPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGotoPage.Click
        ' Reuses the double-click path, including all its checks.
        ListBoxPages_DoubleClick(Nothing, Nothing)
    End Sub
End Class
