' Manages a project's page files and its mask-color palette from the tool window. The page list
' shows full file paths, and the buttons, the context menu and the Delete key all call the same
' click handlers. Deleting, copying and renaming work on disk and in the list. Renaming also
' updates the kernel's current page and the project's first page. CheckControlContext re-derives
' every button's enabled state from the active document and the list selection, and handlers call
' it after changes. RefreshColors rebuilds the palette property grid, then calls
' CheckControlContext and RefreshStyleSelection in that order.
Imports MellaRex
Imports LMHypPageWRP6
Imports LMHypAppWRP6
Imports LMHypKernelWrp6

Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form
    '-- if true then do not process update events
    '-- Ces 2 membres ne servent que si la PropGrid est ouverte
    '-- contient l'id de la couleur selectionnée dans le dernier classeur (-1 sinon)

    Public Sub butDeletePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDeletePage.Click
        Dim myDoc As FormDocument

        ' With this in effect, a failing step, such as a Kill on a missing thumbnail, is skipped
        ' and the loop goes on to the next item.
        On Error Resume Next

        ' Handlers from the context menu and the Delete key call this directly, so the button's
        ' enabled state guards them too.
        If Not butDeletePage.Enabled Then Exit Sub
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        If ListBoxPages.SelectedIndex < 0 Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        myDoc = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel


        Dim result As MsgBoxResult
        result = MsgBox(m_ResMan.GetString("RES_CONFIRM_PAGES_DELETE"), MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING"))
        If result <> MsgBoxResult.Yes Then Exit Sub

        Dim delItems As Collection = New Collection()
        Dim i As Integer
        ' Selected indices are stored from highest to lowest, so each RemoveAt below leaves the
        ' indices still to be removed unchanged.
        For i = ListBoxPages.SelectedIndices.Count - 1 To 0 Step -1
            delItems.Add(ListBoxPages.SelectedIndices(i))
        Next
        ' The first page is selected and opened by double-click before anything is removed, so the
        ' document is not left on a page that is about to be deleted; the indices were already
        ' captured.
        For i = 0 To ListBoxPages.Items.Count - 1
            If ListBoxPages.Items(i) = myDoc.m_project.FirstPageFilename Then
                ListBoxPages.ClearSelected()
                ListBoxPages.SelectedIndex = i
                ListBoxPages_DoubleClick(Nothing, Nothing)
                Exit For
            End If
        Next
        Dim s As String
        For i = 1 To delItems.Count
            Dim index As Integer = CType(delItems.Item(i), Integer)
            s = CType(ListBoxPages.Items(index), String)
            ListBoxPages.Items.RemoveAt(index)
            Kill(s)
            Dim fi2 As IO.FileInfo = New IO.FileInfo(s)
            Dim dirName As String = fi2.DirectoryName
            ' For example, "C:\p\page1.pag" gives base name "page1", and the thumbnail removed
            ' next is "C:\p\~tn_page1.gif".
            s = Mid(fi2.Name, 1, Len(fi2.Name) - Len(fi2.Extension))
            dirName = dirName & "\~tn_" & s & ".gif"
            Kill(dirName)
        Next
    End Sub

    Private Sub butNewPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewPage.Click
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild

        Dim pKernel As CLMKernel = myDoc.m_kernel
        Dim state = pKernel.IsSave()
        ' A zero result from IsSave stops the command before the selection is cleared or a new
        ' page is made.
        If state = 0 Then Exit Sub
        pKernel.UnSelectAll()

        Dim OutFilename As String
        Dim util1 As New Util
        ' On success, OutFilename holds the new page file; it is loaded, then the page list, the
        ' list and the colors are refreshed.
        If util1.GetNewPageFromLibrairie(pKernel, OutFilename) Then
            myDoc.m_document.LoadFile(OutFilename)
            LoadPagesList()
            RefreshList()
            RefreshColors()
        End If
        util1 = Nothing
    End Sub
    Private Sub butCopyPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCopyPage.Click
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel
        Dim i As Integer
        If ListBoxPages.SelectedItem Is Nothing Then Exit Sub

        Dim fs As IO.FileInfo

        ' Comparing the selection with the kernel's current page may throw; the Catch leaves
        ' isCurrentPage False.
        Dim isCurrentPage As Boolean = False
        Try
            If ListBoxPages.SelectedIndex <> -1 Then
                isCurrentPage = (ListBoxPages.SelectedItem = pKernel.GetCurrentPageFilename())
            End If
        Catch
        End Try
        If isCurrentPage Then
            ' Only when the selected page is the one being edited is the kernel asked to save, so
            ' the copy is read from the file on disk.
            pKernel.IsSave()
        End If

        fs = New IO.FileInfo(ListBoxPages.SelectedItem)

        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog

        saveFileDialog1.InitialDirectory = fs.DirectoryName
        saveFileDialog1.AddExtension = True
        ' Overwriting is turned off here because the loop below rejects existing files itself.
        saveFileDialog1.OverwritePrompt = False
        saveFileDialog1.CheckPathExists = True
        saveFileDialog1.DefaultExt = "pag"
        saveFileDialog1.Filter = m_ResMan.GetString("RES_PAG_FILESPEC")
        saveFileDialog1.FilterIndex = 0
        saveFileDialog1.ValidateNames = True
        Dim outFilename As String
        ' The dialog is shown again until the user cancels, which leaves nothing done, or picks a
        ' new file inside the project folder.
        While True
            If saveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
                Exit Sub
            End If
            outFilename = saveFileDialog1.FileName
            If IO.File.Exists(outFilename) Then
                MsgBox(m_ResMan.GetString("RES_RENPAG_EXISTS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Else
                Dim fs2 As New IO.FileInfo(outFilename)
                ' The target folder must start with ScnPath, ignoring case, or equal it once a
                ' separator is appended, e.g. ScnPath "C:\Proj\" with folder "C:\Proj".
                If Not UCase(fs2.DirectoryName).StartsWith(UCase(pKernel.ScnPath)) And Not UCase(pKernel.ScnPath) = UCase(fs2.DirectoryName & IO.Path.DirectorySeparatorChar) Then
                    MsgBox("Les pages d'un projet doivent être dans le répertoire de celui-ci ou dans un de ses sous-répertoires")
                    ' After a rejected path, the next dialog opens in the project folder.
                    saveFileDialog1.InitialDirectory = pKernel.ScnPath
                Else
                    Exit While
                End If
            End If
        End While

        ' Reading and writing use the VB file-number API; FreeFile is called again after the first
        ' FileOpen, so the two numbers differ.
        Dim filenumber As Integer = FreeFile()
        FileOpen(filenumber, fs.FullName, OpenMode.Input)

        Dim filenumber2 As Integer = FreeFile()
        FileOpen(filenumber2, outFilename, OpenMode.Output)
        Dim s() As String
        While Not EOF(filenumber)
            If s Is Nothing Then
                ReDim s(0)
            Else
                ReDim Preserve s(UBound(s) + 1)
            End If
            s(UBound(s)) = LineInput(filenumber)

            ' Any line that contains "~gen" is written to the copy as the literal "NULL"; all
            ' other lines are kept as they are.
            If InStr(s(UBound(s)), "~gen") Then
                s(UBound(s)) = "NULL"
            End If
        End While
        FileClose(filenumber)

        For i = 0 To UBound(s)
            ' Every line ends in CR LF, whatever line endings the source file used.
            Print(filenumber2, s(i) & Chr(13) & Chr(10))
        Next
        FileClose(filenumber2)

        ' The copy is only appended to the list; the kernel does not load it.
        ListBoxPages.Items.Add(outFilename)
    End Sub

    Public Sub CheckControlContext()
        ' With no application or no open document, every page and color control is disabled, and
        ' the context-menu commands take the buttons' states.
        If m_app Is Nothing Then
            ButUp.Enabled = False
            ButDown.Enabled = False
            butAddColor.Enabled = False
            butDelColor.Enabled = False
            butPalette.Enabled = False
            cboStyles.Enabled = False
            butNewPage.Enabled = False
            butCopyPage.Enabled = False
            butDeletePage.Enabled = False
            butGotoPage.Enabled = False
            butRenamePage.Enabled = False
            C1CmdCopyPage.Enabled = butCopyPage.Enabled
            C1CmdNewPage.Enabled = butNewPage.Enabled
            C1CmdDelPage.Enabled = butDeletePage.Enabled
            C1CmdGotoPage.Enabled = butGotoPage.Enabled
            C1CmdRenamePage.Enabled = butRenamePage.Enabled
            Exit Sub
        End If
        If m_app.ActiveMdiChild Is Nothing Then
            ButUp.Enabled = False
            ButDown.Enabled = False
            butAddColor.Enabled = False
            butDelColor.Enabled = False
            butPalette.Enabled = False
            cboStyles.Enabled = False
            butNewPage.Enabled = False
            butCopyPage.Enabled = False
            butDeletePage.Enabled = False
            butGotoPage.Enabled = False
            butRenamePage.Enabled = False
            C1CmdCopyPage.Enabled = butCopyPage.Enabled
            C1CmdNewPage.Enabled = butNewPage.Enabled
            C1CmdDelPage.Enabled = butDeletePage.Enabled
            C1CmdGotoPage.Enabled = butGotoPage.Enabled
            C1CmdRenamePage.Enabled = butRenamePage.Enabled
            Exit Sub
        End If

        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel

        butPalette.Enabled = True
        cboStyles.Enabled = True

        butAddColor.Enabled = True
        ' Only colors at or after the fixed-color count can be deleted; -1, meaning no color
        ' selected, also disables the button.
        butDelColor.Enabled = (m_selectedColor >= MellaRex.VBHelpers.G_NB_FIXED_COLORS)  ' 0 à 9 = couleurs ranges

        ' The project's first page is found by comparing the full path; if it is in the selection,
        ' deletion is blocked.
        Dim isFirstPageSelected As Boolean = False
        Dim i As Integer
        For i = 0 To ListBoxPages.Items.Count - 1
            If ListBoxPages.Items.Item(i) = myDoc.m_project.FirstPageFilename Then
                If ListBoxPages.GetSelected(i) Then isFirstPageSelected = True
            End If
        Next
        butNewPage.Enabled = True
        ' Copy, rename and goto need exactly one selected page, while delete accepts any non-empty
        ' selection.
        butCopyPage.Enabled = ListBoxPages.SelectedItems.Count = 1
        butDeletePage.Enabled = (ListBoxPages.SelectedItems.Count > 0 And Not isFirstPageSelected)

        Dim isCurrentPage As Boolean = False
        Try
            If ListBoxPages.SelectedIndex <> -1 Then
                isCurrentPage = (ListBoxPages.SelectedItem = pKernel.GetCurrentPageFilename())
            End If
        Catch
        End Try
        ' Going to a page is blocked when the single selected page is already the kernel's current
        ' page.
        butGotoPage.Enabled = (ListBoxPages.SelectedItems.Count = 1) And (Not isCurrentPage)
        butRenamePage.Enabled = (ListBoxPages.SelectedItems.Count = 1)

        ' The C1 menu commands always mirror the buttons, so both paths share the same enabled
        ' rules.
        C1CmdCopyPage.Enabled = butCopyPage.Enabled
        C1CmdNewPage.Enabled = butNewPage.Enabled
        C1CmdDelPage.Enabled = butDeletePage.Enabled
        C1CmdGotoPage.Enabled = butGotoPage.Enabled
        C1CmdRenamePage.Enabled = butRenamePage.Enabled

        ButUp.Enabled = True
        ButDown.Enabled = True

    End Sub
    ''' <summary>
    ''' Converts the mouse position so the C1 context menu appears at the cursor over the page list
    ''' instead of the standard menu.
    ''' </summary>
    Private Sub ContextMenu2_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContextMenu2.Popup
        Dim pt As Point
        pt = PointToClient(MousePosition)
        Dim pt2 As Point
        pt2 = ListBoxPages.PointToScreen(ListBoxPages.Location)
        Dim pt3 As Point
        pt3 = TabControl1.PointToScreen(TabControl1.Location)
        Dim pt4 As Point
        pt4 = TabPages.PointToScreen(TabPages.Location)

        ' The mouse point is in form client coordinates; subtracting the screen offsets between
        ' the list, the tab control and the tab page moves it into the list's frame before
        ' ShowContextMenu.
        pt.X = pt.X - (pt2.X - pt3.X)
        pt.Y = pt.Y - (pt2.Y - pt3.Y - (pt2.Y - pt4.Y) + 1)
        C1ContextMenu1.Visible = True

        C1ContextMenu1.ShowContextMenu(ListBoxPages, pt)
    End Sub

    ''' <summary>
    ''' Each C1 command handler calls its button handler with Nothing arguments; the handlers do not
    ''' use sender or e.
    ''' </summary>
    Private Sub C1CmdNewPage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdNewPage.Click
        butNewPage_Click(Nothing, Nothing)
    End Sub
    Private Sub C1CmdGotoPage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdGotoPage.Click
        butGotoPage_Click(Nothing, Nothing)
    End Sub
    Private Sub C1CmdDelPage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdDelPage.Click
        butDeletePage_Click(Nothing, Nothing)
    End Sub
    Private Sub C1CmdCopyPage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdCopyPage.Click
        butCopyPage_Click(Nothing, Nothing)
    End Sub

    Private Sub ListBoxPages_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBoxPages.MouseDown
        Dim Index As Integer = ListBoxPages.IndexFromPoint(e.X, e.Y)
        ' A click below the last item clears the selection; either way the button states are
        ' recomputed.
        If (Index = -1) Then
            ListBoxPages.ClearSelected()
            CheckControlContext()
            Exit Sub
        End If
        CheckControlContext()
    End Sub

    Private Sub butRenamePage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRenamePage.Click
        ' Scrolling the selected item to the top keeps its rectangle visible for the in-place edit
        ' box.
        ListBoxPages.TopIndex = ListBoxPages.SelectedIndex
        Dim r1 As Rectangle = ListBoxPages.GetItemRectangle(ListBoxPages.SelectedIndex)
        ' The edit box is placed inside the item's row, 108 pixels from its left with a 6-pixel
        ' right margin, and centred vertically.
        TextBox1.Left = r1.Left + 108
        TextBox1.Top = r1.Top + (r1.Height - TextBox1.Height) / 2
        TextBox1.Width = r1.Width - 114
        ListBoxPages.Controls.Add(TextBox1)

        Dim fs As New IO.FileInfo(ListBoxPages.SelectedItem)
        ' The box shows the file name without folder or extension, and the caret is put at its
        ' end.
        TextBox1.Text = Mid(fs.Name, 1, fs.Name.Length - fs.Extension.Length)
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.Visible = True
        TextBox1.Focus()
        ' Clearing Tag resets the cancel marker that Escape sets, so the next lost focus commits
        ' the rename.
        TextBox1.Tag = ""

        ListBoxPages.Invalidate(ListBoxPages.GetItemRectangle(ListBoxPages.SelectedIndex))
    End Sub
    Private Sub C1CmdRenamePage_Click(ByVal sender As System.Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRenamePage.Click
        butRenamePage_Click(Nothing, Nothing)
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' Escape sets Tag to "CANCEL" before hiding the box, so the LostFocus that follows does
        ' nothing.
        If TextBox1.Tag = "CANCEL" Then Exit Sub
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim i As Integer
        For i = 1 To "\/<>|?*".Length
            ' A name with \ / < > | ? * or ending with a period is rejected, and focus goes back
            ' to the box to keep editing.
            If TextBox1.Text.IndexOfAny("\/<>|?*".ToCharArray()) <> -1 Or TextBox1.Text.EndsWith(".") Then
                MsgBox(m_ResMan.GetString("RES_RENPAG_INVALIDCHARS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                TextBox1.Focus()
                Exit Sub
            End If
        Next
        Dim fi As IO.FileInfo
        Try
            fi = New IO.FileInfo(TextBox1.Text)
        Catch ex As Exception
            MsgBox(m_ResMan.GetString("RES_RENPAG_INVALIDFILE"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            TextBox1.Focus()
            Exit Sub
        End Try
        ' The user types the name without extension; ".pag" is added below, so typing it here is
        ' refused.
        If UCase(fi.Extension) = ".PAG" Then
            MsgBox(m_ResMan.GetString("RES_RENPAG_PAGEXT"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            TextBox1.Focus()
            Exit Sub
        End If
        fi = New IO.FileInfo(ListBoxPages.SelectedItem)
        ' The new file stays in the old page's folder, e.g. "C:\p\a.pag" renamed to "b" gives
        ' "C:\p\b.pag".
        Dim s As String = fi.DirectoryName & IO.Path.DirectorySeparatorChar & TextBox1.Text & ".pag"
        fi = New IO.FileInfo(s)

        ' A name that only changes case, or does not change, closes the editor without touching
        ' the file.
        If UCase(fi.FullName) = UCase(ListBoxPages.SelectedItem) Then
            ListBoxPages.Controls.Remove(TextBox1)
            TextBox1.Hide()
            ListBoxPages.Invalidate(ListBoxPages.GetItemRectangle(ListBoxPages.SelectedIndex))
            Exit Sub
        End If
        If fi.Exists Then
            MsgBox(m_ResMan.GetString("RES_RENPAG_EXISTS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            TextBox1.Focus()
            Exit Sub
        End If
        ' The file is moved before any in-memory state changes, so a failed move leaves the list,
        ' kernel and project as they were.
        Try
            fi = New IO.FileInfo(ListBoxPages.SelectedItem)
            fi.MoveTo(s)
        Catch ex As Exception
            MsgBox(m_ResMan.GetString("RES_RENPAG_RENERR"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            TextBox1.Focus()
            Exit Sub
        End Try
        ' The list item still holds the old path here; both checks must come before the item is
        ' replaced.
        If (ListBoxPages.Items(ListBoxPages.SelectedIndex) = myDoc.m_kernel.GetCurrentPageFilename()) Then
            Dim pCurrentPage As CLMPage
            ' When the renamed file is the page being edited, the kernel's "Page" object and its
            ' current-page name are pointed at the new path.
            myDoc.m_kernel.GetObjectFromName("Page", pCurrentPage)
            pCurrentPage.Filename = s
            myDoc.m_kernel.SetCurrentPageFilename(s)
        End If

        Dim isFirstPage As Boolean = False
        If (ListBoxPages.Items(ListBoxPages.SelectedIndex) = myDoc.m_project.FirstPageFilename) Then
            isFirstPage = True
        End If
        ListBoxPages.Items(ListBoxPages.SelectedIndex) = s
        If isFirstPage Then
            ' The project file is saved right away so that its first-page entry matches the
            ' renamed file.
            myDoc.m_project.FirstPageFilename = s
            myDoc.m_project.Save()
        End If

        ListBoxPages.Controls.Remove(TextBox1)
        TextBox1.Hide()
        ListBoxPages.Invalidate(ListBoxPages.GetItemRectangle(ListBoxPages.SelectedIndex))
        RefreshList()
    End Sub
    ''' <summary>
    ''' Enter moves focus to the list, which raises LostFocus and so commits the rename through the
    ''' same validation.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ListBoxPages.Focus()
            Case Keys.Escape
                TextBox1.Tag = "CANCEL"
                ListBoxPages.Controls.Remove(TextBox1)
                TextBox1.Hide()
        End Select
    End Sub

    ''' <summary>
    ''' Delete in the list goes through the delete button handler, including its enabled check and
    ''' confirmation.
    ''' </summary>
    Private Sub ListBoxPages_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBoxPages.KeyDown
        If (e.KeyCode = Keys.Delete) Then
            butDeletePage_Click(Nothing, Nothing)
        End If
    End Sub

    Public Sub RefreshColors()
        If m_app Is Nothing Then Return
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel
        ' With no mask colors in the kernel, the grid, the button states and the style selection
        ' are all left unchanged.
        If pKernel.GetNMaskColor() = 0 Then Exit Sub

        txtPaletteName.Text = pKernel.PaletteFilename
        InitPropGridPalette()
        ' A new CPalette over the kernel is built on each refresh and set as the grid's object, so
        ' the grid shows the kernel's current colors.
        m_netcomclass = New CPalette(pKernel, m_progridpalette)
        m_progridpalette.SelectedObject = m_netcomclass
        m_progridpalette.Refresh()

        ' Button states are recomputed before the style combo is updated.
        CheckControlContext()

        RefreshStyleSelection()

    End Sub

    ' If palette styles are used then the corresponding styles ComboBoxItem will be selected
    ' If palette is a custom one, then a new style will be added to the list of available styles for that palette
    Public Sub RefreshStyleSelection()
        If m_app Is Nothing Then Return
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel
        If pKernel.GetNMaskColor() = 0 Then Exit Sub

        ' paletteStyles is a 1-based Collection, while combo indices are 0-based, hence i - 1
        ' below.
        If paletteStyles Is Nothing Then Exit Sub
        Dim bFound As Boolean = False
        Dim i As Integer
        For i = 1 To paletteStyles.Count
            Dim st As PaletteStyle = paletteStyles(i)
            If st.IsSameAsKernel(pKernel) Then
                ' m_skipRegen is True only while SelectedIndex is set by code and is set back to
                ' False right after.
                m_skipRegen = True
                cboStyles.SelectedIndex = i - 1
                bFound = True
                m_skipRegen = False
                Exit For
            End If
        Next
        ' With no matching style, one custom entry is added after the known styles, only once:
        ' with 3 styles the combo grows to 4 items and index 3 is chosen.
        If Not bFound Then
            If cboStyles.Items.Count = paletteStyles.Count Then
                cboStyles.Items.Add(m_ResMan.GetString("RES_CUSTOM_STYLE"))
            End If
            m_skipRegen = True
            cboStyles.SelectedIndex = cboStyles.Items.Count - 1
            m_skipRegen = False
            cboStyles.Refresh()
        Else
            ' When the kernel matches a known style again, the extra custom entry is removed so
            ' the combo again holds just the known styles.
            If (cboStyles.Items.Count <> paletteStyles.Count) Then
                cboStyles.Items.RemoveAt(cboStyles.Items.Count - 1)
            End If
        End If
    End Sub

    Private Sub butAddColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAddColor.Click
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel

        ' Now retrieve last user defined color
        Dim lastc As Boolean
        Dim lastColorName As String
        Dim lastColorNumber As Integer = 1

        Dim i As Integer
        Dim R As Byte
        Dim G As Byte
        Dim B As Byte
        Dim index As Integer
        Dim Name As String

        ' Finds the lowest number whose custom name is not yet used by a user color, ignoring
        ' case: with names "… 1" and "… 2" taken, the loop tries 1, 2, then 3 and keeps "… 3".
        Do
            lastc = False
            lastColorName = m_ResMan.GetString("RES_CUSTOM_COLOR") & " " & lastColorNumber
            ' Fixed colors below G_NB_FIXED_COLORS are not checked for names.
            For i = MellaRex.VBHelpers.G_NB_FIXED_COLORS To pKernel.GetNMaskColor() - 1
                pKernel.GetMaskColorAt(i, R, G, B, index, Name)
                If Name.ToUpper() = lastColorName.ToUpper() Then lastc = True
            Next
            lastColorNumber = lastColorNumber + 1
        Loop While lastc

        ' The palette is pushed on the undo stack before it is changed, so the addition can be
        ' undone.
        pKernel.PushUndoPalette()
        ' Each new color starts as black (0, 0, 0) with index 0, and the refresh shows it in the
        ' grid.
        pKernel.AddMaskColor(0, 0, 0, 0, lastColorName)
        RefreshColors()
    End Sub

    Private Sub butDelColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelColor.Click
        ' Colors 0 to 9 are the fixed ones and are never removed; -1, meaning no selection, also
        ' exits here.
        If m_selectedColor < 10 Then Exit Sub
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim myDoc As FormDocument = m_app.ActiveMdiChild
        Dim pKernel As CLMKernel = myDoc.m_kernel
        pKernel.PushUndoPalette()
        pKernel.RemoveMaskColor(m_selectedColor)
        ' Objects are regenerated after the removal so they no longer use the deleted color, then
        ' the grid is rebuilt.
        pKernel.RegenerateObjects()
        RefreshColors()
    End Sub

    ''' <summary>
    ''' Tracks which palette color is selected in the grid; m_selectedColor is read by the
    ''' delete-color button and its enabled rule.
    ''' </summary>
    Private Sub m_progridpalette_SelectedGridItemChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.SelectedGridItemChangedEventArgs) Handles m_progridpalette.SelectedGridItemChanged
        If e.NewSelection Is Nothing Then
            m_selectedColor = -1
        Else
            ' Only a CPaletteColor value gives a color index; any other grid item counts as no
            ' selection (-1).
            If TypeOf (e.NewSelection.Value) Is CPaletteColor Then
                Dim pc As CPaletteColor = e.NewSelection.Value
                m_selectedColor = pc.ColorIndex
                CheckControlContext()
            Else
                m_selectedColor = -1
                CheckControlContext()
            End If
        End If
    End Sub
End Class
