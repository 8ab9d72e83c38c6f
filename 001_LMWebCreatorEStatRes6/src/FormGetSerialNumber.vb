Option Strict Off
Option Explicit On
Public Class FormGetSerialNumber
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every message and the conditions text are looked up here by key, using the UI culture of the
    ''' calling thread at the time of the lookup.
    ''' </summary>
    Dim ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorEStatRes6.strings", Me.GetType().Assembly)
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Holds the one pending request, or Nothing when none is pending; ButGet_Click,
    ''' ButCancel_Click and CallBack all read and replace it.
    ''' </summary>
    Public myRequest As System.Net.WebRequest = Nothing
    ''' <summary>
    ''' Must hold a valid culture name before a reply is handled, since CallBack builds a
    ''' CultureInfo from it.
    ''' </summary>
    Public m_lang As String

    ''' <summary>
    ''' Activated fires each time the form regains focus, so this flag makes the RichTextBox load
    ''' only on the first activation.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False

    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        If m_blnInitDone = True Then
            Exit Sub
        End If
        RichTextBox1.Rtf = ResMan.GetString("ESTAT_CONDITIONS")
        m_blnInitDone = True
    End Sub


    Private Sub HelpDlg()
        ' Help for this dialog opens as topic 81 of the kernel's help.
        m_kernel.Help(81)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormEStat_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from travelling further up, so only this topic opens.
        hlpevent.Handled = True
    End Sub

    Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
        If Not myRequest Is Nothing Then
            ' Aborting makes EndGetResponse throw inside CallBack, which then quits quietly after
            ' it has re-enabled the buttons and stopped the progress bar.
            myRequest.Abort()
        End If
        myRequest = Nothing
    End Sub
    Private Sub ButGet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButGet.Click

        ' All four fields are needed for the request; the serial box is checked later, in
        ' ButOk_Click.
        If TextLogin.Text = "" Or TextPassword.Text = "" Or TextWebSite.Text = "" Or TextEmail.Text = "" Then
            MsgBox(ResMan.GetString("EMPTY_FIELD"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' Both buttons stay disabled until CallBack runs, so no second request can start and the
        ' dialog cannot be accepted while a request is pending.
        ButOk.Enabled = False
        ButGet.Enabled = False

        ProgressBar1.Visible = True
        Timer1.Enabled = True

        ' ESTAT_HOST points the request at another server (e.g. the replacement in stubs/EStatServer)
        Dim reqUrl As String = "http://" + If(Environment.GetEnvironmentVariable("ESTAT_HOST"), "www.estat.com") + "/cgi-bin/create?estat_login=" + System.Uri.EscapeDataString(TextLogin.Text) + "&estat_passwd=" + System.Uri.EscapeDataString(TextPassword.Text) + "&estat_url=" + System.Uri.EscapeDataString(TextWebSite.Text) + "&estat_email=" + System.Uri.EscapeDataString(TextEmail.Text) + "&estat_phost=YOUR_PARTNER_HOST&estat_pkey=YOUR_PARTNER_KEY"

        ' Only the newest request is tracked, so any older one is aborted before the field is
        ' replaced.
        If Not myRequest Is Nothing Then
            myRequest.Abort()
        End If
        myRequest = System.Net.WebRequest.Create(reqUrl)
        ' The request is passed as the async state so that CallBack reads the request that
        ' actually completed, not whatever myRequest holds by then.
        myRequest.BeginGetResponse(New AsyncCallback(AddressOf CallBack), myRequest)

    End Sub

    Private Sub CallBack(ByVal ar As IAsyncResult)
        If Not ar.IsCompleted Then Exit Sub
        ' The reply comes on a pool thread: the form's controls are handled on the form's own thread.
        If Me.InvokeRequired Then
            Try
                ' This re-enters CallBack on the UI thread with the same result; the empty Catch
                ' covers the form having no window handle left, for example after it was closed.
                Me.BeginInvoke(New AsyncCallback(AddressOf CallBack), ar)
            Catch
            End Try
            Exit Sub
        End If

        ' These steps run before the reply is read, so the buttons and the progress bar are
        ' restored even when the request failed or was aborted.
        ButOk.Enabled = True
        ButGet.Enabled = True

        ProgressBar1.Visible = False
        Timer1.Enabled = False
        Dim charBuffer() As Char
        Dim countbuffer As Integer
        Dim myStreamReader As System.IO.StreamReader
        Dim myHttpWebRequest As System.Net.HttpWebRequest
        Dim myHttpWebResponse As System.Net.HttpWebResponse

        ' With Option Strict Off the stored WebRequest is cast implicitly; an http URL yields an
        ' HttpWebRequest.
        myHttpWebRequest = ar.AsyncState
        countbuffer = 0
        ' The buffer has 513 elements, but at most 512 characters of the reply are read, and only
        ' that first chunk is ever inspected.
        ReDim charBuffer(512)
        Try
            myHttpWebResponse = myHttpWebRequest.EndGetResponse(ar)
            myStreamReader = New System.IO.StreamReader(myHttpWebResponse.GetResponseStream, System.Text.Encoding.UTF8)
            countbuffer = myStreamReader.Read(charBuffer, 0, 512)
        Catch
            ' no answer, or the request was cancelled
            Exit Sub
        End Try
        If Not myRequest Is Nothing Then
            myRequest.Abort()
        End If
        myRequest = Nothing

        ' The culture is set on the UI thread so that the ResMan lookups below return messages in
        ' the language named by m_lang.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(m_lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(m_lang)

        Dim serial As String
        serial = Me.GetSerial(charBuffer)
        ' The Integer 0 that GetSerial can return also matches Case "0", because Option Strict Off
        ' compares it as the string "0".
        Select Case serial
            Case "0"
                MsgBox(ResMan.GetString("BAD_PARAMETER"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case "-1"
                MsgBox(ResMan.GetString("LOGIN_USE"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case "-2"
                MsgBox(ResMan.GetString("BAD_PARAMETER_PASSWORD"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case "-3"
                MsgBox(ResMan.GetString("BAD_PARAMETER_URL"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case "-4"
                MsgBox(ResMan.GetString("BAD_PARAMETER_LOGIN"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case "-5"
                MsgBox(ResMan.GetString("BAD_PARAMETER_EMAIL"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Case Else
                TextSerialNumber.Text = serial
        End Select

    End Sub

    ''' <summary>
    ''' Scans the reply text for status markers and returns either a 12-character serial or a code
    ''' from "0" to "-5". The first matching error marker wins, and any other reply gives "0". The
    ''' ByRef string is overwritten with the serial.
    ''' </summary>
    Private Function GetSerial(ByRef str As String) As Object

        Dim n As Integer

        n = InStr(str, "estat_status=ok")

        If n > 0 Then
            n = InStr(str, "estat_serial=")
            If n > 0 Then
                ' The serial starts just after the 13-character key; if "estat_serial=" starts at
                ' position 17, the serial is read from 30 to 41. If fewer characters remain, Mid
                ' returns whatever is left.
                str = Mid$(str, n + 13, 12)
                GetSerial = str
            Else
                GetSerial = 0
            End If
            Exit Function
        End If

        n = InStr(str, "estat_status=nok")

        If n > 0 Then
            ' The error texts are matched in their percent-encoded form, with %20 for each space,
            ' exactly as the server reply carries them.
            n = InStr(str, "Login%20already%20in%20use")
            If n > 0 Then
                GetSerial = "-1"
                Exit Function
            End If

            n = InStr(str, "Wrong%20format%20for%20parameter%20passwd")
            If n > 0 Then
                GetSerial = "-2"
                Exit Function
            End If

            n = InStr(str, "Wrong%20format%20for%20parameter%20url")
            If n > 0 Then
                GetSerial = "-3"
                Exit Function
            End If

            n = InStr(str, "Wrong%20format%20for%20parameter%20login")
            If n > 0 Then
                GetSerial = "-4"
                Exit Function
            End If

            n = InStr(str, "Wrong%20format%20for%20parameter%20email")
            If n > 0 Then
                GetSerial = "-5"
                Exit Function
            End If

            'par defaut
            GetSerial = "0"
            Exit Function
        End If

        'par defaut
        GetSerial = "0"
    End Function

    Private Sub FormGetSerialNumber_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Stopping the timer keeps Tick from touching the progress bar after the form has closed.
        Timer1.Stop()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Wrapping back to zero keeps the bar cycling for as long as the request is pending.
        ProgressBar1.Increment(ProgressBar1.Step)
        If ProgressBar1.Value >= ProgressBar1.Maximum Then ProgressBar1.Value = 0
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        ' The conditions checkbox is checked before the fields, so its message takes precedence;
        ' the serial may come from a reply or be typed by hand.
        If CheckConditions.Checked = False Then
            MsgBox(ResMan.GetString("CHECK_CONDITION"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        If TextSerialNumber.Text = "" Or TextLogin.Text = "" Or TextPassword.Text = "" Or TextWebSite.Text = "" Or TextEmail.Text = "" Then
            MsgBox(ResMan.GetString("EMPTY_FIELD"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub


    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        ' Escape closes the dialog with Cancel without aborting myRequest.
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            ProcessDialogKey = True
            Exit Function
        End If

        If keyData = System.Windows.Forms.Keys.Enter Then
            ' Enter runs the same checks as the OK button whichever control has focus; the handler
            ' does not use its arguments, so passing Nothing is harmless.
            ButOk_Click(Nothing, Nothing)
            ProcessDialogKey = True
            Exit Function
        End If

        ProcessDialogKey = MyBase.ProcessDialogKey(keyData)
    End Function


    Private Sub LinkCharte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkChartes.Click
        MellaRex.Util.StartAddress("http://www.sitetools.example/webcreator/webcreator3/CharteEstat.asp")
    End Sub
    ''' <summary>
    ''' Both links open the same page.
    ''' </summary>
    Private Sub LinkConditions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkConditions.Click
        MellaRex.Util.StartAddress("http://www.sitetools.example/webcreator/webcreator3/CharteEstat.asp")
    End Sub


End Class
