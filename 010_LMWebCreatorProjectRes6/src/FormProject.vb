' A dialog that edits one project's global settings: first page, background sound and looping,
' start page, alignment, fill percentage and meta tags. The caller must set project and m_kernel
' before showing it, because Load reads project.filename and the first activation copies the
' project's values into the controls. The OK button or the Enter key checks the meta tag text
' against a simple tag syntax and then writes every control back through FillObject. Escape closes
' with Cancel and writes nothing back. A preview sound object plays the chosen sound, and the Stop
' button, its termination event and the form closing all stop it.
Imports System.IO
Imports LMUtilRes6
Imports MellaRex

Public Class FormProject
    ''' <summary>
    ''' Its kernel is assigned only on first activation in OnActivated, before any browse button can
    ''' be used.
    ''' </summary>
    Private OpenFile As New MellaRex.ClassOpenFile
    Private KernelUtil As New MellaRex.Util
    ''' <summary>
    ''' Set once the controls have been filled from the project. Later activations, such as
    ''' returning from a child dialog, would otherwise overwrite the user's unsaved edits. The meta
    ''' generator is also blocked until this is set.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Public lang As String
    Public slang As String
    Public project As LMHypAppWRP6.CLMProject
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_firstPage As String
    Private flagcolormodified As Boolean = False
    ''' <summary>
    ''' Declared WithEvents so that OnSoundTerminate can handle its end-of-playback event.
    ''' </summary>
    Private WithEvents m_sound As LMHypKernelWrp6.CLMPreviewSound = New LMHypKernelWrp6.CLMPreviewSound
    ''' <summary>
    ''' Supplies the localized warning text shown when the meta tags fail validation.
    ''' </summary>
    Public m_ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("GalraRen.strings", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Me.Closed, AddressOf FormProject_Closed
    End Sub

    '****************************************************************
    '*Description :Fill the object from the form datas
    '*Update : 19/10/1999
    '*Update : 08/09/1999
    '*****************************************************************
    Private Sub FillObject()
        ' Copies each control back into the project; the caller must have set project and
        ' m_kernel.
        project.FirstPageFilename = TextFirstPage.Text
        project.SoundFilename = TextSoundName.Text
        project.LoopSound = chkLoop.Checked
        project.MetaTags = Me.txtMetaTags.Text
        ' The meta tags are pushed to the kernel as global tags as well as being stored on the
        ' project.
        m_kernel.SetGlobalMetaTags(Me.txtMetaTags.Text)
        project.startPage = Me.cboStartPage.Text

        project.projectAlignment = tpProjectPosition.Position

        ' Reset first, so that None, or a fill entry CInt cannot convert, leaves the project with
        ' 0.
        project.fillPct = 0
        If Me.radFill.Checked Then
            Try
                Dim intPct As Integer
                ' CInt rounds, so "12.6" gives 13. Out-of-range values are clamped, so "150"
                ' becomes 100 and "-5" becomes 0.
                intPct = CInt(Me.txtFill.Text)
                If intPct < 0 Then
                    intPct = 0
                End If
                If intPct > 100 Then
                    intPct = 100
                End If
                project.fillPct = intPct
            Catch ex As System.Exception
                ' no change if invalid form entry
            End Try
        End If
    End Sub

    '****************************************************************
    '*Description :Browse an html file
    '*Update :   01/10/1999 -
    '*****************************************************************
    Private Sub ButFirstPageFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButFirstPageFile.Click
        ' The chooser is seeded with the current page, and its choice is copied back only on OK.
        ' It is disposed by hand because ShowDialog does not dispose a form.
        Dim FilePageChooser As New MellaRex.FormPageChooser(m_kernel)
        FilePageChooser.PageName = TextFirstPage.Text
        FilePageChooser.ShowDialog(Me)
        If FilePageChooser.DialogResult = DialogResult.OK Then
            TextFirstPage.Text = FilePageChooser.PageName
        End If
        FilePageChooser.Dispose()
    End Sub

    '****************************************************************
    '*Description :Browse an sound from the LM library
    '*Update :  11/10/1999 -
    '*****************************************************************
    Private Sub ButLibSoundFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButLibSoundFile.Click
        Dim soundname As String
        Dim Util As New MellaRex.Util

        ' The text box changes only when the library call returns True, so a cancelled pick keeps
        ' the previous sound.
        If Util.GetSoundFromLibrairie(m_kernel, soundname) Then
            TextSoundName.Text = soundname

            If Me.TextSoundName.Text <> "" Then
                butPlay.Enabled = True
                butStop.Enabled = False
            Else
                butPlay.Enabled = False
                butStop.Enabled = False
            End If

        End If
        Util = Nothing

    End Sub


    '****************************************************************
    '*Description :Browse an sound
    '*Update : 11/10/1999
    '*****************************************************************
    Private Sub ButSoundFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButSoundFile.Click
        ' The returned name replaces the text even when it is empty, and Play is then enabled only
        ' for a non-empty name.
        TextSoundName.Text = OpenFile.GetSoundFile(Me, TextSoundName.Text, True)

        If Me.TextSoundName.Text <> "" Then
            butPlay.Enabled = True
            butStop.Enabled = False
        Else
            butPlay.Enabled = False
            butStop.Enabled = False
        End If

    End Sub

    '****************************************************************
    '*Description :	delete sound name
    '*Update :   11/10/1999 -
    '*****************************************************************
    Private Sub ButDelSoundFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButDelSoundFile.Click
        ' Clearing the text also raises TextChanged, which disables the delete button and the loop
        ' box.
        TextSoundName.Text = ""
        If Me.TextSoundName.Text <> "" Then
            butPlay.Enabled = True
            butStop.Enabled = False
        Else
            butPlay.Enabled = False
            butStop.Enabled = False
        End If
    End Sub

    '****************************************************************
    '*Description :	Ok button
    '*Update :   01/12/1999
    '*****************************************************************
    Private Sub ButOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButOk.Click
        ' Scans the meta text as a small state machine. Outside a tag only CR and LF are allowed,
        ' and any other character, a space included, fails. Inside a tag, each '=' outside quotes
        ' counts as an attribute, and a '"' is allowed only after an '=' has been seen.
        Dim InTagRegion As Boolean = False  ' true after open tag found
        Dim CurrentTagAttribute As Integer = 0
        Dim CurrentTagQuotes As Integer = 0
        Dim iIndex As Integer
        Dim CurrentChar As Char
        Dim Retour As Boolean = True
        Dim Tab As Integer = 0
        CurrentTagAttribute = 0
        CurrentTagQuotes = 0
        Retour = True
        For iIndex = 0 To txtMetaTags.Text.Length - 1
            ' Mid is 1-based, hence iIndex + 1.
            CurrentChar = CChar(Mid(txtMetaTags.Text, iIndex + 1, 1))
            Select Case CurrentChar
                Case "<"c
                    ' A nested '<', or one that comes after unfinished attributes or quotes,
                    ' fails.
                    If (InTagRegion Or CurrentTagAttribute > 0 Or CurrentTagQuotes <> 0) Then
                        Retour = False
                        GoTo OuiteString
                    End If
                    InTagRegion = True
                Case ">"c
                    ' Closing needs at least two quotes, an even number of them, and exactly one
                    ' quoted pair per attribute. For example, <meta name="a" content="b"> has 2
                    ' attributes and 4 quotes and passes, while <meta name=a> has 0 quotes and
                    ' fails.
                    If (Not InTagRegion Or CurrentTagAttribute <> (CurrentTagQuotes / 2) Or CurrentTagQuotes < 2 Or CurrentTagQuotes Mod 2 <> 0) Then
                        Retour = False
                        GoTo OuiteString
                    End If
                    InTagRegion = False
                    CurrentTagAttribute = 0
                    CurrentTagQuotes = 0
                Case "="c
                    If Not InTagRegion Then
                        Retour = False
                        GoTo OuiteString
                    End If
                    ' An '=' inside an open quote (odd count) is part of a value and is not
                    ' counted as an attribute.
                    If (CurrentTagQuotes Mod 2 = 0) Then
                        CurrentTagAttribute = CurrentTagAttribute + 1
                    End If
                Case """"c
                    CurrentTagQuotes = CurrentTagQuotes + 1
                    If (Not InTagRegion Or CurrentTagAttribute = 0) Then
                        Retour = False
                        GoTo OuiteString
                    End If

                Case Else
                    If (Asc(CurrentChar) <> 13 And Asc(CurrentChar) <> 10 And Not InTagRegion) Then
                        Retour = False
                        GoTo OuiteString
                    End If
            End Select
        Next iIndex
' Reached on the first failure or after the whole text has been scanned; empty text passes.
OuiteString:
        If Not Retour Then
            MsgBox(m_ResMan.GetString("RES_INVALID_METATAGS"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING"))
        End If

        ' Runs whether or not the tags were valid, so the warning does not stop the values from
        ' being saved.
        FillObject()

    End Sub

    '****************************************************************
    '*Description :	Activates delete button
    '*Update :   11/10/1999 -
    '*****************************************************************
    Private Sub TextSoundName_TextChanged() Handles TextSoundName.TextChanged
        ' Delete and loop make sense only when a sound name is present.
        If TextSoundName.Text = "" Then
            ButDelSoundFile.Enabled = False
            chkLoop.Enabled = False
        Else
            ButDelSoundFile.Enabled = True
            chkLoop.Enabled = True
        End If
    End Sub

    '****************************************************************
    '*Description :	Help
    '*Update :   01/10/1999 -
    '*****************************************************************
    Private Sub HelpDlg()
        ' Shared by the Help button and the F1 handler.
        m_kernel.Help(62)
    End Sub

    '****************************************************************
    '*Description :	Help
    '*Update :   01/10/1999 -
    '*****************************************************************
    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    '****************************************************************
    '*Update :   01/10/1999 -
    '*****************************************************************
    Private Sub FormProject_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marks the request handled so it is not passed on to a parent control.
        hlpevent.Handled = True
    End Sub

    '****************************************************************
    '*Update :   17/06/2008
    '*****************************************************************
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape closes with Cancel without calling FillObject, so the project keeps its old
        ' values.
        If keyData = System.Windows.Forms.Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = System.Windows.Forms.Keys.Enter Then
            ' Enter sets OK and runs the same validation and write-back as the OK button before
            ' closing.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    '****************************************************************
    '*Description :Initialisation
    '*Update : 11/10/1999
    '*****************************************************************
    Private Sub FormProject_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' add the name of the html file that will be created from ilmp file of the project
        Dim projectFileName As String = project.filename
        ' The start page list is given the project file's name with its extension swapped for
        ' ".html", so "demo.ilmp" adds "demo.html".
        Dim fInf As New FileInfo(projectFileName)
        cboStartPage.Items.Add(Mid(fInf.Name, 1, Len(fInf.Name) - Len(fInf.Extension)) & ".html")
    End Sub

    ''' <summary>
    ''' The controls are filled here rather than in Load, once only, as guarded by m_blnInitDone.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)
        If m_blnInitDone Then
            Exit Sub
        End If
        OpenFile.m_kernel = m_kernel
        TextFirstPage.Text = project.FirstPageFilename
        ' Setting the text raises TextChanged, which enables or disables the delete button and
        ' loop box to match.
        TextSoundName.Text = project.SoundFilename
        chkLoop.Checked = (project.LoopSound <> 0)
        butPlay.Enabled = (TextSoundName.Text <> "")
        butStop.Enabled = False
        cboStartPage.Text = project.startPage
        tpProjectPosition.Position = project.projectAlignment
        If project.fillPct = 0 Then
            radNone.Checked = True
        Else
            ' Checking radFill runs its handler, which puts "100" in the box, so the stored
            ' percentage must be written after it.
            radFill.Checked = True
            txtFill.Text = CStr(project.fillPct)
        End If
        txtMetaTags.Text = project.MetaTags
        m_blnInitDone = True
    End Sub

    Private Sub FormProject_Closed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Keeps the preview sound from continuing after the dialog has closed.
        m_sound.StopSound()
    End Sub

    '****************************************************************
    '*Description :check box for no fill
    '*Update : 12/10/1999
    '*****************************************************************
    Private Sub radNone_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radNone.CheckedChanged
        ' The fill box is emptied and locked, so FillObject stores 0 for this choice.
        txtFill.Text = ""
        txtFill.Enabled = False
    End Sub

    '****************************************************************
    '*Description : radFill check box
    '*Update : 12/10/1999
    '*****************************************************************
    Private Sub radFill_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles radFill.CheckedChanged
        ' Each switch to Fill starts from 100 percent.
        txtFill.Text = "100"
        txtFill.Enabled = True
    End Sub


    '****************************************************************
    '*Description : Meta generator
    '*Update : 03/05/2000
    '*****************************************************************
    Private Sub ButMetaGenerator_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButMetaGenerator.Click
        Dim SherlockDlg As MellaRex.FormMetaGenerator

        ' The generator needs m_kernel, which is only known to be in place after the first
        ' activation.
        If Not m_blnInitDone Then
            Exit Sub
        End If

        SherlockDlg = New FormMetaGenerator
        SherlockDlg.m_kernel = m_kernel
        SherlockDlg.ShowDialog(Me)
        ' The generated text replaces the whole meta tag box; it is not appended.
        If SherlockDlg.blnOkPressed = True Then
            txtMetaTags.Text = SherlockDlg.generatedtexte
        End If
        SherlockDlg.Dispose()
    End Sub

    '****************************************************************
    '*Description : Play the selected sound
    '*****************************************************************
    Private Sub butPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlay.Click
        If Me.TextSoundName.Text = "" Then
            Exit Sub
        End If
        ' Play stays disabled while the sound runs, until Stop or the termination event enables it
        ' again.
        m_sound.PlaySoundA(TextSoundName.Text)
        butPlay.Enabled = False
        butStop.Enabled = True
    End Sub

    '****************************************************************
    '*Description : stop the sound
    '*Parameters : none
    '*Update : none
    '*Returns : none
    '*****************************************************************
    Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
        m_sound.StopSound()
        butPlay.Enabled = True
        butStop.Enabled = False
    End Sub

    '****************************************************************
    '*Description : Call when the sound is terminated
    '*Parameters : none
    '*Update : none
    '*Returns : none
    '*****************************************************************
    Private Sub OnSoundTerminate() Handles m_sound.OnSoundTerminate
        ' Gives the same button state as pressing Stop once playback ends by itself.
        m_sound.StopSound()
        butPlay.Enabled = True
        butStop.Enabled = False
    End Sub

End Class
