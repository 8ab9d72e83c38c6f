''' <summary>
''' Asks for a menu name, builds a file path from it under the folder given to the constructor, and
''' closes with OK only when the name is not empty and no file exists at that path. Callers read
''' Filename after an OK result. The Enter and Escape keys go through the same handlers as the
''' buttons.
''' </summary>
Public Class FormMenuName
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("MellaRex.strings", System.Reflection.Assembly.GetAssembly(Me.GetType()))
    Private m_menuPath As String

    Public ReadOnly Property Filename() As String
        Get
            ' The folder is joined to the name with no separator added, so menuPath must already
            ' end with one.
            Dim t As String = m_menuPath & txtMenuName.Text
            ' The extension check ignores case, so "lunch.mnu" is kept as it is, while "lunch"
            ' becomes "lunch.MNU".
            If Not t.ToUpper.EndsWith(".MNU") Then
                t &= ".MNU"
            End If

            Return t
        End Get
    End Property
    Public Sub New(ByVal menuPath As String)
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez le code d'initialisation après l'appel à InitializeComponent
        Me.m_menuPath = menuPath
    End Sub

    Private Sub ButOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButOk.Click
        If txtMenuName.Text = "" Then
            MsgBox(ResMan.GetString("RES_MENU_NAME_EMPTY"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        Dim fil As New IO.FileInfo(Filename)
        If fil.Exists Then
            MsgBox(ResMan.GetString("RES_MENU_ALREADY_EXISTS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' Setting DialogResult closes a modal form. The earlier Exit Sub calls leave the dialog
        ' open so the user can correct the name.
        Me.DialogResult = DialogResult.OK
    End Sub

    Private Sub ButCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                ButCancel_Click(Nothing, Nothing)
                Return True
            Case Keys.Enter
                ButOk.Focus()
                ' Enter runs the same checks as clicking OK, so the dialog stays open if the name
                ' is empty or the file already exists.
                ButOk_Click(Nothing, Nothing)
                Return True
            Case Else
                Return MyBase.ProcessDialogKey(keyData)
        End Select
    End Function
End Class
