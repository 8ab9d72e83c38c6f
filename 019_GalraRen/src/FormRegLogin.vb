Option Strict Off
Option Explicit On

Public Class FormRegLogin
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Shared between the click handler and CallBack: the handler aborts any earlier request before
	''' storing a new one, and CallBack aborts it and sets it to Nothing once a reply is read.
	''' </summary>
	Public myRequest As System.Net.WebRequest = Nothing
    ''' <summary>
    ''' An empty string means no reply has arrived yet; ButOK_Click polls this field while CallBack
    ''' fills it in.
    ''' </summary>
    Public webResp As String = ""
    Public m_ResMan As New System.Resources.ResourceManager("GalraRen.strings", Me.GetType.Assembly)

	Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	
	Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
		Dim SerialNumber As String
		' The three serial boxes are joined with hyphens, so "AB", "CD" and "EF" give "AB-CD-EF".
		SerialNumber = TextSERIALNO1.Text & "-" & TextSERIALNO2.Text & "-" & TextSERIALNO3.Text
        Dim tickCount As Integer
        Dim WebReq As String = "http://activation.example/secure/getclient.asp?"
		WebReq = WebReq & "Serial=" & Uri.EscapeDataString(SerialNumber) & "&"
		WebReq = WebReq & "email=" & Uri.EscapeDataString(TextEmail.Text)
        webResp = ""
        If Not (myRequest Is Nothing) Then
            myRequest.Abort()
        End If

        myRequest = System.Net.WebRequest.Create(WebReq)
        ' CallBack runs when the response is ready and writes the reply text into webResp.
        myRequest.BeginGetResponse(New AsyncCallback(AddressOf CallBack), myRequest)

        ''scorre sul webResp finche vuoto o timeout

        Me.Cursor = Cursors.WaitCursor
        tickCount = Environment.TickCount
        ' DoEvents keeps the form responsive while waiting. The loop ends when webResp is not
        ' empty or once more than 15000 ms have passed, and in that case the reply is still empty
        ' and the else branch shows RES_AR_ERROR.
        While (webResp = "")
            System.Windows.Forms.Application.DoEvents()
            If ((Environment.TickCount - tickCount) > 15000) Then
                Exit While
            End If
        End While
        Me.Cursor = Cursors.Default

        ''analizza webResp

        If (InStr(webResp, "<BR>") <> 0) Then
            ''informazioni corrette.. chiude la form come "RegLoginOK"
            Me.DialogResult = System.Windows.Forms.DialogResult.OK

        ElseIf webResp = "NULL" Then
            MsgBox(m_ResMan.GetString("RES_SERIAL_EMAIL_NOTFOUND"), MsgBoxStyle.Information, m_ResMan.GetString("RES_ACTIVATION"))

        Else
            MsgBox(m_ResMan.GetString("RES_AR_ERROR"), MsgBoxStyle.Information, m_ResMan.GetString("RES_ACTIVATION"))

        End If


	End Sub

    Private Declare Function GetTickCount Lib "Kernel32" () As Integer

	Private Sub ButCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButCancel.Click
		Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
	End Sub
	
	
	Private Sub CallBack(ByVal ar As IAsyncResult)
		Dim myreq As System.Net.HttpWebRequest
		' Only a completed asynchronous operation is handled.
		If Not (ar.IsCompleted) Then
			Exit Sub
		End If
        myreq = ar.AsyncState
		
		Dim mywebrespX As System.Net.WebResponse = Nothing
		Dim mywebresp As System.Net.HttpWebResponse = Nothing
		
        Try
            mywebrespX = myreq.EndGetResponse(ar)
        Catch ex As System.Net.WebException
            ' When the request fails, webResp stays empty, so ButOK_Click waits the full 15
            ' seconds and then reports RES_AR_ERROR.
            Exit Sub
        End Try
        mywebresp = CType(mywebrespX, System.Net.HttpWebResponse)


        Dim ret As Integer
        ret = 0
        Dim ximc As Integer
        Dim xarr(512) As Char
        Dim xstream As System.IO.StreamReader
        xstream = New System.IO.StreamReader(mywebresp.GetResponseStream(), System.Text.Encoding.UTF8)
        ' Read is called once with a count of 512, so ret is at most 512 and any longer reply is
        ' cut off.
        ret = xstream.Read(xarr, 0, 512)

        If Not (myRequest Is Nothing) Then
            myRequest.Abort()
        End If
        myRequest = Nothing

        ' Copies the ret characters that were read, in order. A ret of 0 leaves webResp empty.
        For ximc = 0 To (ret - 1)
            webResp = webResp & xarr(ximc)
        Next


	End Sub
	
	Private Sub NextTab(ByRef objfrom As Object, ByRef objto As Object)
		' Text and MaxLength are resolved at run time because the parameters are typed as Object.
		' When the box is full, focus moves to the next serial box and its text is selected.
		If objfrom.Text.Length >= objfrom.MaxLength Then
			objto.Focus()
			objto.SelectAll()
		End If
	End Sub
	
	Private Sub TextSERIALNO1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSERIALNO1.TextChanged
		NextTab(TextSERIALNO1, TextSERIALNO2)
	End Sub
	
	Private Sub TextSERIALNO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSERIALNO2.TextChanged
		NextTab(TextSERIALNO2, TextSERIALNO3)
	End Sub

	Protected Overrides Function ProcessDialogKey(ByVal keyData As Keys) As Boolean
		
		' Escape cancels the dialog. Enter runs the same activation check as clicking OK.
		If keyData = Keys.Escape Then
			Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
			Return True
		ElseIf keyData = Keys.Enter Then
			ButOK_Click(Nothing, Nothing)
			Return True
		Else
			Return MyBase.ProcessDialogKey(keyData)
		End If

	End Function
End Class
