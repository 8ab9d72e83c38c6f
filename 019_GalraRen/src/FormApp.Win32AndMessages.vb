Imports LMHypAppWRP6
Imports C1.Win.C1Command
Imports System
Imports System.Drawing
Imports System.IO
Imports LMHypKernelWrp6
Imports MellaRex
Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

#Region "Flush Temp Pages"
    ''' <summary>
    ''' Recurses into every subfolder and deletes only files whose extension upper-cases to ".PAG",
    ''' so ".pag" and ".Pag" match too; files with any other extension are kept.
    ''' </summary>
    Function FlushTempPageFiles(ByVal path As String) As Long
        Dim di As New DirectoryInfo(path)
        Dim fiArr As FileInfo() = di.GetFiles()

        Dim fri As FileInfo

        For Each fri In fiArr
            If (fri.Extension.toupper = ".PAG") Then

                fri.Delete()

            End If
        Next fri

        Dim diArr As DirectoryInfo() = di.GetDirectories()

        Dim dri As DirectoryInfo
        For Each dri In diArr
            ' Depth first: a folder's own .PAG files are removed before its subfolders are
            ' visited.
            FlushTempPageFiles(dri.FullName)
        Next dri
    End Function
#End Region
#Region "m_apputil"
#End Region

#Region "m_bidonkernel: Used for library managment, preferences setting"
#End Region
#Region "SplitButtonClick"
    Private Sub C1CmdViewRegen_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdViewRegen.Click
        Dim FormDoc As FormDocument = ActiveMdiChild
        If FormDoc Is Nothing Then Exit Sub
        Dim kernel As CLMKernel = FormDoc.m_kernel
        If kernel Is Nothing Then Exit Sub
        kernel.RegenerateObjects()
        m_FormToolbarElements.RefreshList()
    End Sub
    Private Sub C1CmdHolder_LayoutLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles C1CmdHolder.LayoutLoad
        LocalizeApp()
    End Sub

#End Region
    Public Function IsProjectSelect()
        Return m_FormToolbarElements.IsProjectSelect()
    End Function
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        If m.Msg = WM_SETCURSOR Then
            If MellaRex.ColorPickerState.Open Then
                Dim WmSetCursor_code As Integer = m.LParam.ToInt32()
                ' Only this lParam value samples the pixel; the next value only swaps the cursor,
                ' and every other value falls back to default handling.
                If WmSetCursor_code = 33685502 Then
                    Dim currentPosition As Drawing.Point = System.Windows.Forms.Cursor.Position
                    Dim screenPixel As New Bitmap(1, 1)
                    Using g As Graphics = Graphics.FromImage(screenPixel)
                        g.CopyFromScreen(currentPosition, Point.Empty, New Size(1, 1))
                    End Using
                    Dim pixelColor As Integer = ColorTranslator.ToWin32(screenPixel.GetPixel(0, 0))
                    screenPixel.Dispose()
                    ' GetPixel returns red in the low byte, then green, then blue. Example:
                    ' &H336699 gives R=&H99, G=&H66, B=&H33. Masked values are exact multiples of
                    ' 256, so the divisions give whole numbers.
                    MellaRex.ColorPickerState.ColorPickerDlg.SetColor(Color.FromArgb(pixelColor And &HFF, (pixelColor And &HFF00) / 256, (pixelColor And &HFF0000) / 256 / 256))

                ElseIf WmSetCursor_code = 33619966 Then
                    m_bidonkernel.SetPipetteCursor()
                Else
                    MyBase.WndProc(m)
                End If
            Else
                MyBase.WndProc(m)
            End If
        Else
            MyBase.WndProc(m)
        End If

    End Sub



    Private Sub MagickContextMenuHandler(ByVal pm As Crownwood.Magic.Menus.PopupMenu, ByVal cea As System.ComponentModel.CancelEventArgs)
        ' Cancels every Magic Library popup menu routed here, so none of them is shown.
        cea.Cancel = True
    End Sub

    Private Sub C1CmdFireFox_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFireFox.Click
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        Dim formdoc As FormDocument = Me.ActiveMdiChild
        ' No browser preview when IsSave() returns 0.
        If formdoc.m_kernel.IsSave() = 0 Then Exit Sub
        m_apputil.ViewInBrowser(formdoc.m_kernel, m_preference.FireFox)
    End Sub
    Private Sub C1CmdLibManager_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdLibManager.Click
        Dim libManager As New FormLibManager(m_bidonkernel)
        libManager.ShowDialog()
    End Sub
    Private Sub C1CmdRefreshObjects_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdRefreshObjects.Click
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        Dim formdoc As FormDocument = Me.ActiveMdiChild
        formdoc.C1CmdRefreshObjects_Click(Nothing, Nothing)
    End Sub
    Private Sub C1CmdFollowLink_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdFollowLink.Click
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        Dim formdoc As FormDocument = Me.ActiveMdiChild
        formdoc.C1CmdFollowLink_Click(Nothing, Nothing)
    End Sub


