' A dialog for choosing a project template listed in .lml library files and creating a new project
' folder from it. On first activation it proposes an unused folder name. RefreshDlg then loads
' every library file into one shared Categorie, builds the thumbnails and fills the ListView, with
' item order matching image order. OK copies the template's folder, renames its single .lwc file
' after the new folder and rewrites that file's LIB_FROM block. Window bounds are kept in the
' registry, and m_loadingReg stops resize events during restoration from saving them.
Imports Microsoft.Win32
Imports LMHypKernelWrp6
Imports System.IO

Public Class FormSelectProject
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' While True, SaveWindowState writes nothing. The constructor sets it, and LoadWindowState
    ''' clears it when it finishes in the Load handler.
    ''' </summary>
    Dim m_loadingReg As Boolean = False

#Region " Contructeurs, destructeurs et initialisation "
    ''' <summary>
    ''' kern is used at once to read the projects folder, so it must be set. lng and slng are only
    ''' passed on to the folder picker in butNewFolder_Click.
    ''' </summary>
    Public Sub New(ByVal kern As LMHypKernelWrp6.CLMKernel, ByVal lng As String, ByVal slng As String)
        MyBase.New()

        'REMARQUE : l'appel de procédure est requis par le Concepteur Windows Form
        InitializeComponent()

        m_kernel = kern
        ' m_baseDir is used as a folder ending with a backslash. Names are appended to it
        ' directly, and other code trims its last character for display. It is read here, as the
        ' folder panel may be painted before the first activation (Mono).
        m_kernel.GetOpenFileInitialDirectory("Path_Projects", m_baseDir)
        LoadWindowState()
        ' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
        ' until Load has restored them once more.
        m_loadingReg = True
        lang = lng
        slang = slng
    End Sub
#End Region

