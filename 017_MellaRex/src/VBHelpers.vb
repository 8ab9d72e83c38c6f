' Checks candidate object names against identifier rules and a list of reserved words, opens a
' font dialog through a COM utility while passing custom colors between it and the kernel, maps
' color names to localized labels, and copies a file into a folder beside the current page.
' Localized text for labels and dialog titles comes from one shared ResourceManager over the
' "MellaRex.strings" resources. No method calls another, and no method changes the keyword list or
' the resource manager.
Imports System.Resources

Public Class VBHelpers

    Private jsKeywords As String() = { _
    "abstract", "boolean", "break", "byte", "case", "catch", "char", "class", "const", "continue", "default", "delete", _
    "do", "double", "else", "extends", "false", "final", "finally", "float", "for", "function", "goto", "if", "implements", _
    "import", "in", "instanceof", "int", "interface", "long", "native", "new", "null", "package", "private", "protected", _
    "public", "return", "screen", "short", "static", "super", "switch", "synchronized", "this", "throw", "throws", "transient", _
    "true", "try", "typeof", "var", "void", "while", "with", "reset", "submit"}

    Public Const SW_NORMAL As Integer = 1
    Public Const SW_MAXIMIZE As Integer = 3
    Public Const SW_MINIMIZE As Integer = 6
    Public Const G_NB_FIXED_COLORS As Integer = 10

    Private Shared ResMan As ResourceManager = New ResourceManager("MellaRex.strings", System.Reflection.Assembly.GetExecutingAssembly())

    Public Function IsObjectNameValid(ByVal kern As LMHypKernelWrp6.CLMKernel, ByVal name As String) As Boolean
        Dim k As Integer
        ' InStr returns 0 when the uppercased first character is not in the set, so a name must
        ' start with a letter or underscore; for example, "2obj" is rejected here.
        Dim idx1 As Integer = InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ_", UCase(Mid(name, 1, 1)))
        If idx1 = 0 Then Return False
        Dim idx2 As Integer = InStr(" ", name)
        If idx2 <> 0 Then Return False

        ' Every later character must be a letter, digit or underscore: "my_obj2" passes, "a-b"
        ' fails at "-". Uppercasing makes letters match regardless of case.
        For k = 2 To Len(name)
            If (InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ01234567890_", UCase(Mid(name, k, 1))) = 0) Then
                Return False
            End If
        Next k

        For k = 0 To UBound(jsKeywords)
            If name = jsKeywords(k) Then
                Return False
            End If
        Next k

        Return True
    End Function

    Public Function ChooseFont(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal hwnd As IntPtr, ByVal lang As String, ByVal slang As String, ByRef logfontstr As String) As Boolean
        Dim ret As Integer

        'recupérer les couleurs custom
        Dim cc As System.Array = Nothing
        ' The kernel fills cc, and the same array goes to the dialog, which may change it.
        kernel.GetCustomColors(cc)

        Dim util As New LMUtilCOM6.CLMUtil
        ret = util.ChooseFontStr(hwnd, logfontstr, cc, lang, slang)

        ' A nonzero return means the user confirmed, so only then are the possibly edited custom
        ' colors saved back and True returned; logfontstr is passed ByRef straight through to
        ' ChooseFontStr.
        If ret <> 0 Then
            'enregistrer les couleurs custom
            kernel.SetCustomColors(cc)
            Return True
        Else
            Return False
        End If

    End Function

    Public Shared Function ConvertColorName(ByVal name As String) As String
        If (name = "GlobalColor1") Then
            Return ResMan.GetString("RES_GLOBAL_COLOR_1")
        ElseIf (name = "GlobalColor2") Then
            Return ResMan.GetString("RES_GLOBAL_COLOR_2")
        ElseIf (name = "GlobalRollover") Then
            Return ResMan.GetString("RES_GLOBAL_ROLLOVER")
        ElseIf (name = "GlobalSelect") Then
            Return ResMan.GetString("RES_GLOBAL_SELECT")
        ElseIf (name = "Color5") Then
            Return ResMan.GetString("RES_COLOR_5")
        ElseIf (name = "Color6") Then
            Return ResMan.GetString("RES_COLOR_6")
        ElseIf (name = "Color7") Then
            Return ResMan.GetString("RES_COLOR_7")
        ElseIf (name = "Color8") Then
            Return ResMan.GetString("RES_COLOR_8")
        ElseIf (name = "Color9") Then
            Return ResMan.GetString("RES_COLOR_9")
        ElseIf (name = "Color10") Then
            Return ResMan.GetString("RES_COLOR_10")
        Else
            If name.StartsWith("ARGB:") Then
                Return ResMan.GetString("RES_DEFINED_COLOR")
            End If
        End If
        Return name
    End Function

    Public Function CopyFileSrcToDest(ByVal formparent As Form, ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal subpath As String, ByVal filenamesrc As String, ByRef filenamedest As String) As Boolean

        ' f1 is built from the original source path before any dialog, so its name and extension
        ' are used even after the user picks another file.
        Dim f1 As IO.FileInfo = New IO.FileInfo(filenamesrc)

        'tester si le fichier existe dans la librairie
        If Not IO.File.Exists(filenamesrc) Then
            Dim openfiledlg As New OpenFileDialog
            openfiledlg.Title = ResMan.GetString("RES_FILE_NOT_FOUND_IN_LIB")
            openfiledlg.InitialDirectory = f1.Directory.FullName
            openfiledlg.RestoreDirectory = False
            openfiledlg.FileName = filenamesrc
            openfiledlg.AddExtension = True
            openfiledlg.CheckFileExists = True
            openfiledlg.CheckPathExists = True
            ' For "pic.png" this yields the filter "(*.PNG)|*.png".
            openfiledlg.Filter = "(*" + f1.Extension.ToUpper() + ")|*" + f1.Extension
            openfiledlg.FilterIndex = 0
            openfiledlg.Multiselect = False
            openfiledlg.ShowReadOnly = False
            openfiledlg.ValidateNames = True
            ' Cancelling leaves the destination untouched and reports False without copying.
            If openfiledlg.ShowDialog(formparent) = DialogResult.Cancel Then
                Return False
            Else
                filenamesrc = openfiledlg.FileName
            End If
        End If

        Dim rootpath As String = kernel.GetCurrentPageFilename()
        Dim finfo As IO.FileInfo = New IO.FileInfo(rootpath)
        Dim dirpath As String = finfo.Directory.FullName + "\"

        'copy the file in the chap directory
        If (subpath <> "") Then
            filenamedest = dirpath + subpath + "\"
        End If
        ' After an error the method returns True only when the destination file already exists.
        ' The caller's filenamedest may then be left as the bare directory or already
        ' have the file name appended.
        Try
            System.IO.Directory.CreateDirectory(filenamedest)
            ' The copy keeps the original file name from f1, so a file chosen in the dialog is
            ' copied under that name.
            filenamedest = filenamedest + f1.Name
            FileCopy(filenamesrc, filenamedest)
        Catch ex As Exception
            'copy failed: if the "ObjectFilename" already exists the copy is not necessary, otherwise report the failure
            Return IO.File.Exists(filenamedest)
        End Try

        Return True

    End Function

End Class
