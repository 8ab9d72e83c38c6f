' Asks for a new palette name, joins it to the folder given at construction to form the palette's
' file path, and closes with OK only when the name is not empty and no file exists at that path.
' Enter and Escape run the same OK and Cancel handlers, and callers read Filename after OK.
Imports System.IO

Public Class FormPaletteName

    Private ResMan As Resources.ResourceManager = New Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)


    Public Sub New(ByVal palettePath As String)
        MyBase.New()
        InitializeComponent()
        m_palettePath = palettePath
    End Sub

    Dim m_palettePath As String


    Public ReadOnly Property Filename() As String
        Get
            Dim f As String
            ' The folder is joined to the name with no separator, so it must already end in one.
            ' For example, "C:\Pal\" and "warm" give "C:\Pal\warm.LMPAL".
            f = m_palettePath & txtPaletteName.Text
            ' The upper-case comparison keeps a typed "warm.lmpal" from getting a second
            ' extension.
            If Not f.ToUpper.EndsWith(".LMPAL") Then
                f &= ".LMPAL"
            End If
            Return f
        End Get
    End Property

#Region " Boutons "
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        If txtPaletteName.Text = "" Then
            MsgBox(ResMan.GetString("RES_PALETTE_NAME_EMPTY"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        Dim f As New FileInfo(Filename)
        ' An existing file is refused rather than overwritten, so the dialog stays open.
        If f.Exists Then
            MsgBox(ResMan.GetString("RES_PALETTE_ALREADY_EXISTS"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        DialogResult = DialogResult.OK
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Escape Then
            ButCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter Then
            ButOk.Focus()
            ButOk_Click(Nothing, Nothing)
            Return True
        End If

        ' Any other key gets the default dialog handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function



#End Region
End Class