#Region " Variables privées et membres "
    ''' <summary>
    ''' One template entry read from a .lml file. Thumbnail and Filename are passed through
    ''' lmutil.FileToAbsolutePath with apppath, LibFilename is the .lml it came from, and both flags
    ''' come from that file's fourth line.
    ''' </summary>
    Public Class LibProject
        Public Description As String
        Public Thumbnail As String
        Public Filename As String
        Public LibFilename As String
        Public read_only As Boolean
        Public removable As Boolean
    End Class

    ''' <summary>
    ''' Holds the entries of all loaded library files in a VB Collection, whose indices start at 1.
    ''' </summary>
    Public Class Categorie
        Public name As String
        Public Filename As String
        Public ListObjects As New Collection
    End Class

    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Holds UBound of the last .lml file list, which is the file count minus one, or -1 when there
    ''' are none. Timer1_Tick compares new scans against it.
    ''' </summary>
    Private NbLML As Integer
    Private m_kernel As CLMKernel
    ''' <summary>
    ''' Stays Nothing until some .lml file reaches its "Projects {" line. It is shared by all
    ''' LoadFile calls, so entries from every file accumulate in it.
    ''' </summary>
    Public cat As Categorie
    ''' <summary>
    ''' Set by OK. Only Filename is filled, with the path of the renamed .lwc in the new folder.
    ''' </summary>
    Public ProjectSelect As LibProject
    Private apppath As String
    Private lmutil As New LMUtilCOM6.CLMUtil
    Private m_ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)
    Private Const FILE_GIF = 2 'Pour la sauvegarde d'un fichier GIF
    Private Const FILE_JFIF = 10 'Pour la sauvegarde d'un fichier JPEG
    Private m_baseDir As String
    Public lang As String
    Public slang As String

#End Region

#Region "Overrides"

    ''' <summary>
    ''' The body runs once, on the first activation, guarded by m_blnInitDone. apppath is only set
    ''' here, so Timer1_Tick does nothing before this point.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        If m_blnInitDone Then Exit Sub

        Dim filePath As String
        Dim fi As New System.IO.FileInfo(Application.ExecutablePath)

        apppath = fi.Directory.FullName & "\"

        Dim batiStr As Object = m_ResMan.GetString("RES_PROJECTSTR")
        Dim extnTempStr As Object = 1

        'Recherche d'un nom de projet non utilisé
        Do
            ' Candidate names are tried as folders only. For example, if the first two candidates
            ' exist, the third is proposed, and only its last path segment goes into the text box.
            filePath = m_baseDir + batiStr + CStr(extnTempStr)
            If Not (Directory.Exists(filePath)) Then ' le fichier n'existe pas
                Dim ficlass As New System.IO.FileInfo(filePath)
                TextProjectName.Text = ficlass.Name
                Exit Do
            End If
            extnTempStr = extnTempStr + 1
        Loop

        ' Must follow the name search because it needs apppath. Inside it, BuildImageList runs
        ' before UpdateListView because the items refer to images by position.
        RefreshDlg()
        m_blnInitDone = True
    End Sub

    Private Sub RefreshDlg()
        LoadLibFiles()
        BuildImageList()
        UpdateListView()
    End Sub

    Private Sub BuildImageList()
        Dim bmpThumb As System.Drawing.Bitmap
        Dim i As Object
        Dim ObjLib As LibProject

        ' The list is cleared before the Nothing check, so a reload that finds no library shows no
        ' stale thumbnails.
        ImageList.Images.Clear()
        If cat Is Nothing Then Exit Sub

        For i = 1 To cat.ListObjects.Count
            ObjLib = cat.ListObjects.Item(i)
            ' An empty Thumbnail falls back to notfound.bmp. The bytes are read into memory so the
            ' image does not hold the file open. If notfound.bmp is itself absent, ReadAllBytes
            ' throws out of this method.
            If (ObjLib.Thumbnail = "") Then
                bmpThumb = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath + "Lib\Materials\Projects\notfound.bmp")))
            Else
                Try
                    bmpThumb = Image.FromFile(ObjLib.Thumbnail)
                Catch ex As Exception
                    bmpThumb = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath + "Lib\Materials\Projects\notfound.bmp")))
                End Try
            End If

            ' GetThumbnailImage at the bitmap's own size makes a separate copy, so the source can
            ' be disposed right after. The ImageList scales each image to its ImageSize.
            ImageList.Images.Add(bmpThumb.GetThumbnailImage(bmpThumb.Size.Width, bmpThumb.Size.Height, Nothing, System.IntPtr.Zero))

            bmpThumb.Dispose()
            bmpThumb = Nothing
        Next

    End Sub

    ''' <summary>
    ''' Adds one item per entry. Tag keeps the LibProject for butOK_Click, and ImageIndex i - 1
    ''' turns the 1-based collection index into the 0-based image index.
    ''' </summary>
    Private Sub UpdateListView()
        ListView.Items.Clear()
        If cat Is Nothing Then Exit Sub
        ListView.BeginUpdate()

        Dim i As Integer
        Dim objLib As LibProject
        Dim l As ListViewItem

        For i = 1 To cat.ListObjects.Count
            objLib = cat.ListObjects.Item(i)
            l = ListView.Items.Add(objLib.Description)
            l.Tag = objLib
            l.ImageIndex = i - 1
        Next

        ListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Expected layout: "Description {", a description line, a line containing "Projects", a flags
    ''' line, then any lines up to "Projects {". After that come entries of description, thumbnail
    ''' and file lines, with "NULL" meaning empty, ended by "}". A file failing the first checks
    ''' adds nothing. A read past the end is caught by the outer Try, and entries added before it
    ''' are kept.
    ''' </summary>
    Private Sub LoadFile(ByVal libfilename As String)
        Dim FileNum As Integer = FreeFile()
        Dim lname As String
        Dim ObjLib As LibProject

        ' This call sits outside the Try, so a file that cannot be opened, such as a missing
        ' default.lml, throws to the caller.
        FileOpen(FileNum, libfilename, OpenMode.Input)

        Try
            If Not (LineInput(FileNum).Trim = "Description {") Then
                FileClose(FileNum)
                Exit Sub
            End If
            Dim Description As String = LineInput(FileNum).Trim

            lname = LineInput(FileNum).Trim
            If InStr(lname, "Projects") <= 0 Then
                FileClose(FileNum)
                Exit Sub
            End If

            ' Entries default to read-only and not removable unless the flags line contains
            ' "Read_Write" or "Removable". Any nonzero InStr position counts as True.
            Dim read_only As Object = True
            Dim removable As Object = False
            lname = LineInput(FileNum).Trim
            If InStr(lname, "Read_Write") Then
                read_only = False
            End If
            If InStr(lname, "Removable") Then
                removable = True
            End If

            Do While Not EOF(FileNum)
                If LineInput(FileNum).Trim = "Projects {" Then Exit Do
            Loop

            ' Reaching the end here means no "Projects {" line led to a list, so nothing is added
            ' and cat is left as it was.
            If EOF(FileNum) Then
                FileClose(FileNum)
                Exit Sub
            End If

            ' Created by the first file that reaches its list. name and Filename describe that
            ' file only.
            If cat Is Nothing Then
                cat = New Categorie
                cat.name = "Web Creator Project"
                cat.Filename = libfilename
                cat.ListObjects = New Collection
            End If

            Do While Not EOF(FileNum)
                ObjLib = New LibProject
                ObjLib.LibFilename = libfilename
                ObjLib.read_only = read_only
                ObjLib.removable = removable

                lname = LineInput(FileNum).Trim
                ' "}" in the description position ends the list normally. In the thumbnail
                ' position it ends the list without adding the half-read entry.
                If lname = "}" Then Exit Do
                ObjLib.Description = lname
                If ObjLib.Description = "NULL" Then ObjLib.Description = ""

                lname = LineInput(FileNum).Trim
                If lname = "}" Then Exit Do

                ObjLib.Thumbnail = lname
                If ObjLib.Thumbnail = "NULL" Then ObjLib.Thumbnail = ""
                ObjLib.Thumbnail = lmutil.FileToAbsolutePath(apppath, ObjLib.Thumbnail)

                lname = LineInput(FileNum).Trim
                ObjLib.Filename = lname
                ObjLib.Filename = lmutil.FileToAbsolutePath(apppath, ObjLib.Filename)

                cat.ListObjects.Add(ObjLib)

                ' After each file line, one more line is read. "}" ends the list. Any other line
                ' is dropped, so entries are separated by one discarded line, for example a blank
                ' one.
                Try
                    lname = LineInput(FileNum).Trim
                    If lname = "}" Then Exit Do
                Catch ex As Exception
                    Exit Do
                End Try
            Loop
        Catch ex As Exception

        End Try

        FileClose(FileNum)
    End Sub

    ''' <summary>
    ''' cat is reset so a reload does not duplicate entries. default.lml is loaded first so its
    ''' templates lead the list. Other .lml files in Lib\ follow, and any name ending in
    ''' default.lml, in any case, is skipped.
    ''' </summary>
    Private Sub LoadLibFiles()
        cat = Nothing
        LoadFile(apppath & "Lib\default.lml")

        Dim AllFiles() As String = New String() {}

        Try
            AllFiles = System.IO.Directory.GetFiles(apppath & "Lib\", "*.lml")
            For Each strF As String In AllFiles
                If Not (strF.ToLower.EndsWith("default.lml")) Then LoadFile(strF)
            Next strF
        Catch
            ' some error (such as, access denied)
        End Try

        ' Three files give 2. If GetFiles failed, AllFiles stays empty and gives -1.
        NbLML = UBound(AllFiles, 1)
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        SaveWindowState()
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' Both paths must end with a backslash, since names are appended directly. On Error Resume
    ''' Next makes any failing copy or folder be passed over, and copying goes on with the next
    ''' item.
    ''' </summary>
    Private Sub CopyDirectory(ByVal dirsrc As String, ByVal dirdest As String)
        On Error Resume Next

        Dim dirObj As DirectoryInfo = New DirectoryInfo(dirsrc)
        Dim fileObjs As FileInfo() = dirObj.GetFiles("*.*")
        Dim fileObj As FileInfo
        For Each fileObj In fileObjs
            FileCopy(dirsrc & fileObj.Name, dirdest & fileObj.Name)
        Next fileObj

        Dim dirObjs As DirectoryInfo() = dirObj.GetDirectories("*.*")
        Dim dirtmpObj As DirectoryInfo
        For Each dirtmpObj In dirObjs
            Directory.CreateDirectory(dirdest & dirtmpObj.Name)
            CopyDirectory(dirsrc & dirtmpObj.Name & "\", dirdest & dirtmpObj.Name & "\")
        Next dirtmpObj
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Dim objLib As LibProject
        Dim str As String
        ' An empty name is ignored without a message.
        If TextProjectName.Text = "" Then Exit Sub
        If ListView.SelectedIndices.Count <> 1 Then
            MsgBox(m_ResMan.GetString("RES_MUST_SINGLE_SEL"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' Geometry is saved before the checks below, so it is kept even when project creation
        ' stops with an error.
        SaveWindowState()

        Dim Item As ListViewItem = ListView.SelectedItems(0)
        If Not (Item Is Nothing) Then

            objLib = Item.Tag
            ProjectSelect = New LibProject

            Dim fileInfoClass As System.IO.FileInfo = New System.IO.FileInfo(objLib.Filename)
            Dim sourceDir As String = fileInfoClass.DirectoryName & "\"
            Dim destDir As String = m_baseDir & TextProjectName.Text & "\"

            'Test existence répertoire
            If (Directory.Exists(m_baseDir & TextProjectName.Text)) Then
                MsgBox(m_ResMan.GetString("RES_PORJECT_ALREADY_EXIST"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Sub
            End If

            Directory.CreateDirectory(destDir)
            'Test création répertoire
            If Not (Directory.Exists(destDir)) Then
                MsgBox(m_ResMan.GetString("RES_ERROR_CREATE_FOLDER"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Sub
            End If

            ' A missing template file, or a source folder without exactly one .lwc below, deletes
            ' the still-empty folder just created.
            If Not (File.Exists(objLib.Filename)) Then
                MsgBox(m_ResMan.GetString("RES_PROJECT_SRC_NOTFOUND"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Directory.Delete(destDir)
                Exit Sub
            End If

            Dim dirInfo As DirectoryInfo = New DirectoryInfo(sourceDir)
            Dim fileInfos As FileInfo() = dirInfo.GetFiles("*.lwc")

            If fileInfos.Length <> 1 Then
                MsgBox(m_ResMan.GetString("RES_TO_MUCH_PROJECT"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Directory.Delete(destDir)
                Exit Sub
            End If

            CopyDirectory(sourceDir, destDir)

            Dim dirDestInfo As DirectoryInfo = New DirectoryInfo(destDir)

            ' The copied .lwc is renamed after the new folder. For example, shop.lwc copied into
            ' C:\P\Project3\ becomes C:\P\Project3\Project3.lwc.
            Dim destLWCSrc As String = destDir & dirDestInfo.Name & ".lwc"
            Rename(destDir & fileInfos(0).Name, destLWCSrc)
            ProjectSelect.Filename = destLWCSrc

            Dim lnfr As Integer = FreeFile()
            FileOpen(lnfr, destLWCSrc, OpenMode.Input)

            Dim destLWCDest As String = destDir & dirDestInfo.Name & ".tmp"
            Dim lnfw As Integer = FreeFile()
            FileOpen(lnfw, destLWCDest, OpenMode.Output)

            Dim ReadString As String
            Dim LibFromFound As Boolean = False

            ' Every line is copied to the .tmp file. After a line starting with LIB_FROM, three
            ' lines are written: the library's file name, the entry's description and "}". The old
            ' block's lines up to its own "}" are skipped. Without such a line, a whole new block
            ' is appended at the end.
            Do While Not EOF(lnfr)
                ReadString = LineInput(lnfr)
                Print(lnfw, ReadString & vbCrLf)
                If ReadString.StartsWith("LIB_FROM") Then
                    LibFromFound = True
                    Print(lnfw, Path.GetFileName(objLib.LibFilename) & vbCrLf)
                    Print(lnfw, objLib.Description & vbCrLf)
                    Print(lnfw, "}" & vbCrLf)
                    Do While Not EOF(lnfr)
                        ReadString = LineInput(lnfr)
                        If ReadString = "}" Then Exit Do
                    Loop
                End If
            Loop

            If LibFromFound = False Then
                fileInfoClass = New IO.FileInfo(objLib.LibFilename)
                Print(lnfw, "LIB_FROM {" & vbCrLf)
                Print(lnfw, fileInfoClass.Name & vbCrLf)
                Print(lnfw, objLib.Description & vbCrLf)
                Print(lnfw, "}" & vbCrLf)
            End If

            ' Both files are closed before the original is deleted and the temporary file takes
            ' its name.
            FileClose(lnfr)
            FileClose(lnfw)
            Kill(destLWCSrc)
            Rename(destLWCDest, destLWCSrc)

            ' The trailing backslash is dropped and the text is cut after the last remaining one,
            ' giving the parent folder. For example, C:\P\Project3\ becomes C:\P\, which is stored
            ' as the next projects folder.
            destDir = Mid(destDir, 1, destDir.Length - 1)
            Dim pos As Object = InStrRev(destDir, "\")
            destDir = Mid(destDir, 1, pos)
            m_kernel.SetOpenFileInitialDirectory("Path_Projects", destDir)
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView.DoubleClick
        butOK_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Escape and Enter are caught for the whole form, so Enter in the name box also runs OK.
    ''' Returning True stops further key handling.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                butCancel_Click(Nothing, Nothing)
                Return (True)
            Case Keys.Return
                butOK_Click(Nothing, Nothing)
                Return (True)
        End Select
        Return MyBase.ProcessDialogKey(keyData)
    End Function

#End Region

#Region "Save and Load Reg"
    ''' <summary>
    ''' Called on resize, Cancel and OK. Size and position are written only in Normal state, so
    ''' maximized bounds do not replace the restore size.
    ''' </summary>
    Public Function SaveWindowState()
        If Not (m_kernel Is Nothing) Then
            If Not (m_loadingReg) Then
                Dim RegKeyBase As String
                m_kernel.GetRegKeyBase(RegKeyBase)
                RegKeyBase = RegKeyBase & "Environnement\LibProject"
                Dim regkey As RegistryKey
                regkey = Registry.CurrentUser.OpenSubKey(RegKeyBase, True)
                If regkey Is Nothing Then
                    'cas ou la clef n'existait pas
                    regkey = Registry.CurrentUser.CreateSubKey(RegKeyBase)
                    If regkey Is Nothing Then Exit Function
                End If
                regkey.SetValue("WindowState", CInt(Me.WindowState))
                If Me.WindowState = FormWindowState.Normal Then
                    regkey.SetValue("Width", CType(Me.Width, Integer))
                    regkey.SetValue("Height", CType(Me.Height, Integer))
                    regkey.SetValue("X", CType(Me.Location.X, Integer))
                    regkey.SetValue("Y", CType(Me.Location.Y, Integer))
                End If
                regkey.Close()
            End If
        End If
    End Function
    ''' <summary>
    ''' A missing key centers the form on its parent and is then created. Absent values default to
    ''' the current bounds, so a first run keeps the designer size. m_loadingReg blocks the saves
    ''' that SizeChanged would trigger while bounds are set.
    ''' </summary>
    Public Function LoadWindowState()
        If Not m_kernel Is Nothing Then
            m_loadingReg = True
            Dim RegKeyBase As String
            m_kernel.GetRegKeyBase(RegKeyBase)
            RegKeyBase = RegKeyBase & "Environnement\LibProject"
            Dim regkey As RegistryKey
            regkey = Registry.CurrentUser.OpenSubKey(RegKeyBase, True)
            If regkey Is Nothing Then
                'cas ou la clef n'existait pas
                Me.StartPosition = FormStartPosition.CenterParent
                regkey = Registry.CurrentUser.CreateSubKey(RegKeyBase)
                If regkey Is Nothing Then
                    m_loadingReg = False
                    Exit Function
                End If
            End If
            Me.Width = CType(regkey.GetValue("Width", CType(Me.Width, Int32)), Int32)
            Me.Height = CType(regkey.GetValue("Height", CType(Me.Height, Int32)), Int32)
            Me.Location = New Point(CType(regkey.GetValue("X", CType(Me.Location.X, Int32)), Int32), CType(regkey.GetValue("Y", CType(Me.Location.Y, Int32)), Int32))
            Me.WindowState = CType(regkey.GetValue("WindowState", FormWindowState.Normal), Int32)
            regkey.Close()
            m_loadingReg = False
        End If
    End Function

#End Region

    Private Sub FormSelectProject_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadWindowState()
    End Sub

    Private Sub FormSelectProject_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        SaveWindowState()
    End Sub

    ''' <summary>
    ''' The picker starts from the folder without its trailing backslash, and a return of 0 leaves
    ''' everything unchanged. The backslash is added again to keep m_baseDir's form, and the panel
    ''' is repainted to show the new folder.
    ''' </summary>
    Private Sub butNewFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNewFolder.Click
        Dim lmutil As New LMUtilCOM6.CLMUtil
        Dim curdir As String = Mid(m_baseDir, 1, m_baseDir.Length - 1)
        If (lmutil.SelectDirectoryStr(Me.Handle.ToInt32, lang, slang, curdir) = 0) Then Exit Sub
        If Not curdir.EndsWith("\") Then curdir = curdir & "\"
        m_baseDir = curdir
        m_kernel.SetOpenFileInitialDirectory("Path_Projects", m_baseDir)
        Panel2.Invalidate()
    End Sub

    ''' <summary>
    ''' Shows the projects folder on one line without its trailing backslash. EllipsisPath shortens
    ''' long paths in the middle rather than cutting off their end.
    ''' </summary>
    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel2.Paint
        Dim StringFormat1 As StringFormat = New System.Drawing.StringFormat(StringFormatFlags.NoWrap)
        StringFormat1.Trimming = StringTrimming.EllipsisPath

        With e.Graphics
            Dim outstr As String = Mid(m_baseDir, 1, m_baseDir.Length - 1)
            .DrawString(outstr, TextProjectName.Font, Brushes.Black, New RectangleF(-1, 2, Panel2.Width, Panel2.Height), StringFormat1)
        End With
    End Sub

    ''' <summary>
    ''' The list is reloaded from disk after the manager closes, so it shows the current library
    ''' files.
    ''' </summary>
    Private Sub butLibrary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butLibrary.Click
        Dim form As New FormLibManager(m_kernel)
        form.ShowDialog()
        form.Dispose()
        RefreshDlg()
    End Sub

    ''' <summary>
    ''' Stopping the timer prevents refreshes after the dialog has closed.
    ''' </summary>
    Private Sub FormSelectProject_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Timer1.Stop()
    End Sub

    ''' <summary>
    ''' Only the number of .lml files is compared, so an edited or replaced file with an unchanged
    ''' count triggers no reload. Unlike LoadLibFiles, this GetFiles call is not wrapped in a Try.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If m_kernel Is Nothing Then Exit Sub
        If apppath = "" Then Exit Sub

        Dim AllFiles() As String = System.IO.Directory.GetFiles(apppath & "Lib\", "*.lml")
        If NbLML = UBound(AllFiles, 1) Then Exit Sub
        NbLML = UBound(AllFiles, 1)

        RefreshDlg()
    End Sub

    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(6)
    End Sub

    ''' <summary>
    ''' Both F1 and the Help button end in HelpDlg. Handled is set so the request is not passed on
    ''' further.
    ''' </summary>
    Private Sub FormMaskAdmin_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub

End Class
