' Declares a Windows Forms dialog and its controls, which include tabs, path boxes, colour and
' background choices, login, password and session-time fields, and meta-tag text. The
' language-taking constructor sets the thread's culture before the controls are built, so
' localized resources follow that language. It then shows butMask only when a particular file sits
' beside the running executable. The public page and kernel fields start as Nothing, and callers
' are expected to assign them. ResMan reads strings from this assembly's resources.
Imports System.IO
Imports System.Globalization
Imports System.Threading

Imports LMUtilRes6
Imports MellaRex

Partial Public Class FormPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls through Handles clauses, and
    ''' assigning a new control to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
    Friend WithEvents PanelColor As System.Windows.Forms.Panel
    Friend WithEvents ButColor As System.Windows.Forms.Button
    Friend WithEvents TextTitle As System.Windows.Forms.TextBox
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabBranch As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioColor As System.Windows.Forms.RadioButton
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents RadioBkFilename As System.Windows.Forms.RadioButton
    Friend WithEvents LmBackgroundFile As LMUtilRes6.LMPathBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextLogin As System.Windows.Forms.TextBox
    Friend WithEvents TextPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckPassword As System.Windows.Forms.CheckBox
    Friend WithEvents TextSessionTime As System.Windows.Forms.TextBox
    Friend WithEvents PanelPassword As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents MainPanelPassword As System.Windows.Forms.Panel
    Friend WithEvents chkBlockRightClick As System.Windows.Forms.CheckBox
    Friend WithEvents txtPageError As LMUtilRes6.LMPathBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButMetaGenerator As System.Windows.Forms.Button
    Friend WithEvents butMask As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PanelGrpBkFile As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents PanelGrpColor As System.Windows.Forms.Panel
    Friend WithEvents butExistingPage As System.Windows.Forms.Button
    Friend WithEvents chkUseProject As System.Windows.Forms.CheckBox
    Friend WithEvents txtMetaTags As System.Windows.Forms.TextBox
    Friend WithEvents TabMeta As System.Windows.Forms.TabPage
    Friend WithEvents butDelLink As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts False when the form is constructed, and nothing shown here changes it.
    ''' </summary>
    Dim m_blnInitDone As Boolean = False

    ''' <summary>
    ''' Both start as Nothing and are public, so any code that reads them must allow for them not
    ''' having been set yet.
    ''' </summary>
    Public page As LMHypPageWRP6.CLMPage = Nothing
    Public m_kernel As LMHypKernelWrp6.CLMKernel = Nothing

    ''' <summary>
    ''' The constructor's own lang parameter shadows this field, so constructing with a language
    ''' leaves this field unset.
    ''' </summary>
    Public lang As String
    Public slang As String
    Public param As String

    Dim OpenFile As New MellaRex.ClassOpenFile

    ''' <summary>
    ''' Lookups without an explicit culture use the thread's CurrentUICulture, so the culture the
    ''' constructor sets decides which localized strings this returns.
    ''' </summary>
    Dim ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorPageRes6.strings", Me.GetType().Assembly)
    Dim m_skipWarning As Boolean = False

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Leaves the thread's culture unchanged, so controls and ResMan use whatever culture the
    ''' thread already has.
    ''' </summary>
    Public Sub New()

        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub
    Sub New(ByVal lang As String)

        MyBase.New()

        ' Both cultures are set before InitializeComponent so that localized control resources and
        ' number or date formatting follow lang, for example "fr-FR". An unknown culture name
        ' makes the CultureInfo constructor throw, and the change stays on the calling thread
        ' after the form closes.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' For example, C:\App\Editor.exe gives the directory C:\App, which has no trailing
        ' backslash, so the separator is added by hand below.
        Dim fold As String = System.Windows.Forms.Application.ExecutablePath
        Dim finfo As New System.IO.FileInfo(fold)
        fold = finfo.Directory.FullName

        ' When the file is absent, the button keeps whatever visibility InitializeComponent gave
        ' it.
        If File.Exists(fold + "\pcote.txt") = True Then
            butMask.Visible = True
        End If

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose and is skipped during
        ' finalization; the base class then disposes the form's controls.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

End Class
