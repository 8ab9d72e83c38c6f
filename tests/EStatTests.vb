Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypEStatWRP6
Imports LMWebCreatorEStatRes6
Imports Xunit

' The profiles live in the user's settings (GetSetting): each test starts from two known profiles and puts back
' what was there.
Public Class EStatTests
    Implements IDisposable

    ''' <summary>
    ''' Holds the profile list as it was before the test: the constructor fills it from the settings
    ''' and Dispose writes it back, so each test's profile changes are undone when it ends.
    ''' </summary>
    Private ReadOnly m_saved As New NETComClass()

    Public Sub New()
        ' Must run before SetProfiles, or the snapshot would hold the test profiles instead of the
        ' user's.
        m_saved.LoadEstatListFromRegistry()
        ' Tests expect exactly these two serials, ann's before bob's, both in the dialog's combo
        ' and in the grid's standard values.
        SetProfiles(Profile("AAAAAAAAAAA1", "ann"), Profile("BBBBBBBBBBB2", "bob"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_saved.SaveEstatListToRegistry()
        ' Service tests point ESTAT_HOST at a local server that is stopped when they end; clearing
        ' it keeps a later test from using that address.
        Environment.SetEnvironmentVariable("ESTAT_HOST", Nothing)
    End Sub

    Private Shared Function Profile(ByVal serial As String, ByVal login As String) As Estat
        Return New Estat With {.SerialNumber = serial, .Login = login, .Password = "pw_" & login, .Email = login & "@mail.test", .WebSite = "http://" & login & ".test"}
    End Function

    Private Shared Sub SetProfiles(ByVal ParamArray list() As Estat)
        ' Saving this object's list is how the given profiles replace what is stored in the
        ' settings.
        Dim p As New NETComClass()
        For Each e As Estat In list : p.m_EStatList.Add(e) : Next
        p.SaveEstatListToRegistry()
    End Sub

    Private Shared Function NewEStat(ByVal k As CLMKernel) As CLMEStat
        ' AddObject returns the new object's name, and GetObjectFromName looks the object up by
        ' that name.
        Return k.GetObjectFromName(k.AddObject("LMESTAT"))
    End Function

    ' Fills the request form as the user does and presses Get.
    Private Shared Sub AskSerial(ByVal f As Form, ByVal login As String)
        Ctl(Of TextBox)(f, "TextLogin").Text = login
        Ctl(Of TextBox)(f, "TextPassword").Text = "secret1"
        Ctl(Of TextBox)(f, "TextWebSite").Text = "http://www.shop.test"
        Ctl(Of TextBox)(f, "TextEmail").Text = "me@shop.test"
        ' The reply comes back later: callers wait for TextSerialNumber to fill, and the no-answer
        ' test finds ButGet disabled straight after this click.
        Ctl(Of Button)(f, "ButGet").PerformClick()
    End Sub

    ''' <summary>
    ''' Polls every 10 ms and calls DoEvents, so the form's work on the UI thread keeps running; it
    ''' returns quietly on timeout, and callers assert afterwards.
    ''' </summary>
    Private Shared Sub WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim t As DateTime = DateTime.Now.AddSeconds(seconds)
        While Not cond() AndAlso DateTime.Now < t : Application.DoEvents() : Threading.Thread.Sleep(10) : End While
    End Sub

    <Fact>
    Public Sub Dialog_PicksASavedProfileAndOkWritesTheObject()
        Dim k As New CLMKernel()
        Dim o As CLMEStat = NewEStat(k)
        o.SerialNumber = "BBBBBBBBBBB2"
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormEStat", Sub(f)
                                      Dim cbo As ComboBox = Ctl(Of ComboBox)(f, "ComboSerialNumber")
                                      Assert.Equal(New Object() {"AAAAAAAAAAA1", "BBBBBBBBBBB2"}, cbo.Items.Cast(Of Object)().ToArray())
                                      Assert.Equal("bob", Ctl(Of TextBox)(f, "TextLogin").Text)
                                      ' Choosing another serial refills the account fields from
                                      ' that profile, here ann's email.
                                      cbo.SelectedIndex = 0
                                      Assert.Equal("ann@mail.test", Ctl(Of TextBox)(f, "TextEmail").Text)
                                      Ctl(Of TextBox)(f, "TextPageName").Text = "home"
                                      Ctl(Of TextBox)(f, "TextSectionName").Text = "shop"
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Assert.Equal("AAAAAAAAAAA1", o.SerialNumber)
        Assert.Equal("home", o.PageName)
        Assert.Equal("shop", o.SectionName)
        ' OK also stores the chosen serial as "last" under the Profiles section of the settings.
        Assert.Equal("AAAAAAAAAAA1", GetSetting("DALSATIX-EStat", "Profiles", "last", ""))
    End Sub

    <Fact>
    Public Sub Grid_SerialFromTheProfilesShowsItsAccount_NamesWithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMESTAT")
        ' Only browsable properties, which are the rows the property grid shows.
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p, New Attribute() {BrowsableAttribute.Yes})
        Dim serial As PropertyDescriptor = props("SerialNumber")
        Assert.Equal("eStat", serial.Category)
        ' The serial row's choices are the saved profiles' serials; the GridHost passes the edited
        ' instance to the converter as its context.
        Assert.Equal(New Object() {"AAAAAAAAAAA1", "BBBBBBBBBBB2"}, serial.Converter.GetStandardValues(New GridHost With {.Inst = p}).Cast(Of Object)().ToArray())
        Assert.True(props("eStatLogin").IsReadOnly)
        ' Setting the serial through the descriptor writes it into the object, and the read-only
        ' account rows then show that profile's login, password and email.
        serial.SetValue(p, "BBBBBBBBBBB2")
        Assert.Equal("BBBBBBBBBBB2", CType(p.m_object, CLMEStat).SerialNumber)
        Assert.Equal("bob", props("eStatLogin").GetValue(p))
        Assert.Equal("pw_bob", props("eStatPassword").GetValue(p))
        Assert.Equal("bob@mail.test", props("eStatEmail").GetValue(p))
        props("PageName").SetValue(p, "home")
        props("SectionName").SetValue(p, "shop")
        Assert.Equal("shop", CType(p.m_object, CLMEStat).SectionName)
        ' Each property set is one undo step, undone newest first: SectionName, then PageName, and
        ' the third undo clears the serial.
        k.UndoClick()
        k.UndoClick()
        Assert.Equal("", CType(p.m_object, CLMEStat).PageName)
        k.UndoClick()
        Assert.Equal("", CType(p.m_object, CLMEStat).SerialNumber)
        ' With the serial back to empty, the login row is empty too.
        Assert.Equal("", props("eStatLogin").GetValue(p))
    End Sub

    <Fact>
    Public Sub Grid_CreateSerial_AsksTheServiceAndSetsItOnEverySelectedObject()
        Dim srv As New EStatServer.Server()
        srv.Start()
        Try
            Environment.SetEnvironmentVariable("ESTAT_HOST", srv.Host)
            Dim k As New CLMKernel()
            Dim a As NETComClass = NewEdited(k, "LMESTAT"), b As NETComClass = NewEdited(k, "LMESTAT")
            ' An array as Inst stands for two objects selected together in the grid.
            Dim host As New GridHost With {.Inst = New Object() {a, b}}
            Dim got As String = Nothing
            Dim edit As New CCreateSerialEditor()
            ' Starting with an empty value, the editor opens the request form.
            Drive(Sub() edit.EditValue(host, host, ""),
                  [Step]("FormGetSerialNumber", Sub(f)
                                                    AskSerial(f, "carol")
                                                    Dim t As TextBox = Ctl(Of TextBox)(f, "TextSerialNumber")
                                                    WaitFor(Function() t.Text <> "")
                                                    got = t.Text
                                                    ' ButGet is enabled again once the reply has
                                                    ' arrived.
                                                    Assert.True(Ctl(Of Button)(f, "ButGet").Enabled)
                                                    ' OK is refused until the terms box is checked (see
                                                    ' the request form test).
                                                    Ctl(Of CheckBox)(f, "CheckConditions").Checked = True
                                                    Ctl(Of Button)(f, "ButOk").PerformClick()
                                                End Sub))
            Assert.Equal(12, got.Length)
            Assert.Equal(got, CType(a.m_object, CLMEStat).SerialNumber)
            Assert.Equal(got, CType(b.m_object, CLMEStat).SerialNumber)
            Assert.Equal("carol", a.eStatLogin)
            ' Three profiles now: the account just requested was saved beside ann's and bob's.
            Assert.Equal("3", GetSetting("DALSATIX-EStat", "Profiles", "count", ""))
            k.UndoClick()
            ' A single undo puts b's serial back to empty.
            Assert.Equal("", CType(b.m_object, CLMEStat).SerialNumber)
        Finally
            ' Stopping in Finally frees the listener even when an assertion fails.
            srv.Stop()
        End Try
    End Sub

    <Fact>
    Public Sub RequestSerial_TakenLoginGivesLoginInUse()
        Dim srv As New EStatServer.Server()
        srv.Start()
        Try
            Environment.SetEnvironmentVariable("ESTAT_HOST", srv.Host)
            Dim f1 As New FormGetSerialNumber With {.m_lang = "en-US"}
            Dim msg As String = Nothing
            Drive(Sub() f1.ShowDialog(),
                  [Step]("FormGetSerialNumber", Sub(f)
                                                    AskSerial(f, "dave")
                                                    WaitFor(Function() Ctl(Of TextBox)(f, "TextSerialNumber").Text <> "")
                                                    Ctl(Of TextBox)(f, "TextSerialNumber").Text = ""
                                                    ' Asking again with the same login makes the server
                                                    ' refuse it, and a message box opens.
                                                    AskSerial(f, "dave")
                                                End Sub),
                  [Step]("MessageBoxForm", Sub(m)
                                               msg = Ctl(Of String)(m, "msgbox_text")
                                               m.Close()
                                           End Sub),
                  [Step]("FormGetSerialNumber", Sub(f)
                                                    Assert.Equal("", Ctl(Of TextBox)(f, "TextSerialNumber").Text)
                                                    f.Close()
                                                End Sub))
            ' The text is in English because the form was created with m_lang "en-US".
            Assert.Equal("This login is already in use: please choose another one.", msg)
        Finally
            srv.Stop()
        End Try
    End Sub

    ' Mono's message box keeps its text in msgbox_text.
    Private Shared Function Message(ByVal texts As List(Of String)) As Object()
        ' Returned as a step array so it can be placed among Drive's other steps; it records the
        ' box's text and closes the box.
        Return [Step]("MessageBoxForm", Sub(m)
                                            texts.Add(Ctl(Of String)(m, "msgbox_text"))
                                            m.Close()
                                        End Sub)
    End Function

    <Fact>
    Public Sub RequestForm_OkNeedsTheTermsAcceptedAndEveryField()
        Dim f1 As New FormGetSerialNumber With {.m_lang = "en-US"}
        Dim texts As New List(Of String)
        ' Queues the click to run after the step returns, so the message box it raises opens as
        ' its own form, which the next step handles.
        Dim ok As Action(Of Form) = Sub(f) f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "ButOk").PerformClick()))
        ' First OK with nothing filled and terms unchecked gives the terms message; the second has
        ' the terms and a serial but empty fields, which gives the fill-in message.
        Drive(Sub() f1.ShowDialog(),
              [Step]("FormGetSerialNumber", ok), Message(texts),
              [Step]("FormGetSerialNumber", Sub(f)
                                                Ctl(Of CheckBox)(f, "CheckConditions").Checked = True
                                                Ctl(Of TextBox)(f, "TextSerialNumber").Text = "ABCDEFGHJKLM"
                                                ok(f)
                                            End Sub), Message(texts),
              [Step]("FormGetSerialNumber", Sub(f)
                                                Ctl(Of TextBox)(f, "TextLogin").Text = "ann"
                                                Ctl(Of TextBox)(f, "TextPassword").Text = "secret1"
                                                Ctl(Of TextBox)(f, "TextWebSite").Text = "http://www.shop.test"
                                                Ctl(Of TextBox)(f, "TextEmail").Text = "me@shop.test"
                                                ' Everything is filled now, so no box is expected
                                                ' and the click is made directly; the form closes
                                                ' with OK.
                                                Ctl(Of Button)(f, "ButOk").PerformClick()
                                            End Sub))
        Assert.Equal(New String() {"Please read and accept the terms of use.", "Please fill in every field."}, texts.ToArray())
        Assert.Equal(DialogResult.OK, f1.DialogResult)
    End Sub

    <Fact>
    Public Sub RequestSerial_NoAnswerAndCancelWhileWaitingLeaveTheProgramRunning()
        ' a server that closes the first connection without answering and holds the next ones
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        ' Connections the silent server accepts and never answers; closed at the end of the test.
        Dim held As New List(Of Net.Sockets.TcpClient)
        l.Start()
        Dim silent As New Threading.Thread(Sub()
                                               Try
                                                   ' The first request's connection is dropped
                                                   ' unanswered, so that request fails.
                                                   l.AcceptTcpClient().Close()
                                                   ' The loop ends when l.Stop makes AcceptTcpClient
                                                   ' throw; the empty Catch lets the thread end
                                                   ' quietly.
                                                   While True : held.Add(l.AcceptTcpClient()) : End While
                                               Catch
                                               End Try
                                           End Sub)
        ' A background thread does not keep the test process alive.
        silent.IsBackground = True : silent.Start()
        Environment.SetEnvironmentVariable("ESTAT_HOST", "127.0.0.1:" & CType(l.LocalEndpoint, Net.IPEndPoint).Port)
        Dim f1 As New FormGetSerialNumber With {.m_lang = "en-US"}
        Drive(Sub() f1.ShowDialog(),
              [Step]("FormGetSerialNumber", Sub(f)
                                                AskSerial(f, "erin")
                                                ' While a request is in progress the Get button
                                                ' stays disabled.
                                                Assert.False(Ctl(Of Button)(f, "ButGet").Enabled)
                                                ' Once the dropped connection fails the request, the
                                                ' form re-enables Get, hides the progress bar and
                                                ' leaves the serial empty.
                                                WaitFor(Function() Ctl(Of Button)(f, "ButGet").Enabled)
                                                Assert.True(Ctl(Of Button)(f, "ButGet").Enabled)
                                                Assert.False(Ctl(Of ProgressBar)(f, "ProgressBar1").Visible)
                                                Assert.Equal("", Ctl(Of TextBox)(f, "TextSerialNumber").Text)
                                                AskSerial(f, "erin")
                                                ' Waits until the server holds the second request's
                                                ' connection, so Cancel is pressed while the form is
                                                ' still waiting.
                                                WaitFor(Function() held.Count > 0)
                                                Ctl(Of Button)(f, "ButCancel").PerformClick()
                                            End Sub))
        Assert.Equal(DialogResult.Cancel, f1.DialogResult)
        ' Pumps messages for one second so any work left after the cancel runs before the sockets
        ' are closed.
        WaitFor(Function() False, 1)
        l.Stop()
        For Each c As Net.Sockets.TcpClient In held : c.Close() : Next
    End Sub
End Class
