Option Strict Off
Option Explicit On

Imports System.IO
Imports System.Globalization
Imports System.Net
Imports MellaRex

Partial Public Class FormRegister
	Inherits System.Windows.Forms.Form
	
	' Enregistrement par http
	

    Private Sub ButOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOK.Click
        ' Sends nothing until every local check passes: the contact fields, the serial and the
        ' activation key. It then sends one activation request and waits for CallBack to fill
        ' webResp. Only the reply AR_OK, or an exception inside the Try, goes on to
        ' m_licence.Register. Every other reply shows a message and leaves the dialog open.
        Dim activationkey As String
        Dim serialnumber As String
        Dim opt As String
        Dim msg As String
        Dim t As Integer
        Dim respweb As String

        ' opt is the caption shared by the validation and encryption-error message boxes below.
        opt = m_ResMan.GetString("RES_ERT_REGISTER")

        ' First name, last name and email are required, and any empty one stops here, before the
        ' keys are checked.
        If TextName.Text = "" Or TextFirstName.Text = "" Or TextEmail.Text = "" Then
            msg = m_ResMan.GetString("RES_ERM_MISSING_BASE_INFO")
            MsgBox(msg, MsgBoxStyle.Exclamation, opt)
            Exit Sub
        End If

        ' Each key is rebuilt from its three text boxes joined by hyphens, so parts "A", "B" and
        ' "C" give "A-B-C".
        serialnumber = TextSERIALNO1.Text + "-" + TextSERIALNO2.Text + "-" + TextSERIALNO3.Text
        activationkey = TextAKEY1.Text + "-" + TextAKEY2.Text + "-" + TextAKEY3.Text

        ' A zero result from these checks means rejection. The serial must pass both the plain
        ' check and the range check against BatchMin..BatchMax.
        If lmkey.ValidateKey(serialnumber) = 0 Or lmkey.ValidateKeyMinMax(serialnumber, BatchMin, BatchMax) = 0 Then
            msg = m_ResMan.GetString("RES_ERM_REGINVALIDSERIAL")
            MsgBox(msg, MsgBoxStyle.Exclamation, opt)
            Exit Sub
        End If

        ' The activation key is first checked on its own, so its error is told apart from a serial
        ' that doesn't match it.
        If lmkey.ValidateKey(activationkey) = 0 Then
            msg = m_ResMan.GetString("RES_ERM_REGINVALIDKEY")
            MsgBox(msg, MsgBoxStyle.Exclamation, opt)
            Exit Sub
        End If

        ' Run only after each key has passed alone; this checks that the serial and the activation
        ' key belong together.
        If lmkey.ValidateSerialAndAKey(serialnumber, activationkey) = 0 Then
            msg = m_ResMan.GetString("RES_ERM_REGBADKEY")
            MsgBox(msg, MsgBoxStyle.Exclamation, opt)
            Exit Sub
        End If

        ' The query string is built by appending name=value pairs, each followed by "&" except the
        ' final Fax pair.
        respweb = "http://www.dalsatix.com/secure/lmzactivation.asp?"

        respweb = respweb + "Language=" + m_ResMan.GetString("RES_REG_LANG") + "&"

        ' -1 means no client id is known, so the parameter is sent empty. LinkLabel1_LinkClicked
        ' sets a real id after a successful login.
        If m_IDClient = -1 Then
            respweb = respweb + "IDClient=&"
        Else
            respweb = respweb + "IDClient=" + CStr(m_IDClient) + "&"
        End If

        respweb = respweb + "fname=" + TextFirstName.Text + "&"
        respweb = respweb + "lname=" + TextName.Text + "&"
        respweb = respweb + "email=" + TextEmail.Text + "&"

        respweb = respweb + "SerialNumber=" + serialnumber + "&"

        respweb = respweb + "activationkey=" + activationkey + "&"

        respweb = respweb + "Company=" + TextCIE.Text + "&"

        respweb = respweb + "Address1=" + TextAddr1.Text + "&"

        respweb = respweb + "Address2=" + TextAddr2.Text + "&"

        respweb = respweb + "City=" + TextCity.Text + "&"

        respweb = respweb + "Zip=" + TextZIP.Text + "&"

        respweb = respweb + "State=" + TextState.Text + "&"

        ' The country sent is the value stored in colCountries under the text shown in the combo
        ' box, not the text itself.
        respweb = respweb + "Country=" + colCountries(cboCountry.Text) + "&"

        respweb = respweb + "Phone=" + TextPhone.Text + "&"

        respweb = respweb + "Fax=" + TextFax.Text

        ' Cleared so the wait loop below stops only on a reply from this request.
        webResp = ""

        ' At most three sends are allowed. Timer1_Tick lowers the count, so the lock lifts one
        ' attempt at a time as ticks pass.
        If g_attempts >= 3 Then
            MsgBox(m_ResMan.GetString("RES_HACK_LOCK"), 48, m_ResMan.GetString("RES_WARNING"))
            Exit Sub
        End If

        ' Counted before sending, so an attempt that times out or fails still counts.
        g_attempts += 1

        Try

            ' Any earlier request still pending is aborted, so its callback can't write into the
            ' webResp used here.
            If Not myRequest Is Nothing Then
                myRequest.Abort()
            End If

            myRequest = WebRequest.Create(respweb)

            ' The reply arrives on another thread in CallBack, which writes webResp; this thread
            ' only polls that field.
            myRequest.BeginGetResponse(New AsyncCallback(AddressOf CallBack), myRequest)

            Me.Cursor = Cursors.WaitCursor

            ' DoEvents keeps the dialog painting while it waits. The loop ends when webResp is
            ' non-empty or after 30000 ms, and a timeout leaves it empty.
            t = Environment.TickCount
            Do While webResp = ""
                System.Windows.Forms.Application.DoEvents()
                If (Environment.TickCount - t) > 30000 Then
                    Exit Do
                End If
            Loop

            Me.Cursor = Cursors.Default


            ' An empty reply after a timeout falls to Case Else. Only AR_OK falls through to the
            ' local registration below.
            Select Case webResp
                Case "AR_MISSING_MANDATORY_PARAMS"
                    MsgBox(m_ResMan.GetString("RES_AR_MISSING_MANDATORY_PARAMS"), 48, m_ResMan.GetString("RES_ACTIVATION"))
                    Exit Sub
                Case "AR_INVALID_KEY"
                    MsgBox(m_ResMan.GetString("RES_AR_INVALID_KEY"), 48, m_ResMan.GetString("RES_ACTIVATION"))
                    Exit Sub
                Case "AR_ALREADY_EXISTS"
                    MsgBox(m_ResMan.GetString("RES_AR_ALREADY_EXISTS"), 48, m_ResMan.GetString("RES_ACTIVATION"))
                    Exit Sub
                Case "AR_BANNED_SERIAL"
                    MsgBox(m_ResMan.GetString("RES_AR_BANNED_SERIAL"), 48, m_ResMan.GetString("RES_ACTIVATION"))
                    Exit Sub
                Case "AR_OK"
                    MsgBox(m_ResMan.GetString("RES_AR_OK"), MsgBoxStyle.Information, m_ResMan.GetString("RES_ACTIVATION"))
                Case Else
                    MsgBox(m_ResMan.GetString("RES_AR_ERROR") + " (resp=" + webResp + ")", MsgBoxStyle.Information, m_ResMan.GetString("RES_ACTIVATION"))
                    Exit Sub
            End Select


        Catch
            ' il y a eu un problème, lancer le manuel
            Call MellaRex.Util.StartAddress(m_ResMan.GetString("RES_URLREGISTER"))

        End Try


        ' The name is passed as "First Last". A zero result only shows an error: the dialog still
        ' closes with OK.
        If m_licence.Register(TextFirstName.Text + " " + TextName.Text, TextCIE.Text, serialnumber, activationkey) = 0 Then
            msg = m_ResMan.GetString("RES_ERM_REGENCRYPTERROR")
            MsgBox(msg, MsgBoxStyle.Exclamation, opt)
        End If

        DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads at most 512 characters of the reply body as UTF-8 and appends them to webResp, which
    ''' ends ButOK_Click's wait loop.
    ''' </summary>
    Private Sub CallBack(ByVal ar As IAsyncResult)
        Dim buffer() As [Char]
        Dim respsize As Integer
        Dim req2 As HttpWebRequest
        Dim resp As HttpWebResponse
        Dim stream As StreamReader
        Dim i As Integer

        If Not ar.IsCompleted Then
            Exit Sub
        End If

        ' AsyncState is the request passed to BeginGetResponse; Option Strict Off lets it convert
        ' to HttpWebRequest late-bound.
        req2 = ar.AsyncState
        resp = req2.EndGetResponse(ar)
        respsize = 0

        ' ReDim with 512 gives 513 elements, enough for the 512-character read below.
        ReDim buffer(512)
        stream = New StreamReader(resp.GetResponseStream, System.Text.Encoding.UTF8)
        respsize = stream.Read(buffer, 0, 512)
        ' myRequest is cleared once the reply is read, so the next ButOK_Click has no finished
        ' request left to abort.
        If Not myRequest Is Nothing Then
            myRequest.Abort()
        End If
        myRequest = Nothing

        ' Only the respsize characters read are copied. An empty body copies none, so the wait
        ' loop runs on to its timeout.
        For i = 0 To respsize - 1
            webResp = webResp & buffer(i)
        Next i

    End Sub


    ''' <summary>
    ''' Late-bound through Object under Option Strict Off. Focus moves only once the source box is
    ''' full: with MaxLength 5, typing the fifth character jumps to objto and selects its text.
    ''' </summary>
    Private Sub NextTab(ByRef objfrom As Object, ByRef objto As Object)
        If objfrom.Text.Length >= objfrom.MaxLength Then
            objto.Focus()
            objto.SelectAll()
        End If
    End Sub

    ' Tab vers le champ suivant si saisie automatique
    Private Sub TextSERIALNO2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextSERIALNO2.TextChanged
        ' The boxes chain serial 2 → serial 3 → key 1 → key 2 → key 3, so a pasted or typed key
        ' flows across them.
        NextTab(TextSERIALNO2, TextSERIALNO3)
    End Sub

    ' Tab vers le champ suivant si saisie automatique
    Private Sub TextSERIALNO3_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextSERIALNO3.TextChanged
        NextTab(TextSERIALNO3, TextAKEY1)
    End Sub

    ' Tab vers le champ suivant si saisie automatique
    Private Sub TextAKEY1_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextAKEY1.TextChanged
        NextTab(TextAKEY1, TextAKEY2)
    End Sub

    ' Tab vers le champ suivant si saisie automatique
    Private Sub TextAKEY2_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextAKEY2.TextChanged
        NextTab(TextAKEY2, TextAKEY3)
    End Sub



    ''' <summary>
    ''' Escape cancels. Enter runs the OK handler but doesn't close here: ButOK_Click closes the
    ''' dialog itself, and only when it gets that far.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Escape Then
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If

        If keyData = System.Windows.Forms.Keys.Enter Then
            ButOK_Click(Nothing, Nothing)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)

    End Function

    ''' <summary>
    ''' InStr is 1-based and returns 0 when the text is absent. The batch number is added as a query
    ''' parameter only when the purchase address contains the host name searched for.
    ''' </summary>
    Private Sub ButBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBuyNow.Click
        Dim opt As String
        Dim pos As Object

        opt = m_ResMan2.GetString("RES_BUYNOW")
        pos = InStr(1, opt, "dalsatix.com")
        If pos > 0 Then
            opt &= "?batch=" & CStr(m_licence.GetBatchNumber)
        End If
        Call MellaRex.Util.StartAddress(opt)
    End Sub


    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        MsgBox(m_ResMan.GetString("RES_PRIVACY_POLICY"), MsgBoxStyle.Information, m_ResMan.GetString("RES_PRIVACY_POLICY_TITLE"))

    End Sub

    ''' <summary>
    ''' Clears the contact fields, but not the email, serial or key boxes, so LinkLabel1_LinkClicked
    ''' can keep the email it copied just before.
    ''' </summary>
    Private Sub ResetForm()
        ' RAZ de la fenetre

        TextFirstName.Text = ""
        TextName.Text = ""
        TextCIE.Text = ""
        TextAddr1.Text = ""
        TextAddr2.Text = ""
        TextCity.Text = ""
        TextState.Text = ""
        TextZIP.Text = ""
        Try
            ' Setting the combo text may throw; any failure is ignored and the field keeps its
            ' value.
            cboCountry.Text = ""
        Catch
        End Try
        TextPhone.Text = ""
        TextFax.Text = ""

    End Sub

    ''' <summary>
    ''' Shows the login dialog. On OK, it parses frm.webResp: "&lt;BR&gt;" becomes "~", entries are
    ''' split on "~", and each name=value entry fills a field. Unknown names are ignored. For
    ''' example, "fname=A~city=B" sets the first name and the city.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim frm As FormRegLogin
        Dim tx As String
        Dim restx() As String
        Dim res() As String
        Dim resc() As System.Globalization.CultureInfo
        Dim i As Integer
        Dim ci As System.Globalization.CultureInfo
        Dim name As String
        Dim name2 As String
        Dim k As Integer
        Dim j As Integer

        frm = New FormRegLogin
        frm.ShowDialog(Me)
        If frm.DialogResult = DialogResult.OK Then
            ' récupère les infos.
            ' Format de la réponse:
            ' param_name1=value~param_name2=value etc.
            ' (quand plusieurs valeurs, séparées par des|).
            tx = frm.webResp.Replace("<BR>", "~")
            restx = tx.Split("~".ToCharArray)
            ' The email is copied before ResetForm, which leaves this box alone.
            TextEmail.Text = frm.TextEmail.Text

            ' retour au form initial
            ResetForm()

            ' interprète les paramètres et met à jour l'interface
            ' pour tous les paramètres (param_name1... param_namex)
            For i = 0 To UBound(restx)

                ' A value containing "=" splits into more than two parts and is skipped by the
                ' length test below.
                res = restx(i).Split("=".ToCharArray)

                ' Est-ce qu'il y a un '=' dans la chaîne?
                If res.Length = 2 Then
                    Select Case res(0)
                        Case "IDClient"
                            ' The id kept here replaces -1, so the next activation request sends
                            ' it as IDClient.
                            m_IDClient = CInt(res(1))
                        Case "fname"
                            TextFirstName.Text = res(1)
                        Case "lname"
                            TextName.Text = res(1)
                        Case "company"
                            TextCIE.Text = res(1)
                        Case "address1"
                            TextAddr1.Text = res(1)
                        Case "address2"
                            TextAddr2.Text = res(1)
                        Case "city"
                            TextCity.Text = res(1)
                        Case "state"
                            TextState.Text = res(1)
                        Case "zip"
                            TextZIP.Text = res(1)
                        Case "country"
                            ' Si pas possible à changer, pas grave; 
                            ' ce champ n'est pas facilement empoisonné car ça ne pourrait changer que
                            ' sur la page principale
                            Try
                                ' Takes the text inside the parentheses of each specific culture's
                                ' EnglishName and compares it with the reply. For "French
                                ' (Canada)", j is 8 and Mid(name, 9, 6) gives "Canada". On a
                                ' match, the combo gets the same part of the localized
                                ' DisplayName.
                                resc = System.Globalization.CultureInfo.GetCultures(CultureTypes.SpecificCultures)
                                For Each ci In resc
                                    name = ci.DisplayName
                                    j = InStr(name, "(")
                                    name = Mid(name, j + 1, Len(name) - j - 1)
                                    k = InStr(name, "(")
                                    ' If another "(" remains, only the text after it is kept.
                                    If k > 0 Then
                                        name = Mid(name, k + 1, Len(name) - k)
                                    End If
                                    ' Utilisation du nom anglais générique
                                    name2 = ci.EnglishName
                                    j = InStr(name2, "(")
                                    name2 = Mid(name2, j + 1, Len(name2) - j - 1)
                                    k = InStr(name2, "(")
                                    If k > 0 Then
                                        name2 = Mid(name2, k + 1, Len(name2) - k)
                                    End If
                                    If name2 = res(1) Then
                                        cboCountry.Text = name
                                        Exit For
                                    End If
                                Next ci
                            Catch
                            End Try
                        Case "phone"
                            TextPhone.Text = res(1)
                        Case "fax"
                            TextFax.Text = res(1)
                    End Select
                End If
            Next i

        End If
        ' Disposed whether or not the login returned OK.
        frm.Dispose()


    End Sub

    ''' <summary>
    ''' Each tick lowers the attempt count by one and never below zero, which gradually releases the
    ''' three-attempt lock set in ButOK_Click.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If g_attempts > 0 Then
            g_attempts -= 1
        End If
    End Sub


End Class
