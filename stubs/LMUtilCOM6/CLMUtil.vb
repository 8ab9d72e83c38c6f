' Stand-ins for the engine's utility COM library (LMUtilCOM6): paths for real, the font and folder choosers hand on to the
' Windows Forms dialogs, CLMBMP does its image work with System.Drawing, and the licence key checks always refuse.
Imports System.IO

Public Class CLMUtil
    Private Shared Function Owner(ByVal hwnd As Object) As IWin32Window
        Try
            Return Control.FromHandle(If(TypeOf hwnd Is IntPtr, CType(hwnd, IntPtr), New IntPtr(CLng(hwnd))))
        Catch
            Return Nothing
        End Try
    End Function

    Private Shared Function Native(ByVal p As String) As String
        Return If(p, "").Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ' A relative file (".\a\b.gif", "a/b.gif") made absolute against a folder; rooted names stay as they are.
    Public Function FileToAbsolutePath(ByVal baseDir As String, ByVal file As String) As String
        If String.IsNullOrEmpty(file) Then Return ""
        Dim f As String = Native(file)
        If Path.IsPathRooted(f) Then Return f
        Return Path.GetFullPath(Path.Combine(Native(baseDir), f))
    End Function

    ' A file below a folder given relative to it; other files stay as they are.
    Public Function FileToRelatifPath(ByVal baseDir As String, ByVal file As String) As String
        If String.IsNullOrEmpty(file) OrElse String.IsNullOrEmpty(baseDir) Then Return If(file, "")
        Dim b As String = Native(baseDir)
        If Not b.EndsWith(Path.DirectorySeparatorChar) Then b &= Path.DirectorySeparatorChar
        Dim f As String = Native(file)
        If f.StartsWith(b, StringComparison.OrdinalIgnoreCase) Then Return "." & Path.DirectorySeparatorChar & f.Substring(b.Length)
        Return file
    End Function

    ' hfont: a number from an engine object's GetFont ("LMFONT:<n>" in the AppDomain names the holder of FontDesc)
    ' or a GDI font handle. Returns 1 on OK (font and colour set), 0 on cancel.
    Public Function ChooseFontA(ByVal hwnd As Object, ByRef hfont As Long, ByRef colors As Object, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer, ByVal lang As String, ByVal slang As String) As Integer
        Dim holder As Object = AppDomain.CurrentDomain.GetData("LMFONT:" & hfont)
        Using dlg As New FontDialog()
            dlg.ShowColor = True
            dlg.Color = Color.FromArgb(r And 255, g And 255, b And 255)
            Try
                If holder IsNot Nothing Then
                    dlg.Font = CType(New FontConverter().ConvertFromInvariantString(CStr(holder.FontDesc)), Font)
                ElseIf hfont <> 0 Then
                    dlg.Font = Font.FromHfont(New IntPtr(hfont))
                End If
            Catch
            End Try
            If dlg.ShowDialog(Owner(hwnd)) <> DialogResult.OK Then Return 0
            r = dlg.Color.R : g = dlg.Color.G : b = dlg.Color.B
            If holder IsNot Nothing Then
                holder.FontDesc = New FontConverter().ConvertToInvariantString(dlg.Font)
            Else
                Try
                    hfont = dlg.Font.ToHfont().ToInt64()
                Catch
                End Try
            End If
        End Using
        Return 1
    End Function

    ' desc: a FontConverter invariant string ("Arial, 10pt, style=Bold").
    Public Function ChooseFontStr(ByVal hwnd As Object, ByRef desc As String, ByRef colors As Object, ByVal lang As String, ByVal slang As String) As Integer
        Using dlg As New FontDialog()
            Try
                If Not String.IsNullOrEmpty(desc) Then dlg.Font = CType(New FontConverter().ConvertFromInvariantString(desc), Font)
            Catch
            End Try
            If dlg.ShowDialog(Owner(hwnd)) <> DialogResult.OK Then Return 0
            desc = New FontConverter().ConvertToInvariantString(dlg.Font)
        End Using
        Return 1
    End Function

    Public Function SelectDirectoryStr(ByVal hwnd As Object, ByVal lang As String, ByVal slang As String, ByRef dir As String) As Integer
        Using dlg As New FolderBrowserDialog()
            dlg.SelectedPath = Native(dir)
            If dlg.ShowDialog(Owner(hwnd)) <> DialogResult.OK Then Return 0
            dir = dlg.SelectedPath
        End Using
        Return 1
    End Function
