' Connects the document window to the page-editing kernel. Kernel callbacks keep the elements
' toolbar, the player panel size, the caption and the status bar in step with the current page,
' and auto-scroll the edit tab while dragging. UI handlers do the rest: they list an object's
' events, jump to or create that event's script function, turn browser navigations into generated
' page previews, and set up the right-click menu. Two recursive helpers delete or rebuild
' thumbnail files for every page file under a folder.
Option Strict Off
Option Explicit On 

Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Windows.Forms


Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Refreshes the toolbar's object list only when some non-group object in an open group is
    ''' missing from it. The inner scan covers every list item except the last two (Count 5 checks
    ''' items 0 to 2). The selection highlight is refreshed either way.
    ''' </summary>
    Private Sub OnElementSelectionChange()
        If Me.m_formapp.m_FormToolbarElements.Visible = True Then
            Dim listobjects() As String
            Me.m_kernel.GetListObjectName(listobjects)
            Dim needrefresh As Boolean
            needrefresh = False
            Dim i As Integer
            For i = 0 To UBound(listobjects)
                Dim obji As LMHypKernelWrp6.CLMObject
                obji = Me.m_kernel.GetObjectFromName(listobjects(i))
                If Not obji.IsGroup Then
                    If obji.GroupName <> "" Then
                        Dim objgroup As LMHypKernelWrp6.CLMObject
                        objgroup = Me.m_kernel.GetObjectFromName(obji.GroupName)
                        If objgroup.IsGroupOpen Then
                            Dim isthereinthelist As Boolean
                            Dim j As Integer
                            Dim ObjectInfo As FormToolObjects.ListObjectInfo
                            isthereinthelist = False
                            For j = 0 To Me.m_formapp.m_FormToolbarElements.ListBox1.Items.Count - 2 - 1
                                ObjectInfo = CType(Me.m_formapp.m_FormToolbarElements.ListBox1.Items(j), FormToolObjects.ListObjectInfo)
                                If ObjectInfo.UserID = obji.ObjectName Then
                                    isthereinthelist = True
                                End If
                            Next
                            If isthereinthelist = False Then
                                needrefresh = True
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
            If needrefresh Then
                Me.m_formapp.m_FormToolbarElements.RefreshList()
            End If
            Me.m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        End If
    End Sub

    ' utility funcitons

    Public Sub UpdateCaptionTitle()
        ' With no project there is no file name for the caption, so the title is left as it is.
        If Me.m_project Is Nothing Then
            Exit Sub
        End If
        ' The caption is the project file name, followed by the current page title in parentheses
        ' when that title is non-empty.
        Dim fi As FileInfo = New FileInfo(Me.m_project.filename)
        If Me.m_kernel.GetCurrentTitlePage() = "" Then
            Me.Text = fi.Name
        Else
            Me.Text = fi.Name + " (" + Me.m_kernel.GetCurrentTitlePage() + ")"
        End If
    End Sub

    ''' <summary>
    ''' The play panel is the kernel's page size plus 4 pixels in each direction (640x480 gives
    ''' 644x484), while the document extent gets the exact size.
    ''' </summary>
    Public Sub UpdatePlayerPanel()
        Dim w, h As Integer
        Me.m_kernel.GetWH(w, h)
        Me.panelPlay.Width = w + 4
        Me.panelPlay.Height = h + 4
        Me.m_document.SetExtent(0, 0, w, h)
    End Sub

    ''' <summary>
    ''' Scrolling back to the origin means a new page always opens at its top-left corner.
    ''' </summary>
    Private Sub OnPageChange()
        Me.UpdatePlayerPanel()
        Me.UpdateCaptionTitle()
        Me.tabEdit.AutoScrollPosition = New Point(0, 0)
    End Sub

    Private Sub FormDocument_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LocationChanged
        ' Moves that happen while no kernel is attached are ignored.
        If Me.m_kernel Is Nothing Then Exit Sub
        Me.m_kernel.LocationChange()
    End Sub

    Private Sub panelPlay_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles panelPlay.LocationChanged
        If Me.m_kernel Is Nothing Then Exit Sub
        Me.m_kernel.LocationChange()
    End Sub

    ''' <summary>
    ''' Walks the folder tree depth-first and deletes every file whose name starts with "~tn_", at
    ''' this level and in all subfolders.
    ''' </summary>
    Public Function FlushThumbnailPageFiles(ByVal path As String) As Long
        Dim dirinfo As DirectoryInfo
        dirinfo = New DirectoryInfo(path)
        Dim aa As FileInfo()
        aa = dirinfo.GetFiles()
        Dim ai As FileInfo
        For Each ai In aa
            If ai.Name.StartsWith("~tn_") Then
                ai.Delete()
            End If
        Next
        Dim da As DirectoryInfo()
        da = dirinfo.GetDirectories()
        Dim di As DirectoryInfo
        For Each di In da
            Me.FlushThumbnailPageFiles(di.FullName)
        Next
    End Function

    ''' <summary>
    ''' The extension test ignores case, so ".pag" and ".PAG" both match. Each page is loaded into
    ''' the document, passed through the kernel's save, then unloaded, and only after that is its
    ''' thumbnail generated from the file path. The status the generator reports back is not
    ''' checked. Subfolders are handled recursively after this folder's files.
    ''' </summary>
    Public Function BuildThumbnailPageFiles(ByVal path As String) As Long
        Dim dirinfo As DirectoryInfo
        dirinfo = New DirectoryInfo(path)
        Dim aa As FileInfo()
        aa = dirinfo.GetFiles()
        Dim ai As FileInfo
        Dim retstatus As Boolean
        For Each ai In aa
            If ai.Extension.ToUpper() = ".PAG" Then
                Me.m_document.LoadFile(ai.FullName)
                Me.m_kernel.SaveClick()
                Me.m_kernel.ClearLoadedFile()
                Me.m_formapp.m_apputil.GeneratePageThumbnail(Me.m_kernel, Me.Handle, ai.FullName, retstatus)
            End If
        Next
        Dim da As DirectoryInfo()
        da = dirinfo.GetDirectories()
        Dim di As DirectoryInfo
        For Each di In da
            Me.BuildThumbnailPageFiles(di.FullName)
        Next
    End Function

    Private Sub ComboName_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboName.SelectedIndexChanged
        ' The event list is cleared before the empty-name check, so choosing an empty name leaves
        ' no stale events from the previous object.
        Me.ComboEvent.Items.Clear()
        Dim objectname As String
        objectname = Me.ComboName.Text
        If objectname = "" Then
            Exit Sub
        End If
        Dim obj As LMHypKernelWrp6.CLMObject
        obj = Me.m_kernel.GetObjectFromName(objectname)
        Dim events() As String
        obj.GetEventsName(events)
        Dim i As Integer
        For i = 0 To UBound(events)
            Me.ComboEvent.Items.Add(events(i))
        Next
    End Sub
 
    Private Sub ComboEvent_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboEvent.SelectedIndexChanged
        ' Script handlers are named "function <object>_<event>()".
        Dim functiondefine As String
        functiondefine = "function " + Me.ComboName.Text + "_" + Me.ComboEvent.Text + "()"
        Dim poslmscripts As Long
        Dim i As Integer
        ' The offset grows by each line's length plus 2 for its line break, so when the header
        ' line matches, the offset already points just past it.
        For i = 0 To UBound(Me.TextLMDOM.Lines)
            poslmscripts = poslmscripts + Len(Me.TextLMDOM.Lines(i)) + 2
            If Me.TextLMDOM.Lines(i) = functiondefine Then
                poslmscripts = poslmscripts + 3
                Me.TextLMDOM.SelectionStart = poslmscripts
                Me.TextLMDOM.SelectionLength = 0
                Me.TextLMDOM.ScrollToCaret()
                Me.TextLMDOM.Focus()
                Exit Sub
            End If
        Next

        ' need to define a new function

        Dim newcode As String
        newcode = ""

        ' When text already exists, a blank line is put before the new function. After a closing
        ' "}" two breaks are needed: one ends that line and one makes the gap.
        If Me.TextLMDOM.TextLength > 0 Then
            If Me.TextLMDOM.Text.EndsWith("}") Then
                newcode = newcode + vbCrLf
            End If
            newcode = newcode + vbCrLf
        End If
        newcode = newcode + functiondefine + vbCrLf + "{" + vbCrLf + "    " + vbCrLf + "}" + vbCrLf
        Me.TextLMDOM.AppendText(newcode)

        ' The text ends with CR, LF, "}", CR, LF, which is 5 characters. Backing up 5 puts the
        ' caret after the four-space indent of the empty body line.
        Me.TextLMDOM.SelectionStart = Me.TextLMDOM.TextLength - 5
        Me.TextLMDOM.SelectionLength = 0
        Me.TextLMDOM.ScrollToCaret()
        Me.TextLMDOM.Focus()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The project is saved before the thumbnail refresh, so the refreshed image comes from the
    ''' saved page.
    ''' </summary>
    Private Sub OnPageSave()
        Me.m_project.Save()
        Me.m_formapp.m_FormToolbarElements.RefreshCurrentThumbnail()
    End Sub

    ''' <summary>
    ''' After a change to an element, the pages list, the object list and both selection states are
    ''' rebuilt, and the panel is resized in case the page size changed.
    ''' </summary>
    Private Sub OnElementModified()
        Me.m_formapp.m_FormToolbarElements.LoadPagesList()
        Me.m_formapp.m_FormToolbarElements.RefreshList()
        Me.m_formapp.m_FormToolbarElements.RefreshSelectionOld()
        Me.m_formapp.m_FormToolbarElements.RefreshSelectionNew()
        Me.UpdatePlayerPanel()
    End Sub

    Private Sub OnElementMoved()
        Me.m_formapp.m_FormToolbarElements.RefreshListCOMs()
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        Me.m_kernel.Help(83)
    End Sub

    ''' <summary>
    ''' The password command opens the page properties dialog.
    ''' </summary>
    Private Sub MenuItemAddPassword_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdPassword.Click
        Me.MenuItemPageProperties()
    End Sub

    Private Sub AxWebBrowser_CommandStateChange(ByVal sender As System.Object, ByVal e As AxSHDocVw.DWebBrowserEvents2_CommandStateChangeEvent) Handles AxWebBrowser.CommandStateChange
        ' Only navigations made while the browser tab is showing are handled.
        If Me.AxWebBrowser.LocationURL = "" Then
            Exit Sub
        End If
        If Me.tabControl1.TabPages(Me.tabControl1.SelectedIndex) IsNot Me.tabIE Then
            Exit Sub
        End If
        Dim str1 As String
        str1 = "?lmpage="
        Dim n As Object
        ' Option Strict Off lets these Object positions compare with numbers through late binding.
        n = InStr(1, Me.AxWebBrowser.LocationURL, str1)
        If n <= 0 Then
            Exit Sub
        End If
        Dim url As String
        ' Everything after "?lmpage=" is taken as the page path.
        url = Mid(Me.AxWebBrowser.LocationURL, n + str1.Length())
        Dim bookmark As String
        bookmark = ""
        Dim b As Object
        ' "%23" is an encoded "#". For "a.pag%23top" the path becomes "a.pag" and the bookmark
        ' "#top". The search starts at character 2, so a leading "%23" does not split the path.
        b = InStr(2, url, "%23")
        If b > 0 Then
            bookmark = "#" + Mid(url, b + 3)
            url = Mid(url, 1, b - 1)
        End If
        Dim fi As FileInfo
        fi = New FileInfo(url)
        ' Only page files are converted. WebPage is passed to the generator, the bookmark is added
        ' to it, and the browser is sent there.
        If fi.Extension.ToUpper() = ".PAG" Then
            Me.m_formapp.m_apputil.GenerateWebPage(Me.m_kernel, url, Me.WebPage)
            If bookmark <> "" Then
                Me.WebPage = Me.WebPage + bookmark
            End If
            Me.AxWebBrowser.Navigate(Me.WebPage)
        End If
    End Sub

#Region " right click menu management "

    Public Sub ContextMenu1_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup
        ' The paste state is first taken from the clipboard, and then the main window's menus are
        ' updated so their enabled states can be copied onto this menu.
        Me.C1CmdPaste.Enabled = LMWebCreatorProjectRes6.VBHelpers.GetClipboardPasteInfo()
        Me.PopulateGroupMenu(Me.C1SubAddGroup)
        Me.m_formapp.UpdateMenu()
        Me.C1CmdCut.Enabled = Me.m_formapp.C1CmdCut.Enabled
        Me.C1CmdCopy.Enabled = Me.m_formapp.C1CmdCopy.Enabled
        Me.C1CmdPaste.Enabled = Me.m_formapp.C1CmdPaste.Enabled
        Me.C1CmdDelete.Enabled = Me.m_formapp.C1CmdDelete.Enabled
        Me.C1CmdLink.Enabled = Me.m_formapp.C1CmdLink.Enabled
        Me.C1CmdToFront.Enabled = Me.m_formapp.C1CmdToFront.Enabled
        Me.C1CmdToBack.Enabled = Me.m_formapp.C1CmdToBack.Enabled
        Me.C1SubAlign.Enabled = Me.m_formapp.C1SubAlign.Enabled
        Me.C1SubEnlarge.Enabled = Me.m_formapp.C1SubEnlarge.Enabled
        Me.C1SubAddGroup.Enabled = Me.m_formapp.C1SubAddGroup.Enabled
        Me.C1CmdRemoveGroup.Enabled = Me.m_formapp.C1CmdRemoveGroup.Enabled
        Me.C1CmdRemoveFromGroup.Enabled = Me.m_formapp.C1CmdRemoveFromGroup.Enabled
        Me.C1CmdGroupSelectAll.Enabled = Me.m_formapp.C1CmdGroupSelectAll.Enabled

        ' refresh objects enabled
        Dim anyobjectswithurls As Boolean
        ' The refresh-objects command is enabled as soon as one selected object supports
        ' regeneration. A null selection array and null objects are skipped.
        Dim selobjs() As String
        Me.m_kernel.GetListNameSelect(selobjs)
        anyobjectswithurls = False
        If Not selobjs Is Nothing Then
            Dim i As Integer
            For i = 0 To UBound(selobjs)
                Dim obji As LMHypKernelWrp6.CLMObject
                obji = Me.m_kernel.GetObjectFromName(selobjs(i))
                If Not obji Is Nothing Then
                    If obji.SupportsRegenerate Then
                        anyobjectswithurls = True
                        Exit For
                    End If
                End If
            Next
        End If
        Me.C1CmdRefreshObjects.Enabled = anyobjectswithurls

        ' enable/disable follow link option
        Me.C1CmdProperties.Enabled = Me.m_formapp.C1CmdProperties.Enabled

        Dim localmousepos As Point
        localmousepos = Me.PointToClient(Control.MousePosition)
        Dim X, Y

        ' IsLink receives screen coordinates, not client coordinates.
        X = Control.MousePosition.X
        Y = Control.MousePosition.Y
        Dim linkurl As String
        ' Follow Link is enabled only when exactly one object is selected and the link under the
        ' pointer ends in ".PAG", in any case.
        If Me.m_kernel.GetNSelect() = 1 Then
            linkurl = Me.m_kernel.IsLink(X, Y)
            If linkurl <> "" Then
                If linkurl.ToUpper().EndsWith(".PAG") Then
                    Me.C1CmdFollowLink.Enabled = True
                Else
                    Me.C1CmdFollowLink.Enabled = False
                End If
            Else
                Me.C1CmdFollowLink.Enabled = False
            End If
        Else
            Me.C1CmdFollowLink.Enabled = False
        End If
        ' The link is stored for the menu command to use. It stays unset when the selection count
        ' is not one.
        Me.menuright_link = linkurl

        ' show the menu
        Me.C1ContextMenuDoc.Visible = True
        Me.C1ContextMenuDoc.ShowContextMenu(Me, Me.PointToClient(Control.MousePosition))

    End Sub

#End Region ' right click menu management

    'mouse move callback
    Private Sub OnKernelMouseMoved(ByVal xscr As Integer, ByVal yscr As Integer, ByVal x As Integer, ByVal y As Integer, ByVal dodrag As Integer, ByVal xobj As Integer, ByVal yobj As Integer, ByVal wobj As Integer, ByVal hobj As Integer)
        Dim statusline1 As String
        ' For x=10, y=20 and object box (5,6,30,40) the status reads "X: 10, Y: 20
        ' (5,6,30,40)". The box is left out when all four values are zero.
        statusline1 = "X: " + CType(x, String) + ", Y: " + CType(y, String)
        If xobj <> 0 Or yobj <> 0 Or wobj <> 0 Or hobj <> 0 Then
            statusline1 = statusline1 + "     " + "(" + CType(xobj, String) + "," + CType(yobj, String) + "," + CType(wobj, String) + "," + CType(hobj, String) + ")"
        End If
        Me.m_formapp.StatusBar1.Panels(0).Text = statusline1

        'drag management
        Dim autoscrollincrement As Integer
        autoscrollincrement = 5 ' can be defined as a function of the zoom
        ' AutoScrollPosition reads back as negative offsets but is set with positive ones, which
        ' is why the new values are negated.
        If dodrag = 1 Then
            Dim posscr As New Point
            posscr.X = xscr
            posscr.Y = yscr
            posscr = Me.tabEdit.PointToClient(posscr)
            Dim scrollx As Integer
            Dim scrolly As Integer
            scrollx = Me.tabEdit.AutoScrollPosition.X
            scrolly = Me.tabEdit.AutoScrollPosition.Y

            ' Within 5 pixels of the left or top edge, the view scrolls back by 5 and is clamped
            ' at 0. For example -3 + 5 = 2 is clamped to 0.
            If posscr.X < 5 And scrollx < 0 Then
                scrollx = scrollx + autoscrollincrement
                If scrollx > 0 Then
                    scrollx = 0.0
                End If
            End If
            If posscr.Y < 5 And scrolly < 0 Then
                scrolly = scrolly + autoscrollincrement
                If scrolly > 0 Then
                    scrolly = 0.0
                End If
            End If
            ' The kernel redraws after each scroll step so the page matches the new offset.
            If (scrollx <> Me.tabEdit.AutoScrollPosition.X) Or (scrolly <> Me.tabEdit.AutoScrollPosition.Y) Then
                Me.tabEdit.AutoScrollPosition = New Point(-scrollx, -scrolly)
                Me.m_kernel.UpdateWindows()
            Else
                ' The right and bottom edges, within 10 pixels, are checked only when no left or
                ' top scroll happened on this move.
                If posscr.X > Me.tabEdit.Width - 10 Then
                    scrollx = scrollx - autoscrollincrement
                End If
                If posscr.Y > Me.tabEdit.Height - 10 Then
                    scrolly = scrolly - autoscrollincrement
                End If
                If (scrollx <> Me.tabEdit.AutoScrollPosition.X) Or (scrolly <> Me.tabEdit.AutoScrollPosition.Y) Then
                    Me.tabEdit.AutoScrollPosition = New Point(-scrollx, -scrolly)
                    Me.m_kernel.UpdateWindows()
                End If
            End If
        End If
    End Sub

    Private Sub FormDocument_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stopping the timer keeps ticks from touching the form after it has closed.
        Me.Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            Dim curpos As Point
            Dim dpr As Rectangle
            ' The panel's display rectangle is turned into screen coordinates so it can be tested
            ' against the global mouse position.
            dpr = CType(Me.panelPlay, ScrollableControl).DisplayRectangle
            curpos = New Point(dpr.X, dpr.Y)
            curpos = Me.panelPlay.PointToScreen(curpos)
            Dim dprscreen As Rectangle
            dprscreen = New Rectangle(curpos.X, curpos.Y, Me.panelPlay.Width, Me.panelPlay.Height)
            If dprscreen.Contains(Control.MousePosition) = True Then
            Else
                ' Once the pointer leaves the panel, the coordinates left by the mouse-move
                ' callback are cleared. Any exception during a tick is discarded.
                Me.m_formapp.StatusBar1.Panels(0).Text = ""
            End If
        Catch
        End Try
    End Sub

#Region " localization of menus "

    ''' <summary>
    ''' The new tooltip is the menu text with "&amp;" removed. If the old tooltip ended in a
    ''' parenthesised suffix starting at its last "(", that suffix is kept. For example, "&amp;Copy"
    ''' with old tooltip "Copy (Ctrl+C)" becomes "Copy (Ctrl+C)".
    ''' </summary>
    Private Sub LocalizeMenuItem(ByRef cl As C1.Win.C1Command.C1CommandLink, ByVal text As String)
        cl.Text = text
        Dim cmdtooltip As String
        If cl.ToolTipText <> "" Then
            If Mid(cl.ToolTipText, Len(cl.ToolTipText)) = ")" Then
                Dim iidx As Integer
                iidx = InStrRev(cl.ToolTipText, "(")
                cmdtooltip = Mid(cl.ToolTipText, iidx)
            End If
        End If
        cl.ToolTipText = Replace(text, "&", "")
        If Len(cmdtooltip) > 0 Then
            cl.ToolTipText = cl.ToolTipText + " " + cmdtooltip
        End If
    End Sub

#End Region ' localization of menus

End Class
