''' <summary>
''' Picks an anchor for LMTabBranch: a page of the project, then one of its objects, given back in
''' AnchorName as "page#ANCHOR_name", or "#ANCHOR_name" on the page being edited.
''' </summary>
Public Class FormAnchorPageChooser
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The edited document's kernel. Other pages are read through separate kernels, so this one is
    ''' only queried.
    ''' </summary>
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_anchor As String = ""
    Private m_ResMan As New System.Resources.ResourceManager("MellaRex.strings", GetType(FormAnchorPageChooser).Assembly)

    Friend WithEvents UcPageSelection1 As UCPageSelection
    Friend WithEvents ListBoxAnchors As System.Windows.Forms.ListBox
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button

    Public Sub New(ByVal kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()
        InitializeComponent()
        m_kernel = kern
        ' Init must run before PageName is set. The page being edited is preselected and its
        ' anchors are listed at once.
        Me.UcPageSelection1.Init(m_kernel)
        Me.UcPageSelection1.PageName = m_kernel.GetCurrentPageFilename()
        FillAnchors()
    End Sub

    Private Sub InitializeComponent()
        Me.UcPageSelection1 = New UCPageSelection
        Me.ListBoxAnchors = New System.Windows.Forms.ListBox
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        Me.UcPageSelection1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UcPageSelection1.Name = "UcPageSelection1"
        Me.UcPageSelection1.Size = New System.Drawing.Size(452, 260)
        Me.UcPageSelection1.TabIndex = 0
        Me.ListBoxAnchors.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBoxAnchors.IntegralHeight = False
        Me.ListBoxAnchors.Name = "ListBoxAnchors"
        Me.ListBoxAnchors.TabIndex = 1
        Me.butOK.Location = New System.Drawing.Point(288, 8)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 0
        Me.butOK.Text = "OK"
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butCancel.Location = New System.Drawing.Point(369, 8)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 1
        Me.butCancel.Text = "Cancel"
        Me.PanelBottom.Controls.Add(Me.butOK)
        Me.PanelBottom.Controls.Add(Me.butCancel)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(452, 40)
        Me.PanelBottom.TabIndex = 2
        Me.AcceptButton = Me.butOK
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(452, 420)
        Me.Controls.Add(Me.ListBoxAnchors)
        Me.Controls.Add(Me.UcPageSelection1)
        Me.Controls.Add(Me.PanelBottom)
        Me.MinimizeBox = False
        Me.Name = "FormAnchorPageChooser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Anchor"
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Setting it selects the page and the anchor it names; without a page part the page being
    ''' edited is meant.
    ''' </summary>
    Public Property AnchorName() As String
        Get
            Return m_anchor
        End Get
        Set(ByVal Value As String)
            m_anchor = If(Value, "")
            ' A page part exists only when the marker starts after index 0. For example,
            ' "a.htm#ANCHOR_Img1" gives poz 5, page "a.htm" and item "Img1", while "#ANCHOR_Img1"
            ' keeps the current page. Eight is the marker's length.
            Dim poz As Integer = m_anchor.IndexOf("#ANCHOR_")
            If poz > 0 Then Me.UcPageSelection1.PageName = m_anchor.Substring(0, poz)
            ' The list is refilled for the newly set page before the anchor is selected in it.
            ' When no marker is found, nothing is selected.
            FillAnchors()
            If poz >= 0 Then Me.ListBoxAnchors.SelectedItem = m_anchor.Substring(poz + 8)
        End Set
    End Property

    Private Function IsCurrentPage(ByVal page As String) As Boolean
        Dim cur As String = m_kernel.GetCurrentPageFilename()
        ' An empty page stands for the page being edited. Full paths are compared ignoring case,
        ' so relative and absolute spellings of one file match.
        If page = "" Then Return True
        If cur = "" Then Return False
        Return String.Equals(System.IO.Path.GetFullPath(page), System.IO.Path.GetFullPath(cur), StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Lists the objects of the selected page: those of the page being edited from the kernel, those
    ''' of another page from a kernel that loads its file. Index 0 of the list is the page itself.
    ''' </summary>
    Private Sub FillAnchors()
        Dim page As String = Me.UcPageSelection1.PageName
        Dim names As Object = Nothing
        Me.ListBoxAnchors.Items.Clear()
        Try
            If IsCurrentPage(page) Then
                m_kernel.GetListObjectName(names)
            Else
                ' A fresh kernel with the same ScnPath loads the other page, so the edited kernel
                ' is never asked to load it.
                Dim k As New LMHypKernelWrp6.CLMKernel
                k.ScnPath = m_kernel.ScnPath
                k.LoadPage(page)
                k.GetListObjectName(names)
            End If
        Catch
            ' a page that cannot be read has no anchors
        End Try
        If names Is Nothing Then Exit Sub
        ' The loop starts at 1 to skip index 0, the page entry.
        For i As Integer = 1 To UBound(names)
            Me.ListBoxAnchors.Items.Add(names(i))
        Next
    End Sub

    Private Sub UcPageSelection1_SelectionChanged() Handles UcPageSelection1.SelectionChanged
        FillAnchors()
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        If Me.ListBoxAnchors.SelectedIndex < 0 Then
            MsgBox(m_ResMan.GetString("RES_MUST_SINGLE_SEL"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        Dim page As String = Me.UcPageSelection1.PageName
        ' The page part is dropped for the current page. For example, "b.htm" and "Txt" give
        ' "b.htm#ANCHOR_Txt", while the current page gives "#ANCHOR_Txt".
        m_anchor = If(IsCurrentPage(page), "", page) & "#ANCHOR_" & CStr(Me.ListBoxAnchors.SelectedItem)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListBoxAnchors_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxAnchors.DoubleClick
        ' A double-click goes through the same selection check as OK.
        butOK_Click(Nothing, Nothing)
    End Sub

End Class
