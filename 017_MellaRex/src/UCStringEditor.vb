' Provides a small form that edits a string in a text box and is shown as a drop-down through a
' Windows Forms editor service. Callers load and read the text and set the box's background color
' through the two properties. Each button records its dialog result and then asks the service to
' close the drop-down.
Option Strict Off
Option Explicit On

Public Class UCStringEditor
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Must be assigned before either button is clicked, because both click handlers call
    ''' CloseDropDown on it without checking for Nothing.
    ''' </summary>
    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService

    Public Sub New()
        InitializeComponent()
    End Sub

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

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click

        ' The result is set before the drop-down closes so that the caller can tell OK from Cancel
        ' once the editor service returns.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        m_service.CloseDropDown()

    End Sub


    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        m_service.CloseDropDown()
    End Sub


End Class
