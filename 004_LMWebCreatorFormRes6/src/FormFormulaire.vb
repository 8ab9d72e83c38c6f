' Dialog for editing a hypertext form object's action, plus a shared general tab. The caller
' assigns m_form before the window first activates. The language constructor sets the thread
' culture, builds the controls and links the general tab's name changes to the window title. The
' first activation gets the kernel from m_form, fills both tabs and splits the stored action into
' a type prefix and its text. OK writes the prefix back onto the text, and closing unhooks the
' title handler.
Option Strict Off
Option Explicit On 

Public Class FormFormulaire
    Inherits System.Windows.Forms.Form

#Region " Fenetre "

    ''' <summary>
    ''' Read on the first activation, so the caller must set it before showing the dialog; m_kernel
    ''' is filled from it there.
    ''' </summary>
    Public m_form As LMHypFormWRP6.CLMForm
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_title As String
    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Activation repeats whenever the window regains focus, so this flag limits the setup to the
    ''' first time.
    ''' </summary>
    Private m_blnInitDone As Boolean = False

#Region " Gestion des resources "
    ''' <summary>
    ''' Strings are looked up for the thread's current UI culture, which the language constructor
    ''' sets.
    ''' </summary>
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorFormRes6.strings", Me.GetType.Assembly)
#End Region


#End Region

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' The culture is set before InitializeComponent so the controls are built with resources for
    ''' that language; only this constructor links name changes to the title.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()

        System.Threading.Thread.CurrentThread.CurrentCulture = _
                          New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = _
                          New System.Globalization.CultureInfo(lang)


        'This call is required by the Windows Form Designer.

        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

#End Region


    ''' <summary>
    ''' Splits "value  [associate]": for "abc  [def]" the '[' is at 6, so value is Mid(str,1,3) =
    ''' "abc", dropping the two characters before '[', and associate is Mid(str,7,10-6-1) = "def".
    ''' </summary>
    Private Sub GetValueAndAssValueFormString(ByVal str As String, ByRef value As String, ByRef associate As String)

        Dim nPos As Object
        Dim nPos2 As Object

        value = str
        associate = ""

        nPos = InStr(value, "[")

        If nPos > 0 Then
            nPos2 = InStrRev(value, "]")
            value = Mid(str, 1, nPos - 3)
            associate = Mid(str, nPos + 1, nPos2 - nPos - 1)
        End If

    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click

        ' An empty action shows an error and keeps the dialog open without changing m_form.
        If TextAction.Text = "" Then
            MsgBox(ResMan.GetString("RES_GENERAL_EMPTY_ACTION"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        ' The checked radio decides the prefix, so text typed without one is stored with the
        ' matching scheme; the URL choice stores the text unchanged.
        If RadioJavascript.Checked Then
            m_form.Action = "javascript:" & TextAction.Text
        ElseIf RadioEMail.Checked Then
            m_form.Action = "mailto:" & TextAction.Text
        Else
            m_form.Action = TextAction.Text
        End If

        ' OK tells the caller that m_form.Action has been updated.
        Me.DialogResult = Windows.Forms.DialogResult.OK

        Me.Close()
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)

        If m_blnInitDone Then Exit Sub

        m_title = Me.Text
        Call SetTitle()

        ' Fills m_kernel, which FillGeneralTab needs.
        m_form.GetKernel(m_kernel)

        FillGeneralTab()
        FillFormTab()

        Me.BringToFront()

        m_blnInitDone = True
    End Sub

    Private Sub FillGeneralTab()
        Dim X As Integer
        Dim Y As Integer
        Dim W As Integer
        Dim H As Integer


        ' The form supplies the default width and height, and the kernel combines them with X and
        ' Y to give the default placement.
        m_form.GetDefaultWH(W, H)
        m_kernel.GetDefaultPosition(X, Y, W, H)
        LmTabGeneral1.SetDefaultSizeAndPos(X, Y, W, H)

        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(m_form, ResMan.GetString("RES_ABRVNAMEFORM"))

        LmTabGeneral1.DisableCoordinates()
        LmTabGeneral1.DisableInitialyVisible()
        LmTabGeneral1.DisableDelayEffect()
    End Sub

    Private Sub FillFormTab()
        Dim nPos As Object
        'Gestion de l'onglet actions
        If InStr(m_form.Action, "mailto:") Then
            RadioEMail.Checked = True
            LabelEmail.Visible = True
            LabelJavascript.Visible = False
            LabelURL.Visible = False
            nPos = InStr(m_form.Action, "mailto:")
            TextAction.Text = Mid(m_form.Action, nPos + 7)
        ElseIf InStr(m_form.Action, "javascript:") Then
            RadioJavascript.Checked = True
            LabelEmail.Visible = False
            LabelJavascript.Visible = True
            LabelURL.Visible = False
            nPos = InStr(m_form.Action, "javascript:")
            ' 11 is the length of "javascript:".
            TextAction.Text = Mid(m_form.Action, nPos + 11)
        Else
            ' Any action without either prefix is treated as a URL and shown whole.
            RadioURL.Checked = True
            LabelEmail.Visible = False
            LabelJavascript.Visible = False
            LabelURL.Visible = True
            TextAction.Text = m_form.Action
        End If

    End Sub

    ''' <summary>
    ''' Only the label text changes with the radio; the prefix itself is applied in ButOk_Click.
    ''' </summary>
    Private Sub RadioEMail_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioEMail.CheckedChanged
        LabelEmail.Visible = True
        LabelJavascript.Visible = False
        LabelURL.Visible = False
    End Sub

    Private Sub RadioURL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioURL.CheckedChanged
        LabelEmail.Visible = False
        LabelJavascript.Visible = False
        LabelURL.Visible = True
    End Sub

    Private Sub RadioJavascript_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioJavascript.CheckedChanged
        LabelEmail.Visible = False
        LabelJavascript.Visible = True
        LabelURL.Visible = False
    End Sub

    Private Sub SetTitle()
        Me.Text = m_title & " (" & m_form.ObjectName & ")"
    End Sub

    Private Sub HelpDlg()

        Dim tabP As TabPage

        tabP = TabControl1.TabPages(TabControl1.SelectedIndex)

        If tabP Is TabGeneral Then
            LmTabGeneral1.Help()
        Else
            ' Every tab other than the general one opens the same kernel help topic.
            m_kernel.Help(82)
        End If
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormForm_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the default help processing.
        hlpevent.Handled = True

    End Sub

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Escape Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        End If

        ' Enter runs the OK path whatever control has focus, and the key is consumed even when an
        ' empty action keeps the dialog open.
        If keyData = Keys.Enter Then
            ButOk_Click(Nothing, Nothing)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub FormFormulaire_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Undoes the AddHandler from the language constructor so the tab no longer calls SetTitle
        ' after closing.
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub
End Class
