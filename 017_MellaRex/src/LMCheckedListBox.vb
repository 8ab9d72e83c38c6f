''' <summary>
''' An owner-drawn checked list box that keeps each entry's name, info line, icon and check state in
''' parallel stores indexed by a slot number, while the base Items list holds only those slot
''' numbers in display order. Add and Insert append to every store and put the new slot number into
''' Items, so after Insert the display position and the slot can differ. DrawItem maps each row
''' through Items to its slot, paints a checkbox, an optional thumbnail and one or two text lines,
''' and records where the checkbox sits. MouseUp uses that position to toggle checks through
''' InverteCheckState, which raises CheckedItemsChanged. ItemsClear empties all stores at once.
''' </summary>
Public Class LMCheckedListBox

    ''' <summary>
    ''' The name, info and image Collections are 1-based, so slot n is found at position n + 1,
    ''' while m_checks is a 0-based array indexed by the slot itself.
    ''' </summary>
    Private m_names = New Collection()
    Private m_infos = New Collection()
    Private m_images = New Collection()
    Private m_checks() As Integer
    ''' <summary>
    ''' These hold the checkbox position from the last DrawItem so that MouseUp can hit-test clicks
    ''' against it; cy is measured from the top of the row.
    ''' </summary>
    Private cx As Integer
    Private cy As Integer
    Private cwh As Integer

    ''' <summary>
    ''' When True, a click anywhere on a row toggles it, not only a click on the box.
    ''' </summary>
    Private propCheckOnClick As Boolean

    ''' <summary>
    ''' index is the display position; newval is the value the handler receives for the new state.
    ''' </summary>
    Public Event CheckedItemsChanged(ByVal index As Integer, ByVal newval As Integer)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property CheckOnClick() As Boolean
        Get
            CheckOnClick = propCheckOnClick
        End Get
        Set(ByVal Value As Boolean)
            propCheckOnClick = Value
        End Set
    End Property

    Public Sub ItemsClear()
        Me.Items.Clear()

        ' Removes the first element until Count reaches zero; clearing m_checks to Nothing makes
        ' the next Add start again at slot 0.
        While m_names.Count
            m_names.Remove(1)
        End While
        While m_infos.Count
            m_infos.Remove(1)
        End While
        While m_images.Count
            m_images.Remove(1)
        End While

        m_checks = Nothing

    End Sub

    ''' <summary>
    ''' A zero lbitmap means no icon; otherwise it names the engine's thumbnail Bitmap in the
    ''' AppDomain ("LMTHUMB:<n>"). Nothing is still added so all four stores keep the same slot
    ''' numbers.
    ''' </summary>
    Public Sub Add(ByVal name As String, ByVal info As String, ByVal check As Integer, ByVal lbitmap As Integer)
        Dim index As Integer
        Dim bm As Bitmap

        m_names.Add(name)
        m_infos.Add(info)

        If lbitmap = 0 Then
            m_images.Add(Nothing)
        Else
            ' The named Bitmap is cloned first, so MakeTransparent changes only this control's
            ' copy.
            bm = CType(AppDomain.CurrentDomain.GetData("LMTHUMB:" & lbitmap), Bitmap)
            bm = bm.Clone
            bm.MakeTransparent(System.Drawing.Color.Magenta)
            m_images.Add(bm)
        End If

        ' The new slot is one past the last: with slots 0 to 2 in use, UBound is 2 and the entry
        ' gets slot 3.
        If m_checks Is Nothing Then
            index = 0
        Else
            index = UBound(m_checks) + 1
        End If

        ReDim Preserve m_checks(index)
        m_checks(index) = check

        ' Items stores the slot number, not the name; because every Add or Insert adds one item,
        ' Items.Count before this call equals the new slot.
        Me.Items.Add(Me.Items.Count)
    End Sub

    Public Sub Insert(ByVal Index As Integer, ByVal name As String, ByVal info As String, ByVal check As Integer, ByVal lbitmap As Integer)
        Dim index2 As Integer
        Dim bm As Bitmap

        m_names.Add(name)
        m_infos.Add(info)
        If lbitmap = 0 Then
            m_images.Add(Nothing)
        Else
            bm = CType(AppDomain.CurrentDomain.GetData("LMTHUMB:" & lbitmap), Bitmap)
            bm = bm.Clone
            bm.MakeTransparent(System.Drawing.Color.Magenta)
            m_images.Add(bm)
        End If

        If m_checks Is Nothing Then
            index2 = 0
        Else
            index2 = UBound(m_checks) + 1
        End If

        ReDim Preserve m_checks(index2)
        m_checks(index2) = check

        ' The data still went to the next free slot; only its slot number is placed at display
        ' position Index, so lookups must always go through Items.
        Me.Items.Insert(Index, Me.Items.Count)
    End Sub

    Public Function CheckedItemsCount() As Integer
        CheckedItemsCount = 0
        If m_checks Is Nothing Then Exit Function
        ' Only entries equal to 1 are counted, while DrawItem shows any non-zero value as checked.
        For item As Object = 0 To UBound(m_checks)
            If m_checks(item) = 1 Then
                CheckedItemsCount += 1
            End If
        Next
    End Function

    ''' <summary>
    ''' count is zero-based among checked entries in slot order: with checks 1, 0, 1 and count 1,
    ''' the name at m_names(3), slot 2, is returned. With no match the result is never assigned.
    ''' </summary>
    Public Function GetCheckedItem(ByVal count As Integer) As String
        Dim index As Object = 0
        If m_checks Is Nothing Then Exit Function
        For item As Integer = 0 To UBound(m_checks)
            If m_checks(item) = 1 Then
                If index = count Then
                    GetCheckedItem = m_names(item + 1)
                    Exit Function
                Else
                    index += 1
                End If
            End If
        Next
    End Function

    Public Sub SetItemChecked(ByVal index As Integer, ByVal [check] As Boolean)
        If ((index < 0) Or (index >= Me.Items.Count)) Then
            Exit Sub
        End If

        If Not [check] Then
            ' index is a display position and is mapped through Items to the slot.
            m_checks(Me.Items(index)) = 0
        Else
            m_checks(Me.Items(index)) = 1
        End If

        ' CInt(True) is -1 in Visual Basic, so this event reports -1 for checked, while
        ' InverteCheckState reports 1.
        RaiseEvent CheckedItemsChanged(index, CInt([check]))
        Me.Refresh()
    End Sub

    Public Function GetNameItem(ByVal index As Integer) As String
        GetNameItem = m_names(Me.Items(index) + 1)
    End Function

    ''' <summary>
    ''' index is a display position; the entry keeps its slot, check and icon.
    ''' </summary>
    Public Sub SetNameItem(ByVal index As Integer, ByVal name As String)
        ' The new name is added before position slot + 1, which pushes the old name to slot + 2,
        ' where it is removed; for slot 0 the insert goes before 1 and position 2 is removed.
        m_names.Add(name, , Me.Items(index) + 1)
        m_names.Remove(Me.Items(index) + 2)
        Me.Refresh()
    End Sub

    Private Sub LMCheckedListBox_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles MyBase.DrawItem
        Dim checked As Boolean
        Dim y As Object
        Dim f2 As Font
        Dim f As Font
        Dim h As Integer
        Dim bmp As Bitmap
        Dim b As SolidBrush
        Dim itemText As String
        Dim textColor As Color
        Dim selected As Object
        Dim xb As Integer
        Dim yb As Integer
        Dim xywh As Object
        selected = (e.State And DrawItemState.Selected)

        If Me.Items.Count <= 0 Then
            Exit Sub
        End If
        If e.Index < 0 Then
            Exit Sub
        End If
        If e.Index >= Me.Items.Count Then
            e.DrawBackground()
            Exit Sub
        End If
        If CBool(selected) Then
            b = New SolidBrush(SystemColors.Highlight)
            e.Graphics.FillRectangle(b, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
            textColor = SystemColors.HighlightText
        Else
            e.DrawBackground()
            textColor = SystemColors.WindowText
        End If


        ' Side of the square icon, two pixels less than the row height.
        h = e.Bounds.Height - 2

        ' xywh is the width of the checkbox column and y the box side, so the box is centred: xb =
        ' X + 15 and, with a 34-pixel row, yb = Y + 12.
        xywh = 40

        y = 10

        xb = CInt(e.Bounds.X + ((xywh - y) / 2))
        yb = CInt(e.Bounds.Y + ((e.Bounds.Height - y) / 2))

        ' Every row places the box the same way, so the values from the last drawn row serve
        ' hit-testing on any row.
        cx = xb
        cy = yb - e.Bounds.Y
        cwh = y

        checked = (m_checks(Me.Items(e.Index)) <> 0)

        b = New SolidBrush(SystemColors.Window)
        ' The window-coloured square, slightly larger than the box, wipes any earlier check mark
        ' before redrawing.
        e.Graphics.FillRectangle(b, xb - 1, yb - 1, y + 3, y + 3)

        e.Graphics.DrawRectangle(New Pen(Color.DarkGray), xb, yb, y, y)
        If checked Then

            ' The mark is drawn as three pairs of lines, each pair one pixel lower, to make it
            ' three pixels thick.
            Dim p As Object = New Pen(Color.Black, 1.0F)

            'Draw the check mark
            e.Graphics.DrawLine(p, xb + 2, yb + 5, xb + 4, yb + 7)
            e.Graphics.DrawLine(p, xb + 4, yb + 7, xb + 8, yb + 3)
            e.Graphics.DrawLine(p, xb + 2, yb + 6, xb + 4, yb + 8)
            e.Graphics.DrawLine(p, xb + 4, yb + 8, xb + 8, yb + 4)
            e.Graphics.DrawLine(p, xb + 2, yb + 7, xb + 4, yb + 9)
            e.Graphics.DrawLine(p, xb + 4, yb + 9, xb + 8, yb + 5)
        End If

        xb = e.Bounds.X + xywh
        yb = e.Bounds.Y + 1
        ' The slot is shifted by one because m_images is a Collection.
        bmp = CType(m_images(Me.Items(e.Index) + 1), Bitmap)

        If Not (bmp Is Nothing) Then
            Dim bx As Integer = xb
            Dim by As Integer = yb

            Dim bh As Integer = h
            Dim bw As Integer = bh

            ' The whole bitmap is scaled into an h by h square.
            Dim R As New Rectangle(bx, by, bw, bh)
            e.Graphics.DrawImage(bmp, R, 0, 0, bmp.Width, bmp.Height, GraphicsUnit.Pixel)
        End If

        f2 = New Font("Verdana", 8)
        f = New Font("Verdana", 7, FontStyle.Italic)

        ' Text starts 5 pixels past the icon area, which is reserved even when the entry has no
        ' icon.
        xb = xb + h + 5
        b = New SolidBrush(textColor)

        ' With an info line, the name goes at Y + 2 in 8 pt and the info at Y + 18 in 7 pt italic;
        ' otherwise the name alone is centred by the control's font height.
        If m_infos(Me.Items(e.Index) + 1) <> "" Then
            yb = e.Bounds.Y + 2
            itemText = CStr(m_names(Me.Items(e.Index) + 1))
            e.Graphics.DrawString(itemText, f2, b, CSng(xb), CSng(yb))

            yb = e.Bounds.Y + 18
            itemText = CStr(m_infos(Me.Items(e.Index) + 1))
            e.Graphics.DrawString(itemText, f, b, CSng(xb), CSng(yb))
        Else
            yb = CInt(e.Bounds.Y + ((e.Bounds.Height - Me.Font.Height) / 2))
            itemText = CStr(m_names(Me.Items(e.Index) + 1))
            e.Graphics.DrawString(itemText, f2, b, CSng(xb), CSng(yb))
        End If

        selected = (e.State And DrawItemState.Focus)

        If CBool(selected) Then
            e.DrawFocusRectangle()
        End If
    End Sub

    Private Sub InverteCheckState(ByVal Index As Integer)
        If m_checks(Me.Items(Index)) = 1 Then
            m_checks(Me.Items(Index)) = 0
        Else
            m_checks(Me.Items(Index)) = 1
        End If

        RaiseEvent CheckedItemsChanged(Index, m_checks(Me.Items(Index)))
        Me.Refresh()
    End Sub

    Private Sub LMCheckedListBox_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Dim lidx As Integer

        ' With ItemHeight 34 and e.Y 80, the row is 2, lidx is TopIndex + 2 and yofs is 80 - 68 =
        ' 12, inside a box where cy is 12.
        Dim index As Integer = CInt(Math.Floor(e.Y / Me.ItemHeight))

        lidx = Me.TopIndex + index

        If lidx < 0 Or lidx >= Me.Items.Count Then Exit Sub

        Dim yofs As Integer = e.Y - (Me.ItemHeight * (lidx - Me.TopIndex))

        If Me.propCheckOnClick Then
            InverteCheckState(lidx)
        ElseIf ((e.X >= cx) And (e.X < cx + cwh) And (yofs >= cy) And (yofs < cy + cwh)) Then
            InverteCheckState(lidx)
        End If
    End Sub
End Class
