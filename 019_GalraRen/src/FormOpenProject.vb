' Lets the user pick one or more projects (.lwc and .xsc files) from a projects folder and its
' direct subfolders, or delete them. On first activation the form reads the base folder from the
' kernel, then RefreshDlg rebuilds the project collection, a parallel thumbnail image list and the
' list view, in that order. The image list and list view rely on both being filled from m_projects
' in the same order. Window bounds and the thumbnail option go to the registry under the kernel's
' base key. A timer rescans when the number of subfolders changes, and the selected file names
' come back in Filenames after OK.
#Region "Imports"
Option Explicit On 

Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports System.IO
Imports LMUtilCOM6
Imports Microsoft.Win32
Imports LMWebCreatorProjectRes6
#End Region

Public Class FormOpenProject

    Public Sub New(ByVal kern As CLMKernel, ByVal lng As String, ByVal slng As String, ByVal colOpened As Collection)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        m_kernel = kern
        LoadWindowState()
        ' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
        ' until Load has restored them once more.
        m_loadingReg = True
        m_opened = colOpened
        lang = lng
        slang = slng
    End Sub

#Region " Typedefs"

    ''' <summary>
    ''' One found project: its display name, folder, full file path, and the thumbnail image path,
    ''' or "" when none is used.
    ''' </summary>
    Public Class CProject
        Public Name As String
        Public Path As String
        Public Filename As String
        Public Thumbnail As String
    End Class

#End Region

