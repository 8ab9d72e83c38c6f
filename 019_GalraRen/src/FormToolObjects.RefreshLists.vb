' Fills the tool window's lists from the active document. The pages list comes from a recursive
' scan of the project folder for .pag files. The object list shows the current page's objects,
' with one project entry added last. The property grid and list selection are kept in step with
' the kernel's selection, and the kernel's object order is rewritten when items move up. The
' shared InProcess flag makes the refresh methods return early while another pass is running. The
' selection and reorder code depend on RefreshList having placed the project entry last.
Imports System.IO
Imports System.Runtime.InteropServices

Imports LMHypKernelWrp6
Imports LMHypAppWRP6

Imports LMWebCreatorProjectRes6

Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' Does its work only on the first activation. After that the flag makes later activations
    ''' return at once.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then
            Exit Sub
        End If

        ' Clears the guard flag, because RefreshList, RefreshSelectionNew and RefreshListCOMs all
        ' return immediately while it is set.
        Me.InProcess = False

        m_blnInitDone = True

        Me.RefreshColors()


    End Sub

    ''' <summary>
    ''' Selects the pages-list entry whose text equals the kernel's current page filename. It
    ''' returns without changing the selection when there is no active document or project.
    ''' </summary>
    Private Sub SelectCurrentPage()
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        If MDI_Child.m_project Is Nothing Then Exit Sub

        Dim i As Object


        Dim pagefile As String
        With MDI_Child.m_kernel
            pagefile = .GetCurrentPageFilename
        End With

        For i = 0 To Me.ListBoxPages.Items.Count - 1
            ' Only an exact text match counts. The entries are full paths built by
            ' Directory.GetFiles, so the kernel name must be in the same form to be found.
            If pagefile = Me.ListBoxPages.Items(i) Then
                Me.ListBoxPages.SelectedIndex = i
                ' Pushing the loop variable past the last index makes the loop stop after the
                ' first match, so a duplicate entry later in the list is never chosen.
                i = Me.ListBoxPages.Items.Count + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Appends the full path of every .pag file that sits directly in this folder, without
    ''' subfolders, in the order GetFiles returns them.
    ''' </summary>
    Public Sub ProcessFiles(ByRef path As String, ByRef ListBoxPages As System.Windows.Forms.ListBox)
        Dim fileName As String
        Dim fileEntries As String()

        Try
            ' A folder whose files cannot be read is skipped silently. The GetDirectories call in
            ' ProcessDirectory is guarded the same way.
            fileEntries = Directory.GetFiles(path, "*.pag")
        Catch
            Exit Sub
        End Try
        ' Suspends repainting while the entries are added, so the list is drawn once per folder
        ' rather than once per file.
        ListBoxPages.BeginUpdate()

        For Each fileName In fileEntries
            ListBoxPages.Items.Add(fileName)
        Next

        ListBoxPages.EndUpdate()

    End Sub


    ''' <summary>
    ''' Walks the tree depth first. Each folder's own pages are added before any pages found in its
    ''' subfolders. A folder whose subfolders cannot be listed still contributes its own files.
    ''' </summary>
    Public Sub ProcessDirectory(ByVal targetDirectory As String, ByRef ListBoxPages As System.Windows.Forms.ListBox)
        ProcessFiles(targetDirectory, ListBoxPages)
        Dim subdirectoryEntry As String

        Dim subdirectoryEntries As String()


        Try
            subdirectoryEntries = Directory.GetDirectories(targetDirectory)
        Catch
            Exit Sub
        End Try

        For Each subdirectoryEntry In subdirectoryEntries
            ProcessDirectory(subdirectoryEntry, ListBoxPages)
        Next subdirectoryEntry


    End Sub

    ''' <summary>
    ''' Rebuilds the pages list from the folder that holds the project file. It then reloads the
    ''' palette styles and refreshes the style and color views.
    ''' </summary>
    Public Sub LoadPagesList()
        Me.ClearPagesList()

        ' The collection is replaced before the early exits, so it is empty rather than stale when
        ' there is no document or project.
        colPageInfo = New Collection

        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        If MDI_Child.m_project Is Nothing Then Exit Sub

        If (MDI_Child.m_project.filename = "") Then Exit Sub

        Dim pos As Integer
        ' InStrRev gives the 1-based position of the last path separator, and Mid keeps the text before
        ' it. For example, "C:\Site\a.lmp" gives 8 and then "C:\Site". A name with no separator
        ' gives 0, and Mid with length -1 throws.
        pos = InStrRev(MDI_Child.m_project.filename, IO.Path.DirectorySeparatorChar, , 0)
        Dim directory As String
        directory = Mid(MDI_Child.m_project.filename, 1, pos - 1)

        ' The scan starts at the project's own folder, so pages stored in any folder below it are
        ' listed too.
        Me.ProcessDirectory(directory, ListBoxPages)

        ' Must run after the scan, because it searches the list that the scan has just filled.
        Me.SelectCurrentPage()

        LoadStyles(apppath & "Lib\Palettes.lml")

        RefreshStyles()

        Me.RefreshStyleSelection()


        Me.RefreshColors()

    End Sub

   
    Public Sub ClearPagesList()
        Me.ListBoxPages.Items.Clear()
    End Sub


    ''' <summary>
    ''' Has the app utility render the current page's thumbnail to a file, then deletes that file.
    ''' An empty returned name means there is nothing to remove.
    ''' </summary>
    Public Sub RefreshCurrentThumbnail()
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        Dim kernel As CLMKernel
        kernel = MDI_Child.m_kernel

        'generate the bmp
        With kernel
            Dim bUsingDefaultPaperColor As Boolean
            Dim sfilename As String
            sfilename = m_app.m_apputil.GeneratePageThumbnail(kernel, Me.Handle, .GetCurrentPageFilename, bUsingDefaultPaperColor)

            If sfilename <> "" Then
                Try
                    Kill(sfilename)
                Catch ex As Exception
                    'could not delete !!!!
                End Try
            End If

            ' Repaints the pages list so that its drawing picks up the new thumbnail. The
            ' paper-color flag returned above is not used here.
            Me.ListBoxPages.Refresh()

        End With

    End Sub


#Region "List"
    Public Sub ClearList()
        Me.ListBox1.Items.Clear()
    End Sub


    ''' <summary>
    ''' Rebuilds the object list for the current page. It is skipped while the panel is disabled,
    ''' while the list is hidden, or while another refresh holds the InProcess flag.
    ''' </summary>
    Public Sub RefreshList()
        If Me.PanelBack.Enabled = False Then Exit Sub
        If Not Me.ShowList Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild
        ' A document shown before its project is loaded has nothing to list yet.
        If MDI_Child.m_project.filename = "" Then Exit Sub

        'get list of objects name
        Dim listsize() As Integer
        Dim listtype() As Integer
        Dim listgroup() As Integer

        Dim listObjectName() As String

        Dim kernel As CLMKernel
        kernel = MDI_Child.m_kernel

        With kernel
            If Me.InProcess Then Exit Sub
            ' The flag is set before any work and cleared on every return path below, so nested
            ' refresh calls triggered by list or grid events return early.
            Me.InProcess = True

            ' Empties the property grid first, so it never shows objects from the list that is
            ' about to be replaced.
            Me.PropertyGrid.SelectedObject = Nothing
            Me.PropertyGrid.SelectedObjects = Nothing


            Try
                Dim objectFilter As Object
                ' The same filter value is passed for both filter arguments of the kernel call.
                objectFilter = 32
                .GetListObjectNameFull(listObjectName, listsize, listtype, listgroup, objectFilter, objectFilter)
            Catch ex As Exception
                ' If the kernel cannot produce a name list, the old list is left as it was and
                ' only the flag is released.
                Me.InProcess = False
                Exit Sub
            End Try
            ' An empty page clears the list and returns, so it gets no project entry.
            If listObjectName Is Nothing Then
                Me.ClearList()
                Me.InProcess = False
                Exit Sub
            End If


            Me.ListBox1.BeginUpdate()
            Me.ClearList()

            Dim sInfo As String
            If Not listObjectName Is Nothing Then
                Dim i As Integer
                Dim objectInfo As ListObjectInfo
                ' Each name is inserted at index 0, so the list shows the kernel's order reversed.
                ' For example, names A, B, C appear as C, B, A.
                For i = 0 To UBound(listObjectName)
                    sInfo = ""
                    Dim plmobject As Object
                    .GetObjectPropertiesFromName(listObjectName(i), plmobject)
                    ' Names for which the kernel returns no property object are left out of the
                    ' list.
                    If Not plmobject Is Nothing Then
                        plmobject.Init(kernel, Me.PropertyGrid)
                        Try
                            sInfo = plmobject.m_object.Info

                        Catch
                            sInfo = ""
                        End Try


                        Dim lmObjectinfo As Object
                        lmObjectinfo = plmobject.m_object
                        ' An object that belongs to a group is listed only when its group root can
                        ' be found and that group is open. Members of closed groups, or of groups
                        ' whose root is missing, are skipped.
                        If TypeOf (lmObjectinfo) Is CLMObject Then
                            If lmObjectinfo.GroupName <> "" Then
                                Dim root As CLMObject
                                MDI_Child.m_kernel.GetObjectFromName(lmObjectinfo.GroupName, root)
                                If Not root Is Nothing Then
                                    If root.IsGroupOpen = True Then
                                    Else
                                        GoTo skip_insertion
                                    End If
                                Else
                                    GoTo skip_insertion
                                End If
                            End If
                        End If


                        objectInfo = New ListObjectInfo
                        objectInfo.UserID = listObjectName(i)
                        Me.ListBox1.Items.Insert(0, objectInfo)

skip_insertion:
                    End If
                Next i
            End If

            'insert the project properties
            Dim fi As New FileInfo(MDI_Child.m_project.filename)

            ' Builds the project entry, which wraps the project in its own property object for the
            ' grid.
            Dim pcom As NETComClass
            pcom = New NETComClass
            pcom.Init(kernel, MDI_Child.m_project, Me.PropertyGrid)

            Dim projectInfo As ListObjectInfo
            projectInfo = New ListObjectInfo
            projectInfo.UserID = m_app.m_ResMan.GetString("RES_PROJECT")
            projectInfo.SetNetComClass(pcom)
            ' Strips the extension from the project file name. For example, "Site.lmp" has length
            ' 8 and ".lmp" has length 4, which keeps the first 4 characters, "Site".
            projectInfo.XtraInfo = Mid(fi.Name, 1, fi.Name.Length - fi.Extension.Length)
            projectInfo.hbitmap = 0
            projectInfo.bmp = pcom.m_imagethumbnail
            ' Added at the end, after all the index-0 inserts, so the project entry is always the
            ' last item. RefreshSelectionNew and ButUp_Click rely on this.
            Me.ListBox1.Items.Add(projectInfo)


            Me.ListBox1.EndUpdate()

            Me.InProcess = False


        End With
    End Sub

    Public Sub RefreshSelectionOld()
    End Sub


    ''' <summary>
    ''' Mirrors the kernel's selection into the property grid as a multi-selection. It then selects
    ''' or deselects list items to match.
    ''' </summary>
    Public Sub RefreshSelectionNew()
        If Me.PanelBack.Enabled = False Then Exit Sub
        If Not Me.ShowList Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        Dim kernel As CLMKernel
        kernel = MDI_Child.m_kernel

        With kernel
            If Me.InProcess Then Exit Sub
            Me.InProcess = True


            Dim i As Integer

            Dim count As Integer
            count = 0

            Me.ListBox1.BeginUpdate()


            Try
                Dim selectlist() As String
                Dim plmobject As Object
                ' Gets the names of the objects currently selected in the kernel. No selection
                ' gives Nothing rather than an empty array.
                .GetListNameSelect(selectlist)

                If Not selectlist Is Nothing Then
                    Dim pcom() As Object
                    ReDim pcom(UBound(selectlist))


                    Dim j As Integer
                    For i = 0 To UBound(selectlist)


                        .GetObjectPropertiesFromName(selectlist(i), plmobject)
                        ' If a name has no property object, this call throws. The Catch below then
                        ' clears the grid.
                        plmobject.Init(kernel, Me.PropertyGrid)
                        pcom(i) = plmobject
                    Next
                    Me.PropertyGrid.SelectedObjects = pcom


                    ' Now we will select the object that we need to select in the property grid     
                    ' And deselect the Object that are selected before 
                    For i = 0 To Me.ListBox1.Items.Count - 1

                        Dim bis As Boolean
                        bis = False
                        ' Checks whether this list item's name is among the selected names. Each
                        ' item is compared with every selected name.
                        For j = 0 To UBound(selectlist)
                            Dim LO As ListObjectInfo
                            LO = Me.ListBox1.Items(i)
                            If LO.UserID = selectlist(j) Then
                                bis = True
                                Exit For
                            End If
                        Next
                        ' Only items whose state differs are changed, so items that are already
                        ' correct fire no selection events.
                        If bis = False And Me.ListBox1.GetSelected(i) Then
                            Me.ListBox1.SetSelected(i, False)
                        Else
                            If bis = True And Me.ListBox1.GetSelected(i) = False Then
                                Me.ListBox1.SetSelected(i, True)
                                count = count + 1
                            End If
                        End If
                    Next
                Else
                    Dim LO As ListObjectInfo
                    If Me.IsProjectSelect Then
                        ' With nothing selected in the kernel but the project marked as selected,
                        ' the last item, which is the project entry, is shown in the grid.
                        LO = Me.ListBox1.Items(Me.ListBox1.Items.Count - 1)
                        Me.PropertyGrid.SelectedObject = LO.GetNetComClass(Me.PropertyGrid)
                    Else
                        Me.PropertyGrid.SelectedObject = Nothing
                        Me.PropertyGrid.SelectedObjects = Nothing
                    End If
                End If


            Catch
                ' Any failure leaves the grid empty. The list update and the flag are still closed
                ' off after the Try block.
                Me.PropertyGrid.SelectedObject = Nothing
                Me.PropertyGrid.SelectedObjects = Nothing
            End Try

            Me.ListBox1.EndUpdate()
            Me.InProcess = False

        End With

    End Sub


    ''' <summary>
    ''' Does the same grid update as RefreshSelectionNew but leaves the list box selection
    ''' untouched.
    ''' </summary>
    Public Sub RefreshListCOMs()
        If Me.PanelBack.Enabled = False Then Exit Sub
        If Not Me.ShowList Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        Dim kernel As CLMKernel
        kernel = MDI_Child.m_kernel

        With kernel
            If Me.InProcess Then Exit Sub
            Me.InProcess = True

            Dim i As Integer

            Try
                Dim selectlist() As String

                .GetListNameSelect(selectlist)

                If Not selectlist Is Nothing Then
                    Dim plmobject As Object
                    Dim pcom() As Object
                    ReDim pcom(UBound(selectlist))
                    For i = 0 To UBound(selectlist)
                        .GetObjectPropertiesFromName(selectlist(i), plmobject)
                        Call plmobject.Init(kernel, Me.PropertyGrid)
                        pcom(i) = plmobject
                    Next
                    Me.PropertyGrid.SelectedObjects = pcom
                Else
                    Me.PropertyGrid.SelectedObject = Nothing
                    Me.PropertyGrid.SelectedObjects = Nothing
                End If


            Catch
                Me.PropertyGrid.SelectedObject = Nothing
                Me.PropertyGrid.SelectedObjects = Nothing
            End Try

            Me.InProcess = False

        End With

    End Sub

    'up and down of the selected object 
    Private Sub ButUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButUp.Click
        ' Moves each selected list item up, then sends the resulting order to the kernel. The flag
        ' is set without the early-exit check the refresh methods use.
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim MDI_Child As FormDocument
        MDI_Child = m_app.ActiveMdiChild

        With MDI_Child.m_kernel
            Me.InProcess = True


            Dim obj As Object
            obj = Me.ListBox1.Items.Count

            Dim i As Integer

            ' try to select the right object in the Sort
            Dim objectinfo As ListObjectInfo

            Dim lmobj As CLMObject
            ' Index 0 is skipped because it cannot move higher. The last two items are excluded,
            ' and the last of those is the project entry.
            For i = 1 To obj - 3
                If Me.ListBox1.GetSelected(i) Then
                    objectinfo = Me.ListBox1.Items(i)

                    Dim infoobj As ListObjectInfo
                    infoobj = objectinfo

                    lmobj = objectinfo.GetObject()

                    Dim objname As Object
                    objname = lmobj.ObjectName


                    ' Objects whose group is locked stay where they are.
                    If lmobj.IsGroupLock = False Then
                        If lmobj.GroupName <> "" Then
                            'insert object before the group
                            objectinfo = Me.ListBox1.Items(i - 1)
                            ' A group member moves up one slot unless the item above is its own
                            ' group root. This keeps members from climbing above their group.
                            If objectinfo.UserID <> lmobj.GroupName Then
                                Me.ListBox1.Items.RemoveAt(i)
                                Me.ListBox1.Items.Insert(i - 1, infoobj)
                                ' place the next group property selected
                                Me.ListBox1.SetSelected(i - 1, True)

                            End If
                        Else
                            Dim pos As Object
                            Dim k As Object
                            ' An ungrouped object scans upward for the nearest item with no group
                            ' name and takes that slot, moving past any grouped items in between.
                            ' For example, in [T, M1, M2, X] with M1 and M2 grouped, X lands at 0.
                            ' If no item qualifies, the loop leaves pos at -1, which is clamped to
                            ' 0.
                            For pos = i - 1 To 0 Step -1
                                objectinfo = Me.ListBox1.Items(pos)

                                lmobj = objectinfo.GetObject()
                                If lmobj.GroupName = "" Then
                                    Exit For
                                End If
                            Next pos
                            If pos < 0 Then pos = 0
                            Me.ListBox1.Items.RemoveAt(i)
                            Me.ListBox1.Items.Insert(pos, infoobj)

                            Me.ListBox1.SetSelected(pos, True)


                            ' Now see if there are other object in the group that could be move 
                            ' Within this group
                            For k = 1 To obj - 3
                                ' If the moved object is a group, the items after its old index
                                ' that name it as their group are moved to follow it. For example,
                                ' a group moved from 3 to 0 has members at 4 and 5 go to 1 and 2.
                                ' This stops at the first item that is not one of its members.
                                objectinfo = Me.ListBox1.Items(i + k)
                                lmobj = objectinfo.GetObject()
                                If lmobj.GroupName <> "" Then

                                    If lmobj.GroupName = objname Then

                                        Dim Selected As Boolean
                                        Selected = Me.ListBox1.GetSelected(i + k)
                                        Me.ListBox1.Items.RemoveAt(i + k)
                                        Me.ListBox1.Items.Insert(pos + k, objectinfo)
                                        If Selected Then
                                            Me.ListBox1.SetSelected(pos + k, True)

                                        End If
                                    Else
                                        Exit For
                                    End If
                                Else
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                End If
            Next i

            'create the list basing on the listbox
            Dim j As Integer
            j = 0
            Dim l As Integer
            obj = Me.ListBox1.Items.Count
            Dim list() As String
            Dim listchild() As String
            Dim ichild As Object
            ' Collects the names of every item except the last one, the project entry, in
            ' displayed order.
            For l = 0 To obj - 2
                ReDim Preserve list(j)
                objectinfo = Me.ListBox1.Items(l)
                list(j) = objectinfo.UserID
                j = j + 1
                lmobj = objectinfo.GetObject

                ' Now we will see if the object is a group that if true 
                ' we will see if we will insert the child of this group
                If lmobj.IsGroup And (Not lmobj.IsGroupOpen) Then
                    ' Members of a closed group are not in the list, so they are appended right
                    ' after their group, in reverse, to match the list's reversed order. This way
                    ' the kernel receives every object.
                    lmobj.GroupGetChildsName(listchild)
                    For ichild = UBound(listchild) To 0 Step -1
                        ReDim Preserve list(j)
                        list(j) = listchild(ichild)
                        j = j + 1
                    Next
                End If
            Next

            ' Applies the displayed order to the page's objects in the kernel.
            .OrderObjects(list)
            Me.InProcess = False

        End With
    End Sub

#End Region


End Class
