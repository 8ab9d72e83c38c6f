Imports System.Windows.Forms
Imports System.Drawing
Imports LMHypKernelWrp6
Imports LMHypAppWrp6

Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sees every message queued for one window before the window gets it (a message filter, as under
    ''' Mono a NativeWindow on a control's handle only gets a message after the control) and raises
    ''' CallBackProc. The window gets the message only when a handler calls CallDefWndProc.
    ''' </summary>
    Public Class SubClass
        Inherits Windows.Forms.NativeWindow
        Implements IMessageFilter
        Private m_hwnd As IntPtr
        Private m_pass As Boolean

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            If m.HWnd <> m_hwnd Then Return False
            ' a handler may pump messages (a modal dialog): the outer message keeps its own answer
            Dim outer As Boolean = m_pass
            m_pass = False
            RaiseEvent CallBackProc(m)
            Dim pass As Boolean = m_pass
            m_pass = outer
            Return Not pass
        End Function

        ' make this method available to the parent form
        Public Sub CallDefWndProc(ByRef m As Message)
            ' the window handles the message
            m_pass = True
        End Sub


        Public Sub New(ByVal handle As IntPtr)
            m_hwnd = handle
            Application.AddMessageFilter(Me)
        End Sub

        Public Overrides Sub ReleaseHandle()
            Application.RemoveMessageFilter(Me)
        End Sub
        Public Delegate Sub CallBackProcEventHandler(ByRef m As Message)
        Public Event CallBackProc As CallBackProcEventHandler
    End Class
    
    Private Sub SC_ListBox2_CallBackProc(ByRef m As System.Windows.Forms.Message) Handles SC_ListBox2.CallBackProc
        Dim defaultBehavior As Boolean = True
        Select Case m.Msg
            Case 15 'WM_PAINT
                ' The default processing of WM_PAINT marks ListBoxPages' whole client area valid
                ' without drawing, so no WM_PAINT is reposted after the skipped paint.
                If skipPaint Then
                    skipPaint = False
                    defaultBehavior = False
                    m.Result = New System.IntPtr(0)
                    ' pour agir sur l'affichage du listbox
                    SC_ListBox2.DefWndProc(m)
                End If
        End Select
        ' Every message not swallowed above gets normal window processing.
        If defaultBehavior Then
            SC_ListBox2.CallDefWndProc(m)
        End If
    End Sub

    ''' <summary>
    ''' Moves the first selected item (mainobj) before or after the item under the cursor
    ''' (drop_obj). The full name list is rebuilt, applied through kernel.OrderObjects, and grouped
    ''' as one undo step.
    ''' </summary>
    Private Sub ListBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragDrop
        Dim tbIdx() As String
        If sender Is ListBox1 Then
            If m_app.ActiveMdiChild Is Nothing Then
                Exit Sub
            End If
            Dim theform As FormDocument = m_app.ActiveMdiChild
            Dim kernel As CLMKernel = theform.m_kernel
            Dim lb As ListBox = CType(sender, ListBox)
            Dim dropPoint As Point = lb.PointToClient(New Point(e.X, e.Y))
            Dim drop_index As Integer = lb.IndexFromPoint(dropPoint)
            ' A drop below the last row is on no item.
            If drop_index < 0 Then Exit Sub
            Dim rcItem As System.Drawing.Rectangle = lb.GetItemRectangle(drop_index)
            Dim oinfo As ListObjectInfo
            oinfo = ListBox1.Items(drop_index)
            Dim drop_obj As CLMObject = oinfo.GetObject

            ' Verifie si maintenu sur position non permise
            Dim k, objOrder As Integer
            ' k becomes the first selected index, or Items.Count when nothing is selected.
            objOrder = ListBox1.Items.Count
            For k = 0 To objOrder - 1
                If ListBox1.GetSelected(k) = True Then Exit For
            Next k
            ' Refuses drags with no selection or from the last two rows. With 10 items, indexes 8
            ' and 9 cannot be dragged.
            If k >= objOrder - 2 Then Exit Sub
            If k = drop_index Then Exit Sub ' Verifie si deplacement sans changement

            ' Determine si tnieme position de groupe
            oinfo = ListBox1.Items(k)
            Dim mainobj As CLMObject = oinfo.GetObject
            ' Objects with IsGroupLock can be neither dragged nor dropped onto.
            If mainobj.IsGroupLock Then Exit Sub
            ' Determine si mainobj non logé dans groupe qui est deplacé
            If drop_obj.IsGroupLock Then Exit Sub
            ' Determine si encadré pour deplacement top grp ou au meme niveau
            Dim top_grp As Boolean
            ' The upper half of the target row inserts before it, the lower half after. With a 20
            ' px row starting at Y=40, drops at Y 40..50 go before.
            If dropPoint.Y - rcItem.Y <= ((rcItem.Height) / 2) Then
                top_grp = True 'frame top  
            Else
                top_grp = False 'frame bottom   
            End If
            ' The last two rows always insert before.
            If drop_index >= objOrder - 2 Then top_grp = True
            ' Nothing may be placed below a locked group.
            If top_grp = False And drop_obj.IsGroup And drop_obj.IsLock Then Exit Sub


            ' now renumber all objects
            Dim name_col As New Collection
            ' name_col holds every object name in current order, keyed by the name itself, so
            ' Remove and Add below work by name.
            BuildFullListElemsFromToolobjects(kernel, name_col)

            Dim onames() As String
            Dim obj As CLMObject
            ' Every exit from here on must call UndoPropertyMarkEnd to close this mark.
            kernel.UndoPropertyMarkBegin()
            ' And binds tighter than Or, so this means (open group target and lower half) Or the
            ' target already belongs to a group. In that case mainobj joins that group.
            If drop_obj.IsGroup And drop_obj.IsGroupOpen And top_grp = False Or drop_obj.GroupName <> "" Then
                ' eclated mainobj & group with the drop_obj only if the drop group is opened
                If mainobj.IsGroup Then
                    kernel.UndoPropertyMarkEnd()
                    Exit Sub ' a group could not drag another group       
                Else
                    ' mainobj is detached from its current group before joining the target's
                    ' group.
                    If mainobj.GroupName <> "" Then
                        kernel.GetObjectFromName(mainobj.GroupName, obj)
                        obj.RemoveObject(mainobj.ObjectName)
                    End If
                    If drop_obj.IsGroup Then
                        obj = drop_obj
                    Else
                        kernel.GetObjectFromName(drop_obj.GroupName, obj)
                    End If
                    obj.AddObject(mainobj.ObjectName)
                End If
                mainobj.GroupGetChildsName(tbIdx)
                name_col.Remove(mainobj.ObjectName)
                For k = 1 To name_col.Count()
                    If name_col.Item(k) = drop_obj.ObjectName Then Exit For
                Next k
                If k > name_col.Count() Then
                    kernel.UndoPropertyMarkEnd()
                    Exit Sub
                End If
                If top_grp Then
                    ' Collection.Add(item, key, before, after) puts mainobj before drop_obj here,
                    ' and after it in the Else branch.
                    name_col.Add(mainobj.ObjectName, mainobj.ObjectName, drop_obj.ObjectName)
                Else
                    name_col.Add(mainobj.ObjectName, mainobj.ObjectName, , drop_obj.ObjectName)
                End If
            Else
                If mainobj.GroupName <> "" Then
                    kernel.GetObjectFromName(mainobj.GroupName, obj)
                    obj.RemoveObject(mainobj.ObjectName)
                End If
                mainobj.GroupGetChildsName(tbIdx)
                name_col.Remove(mainobj.ObjectName)
                Dim i_Cname As Integer
                ' A dragged group's children are taken out with it so they move as one block.
                If mainobj.IsGroup Then
                    For i_Cname = 0 To UBound(tbIdx)
                        name_col.Remove(tbIdx(i_Cname))
                    Next i_Cname
                End If

                For k = 1 To name_col.Count()
                    If name_col.Item(k) = drop_obj.ObjectName Then Exit For
                Next k
                If k > name_col.Count() Then
                    kernel.UndoPropertyMarkEnd()
                    Exit Sub
                End If
                If top_grp Then
                    name_col.Add(mainobj.ObjectName, mainobj.ObjectName, drop_obj.ObjectName)
                Else
                    Dim obj_Out As String = drop_obj.ObjectName
                    ' For a group target, the lower half inserts after its first child. This keeps
                    ' mainobj from landing between the group and its children.
                    If drop_obj.IsGroup Then
                        Dim dropIdx() As String
                        drop_obj.GroupGetChildsName(dropIdx)
                        If UBound(dropIdx) >= 0 Then
                            obj_Out = dropIdx(0)
                        End If
                    End If
                    name_col.Add(mainobj.ObjectName, mainobj.ObjectName, , obj_Out)
                End If
                ' re-add objects in group
                If mainobj.IsGroup Then
                    For i_Cname = 0 To UBound(tbIdx)
                        ' Each child is inserted directly after the group name, keeping the block
                        ' together.
                        name_col.Add(tbIdx(i_Cname), tbIdx(i_Cname), , mainobj.ObjectName)
                    Next i_Cname
                End If
            End If
            ' Copies the 1-based Collection into a 0-based array of the same length.
            ReDim Preserve onames(name_col.Count() - 1)
            For k = 1 To name_col.Count()
                onames(k - 1) = name_col.Item(k)
            Next
            kernel.OrderObjects(onames)
            ' The list is refreshed before the undo mark closes, so it shows the new order.
            RefreshList()
            RefreshSelectionOld()
            RefreshSelectionNew()
            kernel.UndoPropertyMarkEnd()
        End If
    End Sub

    Private Sub ListBox1_DragOver(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles ListBox1.DragOver
        If sender Is ListBox1 Then
            Dim lb As ListBox = CType(sender, ListBox)
            Dim np As Point = lb.PointToClient(New Point(e.X, e.Y))
            ' Auto-scrolls one row per DragOver event while the cursor is within 20 px of the top
            ' or bottom edge.
            If np.Y < 20 Then
                If lb.TopIndex > 0 Then
                    lb.TopIndex = lb.TopIndex - 1
                End If
            ElseIf np.Y >= lb.Size.Height - 20 Then
                lb.TopIndex = lb.TopIndex + 1
            End If
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Class PageInfo
        Public logicalName As String
        Public pagefn As String
        Public thumb As Image
        Public thumbfn As String

    End Class

    ''' <summary>
    ''' Ten mask colour slots, 0 to 9. IsSameAsKernel returns False at the first slot whose RGB, t
    ''' or name differs from the kernel's.
    ''' </summary>
    Private Class PaletteStyle
        Public styleName As String
        Public tnIdx As Integer
        Public colorName(9) As String
        Public r(9), g(9), b(9) As Byte
        Public t(9) As Integer
        Public Function IsSameAsKernel(ByRef kern As CLMKernel) As Boolean
            Dim rr, gg, bb As Byte
            Dim tt As Integer
            Dim nname As String
            Dim k As Integer
            For k = 0 To 9
                kern.GetMaskColorAt(k, rr, gg, bb, tt, nname)
                If rr <> r(k) Then Return False
                If gg <> g(k) Then Return False
                If bb <> b(k) Then Return False
                If tt <> t(k) Then Return False
                If nname <> colorName(k) Then Return False
            Next
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Holds only UserID. The object is looked up again in the active document on each access.
    ''' </summary>
    Public Class ListObjectInfo
        Public m_bmp As Bitmap ' not the toolbox image.
        Public UserID As String
        Dim m_objetCache As CLMObject = Nothing
        ''' <summary>
        ''' If the name no longer resolves, returns the last object found; returns Nothing if none
        ''' was ever found.
        ''' </summary>
        Public Function GetObject() As CLMObject
            Dim obj As CLMObject
            If GetKernel() IsNot Nothing Then GetKernel().GetObjectFromName(UserID, obj)
            If obj Is Nothing Then
                obj = m_objetCache
            Else
                m_objetCache = obj
            End If
            Return obj
        End Function
        Public m_bmpcache As Bitmap ' the bmp generated from self m_hbitmap as the found thumbnail.
        Public m_hbmpcache As Integer
        Private m_hbitmap As Integer

        Private m_ncc As Object = Nothing

        ''' <summary>
        ''' Order of precedence is an explicitly set m_bmp, then the cached bitmap, then one built
        ''' from hbitmap with magenta made transparent.
        ''' </summary>
        Public Property bmp() As Bitmap
            Get
                If Not m_bmp Is Nothing Then
                    Return m_bmp
                End If

                If Not m_bmpcache Is Nothing Then
                    If m_hbmpcache = hbitmap Then
                        Return m_bmpcache
                    End If
                    ' Clearing m_hbitmap makes hbitmap ask the object for a fresh thumbnail.
                    m_bmpcache = Nothing
                    m_hbitmap = 0
                End If

                If hbitmap = 0 Then
                    Return Nothing
                End If
                m_bmpcache = New Bitmap(CType(AppDomain.CurrentDomain.GetData("LMTHUMB:" & hbitmap), Image))
                m_bmpcache.MakeTransparent(Color.Magenta)
                m_hbitmap = hbitmap
                Return m_bmpcache
            End Get
            Set(ByVal Value As Bitmap)
                m_bmp = Value
            End Set
        End Property

        Public Property hbitmap() As Integer
            Get
                If Not m_hbitmap = 0 Then
                    Return m_hbitmap
                End If
                Dim obj As CLMObject = GetObject()
                If obj Is Nothing Then
                    Return 0
                End If

                ' This 32x32 handle is not stored, so each call with m_hbitmap at 0 requests a new
                ' one.
                Return obj.GetThumnail(32, 32)
            End Get
            Set(ByVal Value As Integer)
                m_hbitmap = Value
            End Set
        End Property

        ''' <summary>
        ''' A value stored by SetNetComClass wins. Otherwise a new properties object is fetched and
        ''' initialised on every call without being kept.
        ''' </summary>
        Public Function GetNetComClass(ByRef pgrid As PropertyGrid) As Object
            If Not m_ncc Is Nothing Then Return m_ncc
            Dim props As Object
            GetKernel().GetObjectPropertiesFromName(Me.UserID, props)
            If props Is Nothing Then Return Nothing
            props.Init(GetKernel(), pgrid)
            Return props
        End Function
        Public Sub SetNetComClass(ByVal ncc As Object)
            m_ncc = ncc
        End Sub

        Dim m_XtraInfo As String
        Public Property XtraInfo() As String
            Get
                ' A non-empty override replaces the object's own Info.
                If m_XtraInfo <> "" Then Return m_XtraInfo
                Dim obj As CLMObject = GetObject()
                If obj Is Nothing Then Return ""
                Return obj.Info()
            End Get
            Set(ByVal Value As String)
                m_XtraInfo = Value
            End Set
        End Property
        Public Property Visible() As Boolean
            Get
                Dim obj As CLMObject = GetObject()
                If obj Is Nothing Then Return False
                Return obj.IsEditVisible
            End Get
            Set(ByVal Value As Boolean)
                ' Deselects everything and changes the state in one undo step.
                GetKernel().UndoPropertyMarkBegin()
                GetKernel().UnSelectAll()
                GetKernel().SetEditVisibleStateToObject(Me.UserID, Value)
                GetKernel().UndoPropertyMarkEnd()
            End Set
        End Property
        Public Property Locked() As Boolean
            Get
                Dim obj As CLMObject = GetObject()
                If obj Is Nothing Then Return False
                ' An object named exactly "Page" (case-sensitive) always reports unlocked.
                If StrComp(obj.ObjectName, "Page") = 0 Then Return False
                Return obj.IsLock()
            End Get
            Set(ByVal Value As Boolean)
                GetKernel().UndoPropertyMarkBegin()
                GetKernel().UnSelectAll()
                GetKernel().SetLockStateToObject(Me.UserID, Value)
                GetKernel().UndoPropertyMarkEnd()
            End Set
        End Property
        ''' <summary>
        ''' Returns Nothing when no document window is active.
        ''' </summary>
        Private Function GetKernel() As CLMKernel
            If m_app.ActiveMdiChild Is Nothing Then
                Return Nothing
            End If
            Dim theform As FormDocument = m_app.ActiveMdiChild
            GetKernel = theform.m_kernel
        End Function
    End Class

#Region " FORMS BOUTON HELP "

    Private Sub butHelpObjets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelpObjets.Click
        m_app.m_bidonkernel.Help(112)
    End Sub

    Private Sub butHelpColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelpColors.Click
        m_app.m_bidonkernel.Help(113)
    End Sub

    Private Sub butHelpPages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelpPages.Click
        m_app.m_bidonkernel.Help(114)
    End Sub

#End Region

End Class
