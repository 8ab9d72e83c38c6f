Imports LMHypGrpWRP6
Imports LMHypKernelWrp6

''' <summary>
''' Drop-down of the grid's Elements row: the page's free elements and the group's own, the group's
''' ticked. OK leaves the ticked names in Elements for the editor to return.
''' </summary>
Public Class UCGroup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by Init; both buttons call CloseDropDown on it, so Init must run before the form is
    ''' shown.
    ''' </summary>
    Private m_service As System.Windows.Forms.Design.IWindowsFormsEditorService
    Friend WithEvents lbElements As New CheckedListBox
    Friend WithEvents butOK As New Button
    Friend WithEvents butCancel As New Button

    Public Sub New()
        Dim p As New Panel
        p.Dock = DockStyle.Bottom : p.Height = 30
        butOK.Text = "OK" : butOK.SetBounds(4, 4, 70, 22)
        butCancel.Text = "Cancel" : butCancel.SetBounds(80, 4, 70, 22)
        p.Controls.AddRange(New Control() {butOK, butCancel})
        ' CheckOnClick makes one click tick or untick an item instead of first selecting it.
        lbElements.Dock = DockStyle.Fill : lbElements.CheckOnClick = True
        Controls.AddRange(New Control() {lbElements, p})
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        ControlBox = False : ShowInTaskbar = False
        StartPosition = FormStartPosition.Manual
        ClientSize = New Size(200, 180)
    End Sub

    Public Sub Init(ByVal service As System.Windows.Forms.Design.IWindowsFormsEditorService, ByVal kernel As CLMKernel, ByVal group As CLMGroup)
        m_service = service
        Dim names() As Object, members() As Object
        Dim o As CLMObject
        kernel.GetListObjectName(names)
        ' A member name that matches no listed element is never shown, so it drops out of Elements
        ' after OK.
        group.GetListObjects(members)
        ' index 0 is the page; the elements are listed front first, as in FormGroup
        For i As Integer = UBound(names) To 1 Step -1
            kernel.GetObjectFromName(names(i), o)
            ' Groups are skipped, and so is any element already in another group; free elements
            ' and this group's own members remain.
            If Not o.IsGroup And (o.GroupName = "" Or o.GroupName = group.ObjectName) Then
                ' The item starts ticked when its name appears in the group's member list.
                lbElements.Items.Add(o.ObjectName, Array.IndexOf(members, o.ObjectName) >= 0)
            End If
        Next
    End Sub

    Public ReadOnly Property Elements() As String
        Get
            Dim l As New System.Collections.Generic.List(Of String)
            For Each s As String In lbElements.CheckedItems : l.Add(s) : Next
            ' Names are joined in list order, so ticking A and C gives "A, C"; nothing ticked
            ' gives an empty string.
            Return String.Join(", ", l.ToArray())
        End Get
    End Property

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butOK.Click
        ' DialogResult is set before the drop-down closes; it is what tells OK from Cancel, since
        ' Elements can be read either way.
        Me.DialogResult = DialogResult.OK
        m_service.CloseDropDown()
    End Sub

    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butCancel.Click
        Me.DialogResult = DialogResult.Cancel
        m_service.CloseDropDown()
    End Sub
End Class
