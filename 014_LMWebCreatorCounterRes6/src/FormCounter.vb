Imports System.ComponentModel
Imports System.Threading
Imports System.Globalization
''' <summary>
''' Fenêtre d'édition du counter
''' </summary>
Partial Public Class FormCounter
    Inherits System.Windows.Forms.Form

#Region " Code généré par le Concepteur Windows Form "

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Constante
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    Private Const WM_SETREDRAW As Integer = &HB

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Variables Membres Publiques
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

    ' Le counter
    Public m_counter As LMHypCounterWRP6.CLMCounter
    ' Le kernel
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Public lang As String
    Public slang As String

    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Variables Membres Privées
    '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
    ' Le titre de base de la fenêtre
    Private m_title As String


    ' Flag d'init
    Private m_blnInitDone As Boolean = False
    'Ressources
    Private ResMan As Resources.ResourceManager = _
    New Resources.ResourceManager("LMWebCreatorCounterRes6.strings", Me.GetType().Assembly)

#Region "Constructeur"
    ''' <summary>
    ''' This constructor keeps the thread's current culture and does not subscribe to
    ''' ObjectNameChanged, so the title is only set once, on first activation.
    ''' </summary>
    Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()

    End Sub

    ''' <summary>
    ''' Constructeur de la class
    ''' </summary>
    ''' <param name="lang">la langue de la version du logiciel</param>
    Sub New(ByVal lang As String)
        ' The culture is set before InitializeComponent so that the localized designer
        ' resources and ResMan strings load in that language; CultureInfo throws if lang is
        ' not a valid culture name.
        MyBase.New()

        'Afficher selon la langue de la version
        'Ajout des cultures 
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        'Ajoutez une initialisation quelconque après l'appel InitializeComponent()
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle

    End Sub

#End Region

#End Region


    '-------------------------------------------------------------------
    ' Purpose: Méthode de traitement de l'action du bouton OK de la boite de dialogue
    '-------------------------------------------------------------------
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        ' This is the only place the text box is written back to the counter.
        m_counter.HtmlCode = TextHtmlCode.Text
        Me.Close()
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Idem ReadValues, mais à l'activation de la fenêtre
    '-------------------------------------------------------------------
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        MyBase.OnActivated(e)
        ' check that we don't do it more than once
        If m_blnInitDone Then Return
        ' keep current form title for later use
        m_title = Me.Text
        ' set form title according to counter name and current langage
        SetTitle()

        ' récupère le kernel
        m_counter.GetKernel(m_kernel)

        ' m_kernel must be fetched first because FillGeneralTab reads the default position
        ' from it and hands it to the tab.
        FillGeneralTab()
        FillCounterTab()

        ' Set only after both tabs are filled; later activations return early, so m_title is
        ' captured once and user edits are not overwritten.
        m_blnInitDone = True
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Rempli onglet général
    '-------------------------------------------------------------------
    Private Sub FillGeneralTab()
        Dim l As Long
        Dim t As Long
        Dim w As Integer
        Dim h As Integer
        ' Récupère les valeurs par défaut
        m_counter.GetDefaultWH(w, h)
        ' The w and h from the counter are passed on here, so this call must stay after
        ' GetDefaultWH.
        m_kernel.GetDefaultPosition(l, t, w, h)
        ' remplit onglet géénral
        LmTabGeneral1.SetDefaultSizeAndPos(l, t, w, h)
        LmTabGeneral1.SetKernel(m_kernel)
        ' The abbreviation is looked up in the UI culture chosen in the constructor.
        LmTabGeneral1.SetObjet(m_counter, ResMan.GetString("RES_ABRVNAME"))
        LmTabGeneral1.ModifyAspectForCounter()
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Rempli l'onglet counter
    '-------------------------------------------------------------------
    Private Sub FillCounterTab()
        TextHtmlCode.Text = m_counter.HtmlCode
    End Sub

    '----------------------------------------------------------------
    'Purpose: Met à jour le titre de la boîte de dialogue
    '-----------------------------------------------------------------
    Private Sub SetTitle()
        ' The title is rebuilt from the base title, so repeated renames never stack; for
        ' example "Counter" with the name "Hits" gives "Counter (Hits)".
        Me.Text = m_title & " (" & m_counter.ObjectName & ")"
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Contrôle l'ouverture de l'aide
    '-------------------------------------------------------------------
    Private Sub HelpDlg()
        Dim tp As TabPage
        tp = Me.TabControl1.TabPages(Me.TabControl1.SelectedIndex)
        ' Any tab other than the general one uses the kernel's help.
        If tp Is Me.TabGeneral Then
            ' Ouvrir l'aide du LmTabGeneral
            Me.LmTabGeneral1.Help()
        Else
            ' Ouvrir l'aide classique
            m_kernel.Help(72)
        End If

    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Méthode de traitement de l'aide du bouton
    '-------------------------------------------------------------------
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Méthode de traitement de l'aide pendant la boite de
    '          dialogue
    '-------------------------------------------------------------------
    Private Sub FormCounter_HelpRequested(ByVal sender As System.Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from being passed on to a parent.
        hlpevent.Handled = True
    End Sub

    '-------------------------------------------------------------------
    ' Purpose: Méthode de traitement de l'action du bouton Effacer
    '-------------------------------------------------------------------
    Private Sub ButClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButClear.Click
        ' This only empties the box; the counter changes only when OK or Enter commits it.
        Me.TextHtmlCode.ResetText()
    End Sub

    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Si l'utilisateur presse la touche escape on ferme simplement la fenêtre. 
        If keyData = Keys.Escape Then
            ' Escape closes without touching m_counter.HtmlCode, so edits are discarded.
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            ' Enter commits the text the same way the OK button does.
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function

    Private Sub FormCounter_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' This stops the tab from calling SetTitle on a closed form.
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

End Class
