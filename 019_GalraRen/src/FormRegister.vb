' Builds the registration form and prepares its country list. The constructor runs
' InitializeComponent first, picks one of two string resource sets depending on g_isPro, and then
' fills cboCountry from the specific cultures known to .NET. Each country's localized name goes
' into the combo box, and colCountries maps that name to the English name. The current culture's
' country is then preselected. The fields declared here, such as the licence and kernel handles,
' web request state, client ID and attempt counter, are shared with the rest of the partial class.
Option Strict Off
Option Explicit On
Imports LMHypKernelWrp6
Imports System.Runtime.InteropServices
Imports System.Resources
Imports System.Globalization
Imports System.Net
Imports LMHypKernelWrp6.LMHypKernel
Imports LMUtilCOM6.LMUtil

Partial Public Class FormRegister

    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Win32 call that returns the milliseconds elapsed since system start, as a 32-bit value.
    ''' </summary>
    Private Declare Function GetTickCount Lib "Kernel32" () As Integer

    Dim lmkey As LMUtilCOM6.CLMKey = New LMUtilCOM6.CLMKeyClass
    Public BatchMin As Long
    Public BatchMax As Long
    Public m_licence As LMHypAppWRP6.CLMLicence
    Public m_kernel As LMHypKernelWrp6.CLMKernel


    Public myRequest As System.Net.WebRequest = Nothing
    Public webResp As String = ""

    Public m_ResMan As New ResourceManager("GalraRen.strings", Me.GetType().Assembly)
    Public m_ResMan2 As ResourceManager
    Public colCountries As New Collection

    ''' <summary>
    ''' -1 is the starting value, before any client ID has been assigned.
    ''' </summary>
    Private m_IDClient As Integer = -1

    ''' <summary>
    ''' Counts attempts and starts at zero for each new form instance.
    ''' </summary>
    Dim g_attempts As Integer = 0

    '-----------------------------------------------------------------------------
    ' Summary  : Initialize Form
    '-----------------------------------------------------------------------------

    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        On Error Resume Next
        ' From here on, On Error Resume Next is in force, so any failing step in the constructor
        ' is skipped and the rest still runs.
        If g_isPro = True Then
            m_ResMan2 = New ResourceManager("GalraRen.webcreatorpro", Me.GetType().Assembly)
        Else
            m_ResMan2 = New ResourceManager("GalraRen.webcreator", Me.GetType().Assembly)
        End If


        'Initialize cbo country
        colCountries = New Collection

        Dim ci As CultureInfo
        ' Only specific cultures are listed, because neutral cultures such as plain "en" carry no
        ' country in their names.
        For Each ci In CultureInfo.GetCultures(CultureTypes.SpecificCultures)
            Dim l As String
            l = ci.DisplayName
            ' This takes the country out of the parentheses of a name such as "English (United
            ' States)": "(" is at 9, so Mid$ from 10 for 23-9-1=13 characters gives "United
            ' States".
            Dim n As Integer = InStr(l, "(")
            l = Mid$(l, n + 1, Len(l) - n - 1)
            n = InStr(l, "(")
            ' When the text still holds a "(", only what follows it is kept.
            If (n > 0) Then l = Mid$(l, n + 1, Len(l) - n)
            Dim ll As String
            ' The English name is parsed the same way, so it can serve as the value stored under
            ' the localized key.
            ll = ci.EnglishName
            n = InStr(ll, "(")
            ll = Mid$(ll, n + 1, Len(ll) - n - 1)
            n = InStr(ll, "(")
            If (n > 0) Then ll = Mid$(ll, n + 1, Len(ll) - n)

            Dim lll As Integer
            lll = cboCountry.FindStringExact(l)
            ' Many cultures share one country, for example several languages in one country.
            ' Adding a name only when the combo box lacks it keeps both lists free of duplicates
            ' and stops Collection.Add from failing on a repeated key.
            If lll < 0 Then
                cboCountry.Items.Add(l)
                colCountries.Add(ll, l)
            End If
        Next

        Dim s As String
        ' The current culture's name is parsed with the same steps, so the preselected text
        ' matches an entry in the list.
        s = CultureInfo.CurrentCulture.DisplayName
        Dim i As Integer = InStr(s, "(")
        s = Mid$(s, i + 1, Len(s) - i - 1)
        i = InStr(s, "(")
        If (i > 0) Then s = Mid$(s, i + 1, Len(s) - i)
        cboCountry.Text = s

        ' Under Option Strict Off, the masked Shift bit converts to True when Shift is held while
        ' the form is being built, and only then is txtBypass shown.
        If Control.ModifierKeys And Keys.Shift Then
            txtBypass.Visible = True
        End If

    End Sub

    'Form overrides dispose to clean up the component list.  
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, which is
        ' the usual Windows Forms pattern.
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer  
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer-created controls. WithEvents lets handlers in the rest of the class bind to them
    ''' with Handles clauses.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButOK As System.Windows.Forms.Button
    Friend WithEvents TextName As System.Windows.Forms.TextBox
    Friend WithEvents TextCIE As System.Windows.Forms.TextBox
    Friend WithEvents TextSERIALNO1 As System.Windows.Forms.TextBox
    Friend WithEvents TextSERIALNO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextSERIALNO3 As System.Windows.Forms.TextBox
    Friend WithEvents TextAKEY1 As System.Windows.Forms.TextBox
    Friend WithEvents TextAKEY2 As System.Windows.Forms.TextBox
    Friend WithEvents TextAKEY3 As System.Windows.Forms.TextBox
    Friend WithEvents ButBuyNow As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextEmail As System.Windows.Forms.TextBox
    Friend WithEvents TextFirstName As System.Windows.Forms.TextBox
    Friend WithEvents TextAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents TextAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents TextCity As System.Windows.Forms.TextBox
    Friend WithEvents TextState As System.Windows.Forms.TextBox
    Friend WithEvents TextZIP As System.Windows.Forms.TextBox
    Friend WithEvents cboCountry As System.Windows.Forms.ComboBox
    Friend WithEvents TextPhone As System.Windows.Forms.TextBox
    Friend WithEvents TextFax As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtBypass As System.Windows.Forms.TextBox

End Class
