' Palette styles and the object list for the active document are handled here. LoadStyles reads a
' style file into the 1-based paletteStyles collection, placing the project's own style first
' through LoadProjectPaletteStyle. RefreshStyles lists the style names in cboStyles,
' cboStyles_DrawItem paints each entry as a swatch or thumbnail, and choosing an entry writes its
' ten mask colours to the document kernel after pushing an undo palette. SC_ListBox_CallBackProc
' receives ListBox1's window messages: it handles wheel scrolling and routes left clicks to the
' group, eye and lock clickboxes. Most handlers work on the active MDI child cast to FormDocument
' and on its m_kernel.
Imports System.Runtime.InteropServices
Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports System.IO
Imports LMHypGrpWRP6
Imports LMHypPageWRP6
Imports LMUtilCOM6
Imports MellaRex

Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form
    '------------
    'EXPERIMENTAL
    'PALETTES
    '-------------
    '------------
    'END OF EXPERIMENTAL
    'PALETTES
    '-------------

    Private Sub cboStyles_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles cboStyles.DrawItem
        ' Without an active document nothing is painted at all, not even the background.
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim doc As FormDocument
        doc = CType(m_app.ActiveMdiChild, FormDocument)

        Dim k As CLMKernel
        k = doc.m_kernel

        Dim g As Graphics
        g = e.Graphics

        ' The background is painted before the index check, so the -1 call made during
        ' initialization still clears the item area.
        e.DrawBackground()

        If e.Index = -1 Then Exit Sub ' NOTE: comboBox sends negative index during initialization, and we don't want to know about it  

        Dim pstyle As PaletteStyle
        Dim brush As SolidBrush
        Try
            pstyle = Nothing
            ' Combo index i maps to collection Item(i + 1). An index past the last style (for
            ' example index 3 when Count is 3) is the extra trailing combo entry, which is drawn
            ' from the kernel's current mask colours.
            If e.Index + 1 > paletteStyles.Count Then
                pstyle = New PaletteStyle
                pstyle.styleName = ""
                pstyle.tnIdx = -1
                Dim cidx As Int32
                ' Only mask slots 0 to 3 are read, because the swatch shows just four colours.
                For cidx = 0 To 3
                    k.GetMaskColorAt(cidx, pstyle.r(cidx), pstyle.g(cidx), pstyle.b(cidx), _
                    pstyle.t(cidx), pstyle.colorName(cidx))
                Next
            Else
                pstyle = paletteStyles.Item(e.Index + 1)
            End If

            ' A tnIdx of -1 means no thumbnail was loaded, so the four-colour swatch is drawn
            ' instead.
            If pstyle.tnIdx <> -1 Then
                Using thumbImg As Image = ImageListStyleThumbs.Images(pstyle.tnIdx)
                    g.DrawImage(thumbImg, e.Bounds.X + 1, _
                        e.Bounds.Y + 1)
                End Using
            Else
                ' The swatch fills 49 pixels. Colour 0 is a 32x48 block, and colours 1 to 3 are
                ' stacked in a 15-wide column at x+34 (heights 32, 7 and 7 at y+1, y+34 and y+42).
                ' The text therefore starts at x+55.
                brush = New SolidBrush(Color.FromArgb(pstyle.r(0), pstyle.g(0), _
                    pstyle.b(0)))
                g.FillRectangle(brush, e.Bounds.X + 1, e.Bounds.Y + 1, 32, 48)
                brush.Dispose()
                brush = New SolidBrush(Color.FromArgb(pstyle.r(1), pstyle.g(1), _
                    pstyle.b(1)))
                g.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1, _
                    15, 32)
                brush.Dispose()
                brush = New SolidBrush(Color.FromArgb(pstyle.r(2), pstyle.g(2), _
                    pstyle.b(2)))
                g.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1 + 33, 15, 7)
                brush.Dispose()
                brush = New SolidBrush(Color.FromArgb(pstyle.r(3), pstyle.g(3), _
                    pstyle.b(3)))
                g.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1 + 41, 15, 7)
                brush.Dispose()
            End If
        Catch
        End Try

        ' System brushes must not be disposed, so only the grey brush created for a disabled form
        ' is disposed after DrawString.
        If ((e.State And DrawItemState.Selected) <> DrawItemState.None) Then
            brush = SystemBrushes.HighlightText
        Else
            brush = SystemBrushes.WindowText
        End If
        If Not Me.Enabled Then
            brush = New SolidBrush(Color.FromArgb(255, 192, 192, 192))
        End If

        g.DrawString(CStr(cboStyles.Items(e.Index)), cboStyles.Font, brush, _
        e.Bounds.X + 55, e.Bounds.Y + 18)
        If Not Me.Enabled Then brush.Dispose()
    End Sub

    Private Sub butPalette_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPalette.Click
        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim doc As FormDocument
        doc = CType(m_app.ActiveMdiChild, FormDocument)

        Dim k As CLMKernel
        k = doc.m_kernel

        Dim fsp As FormSelectPalette
        fsp = New FormSelectPalette(k)
        fsp.ShowDialog()

        If fsp.DialogResult = DialogResult.OK Then
            ' The undo palette is pushed before PaletteFilename changes, so the previous palette
            ' can be restored.
            k.PushUndoPalette()

            txtPaletteName.Text = CStr(fsp.ListBoxPalettes.SelectedItem)
            ' The list item text becomes both the displayed name and the kernel's palette file.
            ' RefreshColors and RegenerateObjects then redraw with it.
            k.PaletteFilename = CStr(fsp.ListBoxPalettes.SelectedItem)

            RefreshColors()
            k.RegenerateObjects()
        End If
        ' The dialog is disposed whatever the result was.
        fsp.Dispose()
    End Sub

    'EXPERIMENTAL
    'PALETTES
    '---------------------------------
    Private Sub LoadStyles(ByVal filename As String)
        ' Expected layout: a "Description {" line, a description line, a line containing
        ' "Palettes", a flags line, and then anything up to a "Palettes {" line. Each style after
        ' that has a name line, a thumbnail path line, "MASKCOLOR {", ten colour lines, "}", and
        ' one more line; a "}" in that last line ends the list before the style is added.
        Dim fNum As Int32
        fNum = FileSystem.FreeFile()
        FileOpen(fNum, filename, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

        Dim description As String
        Try
            Dim temp As String
            ' On a wrong header the method returns before paletteStyles is replaced, so the
            ' previous styles stay in use.
            If LineInput(fNum).Trim <> "Description {" Then
                FileClose(fNum)
                Exit Sub
            End If
            description = LineInput(fNum).Trim
            temp = LineInput(fNum).Trim
            If InStr(temp, "Palettes") <= 0 Then
                FileClose(fNum)
                Exit Sub
            End If
            Dim read_write As Object = True
            Dim removable As Object = False
            temp = LineInput(fNum).Trim
            If (InStr(temp, "Read_Write") <> 0) Then read_write = False
            If (InStr(temp, "Removable")) Then removable = True
            ' Continue reading lines until the end of the file is reached.
            Do Until EOF(fNum)
                If LineInput(fNum).Trim = "Palettes {" Then Exit Do
            Loop

            ' Reaching end of file here, even when "Palettes {" is the last line, also leaves the
            ' old collection in place.
            If EOF(fNum) Then
                FileClose(fNum)
                Exit Sub
            End If

            ' The collection is replaced only after the header is accepted. The project style is
            ' added first, so it becomes Item(1) and combo index 0.
            paletteStyles = New Collection

            LoadProjectPaletteStyle()

            Do Until EOF(fNum)
                Dim pstyle As New PaletteStyle

                temp = LineInput(fNum).Trim
                If temp = "}" Then Exit Do
                pstyle.styleName = temp
                ' A literal NULL stands for an empty name; the path line below gets the same
                ' treatment before it is resolved against apppath.
                If pstyle.styleName = "NULL" Then pstyle.styleName = ""
                temp = LineInput(fNum).Trim
                If temp = "}" Then Exit Do
                If temp = "NULL" Then temp = ""
                temp = lmutil.FileToAbsolutePath(apppath, temp)
                Try
                    Dim thumbFI As New FileInfo(temp)
                    If thumbFI.Exists Then
                        Dim thumb As Bitmap
                        thumb = CType(System.Drawing.Bitmap.FromFile(temp), Bitmap)
                        ' With the list handle in place, Add copies the bitmap into the list.
                        Dim thumbsHandle As IntPtr = ImageListStyleThumbs.Handle
                        ImageListStyleThumbs.Images.Add(thumb)
                        thumb.Dispose()
                        ' The new thumbnail is the last image in the list, so its index is Count -
                        ' 1; the third thumbnail loaded gets 2. That is the value DrawItem passes
                        ' to ImageListStyleThumbs.Images.
                        pstyle.tnIdx = ImageListStyleThumbs.Images.Count - 1
                    Else
                        temp = ""
                        pstyle.tnIdx = -1
                    End If
                Catch
                    ' A missing or unreadable thumbnail leaves tnIdx at -1, so DrawItem falls back
                    ' to colour swatches.
                    pstyle.tnIdx = -1
                End Try
                temp = LineInput(fNum).Trim
                If temp <> "MASKCOLOR {" Then Exit Do

                Dim idx As Int32
                ' Exit Do inside this For leaves the outer Do loop. A malformed colour line
                ' therefore stops all loading, and the current style is not added.
                For idx = 0 To 9
                    temp = LineInput(fNum).Trim
                    Dim td() As String
                    ' Fields are split on single spaces, so a doubled space yields an empty field
                    ' and the count is no longer 5.
                    td = temp.Split(" ")
                    If td.Length <> 5 Then Exit Do
                    pstyle.colorName(idx) = CStr(td(0))
                    ' The file's second field is inverted. "Red 30 255 0 0" gives t = 70, r = 255,
                    ' g = 0 and b = 0. A component above 255 makes the Byte conversion throw,
                    ' which is caught by the outer Catch; loading stops but the styles already
                    ' added are kept.
                    pstyle.t(idx) = 100 - CInt(td(1))
                    pstyle.r(idx) = CType(td(2), Byte)
                    pstyle.g(idx) = CType(td(3), Byte)
                    pstyle.b(idx) = CType(td(4), Byte)
                Next

                temp = LineInput(fNum).Trim
                If temp <> "}" Then Exit Do
                Try
                    temp = LineInput(fNum).Trim
                    If temp = "}" Then Exit Do
                Catch ex As Exception
                    ' read error 
                    Exit Do
                End Try
                paletteStyles.Add(pstyle)
            Loop
        Catch ex As Exception
            ' error
        End Try
        ' Every path that reaches the end of the method, including the swallowed exceptions,
        ' closes the file here.
        FileClose(fNum)
    End Sub

    ''' <summary>
    ''' Builds one style named after the project's LMLDescription from the first *.lmpal file in the
    ''' folder named after the LML file, and appends it to paletteStyles.
    ''' </summary>
    Private Sub LoadProjectPaletteStyle()
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim doc As FormDocument
        doc = CType(m_app.ActiveMdiChild, FormDocument)
        If doc.m_project Is Nothing Then Exit Sub

        Dim description As String
        description = doc.m_project.LMLDescription

        Dim filename As String
        ' For "site.lml" this looks in apppath & "Lib\site". Only the first *.lmpal file found is
        ' read.
        filename = apppath & "Lib\" & doc.m_project.LMLFilename
        If Not filename.ToUpper.EndsWith(".LML") Then Exit Sub
        ' Removes the four-character ".lml" suffix, case-insensitively matched above, to get the
        ' folder path.
        filename = Mid(filename, 1, (filename.Length - 4))
        Dim di As New System.IO.DirectoryInfo(filename)
        If Not di.Exists Then Exit Sub

        Dim idx As Int32
        Dim fInfos As IO.FileInfo()
        fInfos = di.GetFiles("*.lmpal")
        If fInfos.Length = 0 Then Exit Sub

        Dim fNum As Int32
        fNum = FileSystem.FreeFile()
        FileOpen(fNum, fInfos(0).FullName, OpenMode.Input)

        Dim temp As String
        Dim pstyle As New PaletteStyle
        pstyle.styleName = description
        pstyle.tnIdx = -1
        Try
            temp = LineInput(fNum).Trim
            ' The body has the same layout as a MASKCOLOR block in the style file, but no closing
            ' brace is read.
            If temp <> "MASKCOLOR {" Then
                FileClose(fNum)
                Exit Sub
            End If

            For idx = 0 To 9
                temp = LineInput(fNum).Trim
                Dim td() As String
                td = temp.Split(" ")
                ' A malformed colour line closes the file and returns without adding the style.
                If td.Length <> 5 Then
                    FileClose(fNum)
                    Exit Sub
                End If
                pstyle.colorName(idx) = CStr(td(0))
                pstyle.t(idx) = 100 - CInt(td(1))
                pstyle.r(idx) = CType(td(2), Byte)
                pstyle.g(idx) = CType(td(3), Byte)
                pstyle.b(idx) = CType(td(4), Byte)
            Next
        Catch
            ' The exception is rethrown after closing the file. When called from LoadStyles, the
            ' outer Catch there swallows it, so paletteStyles stays the freshly created empty
            ' collection.
            FileClose(fNum)
            Throw
        End Try

        FileClose(fNum)

        paletteStyles.Add(pstyle)
    End Sub

    Private Sub RefreshStyles()
        ' Names are added in collection order, so combo index i always matches Item(i + 1).
        cboStyles.Items.Clear()
        Dim ps As PaletteStyle
        For Each ps In paletteStyles
            cboStyles.Items.Add(ps.styleName)
        Next
    End Sub

    Private Sub cboStyles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboStyles.SelectedIndexChanged
        ' m_skipRegen suppresses applying a style while the selection is being set from code.
        If m_skipRegen Then Exit Sub
        ' The extra trailing entry has no style object, so selecting it does nothing.
        If cboStyles.SelectedIndex >= paletteStyles.Count Then Exit Sub
        If cboStyles.SelectedIndex = -1 Then Exit Sub

        Dim pstyle As PaletteStyle
        pstyle = paletteStyles.Item(cboStyles.SelectedIndex + 1)

        If m_app Is Nothing Then Exit Sub
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub

        Dim doc As FormDocument
        doc = CType(m_app.ActiveMdiChild, FormDocument)

        Dim k As CLMKernel
        k = doc.m_kernel

        ' One undo entry covers all ten colour writes that follow.
        k.PushUndoPalette()

        Dim idx As Int32
        For idx = 0 To 9
            k.SetMaskColorAt(idx, pstyle.r(idx), _
            pstyle.g(idx), pstyle.b(idx), pstyle.t(idx), pstyle.colorName(idx))
        Next

        RefreshColors()
        k.RegenerateObjects()

        RefreshList()

        ' After a real style has been applied, a trailing extra item (one more item than there are
        ' styles) is removed.
        If cboStyles.Items.Count > paletteStyles.Count Then
            cboStyles.Items.RemoveAt(cboStyles.Items.Count - 1)
        End If
    End Sub
    '-----------------------------------------
    'END OF EXPERIMENTAL 
    'PALETTES
    '---------------------------------

    Private Sub m_netcomclass_ColorChanged() Handles m_netcomclass.ColorChanged
        RefreshStyleSelection()
    End Sub

    Private Sub FormToolObjects_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Both subclassed list boxes release their window handles when the form closes.
        SC_ListBox.ReleaseHandle()
        SC_ListBox2.ReleaseHandle()
    End Sub

    Function GetHiWord(ByVal l As Integer) As Short
        ' Keeps the high 16 bits and divides by 65536. The mask literal is a signed Integer, so
        ' the sign survives: a high word of &HFF88 gives -120, and &H0078 gives 120.
        GetHiWord = CShort((l And &HFFFF0000) / 256 / 256)
    End Function

    ' ListBox custom drawing vars and class.

    Private Sub SC_ListBox_CallBackProc(ByRef m As System.Windows.Forms.Message) Handles SC_ListBox.CallBackProc

        ' Handlers clear this flag to stop the message from reaching the list box's default
        ' procedure.
        Dim CallDefEndProc As Boolean = True

        Select Case m.Msg
            ' &H201 is WM_LBUTTONDOWN. &H202 (WM_LBUTTONUP) stops the TimerClickDown that the
            ' button-down handler starts.
            Case &H201
                ListBox1_WM_LBUTTONDOWN(m, CallDefEndProc)
            Case &H202
                TimerClickDown.Enabled = False
            Case &H20A ' WM_MOUSEWHEEL:

                Try

                    Dim x As Integer
                    Dim y As Integer

                    ' The zero result and the Exit Sub below keep the list box from scrolling by
                    ' itself.
                    m.Result = New IntPtr(0)

                    y = GetHiWord(m.WParam.ToInt32)
                    ' Wheel deltas come in units of 120, so one notch up moves TopIndex up by one
                    ' row. Two notches down (-240) move it down two rows, clamped to 0 through
                    ' Count - 1. Any exception while setting TopIndex is ignored.
                    y = CInt(y / 120)

                    x = ListBox1.TopIndex

                    x = x - y
                    If x < 0 Then x = 0
                    If x >= ListBox1.Items.Count Then x = ListBox1.Items.Count - 1

                    ListBox1.TopIndex = x

                Catch
                End Try

                Exit Sub

        End Select

        If CallDefEndProc Then SC_ListBox.CallDefWndProc(m)
    End Sub

    Public Sub ListBox1_WM_LBUTTONDOWN(ByRef m As Message, ByRef CallDefEndProc As Boolean)
        ' Without a document or project the method returns early, so default click handling still
        ' runs.
        If m_app.ActiveMdiChild Is Nothing Then Exit Sub
        Dim doc As FormDocument
        doc = CType(m_app.ActiveMdiChild, FormDocument)
        If doc.m_project Is Nothing Then Exit Sub
        Dim k As CLMKernel
        k = doc.m_kernel

        Dim x As Integer
        Dim y As Integer

        ' The low word of LParam is x and the high word is y. Points outside the list box's size
        ' are ignored.
        x = ((m.LParam).ToInt32 And &HFFFF)
        y = CInt(((m.LParam).ToInt32 And &HFFFF0000) / 256 / 256)
        If (x < 0) Or (x > ListBox1.Width) Then Exit Sub
        If (y < 0) Or (y > ListBox1.Height) Then Exit Sub

        Dim index As Int32
        index = ListBox1.IndexFromPoint(x, y)
        If index = -1 Then Exit Sub

        Dim itemrect As Rectangle
        itemrect = ListBox1.GetItemRectangle(index)

        ' A click inside the list but outside the returned item's rectangle clears the selection
        ' and suppresses default handling.
        If (y < itemrect.Y) Or (y > itemrect.Y + itemrect.Height) Or _
        (x < itemrect.X) Or (x > itemrect.X + itemrect.Width) Then
            CallDefEndProc = False
            ListBox1.SelectedIndex = -1
            Exit Sub
        End If

        Dim info As ListObjectInfo
        info = CType(ListBox1.Items(index), ListObjectInfo)

        Dim obj As Object
        obj = info.GetObject()

        If TypeOf obj Is CLMObject Then
            Dim objLMO As CLMObject
            objLMO = CType(obj, CLMObject)

            ' Group clickbox:
            If objLMO.IsGroup AndAlso ((x > itemrect.X + 6) And (x < itemrect.X + 6 + 9) And (y > itemrect.Y + 4) And (y < itemrect.Y + 4 + 9)) Then
                ' obj is typed Object, so IsGroupOpen is set through late binding. The list and
                ' selection are then rebuilt to show or hide the group's members.
                obj.IsGroupOpen = Not obj.IsGroupOpen
                RefreshList()
                RefreshSelectionOld()
                RefreshSelectionNew()
                CallDefEndProc = False
                Exit Sub
            End If

            ' The eye and lock boxes are checked only for items before the last two; with 10 items
            ' that is indices 0 to 7.
            If index < ListBox1.Items.Count - 2 Then
                ' Eye clickbox rectangle:
                Dim rceye As Rectangle
                rceye = New Rectangle
                rceye.Width = ImageListOeilCadenas.ImageSize.Height
                rceye.Height = ImageListOeilCadenas.ImageSize.Height
                ' The eye box is a square of the image height, 55 pixels left of the list's right
                ' edge, centred vertically and raised one pixel. With a row height of 20 and an
                ' image height of 16, Y is itemrect.Y + 1.
                rceye.X = itemrect.X + ListBox1.Width - 55
                rceye.Y = CInt(itemrect.Y + (itemrect.Height - rceye.Height) / 2 - 1)

                ' Eye clickbox:
                If (x >= rceye.Left) And (x <= rceye.Right) And (y >= rceye.Top) And (y <= rceye.Bottom) Then
                    Dim dykEye As FormDYK_Eye
                    dykEye = New FormDYK_Eye(k)
                    ' The dialog is shown modally unless DontShow is set, and visibility toggles
                    ' afterwards either way. Only the eye area is repainted.
                    If Not dykEye.DontShow Then dykEye.ShowDialog(Me)

                    info.Visible = Not info.Visible

                    ListBox1.Invalidate(rceye)
                    CallDefEndProc = False
                    Exit Sub
                End If
            End If

            ' Lock clickbox rectangle:
            If index < ListBox1.Items.Count - 2 Then
                Dim rclk As Rectangle
                rclk = New Rectangle
                rclk.Width = ImageListOeilCadenas.ImageSize.Height
                rclk.Height = ImageListOeilCadenas.ImageSize.Height
                ' The lock box uses the same size and centring as the eye box, placed 38 pixels
                ' from the right edge.
                rclk.X = itemrect.X + ListBox1.Width - 38
                rclk.Y = CInt(itemrect.Y + (itemrect.Height - rclk.Height) / 2 - 1)

                ' Lock clickbox:
                If (x >= rclk.Left) And (x <= rclk.Right) And (y >= rclk.Top) And (y <= rclk.Bottom) Then
                    info.Locked = Not info.Locked
                    ' Locking a plain object deselects it and repaints its whole row. Locking a
                    ' group refreshes the selection, and unlocking repaints only the lock icon.
                    If info.Locked Then
                        If objLMO.IsGroup Then
                            RefreshSelectionOld()
                            RefreshSelectionNew()
                        Else
                            ListBox1.SetSelected(index, False)
                            ListBox1.Invalidate(itemrect)
                        End If
                    Else
                        ListBox1.Invalidate(rclk)
                    End If
                    CallDefEndProc = False
                    Exit Sub
                End If
            End If

            ' Unavailable for direct selection object:
            If (objLMO.IsLock And (objLMO.ObjectName <> "Page")) Or objLMO.IsGroupLock Then
                CallDefEndProc = False
                Exit Sub
            End If

        End If

        ' An ordinary click keeps the default handling and starts TimerClickDown from the stored
        ' down position; WM_LBUTTONUP disables the timer again.
        TimerClickDown.Enabled = True
        g_downpos.X = x
        g_downpos.Y = y
    End Sub

End Class