#Region "FORMAPP: declare Win32 Windows references"
    Private Const WM_SETCURSOR As Integer = &H20
    Private Const WM_COPYDATA As Integer = &H4A

    ' The ShowWindow function sets the window show state.
    ' 
    ' int ShowWindow(
    '    HWND  hWnd,      // handle to the window
    '    int  nCmdShow   // show state of the window
    ');
    ' 
    ' Parameters
    '    hWnd
    '    [in] Handle to the window.
    '    nCmdShow
    '    [in] Specifies how the window is to be shown. This parameter must be one of the following values: 

    '        Value                            Meaning
    '        SW_FORCEMINIMIZE (11)
    '        Minimizes a window, even if the thread 
    '        that owns the window is not responding. 

    '       This flag should only be used when
    '       minimizing windows from a different thread. 
    '        SW_HIDE (0)           Hides the window and activates another window.
    '        SW_MAXIMIZE (3)      Maximizes the specified window.
    '        SW_MINIMIZE (6)      Minimizes the specified window and activates the next top-level window in the Z order.
    '        SW_RESTORE (9)      Activates and displays the window. If the window is minimized or maximized, the
    '        system restores it to its original size and position. An application should specify this flag when restoring a minimized window.
    '        SW_SHOW (5)            Activates the window and displays it in its current size and position.
    '        SW_SHOWDEFAULT (10)      Sets the show state based on the SW_* value specified in the STARTUPINFO structure passed to the CreateProcess function by the program 
    'that started the application.
    '        SW_SHOWMAXIMIZED (3)    Activates the window and displays it as a maximized window.
    '        SW_SHOWMINIMIZED (2)      Activates the window and displays it as a minimized window.
    '        SW_SHOWMINNOACTIVE (7)      Displays the window as a minimized window. The active window remains active.
    '        SW_SHOWNA (8)              Displays the window in its current state. The active window remains active.
    '        SW_SHOWNOACTIVATE (4)               Displays a window in its most recent size and position. The active window remains active.
    '        SW_SHOWNORMAL (1)                      Activates and displays a window. If the window is minimized or maximized, the system restores it to 
    'its original size and position. An application should specify this flag when displaying the window for the first time.

    Public Enum ShowWindowConstants As Integer
        ''' <summary>
        ''' SW_MAX shares 11 with SW_FORCEMINIMIZE, SW_SHOWNORMAL and SW_NORMAL share 1, and
        ''' SW_MAXIMIZE and SW_SHOWMAXIMIZED share 3, so converting these values back to names is
        ''' ambiguous.
        ''' </summary>
        SW_FORCEMINIMIZE = &HB
        SW_MAX = &HB
        SW_HIDE = &H0
        SW_MAXIMIZE = &H3
        SW_MINIMIZE = &H6
        SW_RESTORE = &H9
        SW_SHOW = &H5
        SW_SHOWDEFAULT = &HA
        SW_SHOWMAXIMIZED = &H3
        SW_SHOWMINIMIZED = &H2
        SW_SHOWMINNOACTIVE = &H7
        SW_SHOWNA = &H8
        SW_SHOWNOACTIVATE = &H4
        SW_SHOWNORMAL = &H1  ' same as ws_normal 
        SW_NORMAL = &H1  ' same as ws_shownormal 
    End Enum

    ''**** The SendInput structures

    Private Structure usSendInputInfo_MouseEvent
        ''' <summary>
        ''' Field order and sizes follow the Win32 INPUT layout, so they must not be reordered.
        ''' </summary>
        Dim InputTypeCode As Integer
        Dim MouseInput As usMouseInput '   32 Bytes
        Public Sub New(ByVal mouseInput As usMouseInput)
            InputTypeCode = 0
            Me.MouseInput = mouseInput
        End Sub 'New
    End Structure 'usSendInputInfo_MouseEvent

    Private Structure usMouseInput
        Dim X As Integer
        Dim Y As Integer
        Dim MouseData As Integer
        Dim MouseEventFlags As Integer
        Dim Time As Integer
        Dim ExtraInfo As Integer
        ''' <summary>
        ''' X, Y, Time and ExtraInfo stay 0.
        ''' </summary>
        Public Sub New(ByVal mouseData As Integer, ByVal mouseEventFlags As Integer)
            Me.MouseData = mouseData
            Me.MouseEventFlags = mouseEventFlags
        End Sub 'New
    End Structure 'usMouseInput
#End Region

#Region "FORMAPP: handle WM_COPYDATA message sent by another instance to open a document in this window"

    Public Class SubClass
        Inherits System.Windows.Forms.NativeWindow

        Public Event CallBackProc(ByRef m As System.Windows.Forms.Message)

        Public Sub New(ByVal handle As IntPtr)
            MyBase.AssignHandle(handle)
        End Sub

        ''' <summary>
        ''' The base WndProc is not called here, so each handler of CallBackProc must call
        ''' CallDefWndProc or the message is swallowed.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
            RaiseEvent CallBackProc(m)
        End Sub

        Public Sub CallDefWndProc(ByRef m As System.Windows.Forms.Message)
            MyBase.WndProc(m)
        End Sub
    End Class

    Private Sub MainWinSC_CallBackProc(ByRef m As System.Windows.Forms.Message) Handles MainWinSC.CallBackProc

        Dim AppUtil As New CLMAppUtil
        If m.Msg = WM_COPYDATA Then 'grabs copy data sent by other app and brings it in this app 

            Dim docadress As String = AppUtil.GetDocumentFromCopyData(m.LParam.ToInt32)
            OpenDocument(docadress, True)

            ' The window is shown before it is made foreground, so the document opened from the
            ' other instance comes to the front.
            Show()
            Activate()
        End If
        ' Runs for every message, WM_COPYDATA included, so default processing always follows.
        MainWinSC.CallDefWndProc(m)
    End Sub
