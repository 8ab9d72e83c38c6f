' Shows FormDelta to a COM caller and turns its result into a code, then builds diffusion output
' paths under a scenario folder and writes a delta. Every path comes from ScnPath plus a string
' from the MellaRex.strings resources, so SetScnPath has to be called before the path getters and
' DoDelta. If it is not, ScnPath is still empty and the paths are relative to the working
' directory. DoDelta copies each file in the full output that is missing from the backup or
' differs from it into the delta folder, then removes the backup. CheckFTP stores the caller's
' kernel in m_kernel before the form, which is given Me, is shown.
Option Strict Off
Option Explicit On

Imports LMHypAppWRP6
Imports LMHypKernelWrp6

<ComClass(ComDelta.ClassId, ComDelta.InterfaceId, ComDelta.EventsId)> _
Public Class ComDelta

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "1059524c-a84d-47f0-ba8d-e844add178a4"
    Public Const InterfaceId As String = "3249769b-eaf8-4608-9e87-e0a8a862decc"
    Public Const EventsId As String = "e6d796a7-4810-441d-af5c-e63835690bfe"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    '

    Dim m_ResMan As New Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

    Private ScnPath As String = ""
    Public m_kernel As LMHypKernelWrp6.CLMKernel

    Public Sub New()
        MyBase.New()

    End Sub

    ''' <summary>
    ''' Any result not listed below, such as Cancel when the window is closed, leaves the default of
    ''' 0.
    ''' </summary>
    Public Function CheckFTP(ByVal lang As String, ByRef kern As LMHypKernelWrp6.CLMKernel) As Integer

        m_kernel = kern

        Dim dialog As New FormDelta(lang, Me)

        ' Mid is 1-based, so "de-CH" gives lang "de" and slang "CH"; for a two-letter "en", slang
        ' is empty.
        dialog.lang = Mid(lang, 1, 2)
        dialog.slang = Mid(lang, 4, 2)

        dialog.ShowDialog()

        ' 0     - nothing changed
        ' 1     - delta output should be generated
        ' 2     - db compression should be started

        CheckFTP = 0
        Select Case dialog.DialogResult
            Case Windows.Forms.DialogResult.OK

                CheckFTP = 1

            Case Windows.Forms.DialogResult.Yes
                CheckFTP = 2

            Case Windows.Forms.DialogResult.No
                CheckFTP = 0
        End Select

        dialog.Dispose()
    End Function

    Public Sub GetBaseOutputPath(ByRef path As String)
        Dim ImmoPath As String = ScnPath + m_ResMan.GetString("DIFFUSION_PATH")
        path = ImmoPath

    End Sub

    Public Sub GetFullOutputPath(ByRef path As String)
        Dim ImmoPath As String = ScnPath + m_ResMan.GetString("DIFFUSION_PATH_FULL")
        path = ImmoPath
    End Sub

    Public Sub GetDeltaOutputPath(ByRef path As String)
        Dim ImmoPath As String = ScnPath + m_ResMan.GetString("DIFFUSION_PATH_DELTA")

        path = ImmoPath

    End Sub

    Public Sub GetTempOutputPath(ByRef path As String)
        Dim ImmoPath As String = ScnPath + m_ResMan.GetString("DIFFUSION_PATH_BACKUP")
        path = ImmoPath
    End Sub

    ''' <summary>
    ''' "C:\scn" becomes "C:\scn\" and "C:\scn\" is unchanged, so the getters can append the
    ''' resource path directly. An empty argument becomes "\", which is the root of the current
    ''' drive.
    ''' </summary>
    Public Sub SetScnPath(ByVal path As String)
        ScnPath = path
        If ScnPath.EndsWith("\") = False Then
            ScnPath = ScnPath + "\"
        End If
    End Sub

    Public Sub DoDelta()
        Dim CurrentPath As String
        Dim DeltaPath As String
        Dim BackupPath As String
        ' Full paths, written the way FileInfo.FullName writes them, so that Replace below finds them.
        CurrentPath = IO.Path.GetFullPath(ScnPath + m_ResMan.GetString("DIFFUSION_PATH_FULL"))
        BackupPath = IO.Path.GetFullPath(ScnPath + m_ResMan.GetString("DIFFUSION_PATH_BACKUP"))
        DeltaPath = IO.Path.GetFullPath(ScnPath + m_ResMan.GetString("DIFFUSION_PATH_DELTA"))

        Dim col As Collection

        ' With no backup folder nothing happens: no delta is written and nothing is deleted.
        If System.IO.Directory.Exists(BackupPath) = True Then
            col = New Collection
            DrillDownPath(CurrentPath, col)

            ' Compare current output with backup output
            Dim cinfo As IO.FileInfo
            Dim bfilename As String
            Dim bfileinfo As IO.FileInfo
            Dim ccheck As Boolean

            For Each cinfo In col
                ccheck = False

                ' Mirrors the file's subpath into the backup. If the full folder were C:\s\full,
                ' then C:\s\full\a\x.txt maps to the same a\x.txt under the backup folder.
                bfilename = Replace(cinfo.FullName, CurrentPath, BackupPath)

                If System.IO.File.Exists(bfilename) = False Then
                    ccheck = True
                Else
                    If System.IO.File.Exists(bfilename) = True Then
                        bfileinfo = New IO.FileInfo(cinfo.FullName)
                        Dim _bf As IO.FileInfo = New IO.FileInfo(bfilename)
                        ' Files of different length are marked as changed without being read.
                        If bfileinfo.Length <> _bf.Length Then
                            ccheck = True
                        Else
                            ' Compare File content byte By byte:
                            Dim cfile As Integer
                            Dim cfile2 As Integer
                            Dim l As Long

                            ' FreeFile hands out an unused file number each time, and the nested
                            ' Finally blocks close both files even if a read throws.
                            cfile = FreeFile()
                            FileOpen(cfile, cinfo.FullName, OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
                            Try
                                cfile2 = FreeFile()
                                FileOpen(cfile2, bfilename, OpenMode.Binary, OpenAccess.Read, OpenShare.Shared)
                                Try
                                    Dim bytec As Byte
                                    Dim byte2 As Byte

                                    ' The lengths are equal here, so both files yield the same
                                    ' number of bytes. FileGet with record -1 reads the next byte,
                                    ' and the loop stops at the first mismatch: "abc" against
                                    ' "abd" sets ccheck on the third byte.
                                    For l = 0 To (bfileinfo.Length - 1)
                                        FileGet(cfile, bytec, -1)
                                        FileGet(cfile2, byte2, -1)
                                        If bytec <> byte2 Then
                                            ccheck = True
                                            Exit For
                                        End If
                                    Next
                                Finally
                                    FileClose(cfile2)
                                End Try
                            Finally
                                FileClose(cfile)
                            End Try

                        End If

                    End If
                End If
                If ccheck = True Then
                    ' Copy File to fillPath
                    Dim New_Filename As String
                    ' The delta keeps the same subfolder layout as the full output, and missing
                    ' folders are created first.
                    New_Filename = Replace(cinfo.FullName, CurrentPath, DeltaPath)
                    Dim _bfi As New IO.FileInfo(New_Filename)
                    If (_bfi.Directory.Exists = False) Then
                        _bfi.Directory.Create()
                    End If

                    ' File.Copy without overwrite raises an IOException if the delta file already
                    ' exists, which stops the run before the backup is deleted.
                    System.IO.File.Copy(cinfo.FullName, New_Filename)
                End If
            Next

            ' Reached only after every file has been compared, so an exception earlier leaves the
            ' backup in place.
            System.IO.Directory.Delete(BackupPath, True)

        End If

    End Sub

    ''' <summary>
    ''' Depth first: a folder's files are added before those of its subfolders.
    ''' DirectoryInfo.GetFiles throws if the starting folder does not exist.
    ''' </summary>
    Private Sub DrillDownPath(ByVal path As String, ByRef col As Collection)

        Dim dirinfo As New System.IO.DirectoryInfo(path)
        Dim info As System.IO.FileInfo
        Dim info2 As System.IO.DirectoryInfo

        For Each info In dirinfo.GetFiles()
            col.Add(info)
        Next

        For Each info2 In dirinfo.GetDirectories()
            DrillDownPath(info2.FullName, col)
        Next


    End Sub

End Class
