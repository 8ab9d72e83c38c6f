''' <summary>
''' Drop-down editor that wraps the TextPos control for an IWindowsFormsEditorService. Position is
''' passed straight through to TextPos. A PositionChanged from TextPos closes the drop-down with OK,
''' and Escape closes it with Cancel. m_service must be set before either can happen.
''' </summary>
Public Class UCPositionEditor


    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub lmTextPosRaised_PositionChanged() Handles TextPos.PositionChanged
        Me.DialogResult = System.Windows.Forms.DialogResult.OK

        Me.m_service.CloseDropDown()
    End Sub
    Public Property Position() As Integer
        Get
            Position = Me.TextPos.Position
        End Get
        Set(ByVal Value As Integer)
            Me.TextPos.Position = Value
        End Set
    End Property

    Private Sub UCPositionEditor_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            m_service.CloseDropDown()
        End If
    End Sub

    Private Sub TextPos_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextPos.KeyDown
        ' Sends TextPos key presses to the same handler, so Escape works while TextPos has focus.
        UCPositionEditor_KeyDown(sender, e)
    End Sub
End Class
