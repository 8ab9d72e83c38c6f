' Stand-in for ComponentOne C1.Win.C1Command commands and links (C1Command, C1CommandMenu, C1ContextMenu,
' C1CommandMdiList, C1CommandLink, ClickEventArgs): each link shows as a ToolStrip item that follows its command's
' Text, Enabled, Visible, Checked, image and shortcut, and a click on it raises the command's Click.
Imports System.Collections.ObjectModel
Imports System.ComponentModel

Public Enum ButtonLookFlags
    [Default] = 0
    Text = 1
End Enum

Public Enum CustomizeOptionsFlags
    None = 0
End Enum

Public Delegate Sub ClickEventHandler(ByVal sender As Object, ByVal e As ClickEventArgs)

Public Class ClickEventArgs
    Inherits EventArgs
    Private ReadOnly _link As C1CommandLink
    Friend Sub New(ByVal link As C1CommandLink)
        _link = link
    End Sub
    Public ReadOnly Property CallerLink() As C1CommandLink
        Get
            Return _link
        End Get
    End Property
End Class

<DefaultEvent("Click")> Public Class C1Command
    Inherits Component
    Private _text As String = "", _tip As String = "", _sc As Shortcut, _img As Integer = -1
    Private _en As Boolean = True, _vis As Boolean = True, _chk As Boolean
    Friend Holder As C1CommandHolder
    Friend ReadOnly Links As New List(Of C1CommandLink)
    Public Event Click As ClickEventHandler
    Public Property Name As String
    Public Property Category As String
    Public Property CheckAutoToggle As Boolean
    Public Property UserData As Object

    Public Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
            Changed()
        End Set
    End Property
    Public Property ToolTipText() As String
        Get
            Return _tip
        End Get
        Set(ByVal value As String)
            _tip = value
            Changed()
        End Set
    End Property
    Public Property Shortcut() As Shortcut
        Get
            Return _sc
        End Get
        Set(ByVal value As Shortcut)
            _sc = value
            Changed()
        End Set
    End Property
    Public Property ImageIndex() As Integer
        Get
            Return _img
        End Get
        Set(ByVal value As Integer)
            _img = value
            Changed()
        End Set
    End Property
    Public Property Enabled() As Boolean
        Get
            Return _en
        End Get
        Set(ByVal value As Boolean)
            _en = value
            Changed()
        End Set
    End Property
    Public Property Visible() As Boolean
        Get
            Return _vis
        End Get
        Set(ByVal value As Boolean)
            _vis = value
            Changed()
        End Set
    End Property
    Public Property Checked() As Boolean
        Get
            Return _chk
        End Get
        Set(ByVal value As Boolean)
            _chk = value
            Changed()
        End Set
    End Property

    Friend Sub Changed()
        For Each l As C1CommandLink In Links.ToArray() : l.Sync() : Next
    End Sub

    Friend Function Image() As Image
        If Holder Is Nothing OrElse Holder.ImageList Is Nothing OrElse _img < 0 OrElse _img >= Holder.ImageList.Images.Count Then Return Nothing
        Return Holder.ImageList.Images(_img)
    End Function

    Friend Sub DoClick(ByVal link As C1CommandLink)
        If Not _en Then Return
        If CheckAutoToggle Then Checked = Not _chk
        RaiseEvent Click(Me, New ClickEventArgs(link))
    End Sub
End Class

Public Class C1CommandMenu
    Inherits C1Command
    Friend ReadOnly DropDown As New ToolStripDropDownMenu
    Private ReadOnly _links As C1CommandLinks
    Public Event Popup As EventHandler

    Public Sub New()
        _links = New C1CommandLinks(DropDown)
    End Sub
    Public ReadOnly Property CommandLinks() As C1CommandLinks
        Get
            Return _links
        End Get
    End Property
    Public Property Font() As Font
        Get
            Return DropDown.Font
        End Get
        Set(ByVal value As Font)
            DropDown.Font = value
        End Set
    End Property
    Friend Sub RaisePopup()
        RaiseEvent Popup(Me, EventArgs.Empty)
        For Each l As C1CommandLink In _links
            If TypeOf l.Command Is C1CommandMdiList Then CType(l.Command, C1CommandMdiList).Fill(l)
        Next
    End Sub
