' Shows a pipette tip dialog whose checkbox mirrors a don't-show flag kept under the current
' user's registry key, built from the kernel's base path plus "Environnement"; loading reads the
' flag, and each checkbox change writes it.
Imports Microsoft.Win32

Public Class FormDYK_Pipette
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Supplies the registry base path through GetRegKeyBase; it is set in the constructor.
    ''' </summary>
    Dim m_kernel As LMHypKernelWrp6.CLMKernel
    Public Sub New(ByRef kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()
        m_kernel = kern

    End Sub


    Public Property DontShow() As Boolean
        Get
            ' If the key is missing, GetValue fails; the error is skipped, i stays 0, and False is
            ' returned.
            On Error Resume Next
            Dim regKey As RegistryKey
            Dim sBase As String
            m_kernel.GetRegKeyBase(sBase)
            sBase = sBase & "Environnement"
            regKey = Registry.CurrentUser.OpenSubKey(sBase, False)
            Dim i As Integer = regKey.GetValue("NePasAfficherSaviezVousPipette")
            regKey.Close()
            ' Any nonzero stored value reads as True.
            If i = 0 Then
                Return False
            Else
                Return True
            End If
        End Get
        Set(ByVal Value As Boolean)
            ' If the key cannot be opened, SetValue fails silently and nothing is stored.
            On Error Resume Next
            Dim regKey As RegistryKey
            Dim sbase1 As String
            m_kernel.GetRegKeyBase(sbase1)
            sbase1 = sbase1 & "Environnement"
            regKey = Registry.CurrentUser.OpenSubKey(sbase1, True)
            If Value Then
                regKey.SetValue("NePasAfficherSaviezVousPipette", 1)
            Else
                regKey.SetValue("NePasAfficherSaviezVousPipette", 0)
            End If
            regKey.Close()
        End Set
    End Property

    Private Sub FormDYK_Pipette_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.PictureBox1.Image = Me.ImageList1.Images(0)
        ' Setting Checked raises CheckedChanged, which writes the same value back.
        chkDontShow.Checked = DontShow
    End Sub

    Private Sub chkDontShow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDontShow.CheckedChanged
        DontShow = chkDontShow.Checked
    End Sub

End Class
