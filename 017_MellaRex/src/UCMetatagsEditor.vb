''' <summary>
''' Edits text in a drop-down hosted by a Windows Forms editor service, exposing the text box's
''' content and back color as properties. OK and Cancel set DialogResult and close the drop-down,
''' while the generator button opens a modal FormMetaGenerator sharing this control's kernel and
''' copies its output back.
''' </summary>
Public Class UCMetatagsEditor

    Public m_kernel As LMHypKernelWrp6.CLMKernel

    ''' <summary>
    ''' Must be assigned before either button is clicked, since both handlers call CloseDropDown on
    ''' it.
    ''' </summary>
    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub 'New

#Region "PropertyEditor Code Generated"
    Public Property EditText() As String
        Get
            Return Txt.Text
        End Get
        Set(ByVal Value As String)
            Txt.Text = Value
        End Set
    End Property

    Public Property TxtBackColor() As System.Drawing.Color
        Get
            Return Txt.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            Txt.BackColor = Value
        End Set
    End Property
#End Region

#Region "Event Handlers"

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        m_service.CloseDropDown()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        m_service.CloseDropDown()
    End Sub


    Private Sub ButMetaGenerator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButMetaGenerator.Click
        Dim Dialog As New FormMetaGenerator
        Dialog.m_kernel = Me.m_kernel
        Call Dialog.ShowDialog(Me)
        ' Generated text replaces the box's contents rather than appending; if the dialog is
        ' cancelled, the existing text stays.
        If Dialog.blnOkPressed = True Then
            Txt.Text = Dialog.generatedtexte
        End If
        ' A form shown with ShowDialog is not disposed on close, so it is freed here after its
        ' result is read.
        Dialog.Dispose()

    End Sub
#End Region

End Class
