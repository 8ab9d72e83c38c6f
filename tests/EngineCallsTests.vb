Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports GalraRen
Imports Xunit

' The engine stand-in where it asks the user or calls MellaRex's COM classes, reached through the program's commands:
' the question to save, a cancelled dialog, the link dialog (ComBranch), publishing (ComFileNotFound, ComDelta).
Public Class EngineCallsTests
    Implements IDisposable

    Private ReadOnly m_scn As String = Path.Combine(Path.GetTempPath(), "engscn" & Guid.NewGuid().ToString("N").Substring(0, 8))
    Private ReadOnly m_lwc As String = NewSite(m_scn)
    Private ReadOnly m_index As String = Path.Combine(m_scn, "index.pag")
    Private ReadOnly app As FormApp = NewApp()

    Public Sub Dispose() Implements IDisposable.Dispose
        app.Dispose()
        Directory.Delete(m_scn, True)
    End Sub

    Private Function Open() As CLMKernel
        app.OpenDocument(m_lwc, False)
        Return CType(app.ActiveMdiChild, FormDocument).m_kernel
    End Function

    ' Presses a button of a message box or chooses an option of a dialog and presses its OK.
    Private Shared Function Answer(ByVal formType As String, ByVal choice As String) As Object()
        Return [Step](formType, Sub(f)
                                    If formType = "MessageBoxForm" Then f.Controls.OfType(Of Button)().First(Function(b) b.Text = choice).PerformClick() : Return
                                    Ctl(Of RadioButton)(f, choice).Checked = True
                                    Ctl(Of Button)(f, "butOK").PerformClick()
                                End Sub)
    End Function

    ' An unsaved change: the page's text is deleted.
    Private Sub DeleteText()
        Dim k As CLMKernel = Open()
        k.SetListNameSelect(New String() {"Text1"})
        k.DeleteSelectObjets()
    End Sub

    ' Close with unsaved changes asks: Yes saves and closes, No closes without saving, Cancel keeps the document open.
    <Theory, InlineData("Yes"), InlineData("No"), InlineData("Cancel")>
    Public Sub Close_AsksToSaveTheChanges(ByVal choice As String)
        DeleteText()
        Drive(Sub() Click(app, "C1CmdClose"), Answer("MessageBoxForm", choice))
        Assert.Equal(choice = "Cancel", app.ActiveMdiChild IsNot Nothing)
        Assert.Equal(choice <> "Yes", File.ReadAllText(m_index).Contains("Text1"))
    End Sub

    ' Exit with unsaved changes: No ends the program without saving, Cancel keeps it open (Yes: MainStartTests).
    <Theory, InlineData("No"), InlineData("Cancel")>
    Public Sub Exit_AsksToSaveTheChanges(ByVal choice As String)
        DeleteText()
        Drive(Sub() Click(app, "C1CmdExit"), Answer("MessageBoxForm", choice))
        Assert.Equal(choice = "Cancel", app.Visible AndAlso Not app.IsDisposed)
        Assert.Contains("Text1", File.ReadAllText(m_index))
    End Sub

    ' Cancel in an object's dialog puts back what the dialog wrote into the object (tooltip included); OK keeps it.
    <Fact>
    Public Sub PropertiesDialog_CancelPutsTheObjectBack_OkKeepsIt()
        Dim k As CLMKernel = Open()
        Dim img As LMHypImageWRP6.CLMImage = k.FindObject(k.AddObject("LMIMG"))
        Dim tip As CLMToolTip = Nothing
        For Each button As String In {"ButCancel", "ButOk"}
            Drive(Sub() Click(app, "C1CmdProperties"),
                  [Step]("FormImage", Sub(f)
                                          Ctl(Of RadioButton)(f, "radDefineComp").Checked = True
                                          Ctl(Of TextBox)(f, "txtCompression").Text = "40"
                                          Ctl(Of TextBox)(Ctl(Of Object)(f, "LmTabAction"), "txtToolTip").Text = "Tip"
                                          Ctl(Of Button)(f, button).PerformClick()
                                      End Sub))
            img.GetToolTip(tip)
            Assert.Equal(If(button = "ButOk", {"40", "Tip"}, {"0", ""}), {CStr(img.Compression), tip.Message})
        Next
    End Sub

    ' Link edits the selected object's first link in MellaRex's link dialog; OK keeps it and marks the page changed.
    <Theory, InlineData("LMIMG"), InlineData("LMTXT")>
    Public Sub Link_EditsTheFirstLinkInTheLinkDialog(ByVal kind As String)
        Dim k As CLMKernel = Open()
        Dim o As CLMObject = k.FindObject(k.AddObject(kind))
        k.SaveClick()
        Drive(Sub() Click(app, "C1CmdLink"),
              [Step]("FormBranch", Sub(fb)
                                       Dim d As TextBox = Ctl(Of TextBox)(Ctl(Of Object)(fb, "LmTabBranch1"), "txtDelay")
                                       d.Text = "2.5"
                                       Run(d, "OnValidating", New CancelEventArgs())
                                       Ctl(Of Button)(fb, "butOK").PerformClick()
                                   End Sub))
        Dim b As CLMBranch = Nothing
        o.GetBranch(0, b)
        Assert.Equal(2.5, CDbl(b.delay))
        Assert.True(Ctl(Of Boolean)(k, "m_dirty"))
    End Sub

    ' Publish twice with a change in between: the second time the delta is asked for, and the delta folder gets the
    ' changed page only.
    <Fact>
    Public Sub Publish_TwiceWithAChange_TheDeltaHoldsTheChangedPage()
        Dim k As CLMKernel = Open()
        Dim pub As String = Path.Combine(m_scn, "Publish")
        Drive(Sub() Click(app, "C1CmdDistributeProject"), Answer("FormDelta", "radNo"))
        k.AddObject("LMCOUN")
        k.SaveClick()
        Drive(Sub() Click(app, "C1CmdDistributeProject"), Answer("FormDelta", "radDelta"))
        Assert.Equal({"index.html"}, Directory.GetFiles(Path.Combine(pub, "Changes"), "*", SearchOption.AllDirectories).Select(Function(f) Path.GetFileName(f)))
        Assert.Contains("Counter1", File.ReadAllText(Path.Combine(pub, "Changes", "index.html")))
        Assert.False(Directory.Exists(Path.Combine(pub, "Backup")))
    End Sub

    ' Publish with an object whose file is missing: Delete takes it off the page, Ignore publishes the page with it,
    ' Stop ends publishing.
    <Theory, InlineData("radDelete"), InlineData("radIgnore"), InlineData("radStop")>
    Public Sub Publish_AsksForAMissingFile(ByVal choice As String)
        Dim k As CLMKernel = Open()
        k.FindObject(k.AddObject("LMIMG")).Filename = Path.Combine(m_scn, "gone.png")
        k.SaveClick()
        Dim steps As New List(Of Object) From {Answer("FormFileNotFound", choice)}
        If choice <> "radStop" Then steps.Add(Answer("FormDelta", "radNo"))
        Drive(Sub() Click(app, "C1CmdDistributeProject"), steps.ToArray())
        Dim site As String = Path.Combine(m_scn, "Publish", "Site", "index.html")
        Assert.Equal(choice <> "radDelete", Names(k).Contains("Image1"))
        Assert.Equal(choice <> "radDelete", File.ReadAllText(m_index).Contains("Image1"))
        Assert.Equal(choice <> "radStop", File.Exists(site))
        Assert.Equal(choice = "radIgnore", File.Exists(site) AndAlso File.ReadAllText(site).Contains("Image1"))
    End Sub
End Class
