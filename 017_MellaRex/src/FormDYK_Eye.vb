''' <summary>
''' Shows an image with a checkbox whose state is kept as a per-user registry value, under the
''' kernel's base key with "Environnement" appended. On load the checkbox is set from DontShow, and
''' each later change to it is written back through DontShow.
''' </summary>
Public Class FormDYK_Eye

    Public Sub New(ByRef kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()
        m_kernel = kern

    End Sub
    ''' <summary>
    ''' Supplies the registry base path used by both accessors of DontShow.
    ''' </summary>
    Private m_kernel As LMHypKernelWrp6.CLMKernel

    Public Property DontShow() As Boolean

        Get
            ' Each failing step is skipped, so a missing key or value leaves iDontShow at 0 and
            ' the getter returns False.
            On Error Resume Next
            Dim RKey As Microsoft.Win32.RegistryKey
            Dim strKey As String
            Dim iDontShow As Integer = 0

            m_kernel.GetRegKeyBase(strKey)
            strKey &= "Environnement"
            RKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strKey, False)
            iDontShow = CInt(RKey.GetValue("NePasAfficherInfoOeil"))
            RKey.Close()
            ' Any nonzero stored value, such as 1 or 5, reads as True.
            If iDontShow = 0 Then
                Return False
            Else
                Return True
            End If
        End Get

        Set(ByVal value As Boolean)
            On Error Resume Next
            Dim RKey As Microsoft.Win32.RegistryKey
            Dim strKey As String

            m_kernel.GetRegKeyBase(strKey)
            strKey &= "Environnement"

            ' The key is opened writable; True stores 1 and False stores 0.
            RKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strKey, True)
            If value Then
                RKey.SetValue("NePasAfficherInfoOeil", 1)
            Else
                RKey.SetValue("NePasAfficherInfoOeil", 0)
            End If
            RKey.Close()
        End Set
    End Property

    Private Sub FormDYK_Eye_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PictureBox1.Image = Me.ImageList1.Images(0)
        ' When this changes the box, CheckedChanged fires and writes the same value back to the
        ' registry.
        chkDontShow.Checked = Me.DontShow
    End Sub

    Private Sub chkDontShow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDontShow.CheckedChanged
        Me.DontShow = chkDontShow.Checked
    End Sub
End Class
