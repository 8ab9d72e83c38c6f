''' <summary>
''' Opens file-selection dialogs through an LMUtilRes6.ClassOpenFile for images, sounds, animations,
''' Flash files, links, projects, pages and executables, choosing each dialog's starting folder and
''' checking the result. Each method starts from a folder the kernel remembers under a key such as
''' "Path_Images", or for links and pages from the kernel's ScnPath plus "Pages". The folder of the
''' current Filename replaces that start when the path can be parsed. After a choice, most methods
''' hand the first chosen path back to the kernel under the same key. Where SameScnDrive is tested,
''' a true value lets the choice stand only if ValidateOFNScnDrive returns nonzero. m_kernel must be
''' assigned before any call, because each method uses it first.
''' </summary>
Public Class ClassOpenFile
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' The dialog helper is created once in the constructor and reused by every call on this
    ''' instance.
    ''' </summary>
    Dim OpenFile As LMUtilRes6.ClassOpenFile

    Sub New()
        OpenFile = New LMUtilRes6.ClassOpenFile
    End Sub

    Public Function GetImageFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        ' The remembered folder is only a fallback; the Try block below replaces it with the
        ' folder of Filename when one can be worked out.
        m_kernel.GetOpenFileInitialDirectory("Path_Images", sDir)

        ' An empty, Nothing or malformed Filename makes the FileInfo constructor throw. The
        ' exception is swallowed, so sDir keeps the remembered folder. A bare name such as "a.bmp"
        ' resolves against the process's current directory, so that directory becomes the start
        ' instead.
        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ' allowMulti passes straight to the helper, which receives an empty string as its second
        ' argument in every method of this class.
        files = OpenFile.GetImageFiles(parent, "", sDir, allowMulti)
        ' On cancel the helper returns Nothing, and nothing is stored or validated.
        If files Is Nothing Then Return Nothing
        ' The first chosen path, not its folder, is handed back under "Path_Images" as the next
        ' starting point.
        m_kernel.SetOpenFileInitialDirectory("Path_Images", files(0))

        If SameScnDrive Then
            ' Multi-file forms pass -1 as the second argument and single-file forms pass 0. A
            ' result of 0 discards the whole selection, even though the starting folder was
            ' already updated just above.
            If m_kernel.ValidateOFNScnDrive(files, -1) = 0 Then
                Return Nothing
            End If
        End If
        Return files
    End Function

    ''' <summary>
    ''' Single-file form. It returns the chosen path, or the unchanged Filename when the dialog is cancelled or
    ''' the drive check rejects the choice, so the caller can assign the result directly.
    ''' </summary>
    Public Function GetImageFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Images", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ' A one-element array lets the single chosen path go through the same array-based
        ' ValidateOFNScnDrive call as the multi-file forms.
        ReDim files(0)
        files(0) = OpenFile.GetImageFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        m_kernel.SetOpenFileInitialDirectory("Path_Images", files(0))

        If SameScnDrive Then
            ' Index 0 is passed for the single entry. A zero result sends back the caller's
            ' original Filename, as if the dialog had been cancelled.
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Follows the same steps as GetImageFiles, but the remembered folder is kept under
    ''' "Path_Sounds" and the helper filters for sound files.
    ''' </summary>
    Public Function GetSoundFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Sounds", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        files = OpenFile.GetSoundFiles(parent, "", sDir, allowMulti)
        If files Is Nothing Then Return Nothing
        ' The sound folder is saved before the drive check, so a rejected selection still changes
        ' where the next sound dialog opens.
        m_kernel.SetOpenFileInitialDirectory("Path_Sounds", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, -1) = 0 Then
                Return Nothing
            End If
        End If
        Return files
    End Function

    ''' <summary>
    ''' Single sound file. A cancel or a failed drive check both return Filename unchanged, so the
    ''' caller cannot tell them apart from the result.
    ''' </summary>
    Public Function GetSoundFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Sounds", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetSoundFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        m_kernel.SetOpenFileInitialDirectory("Path_Sounds", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Picks animation files using the "Path_Animations" key. Nothing means either a cancel or a
    ''' failed drive check.
    ''' </summary>
    Public Function GetAnimFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Animations", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        files = OpenFile.GetAnimFiles(parent, "", sDir, allowMulti)
        If files Is Nothing Then Return Nothing
        m_kernel.SetOpenFileInitialDirectory("Path_Animations", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, -1) = 0 Then
                Return Nothing
            End If
        End If
        Return files
    End Function

    ''' <summary>
    ''' Single animation file; only a chosen file updates "Path_Animations", and a cancel leaves it
    ''' untouched.
    ''' </summary>
    Public Function GetAnimFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Animations", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetAnimFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        m_kernel.SetOpenFileInitialDirectory("Path_Animations", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Picks Flash files, keyed on "Path_Flash", with the same cancel and drive-check results as
    ''' the other multi-file forms.
    ''' </summary>
    Public Function GetFlashFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Flash", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        files = OpenFile.GetFlashFiles(parent, "", sDir, allowMulti)
        If files Is Nothing Then Return Nothing
        m_kernel.SetOpenFileInitialDirectory("Path_Flash", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, -1) = 0 Then
                Return Nothing
            End If
        End If
        Return files
    End Function

    ''' <summary>
    ''' Single Flash file; the chosen path is stored under "Path_Flash" before the optional drive
    ''' check.
    ''' </summary>
    Public Function GetFlashFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Flash", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetFlashFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        m_kernel.SetOpenFileInitialDirectory("Path_Flash", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Link files start in the Pages folder of the scenario path, and unlike the keyed methods the
    ''' chosen link is never stored as a remembered folder.
    ''' </summary>
    Public Function GetLinkFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        ' "Pages" is appended directly to ScnPath, so ScnPath has to end in a path separator for
        ' this to name a subfolder.
        sDir = m_kernel.ScnPath & "Pages"

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetLinkFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Project files use the "Path_Projects" key. After a choice the path is stored and returned
    ''' with no drive validation.
    ''' </summary>
    Public Function GetProjectFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Projects", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetProjectFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        m_kernel.SetOpenFileInitialDirectory("Path_Projects", files(0))

        Return files(0)
    End Function

    ''' <summary>
    ''' Page files start in ScnPath plus "Pages", like GetLinkFile, and also store no remembered
    ''' folder. Cancel and drive rejection both return Nothing.
    ''' </summary>
    Public Function GetPageFiles(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal allowMulti As Boolean, ByVal SameScnDrive As Boolean) As String()
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        sDir = m_kernel.ScnPath & "Pages"

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        files = OpenFile.GetPageFiles(parent, "", sDir, allowMulti)
        If files Is Nothing Then Return Nothing

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, -1) = 0 Then
                Return Nothing
            End If
        End If
        Return files
    End Function

    ''' <summary>
    ''' Single page file: same starting folder as GetPageFiles, returning Filename unchanged on
    ''' cancel or when the drive check returns 0.
    ''' </summary>
    Public Function GetPageFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        sDir = m_kernel.ScnPath & "Pages"

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetPageFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

    ''' <summary>
    ''' Executables use the "Path_Exe" key and otherwise follow the same steps as the other
    ''' single-file forms.
    ''' </summary>
    Public Function GetExeFile(ByVal parent As System.Windows.Forms.IWin32Window, ByRef Filename As String, ByVal SameScnDrive As Boolean) As String
        Dim sDir As String
        Dim files() As String
        Dim f As System.IO.FileInfo

        m_kernel.GetOpenFileInitialDirectory("Path_Exe", sDir)

        Try
            f = New System.IO.FileInfo(Filename)
            If f.DirectoryName <> "" Then
                sDir = f.DirectoryName
            End If
        Catch
        End Try

        ReDim files(0)
        files(0) = OpenFile.GetExeFile(parent, "", sDir)
        If files(0) Is Nothing Then Return Filename
        ' The chosen executable's path is remembered before the drive check, so even a rejected
        ' pick moves the next starting folder.
        m_kernel.SetOpenFileInitialDirectory("Path_Exe", files(0))

        If SameScnDrive Then
            If m_kernel.ValidateOFNScnDrive(files, 0) = 0 Then
                Return Filename
            End If
        End If

        Return files(0)
    End Function

End Class