#Region " Members"

    ''' <summary>
    ''' Set once OnActivated has filled the dialog; it makes later activations skip setup and keeps
    ''' CheckedChanged from refreshing early.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Holds UBound of the last subfolder array, so it is the subfolder count minus one (-1 for
    ''' none); Timer1_Tick compares against it.
    ''' </summary>
    Private NbPrj As Integer
    Private m_kernel As CLMKernel
    ''' <summary>
    ''' One-based Collection of CProject, rebuilt by LoadProjects; its order fixes each item's image
    ''' index.
    ''' </summary>
    Public m_projects As New Collection
    Private apppath As String
    Private lmutil As CLMUtil = New CLMUtilClass()
    Public m_ResMan As New Resources.ResourceManager("GalraRen.strings", _
                                                      Me.GetType().Assembly)
    Private Const FILE_GIF As Integer = 2
    Private Const FILE_JFIF As Integer = 10
    Private m_baseDir As String
    Public lang As String
    Public slang As String

#End Region

#Region " Implementation"

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)

        ' Setup must wait for activation so that apppath and m_baseDir are set before any refresh.
        If m_blnInitDone Then Return

        Dim fi As New FileInfo(System.Windows.Forms.Application.ExecutablePath)
        ' Trailing backslash so "Lib\Materials\..." can be appended directly in BuildImageList.
        apppath = fi.Directory.FullName & "\"

        m_kernel.GetOpenFileInitialDirectory("Path_Projects", m_baseDir)

        ' Fill Dialog
        RefreshDlg()

        m_blnInitDone = True
    End Sub

    Private Sub RefreshDlg()
        LoadProjects()
        BuildImageList()
        UpdateListView()
    End Sub

    ''' <summary>
    ''' Adds one image per project in collection order, so image k-1 belongs to project k. A blank
    ''' or unreadable thumbnail falls back to notfound.bmp under the application folder.
    ''' </summary>
    Private Sub BuildImageList()
        Dim x As Object
        Dim b As System.Drawing.Bitmap  '' GDI+ Bitmap Image
        Dim prj As CProject

        ImageList.Images.Clear()
        For x = 1 To m_projects.Count
            prj = CType(m_projects(x), CProject)

            If (prj.Thumbnail = "") Then
                ' The bytes are read into memory first, so the file is not kept locked by the
                ' Bitmap.
                b = CType(System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath & "Lib\Materials\Projects\notfound.bmp"))), System.Drawing.Bitmap)
            Else
                Try
                    b = CType(System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(prj.Thumbnail))), System.Drawing.Bitmap)
                Catch e As Exception
                    b = CType(System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath & "Lib\Materials\Projects\notfound.bmp"))), System.Drawing.Bitmap)
                End Try

            End If

            ' A separate copy is added so b can be disposed at once.
            ImageList.Images.Add(b.GetThumbnailImage(b.Size.Width, b.Size.Height, Nothing, Nothing))

            b.Dispose()
            b = Nothing
        Next
    End Sub

    ''' <summary>
    ''' ImageIndex is i - 1 because the Collection is one-based and the ImageList is zero-based; it
    ''' holds only when BuildImageList ran on the same m_projects.
    ''' </summary>
    Private Sub UpdateListView()
        Dim m_projectitem As System.Windows.Forms.ListViewItem
        Dim i As Integer
        Dim prj As CProject

        ListView.Items.Clear()
        ListView.BeginUpdate()

        For i = 1 To m_projects.Count
            prj = CType(m_projects(i), CProject)
            m_projectitem = ListView.Items.Add(prj.Name)
            m_projectitem.Tag = prj
            m_projectitem.ImageIndex = i - 1
        Next

        ListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' For an .xsc file, returns the text after "FirstNode=" on the first line that holds it. For
    ''' any other file, returns the trimmed line that follows a line equal to "GENERAL {". Returns
    ''' "" when reading throws.
    ''' </summary>
    Private Function GetPageName(ByVal projectname As String) As String
        Dim f As Integer
        Dim str As String
        Dim k As Object
        Dim str2 As Object

        f = FreeFile()
        FileOpen(f, projectname, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)

        If (projectname.EndsWith(".xsc")) Then
            Try
                While Not EOF(f)
                    str = LineInput(f).Trim()
                    k = InStr(str, "FirstNode=")
                    If (k > 0) Then
                        ' FILE_JFIF is 10, the length of "FirstNode="; for "FirstNode=index.htm",
                        ' k is 1 and Mid from 11 yields "index.htm".
                        str2 = Mid(str, CInt(k + FILE_JFIF))
                        FileClose(f)
                        Return CType(str2, String)
                    End If
                End While
                FileClose(f)
            Catch e As Exception
                Return ""
            End Try
        Else
            Try
                While Not EOF(f)
                    str = LineInput(f).Trim()
                    If (str = "GENERAL {") Then
                        str = LineInput(f).Trim()
                        FileClose(f)
                        Return CType(str, String)
                    End If
                End While
                FileClose(f)
            Catch e As Exception
                Return ""
            End Try
        End If
    End Function

    ''' <summary>
    ''' Builds the thumbnail path from the project's main page: a main page ...\site\index.htm gives
    ''' ...\site\~tn_index.gif. Returns "" when thumbnails are off, no page is named, or the gif
    ''' does not exist.
    ''' </summary>
    Public Function GetThumbnail(ByVal prj As String) As String
        Dim main_page As String
        Dim fi As FileInfo
        Dim main_dir As Object
        Dim thumb_dir As String
        Dim b As String

        If Not chkShowThumbnail.Checked Then Return ""

        fi = New FileInfo(prj)
        main_dir = fi.DirectoryName

        main_page = GetPageName(prj)

        If (main_page = "") Then Return ""

        ' The page name read from the project file is combined with the project's folder, given
        ' with a trailing backslash.
        main_page = lmutil.FileToAbsolutePath(main_dir + "\", main_page)

        fi = New FileInfo(main_page)
        thumb_dir = fi.DirectoryName
        b = Mid(fi.Name, 1, Len(fi.Name) - Len(fi.Extension))
        thumb_dir = thumb_dir & "\~tn_" & b & ".gif"

        If System.IO.File.Exists(thumb_dir) Then Return thumb_dir
        Return ""
    End Function

    Public Sub AddProject(ByRef fi As FileInfo)
        Dim prj As New CProject
        prj.Filename = fi.FullName
        ' Drops the extension: "site.lwc" becomes "site".
        prj.Name = Mid(fi.Name, 1, fi.Name.Length - fi.Extension.Length)
        prj.Path = fi.DirectoryName
        prj.Thumbnail = GetThumbnail(fi.FullName)
        m_projects.Add(prj)
    End Sub

    Public Sub FindProjects(ByVal path As String)
        ' Any error, such as an unreadable folder, is skipped and the scan goes on; .lwc files are
        ' added before .xsc files.
        On Error Resume Next
        Dim sfile As String

        Dim flist As String() = System.IO.Directory.GetFiles(path, "*.lwc")
        For Each sfile In flist
            Dim fi As New FileInfo(sfile)
            AddProject(fi)
        Next

        flist = System.IO.Directory.GetFiles(path, "*.xsc")
        For Each sfile In flist
            Dim fi As New FileInfo(sfile)
            AddProject(fi)
        Next

    End Sub

    ''' <summary>
    ''' Scans the base folder and each folder directly below it, one level deep. If the base folder
    ''' is missing, it falls back to a folder under the user's documents named by the
    ''' RES_PROJECTDIRECTORY resource, creating it if needed.
    ''' </summary>
    Public Sub LoadProjects()

        Dim sdir As String

        While m_projects.Count <> 0
            ' Always removes index 1, because the remaining items shift down after each removal.
            m_projects.Remove(1)
        End While

        If (Not System.IO.Directory.Exists(m_baseDir)) Then
            m_baseDir = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & m_ResMan.GetString("RES_PROJECTDIRECTORY") & "\"

            If (Not System.IO.Directory.Exists(m_baseDir)) Then
                System.IO.Directory.CreateDirectory(m_baseDir)
            End If
        End If

        Dim sdirs As String() = System.IO.Directory.GetDirectories(m_baseDir)
        FindProjects(m_baseDir)
        For Each sdir In sdirs
            FindProjects(sdir)
        Next

        ' Remembered so Timer1_Tick can tell when subfolders are added or removed.
        NbPrj = UBound(sdirs)
    End Sub

    Public Filenames() As String

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Dim i As Integer
        Dim item As ListViewItem
        Dim prj As CProject

        ' With nothing selected this gives an empty array (upper bound -1).
        ReDim Filenames(ListView.SelectedIndices.Count - 1)

        For i = 0 To ListView.SelectedIndices.Count - 1
            item = ListView.Items(ListView.SelectedIndices.Item(i))
            prj = CType(item.Tag, CProject)
            Filenames(i) = prj.Filename
        Next

        ' Saved before Close while the form still has its current bounds.
        SaveWindowState()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListView_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView.DoubleClick
        butOK_Click(Nothing, Nothing)
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape and Enter go straight to the Cancel and OK handlers, so Enter also confirms when
        ' the list view has focus.
        If keyData = Keys.Escape Then
            butCancel_Click(Nothing, Nothing)
            Return True
        End If

        If keyData = Keys.Enter Then
            butOK_Click(Nothing, Nothing)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private m_opened As Collection

    Dim m_loadingReg As Boolean = False

    ''' <summary>
    ''' Does nothing while LoadWindowState is applying values, because setting Width and Height
    ''' raises SizeChanged, which calls here.
    ''' </summary>
    Public Function SaveWindowState()
        Dim regpath As String
        If Not m_kernel Is Nothing AndAlso Not m_loadingReg Then
            m_kernel.GetRegKeyBase(regpath)
            regpath = regpath & "Environnement\OpenProjects"

            Dim registry As Microsoft.Win32.RegistryKey
            registry = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(regpath, True)

            If registry Is Nothing Then
                registry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(regpath)
                If registry Is Nothing Then Exit Function
            End If

            registry.SetValue("WindowState", CInt(WindowState))

            ' Bounds are stored only in the normal state, so a maximized or minimized size never
            ' replaces the restored size.
            If WindowState = FormWindowState.Normal Then
                registry.SetValue("Width", Width)
                registry.SetValue("Height", Height)
                registry.SetValue("X", Location.X)
                registry.SetValue("Y", Location.Y)
            End If

            ' CInt(True) is -1 and CInt(False) is 0; CBool in LoadWindowState maps these back.
            registry.SetValue("ShowThumbnail", CInt(chkShowThumbnail.Checked))
        End If
    End Function

    ''' <summary>
    ''' Applies the stored bounds, state and thumbnail option. When the key is missing, it centres
    ''' the form on its parent, creates the key and keeps the current values as defaults.
    ''' </summary>
    Public Function LoadWindowState()
        Dim regpath As String

        If Not m_kernel Is Nothing Then
            m_loadingReg = True
            m_kernel.GetRegKeyBase(regpath)
            regpath = regpath & "Environnement\OpenProjects"

            Dim registry As Microsoft.Win32.RegistryKey
            registry = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(regpath, True)

            If registry Is Nothing Then
                StartPosition = FormStartPosition.CenterParent
                registry = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(regpath)
                If registry Is Nothing Then
                    m_loadingReg = False
                    Exit Function
                End If
            End If
            Width = CInt(registry.GetValue("Width", Width))
            Height = CInt(registry.GetValue("Height", Height))
            Location = New Point( _
                  CInt(registry.GetValue("X", Location.X)), _
                  CInt(registry.GetValue("Y", Location.Y)))

            WindowState = CInt(registry.GetValue("WindowState", FormWindowState.Normal))
            ' Setting Checked here raises CheckedChanged before setup, which m_blnInitDone guards
            ' against.
            chkShowThumbnail.Checked = CBool(registry.GetValue("ShowThumbnail", True))
            m_loadingReg = False
        End If
    End Function

    Private Sub FormOpenProject_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadWindowState()
    End Sub

    Private Sub FormOpenProject_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        SaveWindowState()
    End Sub

    ''' <summary>
    ''' Asks for a new base folder, remembers it through the kernel for the next opening, repaints
    ''' the path and rescans.
    ''' </summary>
    Private Sub butNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewFolder.Click
        If Not System.IO.Directory.Exists(m_baseDir) Then
            m_baseDir = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & m_ResMan.GetString("RES_PROJECTDIRECTORY") & "\"

            If Not System.IO.Directory.Exists(m_baseDir) Then
                System.IO.Directory.CreateDirectory(m_baseDir)
            End If
        End If

        Dim lmutil As CLMUtil = New CLMUtilClass()
        ' The picker gets the path without its trailing backslash; one is put back afterwards
        ' because later code appends names directly.
        Dim str As String = Mid(m_baseDir, 1, m_baseDir.Length - 1)
        Dim res As Integer = lmutil.SelectDirectoryStr(Me.Handle.ToInt32(), lang, slang, str)

        ' A result of 0 keeps the current folder unchanged.
        If (res = 0) Then Exit Sub
        If Not str.EndsWith("\") Then str = str & "\"

        m_baseDir = str
        m_kernel.SetOpenFileInitialDirectory("Path_Projects", m_baseDir)
        Panel2.Invalidate()
        RefreshDlg()

    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        Dim strFormat As New StringFormat

        strFormat.FormatFlags = StringFormatFlags.NoWrap
        ' EllipsisPath shortens a long path in its middle, so both the drive and the last folder
        ' stay visible.
        strFormat.Trimming = StringTrimming.EllipsisPath

        If Not System.IO.Directory.Exists(m_baseDir) Then
            m_baseDir = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & m_ResMan.GetString("RES_PROJECTDIRECTORY") & "\"

            If Not System.IO.Directory.Exists(m_baseDir) Then
                System.IO.Directory.CreateDirectory(m_baseDir)
            End If
        End If
        e.Graphics.DrawString(m_baseDir, Label3.Font, Brushes.Black, _
                 New RectangleF(-1, 2, Panel2.Width, _
                                    Panel2.Height), strFormat)
    End Sub

    Private Sub FormOpenProject_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stopped so no tick rescans folders after the form is gone.
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Polls the base folder and rebuilds the dialog only when its subfolder count changes. A count
    ''' going from 3 to 4 moves UBound from 2 to 3 and triggers a refresh.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If (m_kernel Is Nothing) Then Exit Sub

        If Not System.IO.Directory.Exists(m_baseDir) Then
            m_baseDir = System.Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\" & m_ResMan.GetString("RES_PROJECTDIRECTORY") & "\"

            If Not System.IO.Directory.Exists(m_baseDir) Then
                System.IO.Directory.CreateDirectory(m_baseDir)
            End If
        End If

        Dim sdirs As String() = System.IO.Directory.GetDirectories(m_baseDir)

        If NbPrj = UBound(sdirs) Then Exit Sub

        NbPrj = UBound(sdirs)

        RefreshDlg()
    End Sub

    Private Sub butDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelete.Click
        ' The guard covers calls made while the button is disabled because the selection is a
        ' project that is open.
        If Not butDelete.Enabled Then Exit Sub

        If (ListView.SelectedItems.Count = 0) Then Exit Sub
        If MsgBox(m_ResMan.GetString("RES_REMOVEPROJECTS"), MsgBoxStyle.YesNo, "") = MsgBoxResult.No Then Exit Sub
        Dim i As Integer
        Dim item As ListViewItem
        Dim prj As CProject
        ' Walks the selection from the end so removing an item does not shift the indices still to
        ' be visited.
        For i = ListView.SelectedIndices.Count - 1 To 0 Step -1
            item = ListView.Items(ListView.SelectedIndices.Item(i))
            prj = CType(item.Tag, CProject)

            ListView.Items.Remove(item)
            Dim di As New DirectoryInfo(prj.Path)
            ' Deltree removes only files created more than 48 hours ago, in the folder and all
            ' below it. It leaves the folders, and any file that fails to delete is skipped. A
            ' project in the projects' folder itself shares it with the others: only its own file
            ' goes, under the same rule.
            If di.FullName.TrimEnd("\"c, "/"c) = New DirectoryInfo(m_baseDir).FullName.TrimEnd("\"c, "/"c) Then
                If Now.Subtract(File.GetCreationTime(prj.Filename)).TotalHours > 48 Then
                    Try
                        File.Delete(prj.Filename)
                    Catch
                    End Try
                End If
            Else
                Deltree(di)
            End If
        Next
    End Sub

    Private Sub Deltree(ByVal startdir As DirectoryInfo)
        Dim fi As FileInfo
        Dim di As DirectoryInfo

        If Not startdir.Exists Then Exit Sub

        Dim files As FileInfo() = CType(startdir.GetFiles(), FileInfo())

        Dim ts As TimeSpan
        For Each fi In files
            ts = Now.Subtract(fi.CreationTime)
            If ts.TotalHours > 48 Then
                Try
                    fi.Delete()
                Catch
                End Try
            End If
        Next

        Dim dirs As DirectoryInfo() = CType(startdir.GetDirectories(), DirectoryInfo())
        For Each di In dirs
            Deltree(di)
        Next
    End Sub

    ''' <summary>
    ''' Delete is allowed only when no selected project's folder equals the folder of any path in
    ''' m_opened, compared case-insensitively.
    ''' </summary>
    Private Sub ListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView.SelectedIndexChanged
        If ListView.SelectedIndices.Count = 0 Then
            butDelete.Enabled = False
            Return
        End If

        Dim str As String
        Dim fi As FileInfo
        Dim item As ListViewItem
        Dim prj As CProject
        For Each item In ListView.SelectedItems
            For Each str In m_opened
                prj = CType(item.Tag, CProject)
                fi = New FileInfo(str)
                ' For example, an opened "c:\projects\site\index.htm" matches a project whose Path
                ' is "C:\Projects\Site".
                If UCase(fi.DirectoryName) = UCase(prj.Path) Then
                    butDelete.Enabled = False
                    Return
                End If
            Next
        Next
        butDelete.Enabled = True
    End Sub

    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCancel.Click
        SaveWindowState()
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub chbShowThumbnail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkShowThumbnail.CheckedChanged
        ' Ignores the change LoadWindowState makes during construction, before the base folder is
        ' known.
        If Not m_blnInitDone Then Return
        RefreshDlg()
    End Sub

#End Region

#Region " Help Support"

    Private Sub HelpDlg()
        m_kernel.Help(12)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marks the request handled so it is not passed on for more help handling.
        hlpevent.Handled = True
    End Sub

#End Region

End Class
