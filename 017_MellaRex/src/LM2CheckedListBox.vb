' Draws a list of kernel objects with thumbnails, names, info lines and two per-row toggle icons,
' and turns clicks on those icons into state changes and events. Each entry's data lives in four
' parallel 1-based Collections and two 0-based Integer arrays, all indexed by a storage index. The
' base Items list holds only those storage indices, so a row's display position maps to its data
' through Items. Add and Insert append to the stores; DrawItem paints a row from them and records
' icon offsets, which MouseDown then uses to hit-test clicks. Opening or closing a group only
' raises NeedRefresh, because Add and Insert skip members of closed groups and rows change only
' when the list is refilled.
Option Explicit On 

Imports System
Imports System.Drawing
Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Resources
Imports LMHypKernelWrp6

Public Class LM2CheckedListBox

    ''' <summary>
    ''' Raised after toggle 1 changes; index is the display position and newval is the value passed
    ''' by the raising method.
    ''' </summary>
    Public Event CheckedItems1Changed(ByVal index As Integer, ByVal newval As Integer)
    Public Event CheckedItems2Changed(ByVal index As Integer, ByVal newval As Integer)
    ''' <summary>
    ''' Raised by MouseDown when the click falls on no row.
    ''' </summary>
    Public Event NoElemClicked()
    ''' <summary>
    ''' Raised after a group's plus/minus icon flips IsGroupOpen; this control does not add or
    ''' remove the group's member rows itself.
    ''' </summary>
    Public Event NeedRefresh()

    ''' <summary>
    ''' Looks up group objects by name in Add and Insert, and is handed to the dialog shown before
    ''' toggle 1 flips.
    ''' </summary>
    Public m_kernel As CLMKernel

    ''' <summary>
    ''' Parallel 1-based stores: the entry with storage index n sits at Item(n + 1) in each one.
    ''' They must grow and shrink together with m_checks1, m_checks2 and the base Items.
    ''' </summary>
    Dim m_names As Object = New Collection
    Dim m_infos As Object = New Collection
    Dim m_netcomclass As Object = New Collection
    Dim m_images As Object = New Collection

    ''' <summary>
    ''' Toggle states per storage index, 0-based, and Nothing after ItemsClear. Drawing treats any
    ''' non-zero value as on, while the counters and getters count only the value 1.
    ''' </summary>
    Dim m_checks1() As Integer
    Dim m_checks2() As Integer

    ''' <summary>
    ''' Pixel offsets within a row. The plus/minus x/y and the toggle x values are written by
    ''' DrawItem each time it paints and read by MouseDown for hit tests; the two sizes come from
    ''' image heights set in the constructor.
    ''' </summary>
    Private checkplusmoinx, checkplusmoiny, checkplusmoinwh, checklockunlockx, checklockunlocky, check1x, check2x, checkwh As Integer
    Private ImageListPlusMinus As New ImageList
    Private ImageListVisible As New ImageList
    Private ImageListLockUnlock As New ImageList

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Resources are looked up under this control's type, by the names given below.
        Dim oResourceManager As New System.Resources.ResourceManager(GetType(LM2CheckedListBox))

        ' Each list's ImageSize is set before its ImageStream, because changing an ImageList's
        ' size afterwards would discard the images already loaded.
        Me.ImageListPlusMinus.ImageSize = CType(oResourceManager.GetObject("ImageListPlusMinus.ImageSize"), System.Drawing.Size)
        Me.ImageListPlusMinus.ImageStream = CType(oResourceManager.GetObject("ImageListPlusMinus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPlusMinus.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListLockUnlock.ImageSize = CType(oResourceManager.GetObject("ImageListLockUnlock.ImageSize"), System.Drawing.Size)
        Me.ImageListLockUnlock.ImageStream = CType(oResourceManager.GetObject("ImageListLockUnlock.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListLockUnlock.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListVisible.ImageSize = CType(oResourceManager.GetObject("ImageListVisible.ImageSize"), System.Drawing.Size)
        Me.ImageListVisible.ImageStream = CType(oResourceManager.GetObject("ImageListVisible.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListVisible.TransparentColor = System.Drawing.Color.Transparent

        ' Both hit-test boxes are square. The toggle box is as wide as the Visible image is tall,
        ' and the plus/minus box works the same way.
        checkwh = Me.ImageListVisible.ImageSize.Height
        checkplusmoinwh = Me.ImageListPlusMinus.ImageSize.Height

    End Sub

    ''' <summary>
    ''' Empties the base Items and all stores, so a fresh fill starts again at storage index 0.
    ''' </summary>
    Public Sub ItemsClear()
        Me.Items.Clear()
        ' Collections are 1-based, so removing Item(1) until Count reaches zero empties each one.
        While CBool(m_names.Count)
            m_names.Remove(1)
        End While
        While CBool(m_infos.Count)
            m_infos.Remove(1)
        End While
        While CBool(m_netcomclass.Count)
            m_netcomclass.Remove(1)
        End While
        While CBool(m_images.Count)
            m_images.Remove(1)
        End While

        ' Nothing marks empty arrays; Add restarts them at length one, and the count and get
        ' functions return early.
        m_checks1 = Nothing
        m_checks2 = Nothing
    End Sub

    ''' <summary>
    ''' Appends one entry to every store and adds a row at the end. The row's Items value is
    ''' Items.Count taken before adding, which equals the storage index just written; for example,
    ''' after three adds the rows hold 0, 1 and 2, and the fourth gets 3.
    ''' </summary>
    Public Sub Add(ByVal name As String, ByVal info As String, ByVal netcomclass As Object, ByVal check1 As Integer, ByVal check2 As Integer, _
                            ByVal lbitmap As Integer, ByVal bmp As System.Drawing.Bitmap)

        Dim count As Integer
        Dim object1 As Object = netcomclass.m_object

        ' netcomclass must expose m_object. Members of a group are stored only while that group is
        ' open, so closing a group and refilling the list hides them.
        If TypeOf object1 Is CLMObject Then
            If object1.GroupName <> "" Then
                Dim cpr As CLMObject
                ' m_kernel must be set before any grouped entry is added. A group name that
                ' resolves to no object drops the entry, as in Insert.
                Me.m_kernel.GetObjectFromName(CStr(object1.GroupName), cpr)
                If cpr Is Nothing Then Exit Sub
                If Not cpr.IsGroupOpen Then Exit Sub
            End If
        End If

        m_names.Add(name)
        m_infos.Add(info)
        m_netcomclass.Add(netcomclass)

        ' An explicit bitmap wins. Otherwise lbitmap 0 stores no image, and drawing then skips the
        ' thumbnail.
        If Not (bmp Is Nothing) Then
            m_images.Add(bmp)
        Else
            If lbitmap = 0 Then
                m_images.Add(Nothing)
            Else
                ' The number names the engine's thumbnail Bitmap in the AppDomain ("LMTHUMB:<n>").
                Dim display_bitmap As System.Drawing.Bitmap

                display_bitmap = CType(AppDomain.CurrentDomain.GetData("LMTHUMB:" & lbitmap), Bitmap)
                ' The shared thumbnail is cloned before MakeTransparent, so the object stored in
                ' the AppDomain keeps its magenta pixels and only the copy shows them as
                ' transparent.
                display_bitmap = CType(display_bitmap.Clone(), Bitmap)
                display_bitmap.MakeTransparent(System.Drawing.Color.Magenta)

                m_images.Add(display_bitmap)
            End If
        End If

        ' Grows the array by one: Nothing gives index 0, otherwise UBound + 1, so after ItemsClear
        ' the first add makes a one-element array.
        If m_checks1 Is Nothing Then count = 0 Else count = UBound(m_checks1) + 1
        ReDim Preserve m_checks1(count)
        m_checks1(count) = check1

        If m_checks2 Is Nothing Then count = 0 Else count = UBound(m_checks2) + 1
        ReDim Preserve m_checks2(count)
        m_checks2(count) = check2

        MyBase.Items.Add(Me.Items.Count)

    End Sub

    ''' <summary>
    ''' Stores data the same way as Add, but places the new row at display position Index while its
    ''' data still goes to the end of the stores. For example, after three adds (rows 0, 1, 2) an
    ''' Insert at 0 gives rows 3, 0, 1, 2, and row 0 then reads m_names.Item(4). Every
    ''' display-to-data lookup must therefore go through Items.
    ''' </summary>
    Public Sub Insert(ByVal Index As Integer, ByVal name As String, ByVal info As String, ByVal netcomclass As Object, ByVal check1 As Integer, ByVal check2 As Integer, _
                            ByVal lbitmap As Integer, ByVal bmp As System.Drawing.Bitmap)
        Dim count As Integer
        Dim object1 As Object = netcomclass.m_object

        ' Same group filter as Add: a grouped entry whose group is missing or closed is dropped
        ' from every store.
        If TypeOf object1 Is CLMObject Then
            If object1.GroupName <> "" Then
                Dim cpr As CLMObject
                Me.m_kernel.GetObjectFromName(CStr(object1.GroupName), cpr)
                If cpr Is Nothing Then Exit Sub
                If Not cpr.IsGroupOpen Then Exit Sub
            End If
        End If

        m_names.Add(name)
        m_infos.Add(info)
        m_netcomclass.Add(netcomclass)

        If Not (bmp Is Nothing) Then
            m_images.Add(bmp)
        Else
            If lbitmap = 0 Then
                m_images.Add(Nothing)
            Else
                Dim display_bitmap As System.Drawing.Bitmap

                display_bitmap = CType(AppDomain.CurrentDomain.GetData("LMTHUMB:" & lbitmap), Bitmap)
                display_bitmap = CType(display_bitmap.Clone(), Bitmap)
                display_bitmap.MakeTransparent(System.Drawing.Color.Magenta)

                m_images.Add(display_bitmap)
            End If
        End If

        If m_checks1 Is Nothing Then count = 0 Else count = UBound(m_checks1) + 1
        ReDim Preserve m_checks1(count)
        m_checks1(count) = check1

        If m_checks2 Is Nothing Then count = 0 Else count = UBound(m_checks2) + 1
        ReDim Preserve m_checks2(count)
        m_checks2(count) = check2

        ' Items.Count here is still the old row count, which is the storage index of the entry
        ' just appended.
        MyBase.Items.Insert(Index, Me.Items.Count)

    End Sub

    ''' <summary>
    ''' An empty list (m_checks1 is Nothing after ItemsClear) counts 0.
    ''' </summary>
    Public Function GetCheckedItems1Count() As Integer
        Dim i As Integer = 0
        If m_checks1 Is Nothing Then Return i
        For count As Object = 0 To UBound(m_checks1)
            ' Only the exact value 1 counts; other non-zero values, which DrawItem shows as on,
            ' are left out.
            If m_checks1(count) = 1 Then i += 1
        Next
        Return i
    End Function

    ''' <summary>
    ''' Counts entries of toggle 2 equal to 1, in the same way as GetCheckedItems1Count.
    ''' </summary>
    Public Function GetCheckedItems2Count() As Integer
        Dim i As Integer = 0
        If m_checks2 Is Nothing Then Return i
        For count As Object = 0 To UBound(m_checks2)
            If m_checks2(count) = 1 Then i += 1
        Next
        Return i
    End Function

    ''' <summary>
    ''' Returns the name of the count-th (0-based) entry whose toggle 1 equals 1, walking storage
    ''' order rather than display order. With m_checks1 = {1, 0, 1} and count 1, the match is i = 2
    ''' and the result is m_names.Item(3). If fewer entries match, or the array is Nothing, the
    ''' function returns Nothing.
    ''' </summary>
    Public Function GetCheckedItem1(ByVal count As Integer) As String
        Dim i As Integer
        Dim j As Object
        j = 0
        If m_checks1 Is Nothing Then Exit Function
        For i = 0 To UBound(m_checks1)
            If m_checks1(i) = 1 Then
                If j = count Then Return CStr(m_names.Item(i + 1))
                j += 1
            End If
        Next
    End Function

    ''' <summary>
    ''' Same as GetCheckedItem1, applied to toggle 2.
    ''' </summary>
    Public Function GetCheckedItem2(ByVal count As Integer) As String
        Dim i As Integer
        Dim j As Object
        j = 0
        If m_checks2 Is Nothing Then Exit Function
        For i = 0 To UBound(m_checks2)
            If m_checks2(i) = 1 Then
                If j = count Then Return CStr(m_names.Item(i + 1))
                j += 1
            End If
        Next
    End Function

    ''' <summary>
    ''' index is a display position, and out-of-range values are ignored without raising the event.
    ''' The stored value is 1 or 0, but handlers receive CType(check, Integer), which VB gives as -1
    ''' for True and 0 for False.
    ''' </summary>
    Public Sub SetItemChecked1(ByVal index As Integer, ByVal check As Boolean)
        If index < 0 Or index >= Items.Count Then Return
        If Not check Then
            m_checks1(CInt(MyBase.Items.Item(index))) = 0
        Else
            m_checks1(CInt(MyBase.Items.Item(index))) = 1
        End If
        RaiseEvent CheckedItems1Changed(index, CType(check, Integer))

        ' Repaints so the toggle icon matches the new state.
        Refresh()
    End Sub
    ''' <summary>
    ''' Same as SetItemChecked1, applied to toggle 2 and its event.
    ''' </summary>
    Public Sub SetItemChecked2(ByVal index As Integer, ByVal check As Boolean)
        If index < 0 Or index >= Items.Count Then Return
        If Not check Then
            m_checks2(CInt(MyBase.Items.Item(index))) = 0
        Else
            m_checks2(CInt(MyBase.Items.Item(index))) = 1
        End If
        RaiseEvent CheckedItems2Changed(index, CType(check, Integer))

        Refresh()
    End Sub

    ''' <summary>
    ''' Maps the display position through Items to the storage index, plus one for the 1-based
    ''' Collection.
    ''' </summary>
    Public Function GetNameItem(ByVal index As Integer) As String
        GetNameItem = CStr(m_names.Item(Me.Items.Item(index) + 1))
    End Function

    ''' <summary>
    ''' Uses the same display-to-storage mapping as GetNameItem, returning the stored netcomclass
    ''' object.
    ''' </summary>
    Public Function GetNetClassItem(ByVal index As Integer) As Object
        GetNetClassItem = m_netcomclass.Item(Me.Items.Item(index) + 1)
    End Function

    ''' <summary>
    ''' Row height for a display position: 18 for group header rows and 36 for everything else,
    ''' including out-of-range indices and rows whose object is not a CLMObject.
    ''' </summary>
    Private Function LM2CheckedListBox_MeasureItem(ByVal index As Integer) As Integer
        Dim heigth As Integer = 36

        If Me.Items.Count <= 0 Then Return heigth
        If index < 0 Then Return heigth
        If index >= Me.Items.Count Then Return heigth

        Dim object1 As Object = m_netcomclass.Item(Me.Items.Item(index) + 1).m_object
        If TypeOf object1 Is CLMObject Then
            If object1.IsGroup Then
                heigth = 18
                Return heigth
            Else
                Return heigth
            End If
        Else
            Return heigth
        End If

    End Function
    ''' <summary>
    ''' Supplies the height computed above for each row the control measures.
    ''' </summary>
    Private Sub LM2CheckedListBox_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles MyBase.MeasureItem
        e.ItemHeight = LM2CheckedListBox_MeasureItem(e.Index)
    End Sub
    ''' <summary>
    ''' Paints one row in one of three layouts: a group header (plus/minus icon and bold name), a
    ''' group member or plain CLMObject (thumbnail, name and optional info line), or a non-CLMObject
    ''' entry (thumbnail and text only). CLMObject rows also get a separator and, except for the
    ''' last two rows, the two toggle icons.
    ''' </summary>
    Private Sub LMCheckedListBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles MyBase.DrawItem
        Dim focused As Object
        Dim brush As System.Drawing.SolidBrush
        Dim indent As Integer
        Dim selectionfillcolor As Color
        Dim bitmapsep As Integer = 32

        ' Non-zero when the row is selected; the same variable is reused for the focus state at
        ' the end.
        focused = e.State And DrawItemState.Selected

        If Items.Count <= 0 Then Exit Sub
        If e.Index < 0 Then Exit Sub

        ' Indices past the list get only the default background.
        If e.Index >= Me.Items.Count Then
            e.DrawBackground()
            Exit Sub
        End If

        Dim object1 As Object = m_netcomclass.Item(Me.Items.Item(e.Index) + 1).m_object
        If TypeOf object1 Is CLMObject Then
            Dim x, y As Integer
            If object1.IsGroup Then
                If CBool(focused) Then
                    brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                    e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                    selectionfillcolor = SystemColors.HighlightText ' donne la couleur du texte sélectionné (non focused)
                Else
                    ' Group header background: each channel is 240 * 224 / 240 = 224, a darker
                    ' gray than the 240 used for member rows.
                    brush = New SolidBrush(Color.FromArgb( _
                                CInt(240.0F * (224 / 240.0F)), _
                                CInt(240.0F * (224 / 240.0F)), _
                                CInt(240.0F * (224 / 240.0F))))
                    e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                    selectionfillcolor = SystemColors.WindowText
                End If
                ' Objects that are not initially visible get gray text, whatever the selection
                ' state.
                If object1.IsInitialyVisible = False Then selectionfillcolor = Color.FromArgb(150, 150, 150)

                x = e.Bounds.X + 6
                y = e.Bounds.Y + 4
                ' Offsets are relative to the row and stored for MouseDown. The icon is image 0
                ' for an open group and image 1 for a closed one.
                checkplusmoinx = 6
                checkplusmoiny = 4
                If object1.IsGroupOpen Then
                    e.Graphics.DrawImage(Me.ImageListPlusMinus.Images(0), New Point(x, y))
                Else
                    e.Graphics.DrawImage(Me.ImageListPlusMinus.Images(1), New Point(x, y))
                End If

                x = x + Me.ImageListPlusMinus.ImageSize.Width + 4
                y = e.Bounds.Y + 1

                Dim name_font As System.Drawing.Font = New System.Drawing.Font("Verdana", 8.0F, System.Drawing.FontStyle.Bold)
                brush = New SolidBrush(selectionfillcolor) ' donne la couleur du texte sélectionné (non focused)

                Dim name As String = CStr(m_names.Item(Me.Items.Item(e.Index) + 1))

                e.Graphics.DrawString(name, name_font, brush, x, y)
            Else
                ' Group members are indented by 20 px and get a 240 gray background; ungrouped
                ' objects use the default background.
                If object1.GroupName <> "" Then
                    indent = 20
                    If CBool(focused) Then
                        brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                        e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                        selectionfillcolor = SystemColors.HighlightText ' donne la couleur du texte sélectionné (non focused)
                    Else
                        brush = New SolidBrush(Color.FromArgb( _
                                    CInt(240.0F * (240 / 240.0F)), _
                                    CInt(240.0F * (240 / 240.0F)), _
                                    CInt(240.0F * (240 / 240.0F))))
                        e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                        selectionfillcolor = SystemColors.WindowText
                    End If
                Else
                    indent = 0
                    If CBool(focused) Then
                        brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                        e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                        selectionfillcolor = SystemColors.HighlightText ' donne la couleur du texte sélectionné (non focused)
                    Else
                        e.DrawBackground()
                        selectionfillcolor = SystemColors.WindowText
                    End If
                End If
                If object1.IsInitialyVisible = False Then selectionfillcolor = Color.FromArgb(150, 150, 150)

                ' The thumbnail sits 5 px plus the indent from the left and is scaled into a 32 x
                ' 32 square, whatever its own size. Text starts 4 px after it, e.g. 5 + 32 + 4 =
                ' 41 px from the left of an ungrouped row.
                x = e.Bounds.X + indent + 5
                y = e.Bounds.Y + 1

                Dim image As System.Drawing.Bitmap = CType(m_images.Item(Me.Items.Item(e.Index) + 1), System.Drawing.Bitmap)
                If Not (image Is Nothing) Then
                    Dim rect As New Rectangle(x, y, bitmapsep, bitmapsep)

                    e.Graphics.DrawImage(image, _
                            rect, _
                            0, 0, image.Width, image.Height, GraphicsUnit.Pixel)
                End If

                x = x + bitmapsep + 4
                y = e.Bounds.Y + 1

                Dim name_font As System.Drawing.Font = New System.Drawing.Font("Verdana", 8.0F)
                Dim info_font As System.Drawing.Font = New System.Drawing.Font("Verdana", 7.0F, System.Drawing.FontStyle.Italic)

                brush = New SolidBrush(selectionfillcolor) ' donne la couleur du texte sélectionné (non focused)

                Dim name, info As String
                ' With an info line, the name is drawn at +2 and the info at +18; without one, the
                ' name moves to +10 to sit near the middle of the 36-px row.
                If m_infos.Item(Me.Items.Item(e.Index) + 1) <> "" Then
                    y = e.Bounds.Y + 2
                    name = CStr(m_names.Item(Me.Items.Item(e.Index) + 1))
                    e.Graphics.DrawString(name, name_font, brush, x, y)

                    y = e.Bounds.Y + 18
                    info = CStr(m_infos.Item(Me.Items.Item(e.Index) + 1))
                    e.Graphics.DrawString(info, info_font, brush, x, y)

                Else
                    y = e.Bounds.Y + 10
                    name = CStr(m_names.Item(Me.Items.Item(e.Index) + 1))
                    e.Graphics.DrawString(name, name_font, brush, x, y)
                End If

            End If

            ' One-pixel separator on the row's last pixel line, across the full width.
            Dim pensep As New System.Drawing.Pen(Color.FromArgb(193, 193, 193), 1)
            e.Graphics.DrawLine(pensep, 0, e.Bounds.Y + e.Bounds.Height - 1, e.Bounds.Width, e.Bounds.Y + e.Bounds.Height - 1)

            ' For non-group rows, a strip starting 38 px (1 + 32 + 5) from the right edge is
            ' repainted (highlight when selected, otherwise light gray or the window color). This
            ' covers text running into the area before the lock icon is drawn there.
            If CBool(object1.IsGroup = False) Then
                'Box: Empty Rectangle
                If CBool(object1.GroupName <> "") Then
                    If CBool(focused) Then
                        brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                        e.Graphics.FillRectangle(brush, e.Bounds.X + e.Bounds.Width - 1 - 32 - 5, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height - 1)
                    Else
                        brush = New SolidBrush(Color.FromArgb(240 - 2, 240 - 2, 240 - 2))
                        e.Graphics.FillRectangle(brush, e.Bounds.X + e.Bounds.Width - 1 - 32 - 5, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height - 1)
                    End If
                Else
                    If CBool(focused) Then
                        brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                        e.Graphics.FillRectangle(brush, e.Bounds.X + e.Bounds.Width - 1 - 32 - 5, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height - 1)
                    Else
                        brush = New SolidBrush(SystemColors.Window)
                        e.Graphics.FillRectangle(brush, e.Bounds.X + e.Bounds.Width - 1 - 32 - 5, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height - 1)
                    End If
                End If
            End If

            'Box: Visible
            ' The last two rows get no toggles. The toggles stand at the same x in every row, so
            ' MouseDown tests a click against the x of the last row drawn with them.
            If e.Index < Me.Items.Count - 2 Then
                ' The Visible icon sits 55 px left of the control's right edge, centered
                ' vertically and raised 1 px; with a 36-px row and a 16-px image, y = Y + (36 -
                ' 16) / 2 - 1 = Y + 9. Image 1 shows a non-zero state and image 0 shows zero.
                x = e.Bounds.X + Me.Width - 55
                y = CInt(e.Bounds.Y + (e.Bounds.Height - CInt(Me.ImageListVisible.ImageSize.Height)) / 2 - 1)
                check1x = x
                Dim Sel As Boolean = m_checks1(CInt(Me.Items.Item(e.Index))) <> 0
                If Sel Then
                    e.Graphics.DrawImage(Me.ImageListVisible.Images(1), New Point(x, y))
                Else
                    e.Graphics.DrawImage(Me.ImageListVisible.Images(0), New Point(x, y))
                End If
            End If

            'Box: Lock //Unlock 
            If e.Index < Me.Items.Count - 2 Then
                ' The Lock icon sits 38 px left of the right edge and is placed and chosen like
                ' the Visible icon; its x is stored in check2x.
                x = e.Bounds.X + Me.Width - 38
                y = CInt(e.Bounds.Y + (e.Bounds.Height - CInt(Me.ImageListLockUnlock.ImageSize.Height)) / 2 - 1)
                check2x = x
                Dim Sel As Boolean = m_checks2(CInt(Me.Items.Item(e.Index))) <> 0
                If Sel Then
                    e.Graphics.DrawImage(Me.ImageListLockUnlock.Images(1), New Point(x, y))
                Else
                    e.Graphics.DrawImage(Me.ImageListLockUnlock.Images(0), New Point(x, y))
                End If
            End If

        Else

            ' Entries whose object is not a CLMObject are drawn like an ungrouped row (indent
            ' stays 0), with no separator and no toggles.
            If CBool(focused) Then
                brush = New SolidBrush(SystemColors.Highlight) ' donne la couleur de remplissage du fond (brush)
                e.Graphics.FillRectangle(brush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
                selectionfillcolor = SystemColors.HighlightText ' donne la couleur du texte sélectionné (non focused)
            Else
                e.DrawBackground()
                selectionfillcolor = SystemColors.WindowText
            End If

            Dim x, y As Integer

            x = e.Bounds.X + indent + 5
            y = e.Bounds.Y + 1

            Dim image As System.Drawing.Bitmap = CType(m_images.Item(Me.Items.Item(e.Index) + 1), System.Drawing.Bitmap)
            If Not (image Is Nothing) Then
                Dim rect As New Rectangle(x, y, bitmapsep, bitmapsep)

                e.Graphics.DrawImage(image, _
                        rect, _
                        0, 0, image.Width, image.Height, GraphicsUnit.Pixel)
            End If

            x = x + bitmapsep + 4
            y = e.Bounds.Y + 1

            Dim name_font As System.Drawing.Font = New System.Drawing.Font("Verdana", 8.0F)
            Dim info_font As System.Drawing.Font = New System.Drawing.Font("Verdana", 7.0F, System.Drawing.FontStyle.Italic)

            brush = New SolidBrush(selectionfillcolor) ' donne la couleur du texte sélectionné (non focused)

            Dim name, info As String
            If m_infos.Item(Me.Items.Item(e.Index) + 1) <> "" Then
                y = e.Bounds.Y + 2
                name = CStr(m_names.Item(Me.Items.Item(e.Index) + 1))
                e.Graphics.DrawString(name, name_font, brush, x, y)

                y = e.Bounds.Y + 18
                info = CStr(m_infos.Item(Me.Items.Item(e.Index) + 1))
                e.Graphics.DrawString(info, info_font, brush, x, y)

            Else
                y = e.Bounds.Y + 10
                name = CStr(m_names.Item(Me.Items.Item(e.Index) + 1))
                e.Graphics.DrawString(name, name_font, brush, x, y)
            End If

        End If

        ' The focus rectangle follows keyboard focus, which is separate from the selected state
        ' tested above.
        focused = e.State And DrawItemState.Focus

        If CBool(focused) Then
            e.DrawFocusRectangle()
        End If

    End Sub

    ''' <summary>
    ''' Flips toggle 1 for a display position: 1 becomes 0 and any other value becomes 1. The event
    ''' carries that new 0 or 1 value, and then the list repaints.
    ''' </summary>
    Private Sub InvertCheckState1(ByVal Index As Integer)
        If m_checks1(CInt(Me.Items.Item(Index))) = 1 Then
            m_checks1(CInt(Me.Items.Item(Index))) = 0
        Else
            m_checks1(CInt(Me.Items.Item(Index))) = 1
        End If
        RaiseEvent CheckedItems1Changed(Index, CType(m_checks1(CInt(Me.Items.Item(Index))), Integer))

        Refresh()
    End Sub
    ''' <summary>
    ''' Same as InvertCheckState1, applied to toggle 2 and its event.
    ''' </summary>
    Private Sub InvertCheckState2(ByVal Index As Integer)
        If m_checks2(CInt(Me.Items.Item(Index))) = 1 Then
            m_checks2(CInt(Me.Items.Item(Index))) = 0
        Else
            m_checks2(CInt(Me.Items.Item(Index))) = 1
        End If
        RaiseEvent CheckedItems2Changed(Index, CType(m_checks2(CInt(Me.Items.Item(Index))), Integer))

        Refresh()
    End Sub
    ''' <summary>
    ''' Turns a click into a toggle or a group open/close, using the offsets DrawItem stored.
    ''' Coordinates are first made relative to the clicked row.
    ''' </summary>
    Private Sub LMCheckedListBox_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        Dim index As Integer = -1
        Dim pt As Point = New Point(e.X, e.Y)
        index = Me.IndexFromPoint(pt)
        If index < 0 Or index >= Me.Items.Count Then
            RaiseEvent NoElemClicked()
            Exit Sub
        End If

        Dim r As Rectangle = Me.GetItemRectangle(index)

        ' Top of the toggle hit box is the row height minus the box size, halved; e.g. (36 - 16) /
        ' 2 = 10.
        Dim y0 As Integer = CInt((r.Height - checkwh) / 2)
        Dim y As Integer = pt.Y - r.Y
        Dim x As Integer = pt.X - r.X

        Dim object1 As Object = m_netcomclass.Item(Me.Items.Item(index) + 1).m_object
        If TypeOf object1 Is CLMObject Then
            ' Clicks act only on group headers and on entries not locked by their group; other
            ' rows only get the right-click selection below.
            If CBool(object1.IsGroup Or (object1.IsGroupLock = False)) Then
                ' Plus/minus hit test: with offsets 6 and 4 and a 16-px icon, x from 6 to 22 and y
                ' from 4 to 20 (inclusive) count. Only the flag changes, and Exit Sub also skips
                ' the right-click selection below.
                If CBool(object1.IsGroup And (x >= CInt(checkplusmoinx)) And (x <= CInt(checkplusmoinx) + CInt(checkplusmoinwh)) And (y >= CInt(checkplusmoiny)) And (y <= CInt(checkplusmoiny) + CInt(checkplusmoinwh))) Then
                    object1.IsGroupOpen = Not (object1.IsGroupOpen)
                    RaiseEvent NeedRefresh()
                    Exit Sub
                ElseIf CBool(index < Me.Items.Count - 2 And x >= check1x And x < check1x + CInt(checkwh) And y >= y0 And y < y0 + CInt(checkwh)) Then
                    Dim fy As New FormDYK_Eye(m_kernel)
                    If fy.DontShow = False Then
                        fy.ShowDialog(Me.Parent)
                    End If
                    InvertCheckState1(index)
                ElseIf CBool(index < Me.Items.Count - 2 And x >= check2x And x < check2x + CInt(checkwh) And y >= y0 And y < y0 + CInt(checkwh)) Then
                    InvertCheckState2(index)
                End If
            End If
        End If

        ' A right click on an unselected row makes it the only selection; a right click on an
        ' already selected row keeps the current selection.
        If CBool((e.Button = Windows.Forms.MouseButtons.Right) And (Not Me.GetSelected(index))) Then
            Me.ClearSelected()
            Me.SetSelected(index, True)
        End If

    End Sub
End Class
