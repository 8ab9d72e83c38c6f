' Measures a folder tree and estimates how long it would take to download at a fixed 256 KB per
' second, listing every file with its own size and time. SetPath is the entry point: it calls
' SizePath, which walks the folder recursively, adds one list row per file as it goes, and returns
' the total byte count. SetPath then turns that total into the summary labels. Closing only hides
' the form, and help goes through the kernel passed to the constructor.
Imports System.Windows.Forms

Imports LMHypKernelWrp6
Imports System.IO

Public Class FormDownloadTime

    Public Sub New(ByVal kern As CLMKernel)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        m_kernel = kern

    End Sub

    Private fitmp As New FileInfo(Application.ExecutablePath)
    Private m_kernel As LMHypKernelWrp6.CLMKernel

    ''' <summary>
    ''' Unit words such as KB and seconds come from the GalraRen.strings resources in this assembly,
    ''' so labels follow the current UI culture.
    ''' </summary>
    Public m_ResMan As New System.Resources.ResourceManager("GalraRen.strings", Me.GetType().Assembly)

    Private Sub ButClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButClose.Click
        ' Hide keeps the form instance and its filled list for later reuse.
        Me.Hide()
    End Sub

    Public Sub SetPath(ByVal path As String)

        Dim nbbytes As Long = SizePath(path, path)

        ' Math.Ceiling rounds any part kilobyte up, so 1100 bytes shows 2 KB. An empty
        ' folder gives 0.
        lblPageSize.Text = CStr(CLng(Math.Ceiling(nbbytes / 1024))) & " " & m_ResMan.GetString("RES_KB")

        Dim temps As Single
        Dim HighSpeed As Long
        ' ~ 256Ko/s
        HighSpeed = 256 * 1024
        ' In fact we work in byte/S units

        temps = CSng(nbbytes) / CSng(HighSpeed)

        ' Format may write a comma decimal separator under some cultures, so Replace forces a dot.
        ' For example, 1048576 bytes divided by 262144 gives 4.000 seconds.
        lblHighSpeed.Text = Replace(Format(temps, "0.000"), ",", ".") & " " & m_ResMan.GetString("RES_SECS")

    End Sub

    Private Function FormatTime(ByVal nbSecs As Long) As String
        Dim hours, minutes, seconds As Long
        DistributeSeconds(CInt(nbSecs), hours, minutes, seconds)

        Return hours & " " & m_ResMan.GetString("RES_HOURS") & " " & minutes & " " & m_ResMan.GetString("RES_MINUTES") & " " & seconds & " " & m_ResMan.GetString("RES_SECONDS")
    End Function

    Private Sub DistributeSeconds(ByVal nbSeconds As Integer, ByRef hours As Integer, ByRef minutes As Integer, ByRef seconds As Integer)
        ' Integer division rounds down, so 3599 seconds gives 0 hours, 59
        ' minutes and 59 seconds.
        hours = nbSeconds \ 3600
        ' Worked example: 3725 seconds gives 1 hour, then (3725 - 3600) \ 60 = 2 minutes, then 5
        ' seconds remain.
        minutes = (nbSeconds - (hours * 3600)) \ 60
        seconds = nbSeconds - (hours * 3600) - (minutes * 60)
        If hours < 0 Then hours = 0
        If minutes < 0 Then minutes = 0
        If seconds < 0 Then seconds = 0

        If hours > 59 Then hours = -1
        If minutes > 59 Then minutes = 59
        If seconds > 59 Then seconds = 59
    End Sub

    ''' <summary>
    ''' The walk is depth first: it counts this folder's files before adding each subfolder's total.
    ''' Rows are appended to ListView1 and never cleared here, so a second SetPath call adds to the
    ''' earlier rows.
    ''' </summary>
    Public Function SizePath(ByVal path As String, ByVal rootpath As String) As Long
        Dim nb As Long = 0
        Dim dit As New DirectoryInfo(path)
        Dim dif As FileInfo
        Dim dif2 As DirectoryInfo
        Dim dis As FileInfo()
        Dim dlis As DirectoryInfo()


        ' get nb byte in path
        dis = dit.GetFiles

        For Each dif In dis
            nb += dif.Length

            Dim itm As ListViewItem
            itm = ListView1.Items.Add(dif.Name)
            itm.SubItems.Add(CStr(CLng(Math.Ceiling(dif.Length / 1024))) & " " & m_ResMan.GetString("RES_KB"))
            Dim ds As Single
            Dim hspeed As Long
            hspeed = 256 * 1024 ' 256 kb/S is the highspeed access
            ds = CSng(dif.Length) / CSng(hspeed)
            itm.SubItems.Add(Replace(Format(ds, "0.000"), ",", ".") & " " & m_ResMan.GetString("RES_SECS"))
        Next

        dlis = dit.GetDirectories()
        For Each dif2 In dlis
            ' get recursively nb byte
            nb += SizePath(dif2.FullName, rootpath)

        Next

        Return nb
    End Function

    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(53)   'RES_HELPID_DLG_DOWNLOADTIME
    End Sub

    ''' <summary>
    ''' Escape and Enter both hide the dialog before default button handling runs, and any other key
    ''' goes to the base class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If (keyData = Keys.Escape) Then
            ButClose_Click(Nothing, Nothing)
            Return True
        End If
        If (keyData = Keys.Enter) Then
            ButClose_Click(Nothing, Nothing)
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub FormDownloadTime_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from being passed on after the kernel help is shown.
        hlpevent.Handled = True
    End Sub
End Class
