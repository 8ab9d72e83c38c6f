Imports LMHypKernelWrp6
Imports LMHypEStatWRP6
Imports MellaRex
Imports System.ComponentModel

''' <summary>
''' FormEStat : Form d'options pour l'objet Estat
''' </summary>
Partial Class FormEStat
    Inherits System.Windows.Forms.Form

    Const WM_SETREDRAW = 11

    ''' <summary>m_estat : Objet EStat pour lequel le formulaire d'options va être affiché</summary>
    Public m_estat As CLMEStat
    ''' <summary>m_kernel : unité centrale Hyperbase COM6</summary>
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>Titre du formulaire d'options</summary>
    Private m_title As String
    ''' <summary>langue du formulaire : deux lettres en majuscule ("EN" ou "FR") </summary>
    Public lang As String
    ''' <summary>sous-langue du formulaire : deux lettres en majuscule ("US" ou "UK") </summary>
    Public slang As String

    Private m_blnInitDone As Boolean = False
    Private OpenFile As MellaRex.ClassOpenFile = New MellaRex.ClassOpenFile
    Dim ResMan As New System.Resources.ResourceManager("LMWebCreatorEStatRes6.strings", Me.GetType.Assembly)

    Public m_EStatList As New Collection

    ''' <summary>
    ''' Constructeur sans argument
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Constructeur avec argument
    ''' Nécessaire pour initialiser le formulaire dans la langue choisie
    ''' </summary>
    ''' <param name="lang">langue du formulaire (2 lettres) EN/FR</param>
    Public Sub New(ByVal lang As String)
        MyBase.New()
        'Cet appel est requis par le Concepteur Windows Form.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        InitializeComponent()

        ' syncronize form title with tabgeneral object name
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf Me.SetTitle
    End Sub

    ''' <summary>ButOk_Click : Traitement du clic sur le bouton ButOk du formulaire d'options Objet Estat</summary>
    ''' <param name="sender">source de l'évènement</param>
    ''' <param name="e">argument de l'évènement</param>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        If ComboSerialNumber.Text = "" Or TextPageName.Text = "" Or TextSectionName.Text = "" Then
            MsgBox(ResMan.GetString("EMPTY_FIELD"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        SaveSetting("DALSATIX-EStat", "Profiles", "last", ComboSerialNumber.Text)
        m_estat.SerialNumber = ComboSerialNumber.Text
        m_estat.PageName = TextPageName.Text
        m_estat.SectionName = TextSectionName.Text
        ' retour au dialog appelant
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub


    ''' <summary>OnActivated : on intialise le formulaire quand il est activé</summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)

        If m_blnInitDone Then Exit Sub
        m_title = Me.Text
        SetTitle()
        m_estat.GetKernel(m_kernel)
        ' set kernel for opening new doc through the supplied classopenfile
        OpenFile.m_kernel = m_kernel
        FillGeneralTab()
        FillEStatTab()
        m_blnInitDone = True
    End Sub

    ''' <summary>
    ''' FillGeneralTab : configure l'onglet General du dialog options objet Estat
    ''' </summary>
    Private Sub FillGeneralTab()
        Dim w As Integer ' largeur de l'objet
        Dim h As Integer ' hauteur de l'objet
        Dim x As Long  ' position gauche de l'objet / bord de page (en points)
        Dim y As Long  ' position haut de l'objet / bord de page (en points)

        m_estat.GetDefaultWH(w, h)
        m_kernel.GetDefaultPosition(x, y, w, h)

        LmTabGeneral1.SetDefaultSizeAndPos(x, y, w, h)
        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_estat, "eStat")
        LmTabGeneral1.ModifyAspectForCounter()
        LmTabGeneral1.DisableSizeable()
        LmTabGeneral1.DisableInitialyVisible()
    End Sub

    ''' <summary>
    ''' FillEStatTab : configure l'onglet EStat du dialog options objet Estat
    ''' </summary>
    Private Sub FillEStatTab()
        Dim i As Integer
        Dim Profile As Estat
        Dim LastSerial As String
        Dim LastSerialNb As Object

        LastSerial = LoadEstatListFromRegistry()
        For i = 1 To m_EStatList.Count
            Profile = m_EStatList(i)
            ComboSerialNumber.Items.Add(Profile.SerialNumber)
        Next
        LastSerialNb = ComboSerialNumber.FindStringExact(m_estat.SerialNumber)
        If LastSerialNb >= 0 Then
            ComboSerialNumber.SelectedIndex = LastSerialNb
        End If
        TextPageName.Text = m_estat.PageName
        TextSectionName.Text = m_estat.SectionName
    End Sub
    Private Sub SaveEstatListToRegistry()
        Dim i As Integer
        Dim Profile As Estat
        On Error Resume Next
        DeleteSetting("DALSATIX-EStat", "Profiles")
        On Error GoTo 0
        SaveSetting("DALSATIX-EStat", "Profiles", "count", CStr(m_EStatList.Count))
        For i = 1 To m_EStatList.Count
            Profile = m_EStatList(i)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "SerialNumber", Profile.SerialNumber)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Login", Profile.Login)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Password", Profile.Password)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Email", Profile.Email)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "WebSite", Profile.WebSite)
        Next
    End Sub
    Public Function LoadEstatListFromRegistry()
        Dim i As Integer
        Dim Profile As Estat
        Dim nCount As Integer
        Dim LastSerialNb As String
        nCount = CInt(GetSetting("DALSATIX-Estat", "Profiles", "count", "0"))
        LastSerialNb = GetSetting("DALSATIX-Estat", "Profiles", "last", "")
        For i = 1 To nCount
            Profile = New Estat
            Profile.SerialNumber = GetSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "SerialNumber", "")
            Profile.Login = GetSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Login", "")
            Profile.Password = GetSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Password", "")
            Profile.Email = GetSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "Email", "")
            Profile.WebSite = GetSetting("DALSATIX-EStat", "Profiles\Profile" & CStr(i), "WebSite", "")
            m_EStatList.Add(Profile)
        Next
        Return LastSerialNb
    End Function

    Private Sub ButGetSerialNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGetSerialNumber.Click
        Dim frm As FormGetSerialNumber
        Dim Profile As Estat
        Dim LastSerialNb As Object
        frm = New FormGetSerialNumber
        frm.m_kernel = m_kernel
        frm.m_lang = lang & "-" & slang
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then
            Profile = New Estat
            Profile.SerialNumber = frm.TextSerialNumber.Text
            Profile.Login = frm.TextLogin.Text
            Profile.Password = frm.TextPassword.Text
            Profile.Email = frm.TextEmail.Text
            Profile.WebSite = frm.TextWebSite.Text
            m_EStatList.Add(Profile)
            SaveEstatListToRegistry()
            LastSerialNb = ComboSerialNumber.Items.Add(frm.TextSerialNumber.Text)
            ComboSerialNumber.SelectedIndex = LastSerialNb
        End If
        frm.Dispose()
    End Sub

    Private Sub ComboSerialNumber_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboSerialNumber.SelectedIndexChanged
        Dim Profile As Estat
        Dim i As Integer
        For i = 1 To m_EStatList.Count
            Profile = m_EStatList(i)
            If Profile.SerialNumber = ComboSerialNumber.Text Then
                TextLogin.Text = Profile.Login
                TextPassword.Text = Profile.Password
                TextEmail.Text = Profile.Email
                TextWebSite.Text = Profile.WebSite
                Exit Sub
            End If
        Next
    End Sub

    Private Sub ButAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButAbout.Click
        MellaRex.Util.StartAddress("http://www.vendor.example/estat/about.asp")
    End Sub

    Private Sub ButViewAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButViewAccount.Click
        MellaRex.Util.StartAddress("http://www.vendor.example/estat/account.asp")
    End Sub

    ''' <summary>SetTitle : Modifie le titre du formulaire en fonction du nouveau nom d'objet saisi dans l'onglet General</summary>
    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_estat.ObjectName & ")"
    End Sub

    ' HELPDLG - Gestion de l'aide
    ' ---------------------------
    Private Sub HelpDlg()
        Dim TabPage As System.Windows.Forms.TabPage
        TabPage = TabControl1.TabPages(TabControl1.SelectedIndex)
        If TabPage Is TabGeneral Then
            LmTabGeneral1.Help()
        Else
            m_kernel.Help(81)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormEStat_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ' PROCESSDIALOGKEY - On désactive Enter et Escape
    ' -----------------------------------------------
    ' Ceci est fait programmatiquement pour simuler 
    ' le clic sur le Default Button et Cancel Button 
    ' qui est désactivé lorsque les formulaires d'options
    ' Intellisketch Graph / Table / Text sont incorporés 
    ' dans les boîtes de dialogue qui les hébergent.
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' gestion de la touche Escape
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If
        ' gestion de la touche Enter
        If keyData = System.Windows.Forms.Keys.Enter Then
            ButOk_Click(Nothing, Nothing)
            Return True
        End If
        ' Call the base class
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub FormEStat_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' free handle
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf Me.SetTitle
    End Sub
End Class