End Class

Public Class C1ContextMenu
    Inherits C1CommandMenu
    Public Sub ShowContextMenu(ByVal control As Control, ByVal pos As Point)
        RaisePopup()
        DropDown.Show(control, pos)
    End Sub
End Class

' Shows, in place of its link, one item per MDI child of the holder's owner form; a click activates that child.
Public Class C1CommandMdiList
    Inherits C1Command
    Private ReadOnly _made As New List(Of ToolStripItem)
    Friend Sub Fill(ByVal link As C1CommandLink)
        For Each i As ToolStripItem In _made : link.List.StripItems.Remove(i) : i.Dispose() : Next
        _made.Clear()
        Dim f As Form = If(Holder Is Nothing, Nothing, Holder.Owner)
        If f Is Nothing OrElse Not Visible Then Return
        Dim pos As Integer = link.List.StripItems.IndexOf(link.Item)
        For Each child As Form In f.MdiChildren
            Dim ch As Form = child
            Dim mi As New ToolStripMenuItem(child.Text) With {.Checked = child Is f.ActiveMdiChild}
            AddHandler mi.Click, Sub() ch.Activate()
            pos += 1 : link.List.StripItems.Insert(pos, mi) : _made.Add(mi)
        Next
    End Sub
End Class

Public Class C1CommandLink
    Inherits Component
    Private _cmd As C1Command, _text As String = "", _tip As String = "", _delim As Boolean, _look As ButtonLookFlags
    Private _menu As C1CommandMenu
    Friend List As C1CommandLinks, Item As ToolStripItem
    Friend ReadOnly Sep As New ToolStripSeparator With {.Available = False}

    Public Sub New()
    End Sub
    Public Sub New(ByVal command As C1Command)
        _cmd = command
    End Sub

    Public Property Command() As C1Command
        Get
            Return _cmd
        End Get
        Set(ByVal value As C1Command)
            If List IsNot Nothing AndAlso _cmd IsNot Nothing Then _cmd.Links.Remove(Me)
            _cmd = value
            If List IsNot Nothing AndAlso _cmd IsNot Nothing Then _cmd.Links.Add(Me)
            Sync()
        End Set
    End Property
    Public Property Text() As String
        Get
            Return _text
        End Get
        Set(ByVal value As String)
            _text = value
            Sync()
        End Set
    End Property
    Public Property ToolTipText() As String
        Get
            Return _tip
        End Get
        Set(ByVal value As String)
            _tip = value
            Sync()
        End Set
    End Property
    Public Property Delimiter() As Boolean
        Get
            Return _delim
        End Get
        Set(ByVal value As Boolean)
            _delim = value
            Sync()
        End Set
    End Property
    Public Property ButtonLook() As ButtonLookFlags
        Get
            Return _look
        End Get
        Set(ByVal value As ButtonLookFlags)
            _look = value
            Sync()
        End Set
    End Property
    ' Screen rectangle of the item that shows this link.
    Public ReadOnly Property Bounds() As Rectangle
        Get
            If Item Is Nothing OrElse Item.Owner Is Nothing Then Return Rectangle.Empty
            Return New Rectangle(Item.Owner.PointToScreen(Item.Bounds.Location), Item.Size)
        End Get
    End Property

    ' Makes (or remakes, when the kind of item must change) the item and copies the command's state onto it.
    Friend Sub Sync()
        If List Is Nothing Then Return
        Dim menu As C1CommandMenu = TryCast(_cmd, C1CommandMenu)
        Dim t As Type = GetType(ToolStripMenuItem)
        If List.IsBar Then t = If(menu Is Nothing, GetType(ToolStripButton), GetType(ToolStripDropDownButton))
        If Item Is Nothing OrElse Item.GetType() IsNot t OrElse menu IsNot _menu Then
            Dim n As ToolStripItem = CType(Activator.CreateInstance(t), ToolStripItem)
            AddHandler n.Click, Sub() If _cmd IsNot Nothing Then _cmd.DoClick(Me)
            AddHandler n.MouseEnter, AddressOf ItemEnter
            If menu IsNot Nothing Then
                CType(n, ToolStripDropDownItem).DropDown = menu.DropDown
                AddHandler CType(n, ToolStripDropDownItem).DropDownOpening, Sub() menu.RaisePopup()
            End If
            List.StripItems.Insert(List.StripItems.IndexOf(Sep) + 1, n)
            If Item IsNot Nothing Then List.StripItems.Remove(Item)
            Item = n : _menu = menu
        End If
        Item.Text = If(_text <> "", _text, If(_cmd Is Nothing, "", _cmd.Text))
        Item.ToolTipText = If(_tip <> "", _tip, If(_cmd Is Nothing, "", _cmd.ToolTipText))
        If _cmd Is Nothing Then Return
        Item.Enabled = _cmd.Enabled
        Item.Available = _cmd.Visible AndAlso Not TypeOf _cmd Is C1CommandMdiList
        Sep.Available = _delim AndAlso _cmd.Visible
        Item.Image = _cmd.Image()
        If _look = ButtonLookFlags.Text OrElse Item.Image Is Nothing OrElse TypeOf List.Strip Is MenuStrip Then
            Item.DisplayStyle = ToolStripItemDisplayStyle.Text
        Else
            Item.DisplayStyle = If(List.IsBar, ToolStripItemDisplayStyle.Image, ToolStripItemDisplayStyle.ImageAndText)
        End If
        Dim mi As ToolStripMenuItem = TryCast(Item, ToolStripMenuItem)
        If mi IsNot Nothing Then
            mi.Checked = _cmd.Checked
            mi.ShortcutKeyDisplayString = If(_cmd.Shortcut = Shortcut.None, Nothing, New KeysConverter().ConvertToString(CType(_cmd.Shortcut, Keys)))
        End If
        If TypeOf Item Is ToolStripButton Then CType(Item, ToolStripButton).Checked = _cmd.Checked
    End Sub

    ' A submenu gets its Popup as it opens; one with no links yet also gets it on hover, so that its handler can fill
    ' it (an empty drop-down does not open).
    Private Sub ItemEnter(ByVal sender As Object, ByVal e As EventArgs)
        If _menu Is Nothing Then Return
        _menu.DropDown.OwnerItem = Item
        If _menu.CommandLinks.Count = 0 Then _menu.RaisePopup()
    End Sub
