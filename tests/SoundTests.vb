Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypSoundWRP6
Imports LMWebCreatorSoundRes6
Imports Xunit

''' <summary>
''' xUnit never runs test classes of the same collection in parallel, so dialogs found by form name
''' in these tests are not open at the same time as those of other classes in "CounterTxtDialogs".
''' </summary>
<Collection("CounterTxtDialogs")>
Public Class SoundTests
    ''' <summary>
    ''' The PropertyDescriptorCollection indexer returns Nothing for a name it does not hold, so a
    ''' misspelt name fails at the first use of the descriptor.
    ''' </summary>
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    ' MsgBox's form: answer it with the button of this text.
    Private Shared Function Answer(ByVal button As String, Optional ByVal shown As List(Of String) = Nothing) As Object()
        ' The box text is recorded before any button is clicked; every button whose Text equals
        ' the given text exactly is clicked, and if none does, the box stays open.
        Return [Step]("MessageBoxForm", Sub(m)
                                            If shown IsNot Nothing Then shown.Add(Ctl(Of String)(m, "msgbox_text"))
                                            For Each b As Button In m.Controls.OfType(Of Button)()
                                                If b.Text = button Then b.PerformClick()
                                            Next
                                        End Sub)
    End Function

    ' A PCM WAV file of ms milliseconds (8000 bytes a second).
    Private Shared Function Wav(ByVal name As String, ByVal ms As Integer) As String
        ' The file is a 44-byte header plus 8 data bytes for each millisecond: 10 ms gives 124
        ' bytes.
        Dim p As String = TempFile(name, 44 + ms * 8)
        ' FileMode.Open writes over the start of the file TempFile made; only the 44 header bytes
        ' are rewritten and its size stays as given.
        Using s As New FileStream(p, FileMode.Open), w As New BinaryWriter(s)
            ' The RIFF size counts everything after its first 8 bytes: 36 header bytes plus the
            ' data, 116 for 10 ms.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + ms * 8) : w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt "))
            ' The fmt chunk is 16 bytes: format 1 (PCM), one channel, 8000 samples a second, 8000
            ' bytes a second, block align 1 and 8 bits a sample, so one byte is one sample.
            w.Write(16) : w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000) : w.Write(CShort(1)) : w.Write(CShort(8))
            ' The data chunk's size is the sound's byte count, 80 for 10 ms.
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(ms * 8)
        End Using
        Return p
    End Function

    <Fact>
    Public Sub Grid_ActivationAndLoop_WithUndo()
        Dim k As New CLMKernel()
        ' The wrapper of a new sound object; its m_object is the CLMSound that the grid setters
        ' change.
        Dim p As NETComClass = NewEdited(k, "LMSND")
        Dim s As CLMSound = p.m_object
        Assert.Equal("Activation", Prop(p, "PlayAtStart").Category)
        Assert.Equal("Sound", Prop(p, "PLoop").Category)
        Assert.Equal("Deactivation delay", Prop(p, "Delai_Deact").DisplayName)
        ' The starting value is read and flipped, so the test holds whatever the default is.
        Dim start As Boolean = s.IsInitialyVisible
        Prop(p, "PlayAtStart").SetValue(p, Not start)
        ' Delays are set as strings and stored as Double: "2.5" becomes 2.5, and reading the
        ' property gives "2.5" back.
        Prop(p, "Delai_Act").SetValue(p, "2.5")
        Prop(p, "Delai_Deact").SetValue(p, "4")
        Prop(p, "PLoop").SetValue(p, True)
        Assert.Equal({Not start, True}, {s.IsInitialyVisible, s.Loop})
        Assert.Equal({2.5, 4.0}, {s.DelayApp, s.DelayDisp})
        Assert.Equal("2.5", Prop(p, "Delai_Act").GetValue(p))
        ' Four setters made four undo steps; four undos bring back the starting flag, no loop and
        ' both delays at 0.
        For i As Integer = 1 To 4 : k.UndoClick() : Next
        Assert.Equal({start, False}, {s.IsInitialyVisible, s.Loop})
        Assert.Equal({0.0, 0.0}, {s.DelayApp, s.DelayDisp})
    End Sub

    <Fact>
    Public Sub Grid_LinkNLoop_WarnsWithoutLoop_RefusesText_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMSND")
        Dim s As CLMSound = p.m_object
        ' The loop count is a property of the sound's link object, not of the wrapper.
        Dim link As CLinkSound = p.Links(0)
        Dim n As PropertyDescriptor = Prop(link, "NLoop")
        Assert.Equal("Number of loops", n.DisplayName)
        Dim shown As New List(Of String)
        ' Setting a count while Loop is off stores it (5) but shows a warning, which is answered
        ' with OK.
        Drive(Sub() n.SetValue(link, "5"), Answer("OK", shown))
        Assert.Equal(5, s.NLoop)
        s.Loop = True
        ' With Loop on, no message appears, so the setter is called without Drive.
        n.SetValue(link, "7")
        Assert.Equal(7, s.NLoop)
        ' A count that is not a whole number is refused with the range message and NLoop stays 7.
        Drive(Sub() n.SetValue(link, "many"), Answer("OK", shown))
        Assert.Equal(7, s.NLoop)
        Assert.Equal({"The number of loops is used only when the sound loops: set Loop to True.", "The number of loops must be a whole number from 1 to 10000."}, shown)
        ' Two undos take NLoop from 7 back to 5, and a third back to 1, the count of a new sound.
        k.UndoClick()
        k.UndoClick()
        Assert.Equal(5, s.NLoop)
        k.UndoClick()
        Assert.Equal(1, s.NLoop)
    End Sub

    <Fact>
    Public Sub Grid_SoundFile_FromDiskShownRelative_FromTheLibraryForEachSelected_WithUndo()
        Dim k As New CLMKernel()
        Dim p As NETComClass = NewEdited(k, "LMSND")
        Dim p2 As NETComClass = NewEdited(k, "LMSND")
        Dim song As String = Wav("song.wav", 10)
        ' With ScnPath set to the WAV's folder, including the trailing separator, the chosen file
        ' is shown as "song.wav".
        k.ScnPath = Path.GetDirectoryName(song) & Path.DirectorySeparatorChar
        Dim host As New GridHost With {.Inst = p}
        ' The editor is fetched and called as a grid would, with GridHost as both context and
        ' provider; the file dialog step picks the WAV.
        Drive(Sub() Prop(p, "SoundFilename").GetEditor(GetType(UITypeEditor)).EditValue(host, host, ""), [Step]("DialogForm", Sub(f) PickInDialog(f, song)))
        Assert.Equal(song, p.m_object.Filename)
        Assert.Equal("song.wav", Prop(p, "SoundFilename").GetValue(p))
        ' One undo clears the sound file chosen through the editor, back to "".
        k.UndoClick()
        Assert.Equal("", p.m_object.Filename)
        Dim libSong As String = Wav("libsong.wav", 10)
        ' TempLib adds a "Library song" entry under Sounds pointing at the WAV; its file is
        ' deleted in Finally even when the pick fails.
        Dim libFile As String = TempLib("Sounds", "Library song", libSong)
        ' An array as Inst stands for two selected sounds; the library pick must reach both.
        Dim multi As New GridHost With {.Inst = New Object() {p, p2}}
        Try
            Drive(Sub() Prop(p, "SoundLibrary").GetEditor(GetType(UITypeEditor)).EditValue(multi, multi, ""), PickFromLib("FormSelectSound", "Library song"))
        Finally
            File.Delete(libFile)
        End Try
        Assert.Equal({libSong, libSong}, {p.m_object.Filename, p2.m_object.Filename})
    End Sub

    ' ---- FormSound, opened by the engine (ElementsModifyClick -> NETComClass.ModifyDialog) ----
    Private Shared Function NewSound(ByVal k As CLMKernel) As CLMSound
        ' AddObject returns the new object's name, which is turned back into the sound object.
        Return CType(k.GetObjectFromName(k.AddObject("LMSND")), CLMSound)
    End Function

    <Fact>
    Public Sub Dialog_OpensFilled_PlayEndsByItself_LoopCountChecked_OkWrites()
        Dim k As New CLMKernel()
        Dim s As CLMSound = NewSound(k)
        ' 30000 ms makes a 240044-byte file.
        s.Filename = Wav("long.wav", 30000)
        s.NLoop = 3
        Dim shown As String() = Nothing
        ' The event args are kept so that Cancel can be checked after the dialog closes: the first
        ' validation must cancel, the second must not.
        Dim bad, undone As New CancelEventArgs()
        Dim guard As BoxGuard = Nothing
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormSound", Sub(f)
                                      Dim txt As TextBox = Ctl(Of TextBox)(f, "txtNLoop")
                                      ' Read on open: NLoop shows "3" but its box is disabled
                                      ' while Loop is off.
                                      shown = {Ctl(Of Control)(f, "txtFilename").Text, Ctl(Of Label)(f, "lblSize").Text, Ctl(Of Label)(f, "lblTime").Text, txt.Text, CStr(txt.Enabled)}
                                      Assert.EndsWith("(" & s.ObjectName & ")", f.Text)
                                      Ctl(Of CheckBox)(f, "chkLoop").Checked = True
                                      Assert.True(txt.Enabled)
                                      ' 10001 is one above the highest count the grid accepts.
                                      txt.Text = "10001"
                                      ' The validation shows a modal box, so it is posted and the
                                      ' next step answers it.
                                      f.BeginInvoke(New Action(Sub() Run(f, "txtNLoop_Validating", txt, bad)))
                                  End Sub),
              Answer("OK"),
              [Step]("FormSound", Sub(f)
                                      Dim txt As TextBox = Ctl(Of TextBox)(f, "txtNLoop")
                                      ' Answering Cancel on this box ends validation without
                                      ' cancelling, and NLoop is still 3 afterwards.
                                      txt.Text = "x"
                                      f.BeginInvoke(New Action(Sub() Run(f, "txtNLoop_Validating", txt, undone)))
                                  End Sub),
              Answer("Cancel"),
              [Step]("FormSound", Sub(f)
                                      Dim txt As TextBox = Ctl(Of TextBox)(f, "txtNLoop")
                                      Assert.Equal(3, s.NLoop)
                                      txt.Text = "250"
                                      ' 250 is in range, so no box appears and the handler is run
                                      ' directly.
                                      Run(f, "txtNLoop_Validating", txt, New CancelEventArgs())
                                      ' The guard is created just before OK and disposed only
                                      ' after Drive returns.
                                      guard = New BoxGuard()
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        guard.Dispose()
        Assert.Equal({s.Filename, "235 KB", "35 sec", "3", "False"}, shown)
        Assert.True(bad.Cancel)
        Assert.False(undone.Cancel)
        Assert.True(s.Loop)
        Assert.Equal(250, s.NLoop)
    End Sub

    <Fact>
    Public Sub Dialog_PlayStopsAtTheEndOfTheSound_FileFromDiskAndLibrary_TabsAndHelp()
        Dim k As New CLMKernel()
        Dim s As CLMSound = NewSound(k)
        Dim shortSong As String = Wav("short.wav", 50)
        Dim libSong As String = Wav("libsong2.wav", 10)
        Dim libFile As String = TempLib("Sounds", "Library song", libSong)
        Dim states As New List(Of Boolean)
        Dim guard As BoxGuard = Nothing
        Try
            Drive(Sub() k.ElementsModifyClick(),
                  [Step]("FormSound", Sub(f)
                                          ' With no sound file yet, Play starts disabled.
                                          states.Add(Ctl(Of Button)(f, "butPlay").Enabled)
                                          ' The file chooser opens a modal dialog, so its click is
                                          ' posted and the next step picks the file.
                                          f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butFNSelUp").PerformClick()))
                                      End Sub),
                  [Step]("DialogForm", Sub(f) PickInDialog(f, shortSong)),
                  [Step]("FormSound", Sub(f)
                                          Assert.Equal(shortSong, s.Filename)
                                          Dim play As Button = Ctl(Of Button)(f, "butPlay"), halt As Button = Ctl(Of Button)(f, "butStop")
                                          ' The recorded states: while playing, Play off and Stop
                                          ' on; after Stop, Play on and Stop off; after the 50 ms
                                          ' sound ends by itself, Play on and Stop off again.
                                          play.PerformClick()
                                          states.AddRange({play.Enabled, halt.Enabled})
                                          halt.PerformClick()
                                          states.AddRange({play.Enabled, halt.Enabled})
                                          play.PerformClick()
                                          Dim t As DateTime = DateTime.Now.AddSeconds(5)
                                          ' Messages are pumped so the end of the short sound can
                                          ' reach the form; after 5 seconds the loop gives up.
                                          While Not play.Enabled AndAlso DateTime.Now < t
                                              Application.DoEvents()
                                          End While
                                          states.AddRange({play.Enabled, halt.Enabled})
                                          f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "btnSelFromLib").PerformClick()))
                                      End Sub),
                  PickFromLib("FormSelectSound", "Library song"),
                  [Step]("FormSound", Sub(f)
                                          Assert.Equal(libSong, Ctl(Of Control)(f, "txtFilename").Text)
                                          Dim tabs As TabControl = Ctl(Of TabControl)(f, "TabControl1")
                                          ' Help is pressed once on each of the four tabs.
                                          Assert.Equal(4, tabs.TabPages.Count)
                                          For Each tp As TabPage In tabs.TabPages
                                              tabs.SelectedTab = tp
                                              Ctl(Of Button)(f, "ButHelp").PerformClick()
                                          Next
                                          guard = New BoxGuard()
                                          Ctl(Of Button)(f, "ButOk").PerformClick()
                                      End Sub))
        Finally
            File.Delete(libFile)
        End Try
        guard.Dispose()
        ' The first false is Play at opening; the other six are the three Play/Stop pairs.
        Assert.Equal({False, False, True, True, False, True, False}, states.ToArray())
        Assert.Equal(libSong, s.Filename)
    End Sub
End Class
