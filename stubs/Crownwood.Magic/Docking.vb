' Stand-in for the Magic library's docking manager (Crownwood.Magic.Common/Docking/Menus): each Content's control is
' docked into the form in a panel with an optional caption bar (title, close button) and a splitter, inside the
' OuterControl; shown/hidden state and size are saved to and loaded from a plain XML file.
Imports System.ComponentModel
Imports System.Xml

Namespace Common
    Public Enum VisualStyle
        IDE = 0
    End Enum
End Namespace

Namespace Menus
    ' The menu offered on a right click on a caption bar: one checked item per content, a click shows or hides it.
    Public Class PopupMenu
        Inherits ContextMenuStrip
    End Class
End Namespace

Namespace Docking
    Public Enum State
        DockLeft = 0
    End Enum

    Public Class Content
        Friend Host As Panel, Splitter As Splitter
        Private ReadOnly _control As Control
        Friend Property Title As String
        Public Property DisplaySize As Size
        Public Property CaptionBar As Boolean = True
        Public Property CloseButton As Boolean = True
        Friend Sub New(ByVal control As Control, ByVal title As String)
            _control = control
            Me.Title = title
            DisplaySize = control.Size
        End Sub
        Public ReadOnly Property Control() As Control
            Get
                Return _control
            End Get
        End Property
    End Class

    Public Class ContentCollection
        Inherits List(Of Content)
        Public Overloads Function Add(ByVal control As Control, ByVal title As String, ByVal imageList As ImageList, ByVal imageIndex As Integer) As Content
            Dim c As New Content(control, title)
            Add(c)
            Return c
        End Function
    End Class

    Public Class DockingManager
        Private ReadOnly _container As ContainerControl
        Public Property OuterControl As Control
        Public ReadOnly Property Contents As New ContentCollection
        Public Event ContextMenu(ByVal pm As Menus.PopupMenu, ByVal cea As CancelEventArgs)
        Public Event ContentShown(ByVal c As Content, ByVal cea As EventArgs)
        Public Event ContentHidden(ByVal c As Content, ByVal cea As EventArgs)

        Public Sub New(ByVal container As ContainerControl, ByVal style As Common.VisualStyle)
            _container = container
        End Sub

        Public Sub AddContentWithState(ByVal c As Content, ByVal state As State)
            If Not Contents.Contains(c) Then Contents.Add(c)
            c.Host = New Panel With {.Dock = DockStyle.Left, .Width = c.DisplaySize.Width}
            c.Splitter = New Splitter With {.Dock = DockStyle.Left}
            Dim f As Form = TryCast(c.Control, Form)
            If f IsNot Nothing Then f.TopLevel = False : f.FormBorderStyle = FormBorderStyle.None
            c.Control.Dock = DockStyle.Fill
            c.Host.Controls.Add(c.Control)
            If c.CaptionBar Then
                Dim bar As New Panel With {.Dock = DockStyle.Top, .Height = 20, .BackColor = SystemColors.ActiveCaption}
                Dim lbl As New Label With {.Dock = DockStyle.Fill, .Text = c.Title, .ForeColor = SystemColors.ActiveCaptionText, .TextAlign = ContentAlignment.MiddleLeft}
                AddHandler lbl.MouseUp, Sub(s As Object, e As MouseEventArgs) CaptionMouseUp(lbl, e)
                bar.Controls.Add(lbl)
                If c.CloseButton Then
                    Dim close As New Button With {.Dock = DockStyle.Right, .Width = 20, .Text = "x", .FlatStyle = FlatStyle.Flat}
                    AddHandler close.Click, Sub() HideContent(c)
                    bar.Controls.Add(close)
                End If
                c.Host.Controls.Add(bar)
            End If
            Dim ctls As Control.ControlCollection = _container.Controls
            Dim i As Integer = If(OuterControl Is Nothing OrElse Not ctls.Contains(OuterControl), ctls.Count, ctls.GetChildIndex(OuterControl))
            ctls.Add(c.Host)
            ctls.Add(c.Splitter)
            ctls.SetChildIndex(c.Host, i)
            ctls.SetChildIndex(c.Splitter, i)
            c.Control.Visible = True
            RaiseEvent ContentShown(c, EventArgs.Empty)
        End Sub

        Private Sub ShowContent(ByVal c As Content)
            If c.Host Is Nothing OrElse c.Host.Visible Then Return
            c.Host.Visible = True : c.Splitter.Visible = True
            RaiseEvent ContentShown(c, EventArgs.Empty)
        End Sub

        Private Sub HideContent(ByVal c As Content)
            If c.Host Is Nothing OrElse Not c.Host.Visible Then Return
            c.Host.Visible = False : c.Splitter.Visible = False
            RaiseEvent ContentHidden(c, EventArgs.Empty)
        End Sub

        Public Sub ShowAllContents()
            For Each c As Content In Contents : ShowContent(c) : Next
        End Sub

        Public Sub HideAllContents()
            For Each c As Content In Contents : HideContent(c) : Next
        End Sub

        Private Sub CaptionMouseUp(ByVal caption As Control, ByVal e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            Dim pm As New Menus.PopupMenu
            For Each c As Content In Contents
                Dim cc As Content = c
                Dim mi As New ToolStripMenuItem(c.Title) With {.Checked = c.Host IsNot Nothing AndAlso c.Host.Visible}
                AddHandler mi.Click, Sub() If mi.Checked Then HideContent(cc) Else ShowContent(cc)
                pm.Items.Add(mi)
            Next
            Dim cea As New CancelEventArgs
            RaiseEvent ContextMenu(pm, cea)
            If Not cea.Cancel Then pm.Show(caption, e.Location)
        End Sub

        Public Sub SaveConfigToFile(ByVal filename As String)
            Dim doc As New XmlDocument
            Dim root As XmlElement = doc.AppendChild(doc.CreateElement("DockingConfig"))
            For Each c As Content In Contents
                If c.Host IsNot Nothing Then c.DisplaySize = New Size(c.Host.Width, c.DisplaySize.Height)
                Dim el As XmlElement = root.AppendChild(doc.CreateElement("Content"))
                el.SetAttribute("Title", c.Title)
                el.SetAttribute("Visible", CStr(c.Host IsNot Nothing AndAlso c.Host.Visible))
                el.SetAttribute("Width", CStr(c.DisplaySize.Width))
                el.SetAttribute("Height", CStr(c.DisplaySize.Height))
            Next
            doc.Save(filename)
        End Sub

        Public Sub LoadConfigFromFile(ByVal filename As String)
            Dim doc As New XmlDocument
            doc.Load(filename)
            For Each el As XmlElement In doc.SelectNodes("/DockingConfig/Content")
                For Each c As Content In Contents
                    If c.Title <> el.GetAttribute("Title") Then Continue For
                    c.DisplaySize = New Size(CInt(el.GetAttribute("Width")), CInt(el.GetAttribute("Height")))
                    If c.Host IsNot Nothing Then c.Host.Width = c.DisplaySize.Width
                    If CBool(el.GetAttribute("Visible")) Then ShowContent(c) Else HideContent(c)
                Next
            Next
        End Sub
    End Class
End Namespace
