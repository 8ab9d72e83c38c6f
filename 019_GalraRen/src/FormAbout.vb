''' <summary>
''' About dialog that shows the licence holder, serial number, version, service pack and trial days,
''' and lets a limited licence be registered or bought. The constructor loads the general string
''' resources plus a second resource set chosen by g_isPro, and sets up the picture, product name
''' and title. The caller must assign m_licence (and m_Version, m_ServicePack, m_kernel) before the
''' form is first activated, because OnActivated fills the labels from them only once. Registering
''' opens FormRegister and refills on OK. Link labels and the buy button all open their targets
''' through FireLink.
''' </summary>
Public Class FormAbout

    Public m_licence As LMHypAppWRP6.CLMLicence
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Public m_Version As String
    Public m_ServicePack As String
    ''' <summary>
    ''' Set on the first activation that has a licence, so FillAbout runs only once per dialog.
    ''' </summary>
    Dim m_initialise As Boolean = False
    Public m_ResMan As System.Resources.ResourceManager
    Public m_ResMan2 As System.Resources.ResourceManager
    ''' <summary>
    ''' Owned copy of the splash bitmap, released in FormAbout_Disposed.
    ''' </summary>
    Private m_smallScreen As Image

    Public Sub New()
        MyBase.New()

        m_ResMan = New System.Resources.ResourceManager("GalraRen.strings", MyBase.GetType().Assembly)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        If g_isPro Then
            m_ResMan2 = New System.Resources.ResourceManager("GalraRen.webcreatorpro", MyBase.GetType().Assembly)
        Else
            m_ResMan2 = New System.Resources.ResourceManager("GalraRen.webcreator", MyBase.GetType().Assembly)
        End If

        ' Keeps everything up to and including the last path separator, which is the executable's
        ' folder. If the bitmap is missing, Image.FromFile throws and construction fails.
        Dim posleft As Integer = InStrRev(Application.ExecutablePath, IO.Path.DirectorySeparatorChar)
        Using img As Image = Image.FromFile(Mid(Application.ExecutablePath, 1, posleft) & "SmallScreen.bmp")
            ' Copying into a new Bitmap lets the Using block dispose the loaded image, so the file
            ' is not kept locked while the dialog is open.
            m_smallScreen = New Bitmap(img)
        End Using
        PictureBox1.Image = m_smallScreen
        Label1.Text = m_ResMan2.GetString("RES_APPNAME")

        ' Takes the menu caption, puts the product name in place of %PRODUCTNAME% and strips the &
        ' mnemonic markers, so "&About %PRODUCTNAME%" becomes "About " plus the name.
        Me.Text = Replace(Replace(m_ResMan.GetString("RES_MENU_HELP_ABOUT"), "%PRODUCTNAME%", m_ResMan2.GetString("RES_APPNAME")), "&", "")

    End Sub

    Private Sub FireLink(ByVal link As String)
        ' Any text containing "@" is taken as an email address and gets a mailto: prefix.
        If link.IndexOf("@") <> -1 Then
            MellaRex.Util.StartAddress("mailto:" & link)
        Else
            MellaRex.Util.StartAddress(link)
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        FireLink(LinkLabel1.Text)
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        FireLink(LinkLabel2.Text)
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        FireLink(LinkLabel3.Text)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        FireLink(LinkLabel4.Text)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        FireLink(LinkLabel5.Text)
    End Sub

    Private Sub ButRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRegister.Click
        Dim aForm As New FormRegister
        aForm.m_kernel = m_kernel
        aForm.m_licence = m_licence
        aForm.TextName.Text = LabelLicenseName.Text
        aForm.TextCIE.Text = LabelLicenseCIE.Text
        ' Splits the shown serial by fixed 1-based positions, assuming separators at characters 5
        ' and 10: "ABCD-EFGH-IJ" gives "ABCD", "EFGH" and "IJ". A shorter serial yields short or
        ' empty parts.
        aForm.TextSERIALNO1.Text = Mid(LabelSerialNumber.Text, 1, 4)
        aForm.TextSERIALNO2.Text = Mid(LabelSerialNumber.Text, 6, 4)
        aForm.TextSERIALNO3.Text = Mid(LabelSerialNumber.Text, 11, 2)
        aForm.BatchMin = m_licence.GetBatchMin()
        aForm.BatchMax = m_licence.GetBatchMax()

        If aForm.ShowDialog(Me) = DialogResult.OK Then
            ' After a successful registration the labels and panels are refreshed from the
            ' licence.
            FillAbout()
        End If

        aForm = Nothing
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Me.Close()
    End Sub

    Private Sub FormAbout_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        If m_smallScreen IsNot Nothing Then m_smallScreen.Dispose()
    End Sub

    Private Sub ButBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBuyNow.Click
        Dim link As String = m_ResMan2.GetString("RES_BUYNOW")
        Dim pos = InStr(1, link, "dalsatix.com")
        ' The batch number is appended as a query only when the link points at one specific
        ' domain; other links open unchanged.
        If pos > 0 Then link = link & "?batch=" & m_licence.GetBatchNumber
        FireLink(link)
    End Sub

    Private Sub FillAbout()
        LabelLicenseName.Text = m_licence.GetLicenceeName()
        LabelLicenseCIE.Text = m_licence.GetLicenceeCompany()
        LabelSerialNumber.Text = m_licence.GetSerialNumber()
        LabelVersion.Text = m_Version
        LabelSP.Text = m_ServicePack
        Dim str As String
        ' "XX" in the designer text is a placeholder replaced by the value from the licence.
        str = LabelTimeLeft.Text.Replace("XX", m_licence.GetDaysLeft)
        LabelTimeLeft.Text = str
        str = LabelTimeBomb.Text.Replace("XX", m_licence.GetTimeBoumb())
        LabelTimeBomb.Text = str
        ' A value of 1 shows the demo layout with the register and buy buttons. Any other value
        ' shows the registered layout.
        If m_licence.IsLimited = 1 Then

            LabelLicensedTo.Hide()
            PanelRegisted.Hide()
            ButRegister.Show()
            ButBuyNow.Show()
            PanelDemo.Show()
        Else
            LabelLicensedTo.Show()
            PanelRegisted.Show()
            ButRegister.Hide()
            ButBuyNow.Hide()
            PanelDemo.Hide()
        End If

    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Returning before the flag is set lets a later activation fill the form once m_licence
        ' has been assigned.
        If Me.m_licence Is Nothing Then Return
        If m_initialise Then Return
        m_initialise = True

        FillAbout()
        PictureBox2.Image = ImageList1.Images(0)
    End Sub
    Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
        ' Escape closes with Cancel, and Enter acts like the OK button. Returning True stops the
        ' base class from also handling the key.
        If keyData = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            ButOk_Click(Nothing, Nothing)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function
End Class
