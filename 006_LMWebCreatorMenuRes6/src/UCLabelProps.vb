''' <summary>
''' User control that edits the label settings of a menu properties object: text position, text
''' style and horizontal and vertical offsets. Init must run first; it keeps the properties and
''' kernel objects, copies the current values into the controls, and shows the offset fields only
''' when asked. After that, each control's change handler writes its value straight back into the
''' same properties object. The font button instead hands a label read from those properties to
''' ChooseFont, along with the kernel, this control's window handle and both language strings.
''' </summary>
Public Class UCLabelProps
    Inherits System.Windows.Forms.UserControl
    Private ResMan As Resources.ResourceManager = _
    New Resources.ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)
    Public lang As String
    Public slang As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private m_mnuProps As LMHypMenuWRP6.CLMMenuProps
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Style codes as stored in the properties' Style; Init maps each to one radio button, and each
    ''' radio's handler writes its code back.
    ''' </summary>
    Private Const TS_ENGRAVED As Integer = 0
    Private Const TS_NONE As Integer = 1
    Private Const TS_EMBOSSED As Integer = 2

    Public Sub Init(ByRef prop As LMHypMenuWRP6.CLMMenuProps, ByRef kern As LMHypKernelWrp6.CLMKernel, _
                ByVal showOffset As Boolean, ByVal lng As String, ByVal slng As String)
        m_mnuProps = prop
        m_kernel = kern
        lang = lng
        slang = slng
        tpPosition.Position = m_mnuProps.Position
        ' No Case Else: a style outside these three leaves the radios as the designer set them.
        Select Case m_mnuProps.Style
            Case TS_NONE
                radNone.Checked = True
            Case TS_ENGRAVED
                radEngraved.Checked = True
            Case TS_EMBOSSED
                radEmbossed.Checked = True
        End Select
        txtHorz.Text = CStr(m_mnuProps.OffsetX)
        txtVert.Text = CStr(m_mnuProps.OffsetY)

        ' The offset controls are only made visible here, never hidden, so without showOffset they
        ' keep their designer visibility.
        If showOffset Then
            lblOffset.Visible = True
            txtHorz.Visible = True
            lblHorz.Visible = True
            txtVert.Visible = True
            lblVert.Visible = True
        End If

    End Sub
    Private Sub butFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFont.Click
        Dim label As New LMHypMenuWRP6.CLMLabel
        m_mnuProps.GetLabel(label)
        ' GetLabel fills a new label object, and that label is what ChooseFont receives.
        ChooseFont(m_kernel, Me.Handle, lang, slang, label)
    End Sub

    Private Sub tpPosition_PositionChanged() Handles tpPosition.PositionChanged
        ' Guard for change events that fire before Init has supplied the properties object.
        If m_mnuProps Is Nothing Then Return
        m_mnuProps.Position = tpPosition.Position
    End Sub

    Private Sub radEngraved_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEngraved.CheckedChanged
        If m_mnuProps Is Nothing Then Return
        m_mnuProps.Style = TS_ENGRAVED

    End Sub

    Private Sub radNone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radNone.CheckedChanged
        If m_mnuProps Is Nothing Then Return
        m_mnuProps.Style = TS_NONE

    End Sub

    Private Sub radEmbossed_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEmbossed.CheckedChanged
        If m_mnuProps Is Nothing Then Return
        m_mnuProps.Style = TS_EMBOSSED

    End Sub

    Private Sub txtHorz_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHorz.TextChanged
        Try
            ' Text that does not convert to Integer, such as empty or non-numeric text, is ignored
            ' and OffsetX keeps its last value.
            m_mnuProps.OffsetX = CType(txtHorz.Text, Integer)
        Catch
        End Try
    End Sub

    Private Sub txtVert_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVert.TextChanged
        Try
            m_mnuProps.OffsetY = CType(txtVert.Text, Integer)
        Catch
        End Try

    End Sub


End Class