End Class

Public Class CLMUtilClass
    Inherits CLMUtil
End Class

' An image loaded from a file and worked on with System.Drawing.
Public Class CLMBMP
    Private m_bmp As Bitmap

    Public Sub Import(ByVal filename As String)
        m_bmp = Nothing
        Try
            Using fs As New FileStream(Native(filename), FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(fs)
                m_bmp = New Bitmap(img)
            End Using
        Catch
        End Try
    End Sub

    Private Shared Function Native(ByVal p As String) As String
        Return If(p, "").Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    Public Sub GetWH(ByRef w As Integer, ByRef h As Integer)
        If m_bmp Is Nothing Then w = 0 : h = 0 Else w = m_bmp.Width : h = m_bmp.Height
    End Sub

    ' Turns the image clockwise by a multiple of 90 degrees.
    Public Sub Rotate(ByVal angle As Integer)
        If m_bmp Is Nothing Then Return
        Select Case ((angle Mod 360) + 360) Mod 360
            Case 90 : m_bmp.RotateFlip(RotateFlipType.Rotate90FlipNone)
            Case 180 : m_bmp.RotateFlip(RotateFlipType.Rotate180FlipNone)
            Case 270 : m_bmp.RotateFlip(RotateFlipType.Rotate270FlipNone)
        End Select
    End Sub

    Public Sub FlipVertical()
        If m_bmp IsNot Nothing Then m_bmp.RotateFlip(RotateFlipType.RotateNoneFlipY)
    End Sub

    Public Sub FlipHorizontal()
        If m_bmp IsNot Nothing Then m_bmp.RotateFlip(RotateFlipType.RotateNoneFlipX)
    End Sub

    Public Sub GetPixelColor(ByVal x As Integer, ByVal y As Integer, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer)
        r = 0 : g = 0 : b = 0
        If m_bmp Is Nothing OrElse x < 0 OrElse y < 0 OrElse x >= m_bmp.Width OrElse y >= m_bmp.Height Then Return
        Dim c As Color = m_bmp.GetPixel(x, y)
        r = c.R : g = c.G : b = c.B
    End Sub

    ' Draws the image at (x, y) on a Graphics (what a device context is under Mono).
    Public Sub Draw(ByVal g As Graphics, ByVal x As Integer, ByVal y As Integer)
        If m_bmp IsNot Nothing Then g.DrawImage(m_bmp, x, y, m_bmp.Width, m_bmp.Height)
    End Sub

    ' Draws the image at (x, y) on a device context.
    Public Sub Draw(ByVal hdc As IntPtr, ByVal x As Integer, ByVal y As Integer)
        If m_bmp Is Nothing Then Return
        Try
            Using gr As Graphics = Graphics.FromHdc(hdc)
                gr.DrawImage(m_bmp, x, y, m_bmp.Width, m_bmp.Height)
            End Using
        Catch
        End Try
    End Sub
End Class

' Licence key checks: the stand-in knows no key; every check refuses.
Public Class CLMKey
    Public Function ValidateKey(ByVal key As String) As Integer
        Return 0
    End Function

    Public Function ValidateKeyMinMax(ByVal key As String, ByVal min As Object, ByVal max As Object) As Integer
        Return 0
    End Function

    Public Function ValidateSerialAndAKey(ByVal serial As String, ByVal akey As String) As Integer
        Return 0
    End Function
End Class

Public Class CLMKeyClass
    Inherits CLMKey
End Class
