''' <summary>
''' The open-file dialogs for each kind of file that MellaRex.ClassOpenFile wraps (which chooses the
''' starting folder and remembers it): filename is the proposed file, initialDir the starting folder.
''' A cancelled dialog returns Nothing.
''' </summary>
Public Class ClassOpenFile
    ''' <summary>
    ''' ALL is appended after every kind's filter, so each dialog also offers all files. Each kind's
    ''' constant must therefore end with "|" so that the two entries join.
    ''' </summary>
    Private Const ALL As String = "All files (*.*)|*.*"

    ''' <summary>
    ''' Shows one dialog and returns the chosen paths as an array, or Nothing when the dialog is not
    ''' closed with OK. The dialog is disposed by Using on both paths.
    ''' </summary>
    Private Function Pick(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal filter As String, ByVal multi As Boolean) As String()
        Using dlg As New OpenFileDialog()
            dlg.Filter = filter & ALL
            dlg.FileName = filename
            ' A folder that is gone is skipped, as Windows does (Mono's dialog would refuse the file typed).
            If IO.Directory.Exists(initialDir) Then dlg.InitialDirectory = initialDir
            dlg.Multiselect = multi
            ' The dialog itself rejects a typed name that is not an existing file, so only
            ' existing files come back.
            dlg.CheckFileExists = True
            ' Cancel, or closing the dialog any other way, gives Nothing, which PickOne and every
            ' Get method pass on unchanged.
            If dlg.ShowDialog(parent) <> DialogResult.OK Then Return Nothing
            ' FileNames holds every chosen path when multi-select is on. With one file chosen it
            ' is a one-element array.
            Return dlg.FileNames
        End Using
    End Function

    ''' <summary>
    ''' Single-file variant: multi-select is off, so the array has one path, and its first element
    ''' is returned; Nothing passes through.
    ''' </summary>
    Private Function PickOne(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal filter As String) As String
        Dim files() As String = Pick(parent, filename, initialDir, filter, False)
        If files Is Nothing Then Return Nothing
        Return files(0)
    End Function

    ''' <summary>
    ''' Each entry is "label|patterns|". For example, IMAGES &amp; ALL gives two dialog entries,
    ''' Images first and All files second. SOUNDS shows *.mid in its label but also matches *.midi.
    ''' GIF files match both IMAGES and ANIMS.
    ''' </summary>
    Private Const IMAGES As String = "Images (*.bmp;*.jpg;*.jpeg;*.gif;*.png)|*.bmp;*.jpg;*.jpeg;*.gif;*.png|"
    Private Const SOUNDS As String = "Sounds (*.wav;*.mid;*.mp3)|*.wav;*.mid;*.midi;*.mp3|"
    Private Const ANIMS As String = "Animations (*.gif;*.flc;*.fli)|*.gif;*.flc;*.fli|"
    Private Const FLASH As String = "Flash (*.swf)|*.swf|"
    Private Const PAGES As String = "Pages (*.pag)|*.pag|"
    Private Const PROJECTS As String = "Projects (*.lwc)|*.lwc|"
    ''' <summary>
    ''' Empty, so the link dialog's filter is ALL alone, and all files is its only entry.
    ''' </summary>
    Private Const LINKS As String = ""
    Private Const EXES As String = "Programs (*.exe)|*.exe|"

    ''' <summary>
    ''' The plural Get methods return arrays and honour allowMulti; even with allowMulti False they
    ''' still return an array. The singular ones always return one path or Nothing.
    ''' </summary>
    Public Function GetImageFiles(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal allowMulti As Boolean) As String()
        Return Pick(parent, filename, initialDir, IMAGES, allowMulti)
    End Function
    Public Function GetImageFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, IMAGES)
    End Function
    Public Function GetSoundFiles(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal allowMulti As Boolean) As String()
        Return Pick(parent, filename, initialDir, SOUNDS, allowMulti)
    End Function
    Public Function GetSoundFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, SOUNDS)
    End Function
    Public Function GetAnimFiles(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal allowMulti As Boolean) As String()
        Return Pick(parent, filename, initialDir, ANIMS, allowMulti)
    End Function
    Public Function GetAnimFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, ANIMS)
    End Function
    Public Function GetFlashFiles(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal allowMulti As Boolean) As String()
        Return Pick(parent, filename, initialDir, FLASH, allowMulti)
    End Function
    Public Function GetFlashFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, FLASH)
    End Function
    Public Function GetLinkFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, LINKS)
    End Function
    Public Function GetProjectFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, PROJECTS)
    End Function
    Public Function GetPageFiles(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String, ByVal allowMulti As Boolean) As String()
        Return Pick(parent, filename, initialDir, PAGES, allowMulti)
    End Function
    Public Function GetPageFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, PAGES)
    End Function
    Public Function GetExeFile(ByVal parent As IWin32Window, ByVal filename As String, ByVal initialDir As String) As String
        Return PickOne(parent, filename, initialDir, EXES)
    End Function
End Class
