' Lists the library category files (.lml) in the application's Lib folder and lets the user delete
' removable ones together with their matching image folder. On first activation it finds the
' executable directory, parses each .lml header into Categories, then builds a thumbnail ImageList
' and a ListView whose positions line up with the collection's indices. Each Timer1 tick rescans
' the folder and reloads when the file count changes. Window size, position and state are stored
' under a per-user registry key built from the kernel's base key. m_loadingReg blocks saving while
' those values are being restored.
Imports LMHypAppWRP6.ILMApplication
Imports Microsoft.Win32

Public Class FormLibManager
    Inherits Form
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager( _
       "MellaRex.strings", Me.GetType().Assembly)
    ''' <summary>
    ''' One-based Collection keyed by category name, holding only removable categories; item i maps
    ''' to ListView item and image i-1.
    ''' </summary>
    Public Categories As Collection
    Private apppath As String
    ''' <summary>
    ''' OnActivated runs every time the form gains focus, so this flag limits the loading to the
    ''' first activation.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' UBound of the last file listing, i.e. the file count minus one: three .lml files give 2, and
    ''' an empty listing gives -1.
    ''' </summary>
    Private NbLML As Integer
    Private OpenFile As New ClassOpenFile
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_loadingReg As Boolean = False
    Private lmutil As New LMUtilCOM6.CLMUtil


    ''' <summary>
    ''' One parsed .lml header: display name, removability, source path and resolved thumbnail path.
    ''' </summary>
    Public Class Categorie
        Public name As String
        Public removable As Boolean
        Public Filename As String
        Public ListObjects As New Collection
        Public Thumbnail As String
    End Class

    '
    ' CONSTRUCTOR
    '
    Public Sub New(ByVal _kernel As LMHypKernelWrp6.CLMKernel)
        '
        ' Call required method from Windows Form Designer
        '
        InitializeComponent()

        ' Set kernel
        m_kernel = _kernel
        LoadWindowState()
        ' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
        ' until Load has restored them once more.
        m_loadingReg = True

        ' Masquer le bouton du site internet si local
        Dim strLanguage As String
        ' The language comes back through the ByRef argument and is upper-cased before comparing,
        ' so "de-de" also hides the button.
        m_kernel.GetAppliactionLanguage(strLanguage)
        If UCase(strLanguage) = "DE-DE" Or UCase(strLanguage) = "NL-NL" Then butInternet.Visible = False
    End Sub


    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone = True Then Exit Sub
        ' Set class pointers to kernel
        OpenFile.m_kernel = m_kernel

        Dim FormExecutable As New System.IO.FileInfo(System.Windows.Forms.Application.ExecutablePath)
        ' Every Lib path is built by appending to this value, so it must keep its trailing
        ' backslash.
        apppath = FormExecutable.Directory.FullName + "\"


        ' Load Lib files
        LoadLibFiles()

        ' Update list of lib files
        UpdateListCategories()

        ' Flag init as done
        m_blnInitDone = True
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Me.SaveWindowState()

        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    '------------------
    ' PRIVATE
    '------------------
    '
    ' Methods for LIB files
    '
    Private Sub UpdateListCategories()
        ' Build ImageList
        BuildImageList()

        ' Update ListView
        UpdateListView()
    End Sub
    ''' <summary>
    ''' Adds exactly one image per category in collection order, which is what lets UpdateListView
    ''' use i-1 as ImageIndex. The fallback bitmap is read through a MemoryStream. The thumbnail at
    ''' full size gives a separate image, so the loaded one can be disposed right away.
    ''' </summary>
    Private Sub BuildImageList()
        ' Clear list
        Me.ImageList.Images.Clear()

        ' Scroll thru categories
        For i As Integer = 1 To Me.Categories.Count
            Dim cat As Categorie = Me.Categories(i)
            Dim img As Bitmap

            ' Get image
            If cat.Thumbnail = "NULL" Then
                img = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath + "Lib\Materials\Images\notfound.bmp")))
            Else
                Try
                    img = System.Drawing.Image.FromFile(cat.Thumbnail)
                Catch ex As Exception
                    ' Si fichier non trouve, mettre image notfound.bmp
                    img = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(apppath + "Lib\Materials\Images\notfound.bmp")))
                End Try
            End If

            ' Add to imagelist
            Me.ImageList.Images.Add(img.GetThumbnailImage(img.Size.Width, img.Size.Height, Nothing, Nothing))
            img.Dispose()
            img = Nothing
        Next
    End Sub

    Private Sub UpdateListView()
        ' Vider la liste des categories
        Me.ListView.Items.Clear()
        Me.ListView.BeginUpdate()

        'Compléter la liste des catégories
        For i As Integer = 1 To Me.Categories.Count
            Dim cat As Categorie = Me.Categories.Item(i)
            Dim ites As ListViewItem
            ites = Me.ListView.Items.Add(cat.name)
            ites.Tag = cat
            ' The Collection is one-based and the ImageList is zero-based, hence the shift by one.
            ites.ImageIndex = i - 1
        Next

        Me.ListView.EndUpdate()
    End Sub

    ''' <summary>
    ''' Expects a header of five lines: "Description {", the name, an ignored line, a line that
    ''' marks removability, then a thumbnail path or "}". If the file cannot be opened it is
    ''' skipped. A read past the end of a short file is caught, and the file is still closed.
    ''' </summary>
    Private Sub LoadFile(ByVal libfilename As String)
        Dim filenum As Integer = FreeFile()
        Dim catname As String
        Try
            FileOpen(filenum, libfilename, OpenMode.Input)
        Catch ex As Exception
            Exit Sub
        End Try
        Try
            'Création d'une déclaration de catégorie
            Dim category As Categorie
            Dim nextline As String
            Dim show As Object
            Dim removable As Object
            Dim thumb As String

            'Vérifier que le fichier contient la fiche descriptive
            nextline = LineInput(filenum).Trim
            If nextline <> "Description {" Then
                FileClose(filenum)
                Exit Sub
            End If

            ' lecture du nom de la catégorie
            catname = LineInput(filenum).Trim()

            'Vérifier si peut supprimer
            nextline = LineInput(filenum).Trim
            show = True
            removable = False
            ' Removability comes from the fourth line containing "Removable" anywhere, e.g.
            ' "Removable = True".
            nextline = LineInput(filenum).Trim
            If InStr(nextline, "Removable") <> 0 Then removable = True
            thumb = LineInput(filenum).Trim
            ' A "}" here means the header has no thumbnail line. "NULL" is the marker that
            ' BuildImageList tests for.
            If thumb = "}" Then thumb = "NULL"
            thumb = lmutil.FileToAbsolutePath(apppath, thumb)

            'Vérifier s'il faut afficher le fichier
            If removable = False Then
                FileClose(filenum)
                Exit Sub
            End If

            category = New Categorie
            category.name = catname
            category.removable = removable
            category.Filename = libfilename
            category.ListObjects = New Collection
            category.Thumbnail = thumb
            ' The name is the key. A second file with the same name makes Add throw, which the
            ' empty Catch swallows, so the file loaded first wins. default.lml is always loaded
            ' first.
            Me.Categories.Add(category, catname, Nothing, Nothing)
        Catch ex As Exception
        End Try
        FileClose(filenum)
    End Sub

    ''' <summary>
    ''' Rebuilds Categories from scratch each call. If the Lib folder is missing, GetFiles throws,
    ''' FicLibs stays empty and NbLML becomes -1.
    ''' </summary>
    Private Sub LoadLibFiles()
        Dim FicLibs() As String = New String() {}
        Categories = New Collection
        'Charger la librairie par défaut par acquis des références
        LoadFile(apppath + "Lib\default.lml")
        Try
            ' compléter le tableau des categories
            ' s'il n'y a pas d'erreur
            FicLibs = System.IO.Directory.GetFiles(apppath + "Lib\", "*.lml")
            For Each FicLib As String In FicLibs
                ' The check is case-insensitive and matches any name ending in default.lml, e.g.
                ' "mydefault.lml" is skipped too.
                If FicLib.ToLower.EndsWith("default.lml") = False Then
                    LoadFile(FicLib)
                End If
            Next
        Catch
        End Try
        NbLML = UBound(FicLibs)
    End Sub
    Private Sub FormLibManager_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stops rescanning once the dialog is closed.
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Verifier si kernel pointe sur un projet
        If Me.m_kernel Is Nothing Then Exit Sub

        ' Charger les fichiers des librairies
        If apppath = "" Then Exit Sub
        ' Only the count is compared. Swapping one file for another with the file count unchanged
        ' does not trigger a reload.
        Dim FicLibs() As String = System.IO.Directory.GetFiles(apppath + "Lib\", "*.lml")
        'Verifier si le nombre de fichiers n'a pas change
        If NbLML = UBound(FicLibs) Then Exit Sub
        NbLML = UBound(FicLibs)

        ' LoadLibFiles sets NbLML again from its own listing.
        LoadLibFiles()
        UpdateListCategories()
    End Sub
    '
    ' Methods for Project files
    '
    Private Sub butRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRemove.Click
        ' Verifier qu'une categorie est selectionnee
        If Me.ListView.SelectedItems.Count = 0 Then Exit Sub

        ' Scroll thru selection
        For i As Integer = ListView.SelectedIndices.Count - 1 To 0 Step -1
            ' Items were added in collection order, so ListView index n is Categories index n+1.
            ' Walking from the last selection backwards keeps the loop independent of deletion
            ' order. Categories is only rebuilt after the loop.
            Dim lvitem As ListViewItem = ListView.Items(ListView.SelectedIndices(i))
            Dim cat As Categorie = Me.Categories(ListView.SelectedIndices(i) + 1)

            ' Retourner si la categorie n'est pas supprimable
            If cat.removable = False Then Exit Sub

            ' Recuperer le nom du dossier images a supprimer
            Dim libfile As New System.IO.FileInfo(cat.Filename)
            ' The image folder is the lib path without its extension, e.g. Lib\wood.lml gives
            ' Lib\wood.
            Dim imgstr As String = libfile.Directory.FullName + "\" + Mid(libfile.Name, 1, libfile.Name.Length - libfile.Extension.Length)

            ' Supprimer le fichier de la libraire
            Kill(cat.Filename)

            ' Supprimer le dossier images correspondant
            Dim folder As New IO.DirectoryInfo(imgstr)
            ' Recursive delete removes the folder with all of its contents.
            If folder.Exists Then folder.Delete(True)
        Next

        ' Recharge les librairies
        Me.LoadLibFiles()
        ' Reloads and redraws once, after all selected files are gone, so the indices stay valid
        ' inside the loop.
        Me.UpdateListCategories()
    End Sub

    Private Sub butInternet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butInternet.Click
        Util.StartAddress(Me.m_kernel.LibraryURL)
    End Sub

    Private Sub HelpDlg()
        ' The Help button and F1 both route here.
        Me.m_kernel.Help(125)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormLibManager_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the default help processing.
        hlpevent.Handled = True
    End Sub

    ''' <summary>
    ''' Escape closes with Cancel. Enter goes through the OK handler, so the window state is saved
    ''' as well.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            butOK_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub ListView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView.SelectedIndexChanged
        ' Remove is enabled only while at least one item is selected.
        If Me.ListView.SelectedItems.Count <= 0 Then
            Me.butRemove.Enabled = False
        Else
            Me.butRemove.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Does nothing without a kernel or while a restore is in progress. The key is the kernel base
    ''' plus "Environnement\LibManager" under HKCU, created if absent. WindowState is always
    ''' written. Size and location are written only in Normal state, so a maximized window keeps its
    ''' last normal bounds.
    ''' </summary>
    Public Function SaveWindowState()
        If Me.m_kernel Is Nothing Then Exit Function
        If Me.m_loadingReg = True Then Exit Function

        Dim regkey As String
        Dim Base_Key As RegistryKey
        Me.m_kernel.GetRegKeyBase(regkey)
        regkey = regkey + "Environnement\LibManager"
        Base_Key = Registry.CurrentUser.OpenSubKey(regkey, True)
        If Base_Key Is Nothing Then
            Base_Key = Registry.CurrentUser.CreateSubKey(regkey)
            If Base_Key Is Nothing Then Exit Function
        End If

        Base_Key.SetValue("WindowState", CInt(Me.WindowState))
        If Me.WindowState = FormWindowState.Normal Then
            Base_Key.SetValue("Width", Me.Width)
            Base_Key.SetValue("Height", Me.Height)
            Base_Key.SetValue("X", Me.Location.X)
            Base_Key.SetValue("Y", Me.Location.Y)
        End If
        Base_Key.Close()


    End Function

    ''' <summary>
    ''' Missing values default to the form's current ones. If the key did not exist, the form is
    ''' centered and the key is created. The flag stays set while Width, Height and Location change,
    ''' so the SizeChanged they raise does not save half-restored values.
    ''' </summary>
    Public Function LoadWindowState()
        If Me.m_kernel Is Nothing Then Exit Function
        m_loadingReg = True

        Dim regkey As String
        Dim Base_Key As RegistryKey
        Me.m_kernel.GetRegKeyBase(regkey)
        regkey = regkey + "Environnement\LibManager"
        Base_Key = Registry.CurrentUser.OpenSubKey(regkey, True)
        If Base_Key Is Nothing Then
            Me.StartPosition = FormStartPosition.CenterScreen
            Base_Key = Registry.CurrentUser.CreateSubKey(regkey)
            If Base_Key Is Nothing Then
                m_loadingReg = False
                Exit Function
            End If
        End If

        'Restore windows values
        Me.Width = CInt(Base_Key.GetValue("Width", Me.Width))
        Me.Height = CInt(Base_Key.GetValue("Height", Me.Height))
        Me.Location = New Point(CInt(Base_Key.GetValue("X", Me.Location.X)), CInt(Base_Key.GetValue("Y", Me.Location.Y)))
        ' The state is applied last, after the normal bounds, so restoring from maximized returns
        ' to the saved size.
        Me.WindowState = CInt(Base_Key.GetValue("WindowState", FormWindowState.Normal))
        Base_Key.Close()

        m_loadingReg = False
    End Function

    Private Sub FormLibManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This second restore ends by clearing m_loadingReg, which lets saving start.
        LoadWindowState()
    End Sub

    Private Sub FormSelectProject_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        ' Every resize saves, once the restore in Load has finished.
        Me.SaveWindowState()
    End Sub

    Private Sub ListView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListView.KeyDown
        Select Case e.KeyCode
            ' Ctrl+A selects every item. Delete runs the same path as the Remove button.
            Case Keys.A
                If e.Control = True Then
                    For Each ItemList As ListViewItem In Me.ListView.Items
                        ItemList.Selected = True
                    Next
                End If
            Case Keys.Delete
                Me.butRemove_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
