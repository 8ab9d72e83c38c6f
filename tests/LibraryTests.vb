Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypButtonWrp6
Imports GalraRen
Imports Xunit

' The library shipped beside the program (bin/Lib, from 017_MellaRex/src/Lib) as a build leaves it: each job that picks
' from it finds its entry there, and what it makes refers to shipped files.
Public Class LibraryTests
    Private ReadOnly m_lib As String = Path.Combine(Path.GetDirectoryName(Application.ExecutablePath), "Lib")

    ' In a library picker, the entry described so is listed; it is selected and OK pressed.
    Private Shared Function Pick(ByVal formType As String, ByVal description As String) As Object()
        Return [Step](formType, Sub(f)
                                    Ctl(Of ListView)(f, "ListView").Items.Cast(Of ListViewItem)().First(Function(i) i.Text = description).Selected = True
                                    Ctl(Of Button)(f, "butOK").PerformClick()
                                End Sub)
    End Function

    ' New page (the main window's command): the blank page is offered, and a new empty page of the project is made from it.
    <Fact>
    Public Sub NewPage_IsMadeFromTheBlankPage()
        Dim scn As String = Path.Combine(Path.GetTempPath(), "libscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
        Dim app As FormApp = NewApp()
        Try
            app.OpenDocument(NewSite(scn), False)
            Dim k As CLMKernel = CType(app.ActiveMdiChild, FormDocument).m_kernel
            Drive(Sub() Click(app, "C1CmdNewPage"), Pick("FormSelectPage", "Blank page"))
            Assert.Equal(Path.Combine(scn, "Pages", "Page1.pag"), k.GetCurrentPageFilename())
            Assert.True(File.Exists(k.GetCurrentPageFilename()))
            Assert.Empty(Names(k))
        Finally
            app.Dispose()
            Directory.Delete(scn, True)
        End Try
    End Sub

    ' The object editors' library rows: each picker offers its blank entry, the object takes its file, and the engine
    ' reads the file (its size, 32 x 32; the sound's is fixed).
    <Fact>
    Public Sub Pickers_OfferTheirEntry_TheObjectTakesIt()
        Dim k As New CLMKernel()
        For Each c As String() In {({"LMIMG", "ImageLibrary", "FormSelectImage", "Blank image", "Images/Blank.gif"}),
                                   ({"LMFLC", "AnimLibrary", "FormSelectAnim", "Blank animation", "Anims/Blank.gif"}),
                                   ({"LMFLASH", "FlashLibrary", "FormSelectFlash", "Blank Flash movie", "Flashs/Blank.swf"}),
                                   ({"LMSND", "SoundLibrary", "FormSelectSound", "Blank sound", "Sounds/Blank.wav"})}
            Dim p As Object = NewEdited(k, c(0))
            Dim host As New GridHost With {.Inst = p}
            Drive(Sub() TypeDescriptor.GetProperties(p)(c(1)).GetEditor(GetType(UITypeEditor)).EditValue(host, host, ""), Pick(c(2), c(3)))
            Dim o As CLMObject = p.m_object
            Assert.Equal(Path.Combine(m_lib, c(4)), o.Filename)
            Dim w, h As Integer
            o.GetDefaultWH(w, h)
            Assert.Equal({32, 32}, {w, h})
        Next
    End Sub

    ' A button made from the library (the grid's ButtonLibrary row, New...), standard and pictogram, with the last
    ' choice of each combo: every file its states name (texture, shape mask, icon) is shipped.
    <Fact>
    Public Sub NewLibraryButtons_ReferOnlyToShippedFiles()
        For Each kind As String In {"radStandard", "radPicto"}
            Dim nc As MelvaTor.NETComClass = Nothing
            Dim but As CLMButton = P013Ui.NewButton(New CLMKernel, nc)
            Dim host As New GridHost With {.Inst = nc}
            Drive(Sub() Call New MelvaTor.COpenLibrairieEditor().EditValue(host, host, ""),
                  [Step]("FormSelectButton", Sub(f) f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butNew").PerformClick()))),
                  [Step]("FormLibButton", Sub(f)
                                              Ctl(Of RadioButton)(f, kind).Checked = True
                                              For Each n As String In {"cboStdShape", "cboStdSize", "cboStdHeight", "cboStdTexture", "cboPictoShape", "cboPictoHeight", "cboPictoTexture"}
                                                  Dim cbo As ComboBox = Ctl(Of ComboBox)(f, n)
                                                  cbo.SelectedIndex = cbo.Items.Count - 1
                                              Next
                                              Ctl(Of Button)(f, "butOK").PerformClick()
                                          End Sub))
            For s As Integer = 0 To 2
                Dim src As String = "", col As String = "", n As Integer
                but.GetMaskSource(s, src)
                Dim files As New List(Of String) From {src}
                but.GetNMasks(s, n)
                Assert.Equal(If(kind = "radPicto", 2, 1), n)
                For i As Integer = 0 To n - 1
                    but.GetMask(s, i, src, col)
                    files.Add(src)
                Next
                For Each f As String In files
                    Assert.True(File.Exists(f.Replace("\"c, "/"c)), f)
                Next
            Next
        Next
    End Sub
End Class