#End Region

    Private Sub TestReg()
        webResp = ""
        Dim requestAddress As String
        requestAddress = "http://www.vendor.example/secure/keycheck.asp?Serial=1111-1111-25&Name=Sample&Email=test@vendor.example"
        ' Any earlier request is aborted before myRequest is replaced.
        If myRequest IsNot Nothing Then
            myRequest.Abort()
        End If
        myRequest = System.Net.WebRequest.Create(requestAddress)
        myRequest.BeginGetResponse(New AsyncCallback(AddressOf CallBack), myRequest)
        ' Pumps messages until CallBack fills webResp, so the window stays responsive and other
        ' handlers can run during the wait.
        While webResp = ""
            Application.DoEvents()
        End While
        ' Exact string match; any other reply shows no message.
        Select Case webResp
            Case "KEY_NEW"
                MsgBox("New key accepted")
            Case "KEY_NAME_MISMATCH"
                MsgBox("Key already registred with another name")
            Case "KEY_LIMIT_REACHED"
                MsgBox("Key has been overused")
            Case "KEY_INCREMENTED"
                MsgBox("Exsiting key reused")
        End Select


    End Sub
#Region "CallBack"
    Private Sub CallBack(ByVal ar As IAsyncResult)
        'Exit if not completed (normal event)
        If Not ar.IsCompleted() Then Exit Sub
        Dim Request As System.Net.HttpWebRequest = CType(ar.AsyncState, System.Net.HttpWebRequest)
        'Get the response from the async action
        Dim myResp As System.Net.HttpWebResponse = CType(Request.EndGetResponse(ar), System.Net.HttpWebResponse)
        'To display Text
        Dim len As Integer = 0
        ' The bounds are inclusive, so this holds 513 chars; only the first Read of at most 512 is
        ' kept.
        Dim outPage(512) As Char
        Dim readStream As New IO.StreamReader(myResp.GetResponseStream(), System.Text.Encoding.UTF8)
        len = readStream.Read(outPage, 0, 512)
        If Not myRequest Is Nothing Then
            myRequest.Abort()
        End If
        ' Clearing myRequest lets the next TestReg start without aborting this finished request.
        myRequest = Nothing
        For i As Integer = 0 To len - 1
            ' webResp is set here, on the thread that runs the callback, which ends the wait loop
            ' in TestReg.
            webResp = webResp + outPage(i)
        Next i

    End Sub
#End Region


    Private Sub C1CmdUpgrade_Click(ByVal sender As Object, ByVal e As C1.Win.C1Command.ClickEventArgs) Handles C1CmdUpgrade.Click

        Dim webpage As Object = m_ResMan.GetString("RES_URLUPGRADE")
        MellaRex.Util.StartAddress(webpage)
    End Sub
End Class