End Class

' The links of a menu, main menu, context menu or toolbar, kept in step with the items of its ToolStrip.
Public Class C1CommandLinks
    Inherits Collection(Of C1CommandLink)
    Friend ReadOnly Strip As ToolStrip

    Friend Sub New(ByVal strip As ToolStrip)
        Me.Strip = strip
    End Sub
    Friend ReadOnly Property StripItems() As ToolStripItemCollection
        Get
            Return Strip.Items
        End Get
    End Property
    Friend ReadOnly Property IsBar() As Boolean
        Get
            Return TypeOf Strip Is C1ToolBar
        End Get
    End Property

    Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal link As C1CommandLink)
        Dim pos As Integer = If(index < Count, StripItems.IndexOf(Me(index).Sep), StripItems.Count)
        MyBase.InsertItem(index, link)
        link.List = Me
        StripItems.Insert(pos, link.Sep)
        If link.Command IsNot Nothing Then link.Command.Links.Add(link)
        link.Sync()
    End Sub

    Protected Overrides Sub RemoveItem(ByVal index As Integer)
        Dim link As C1CommandLink = Me(index)
        StripItems.Remove(link.Sep)
        If link.Item IsNot Nothing Then StripItems.Remove(link.Item) : link.Item = Nothing
        If link.Command IsNot Nothing Then link.Command.Links.Remove(link)
        link.List = Nothing
        MyBase.RemoveItem(index)
    End Sub
End Class
