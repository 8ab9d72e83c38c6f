''' <summary>
''' Collects page details in text boxes and, when OK is clicked, builds a block of HTML META tags
''' into generatedtexte before closing the form. blnOkPressed is set only on that path, so it stays
''' False after Cancel or any other close. Both the Help button and the form's HelpRequested event
''' call m_kernel.Help(24), so m_kernel must be assigned before help is asked for.
''' </summary>
Public Class FormMetaGenerator
    Inherits System.Windows.Forms.Form

    Public generatedtexte As String
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Public blnOkPressed As Boolean = False
    Private ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        blnOkPressed = True
        ' An empty charset falls back to iso-8859-1, and the value is written back into the text
        ' box.
        If txtCharset.Text = "" Then
            txtCharset.Text = "iso-8859-1"
        End If
        ' Cleared first so that a second OK rebuilds the tags rather than appending to them.
        generatedtexte = ""
        Me.generatedtexte = Me.generatedtexte + "<META HTTP-EQUIV=""" & "CONTENT-TYPE" & """ CONTENT=""" & "TEXT/HTML; CHARSET=" & Me.txtCharset.Text & """>" & ControlChars.CrLf
        Me.generatedtexte = Me.generatedtexte + "<META NAME=""" & "KEYWORDS" & """ CONTENT=""" & Me.TextKeyWords.Text & """>" & ControlChars.CrLf
        Me.generatedtexte = Me.generatedtexte + "<META NAME=""" & "DESCRIPTION" & """ CONTENT=""" & Me.TextDescription.Text & """>" & ControlChars.CrLf
        Me.generatedtexte = Me.generatedtexte + "<META NAME=""" & "AUTHOR" & """ CONTENT=""" & Me.TextAuthor.Text & """>" & ControlChars.CrLf
        Me.generatedtexte = Me.generatedtexte + "<META NAME=""" & "CREATION_DATE" & """ CONTENT=""" & Me.TextCreationDate.Text & """>" & ControlChars.CrLf
        ' The last tag gets no trailing CrLf, unlike the five before it.
        generatedtexte = generatedtexte + "<META HTTP-EQUIV=""" & "CONTENT-LANGUAGE" & """ CONTENT=""" & Me.TextLanguage.Text & """>"
        Me.Close()

    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.Close()

    End Sub
    Private Sub HelpDlg()
        m_kernel.Help(24)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled keeps it from passing on to the parent control.
        hlpevent.Handled = True
    End Sub
End Class
