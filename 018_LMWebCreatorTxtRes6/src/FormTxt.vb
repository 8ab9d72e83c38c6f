' Dialog form for a text object, laid out as tab pages with panels, colour buttons and checkboxes
' for document background and for the styling of links in two states. The language-taking
' constructor first switches the calling thread's culture and UI culture, then builds the
' controls, so resources loaded during InitializeComponent follow that language. It then detaches
' the action and link tab pages, shows the first remaining tab, and routes the general tab's
' ObjectNameChanged event to SetTitle. Because detached pages leave the form's control tree,
' Dispose releases them itself.
Partial Public Class FormTxt
    Inherits System.Windows.Forms.Form


#Region " Variables "

    Private KernelUtil As New MellaRex.Util


    Public txt As LMHypTxtWRP6.CLMTxt
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_title As String

    ''' <summary>
    ''' The constructor parameter named lang shadows this field, so the constructor does not assign
    ''' it.
    ''' </summary>
    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Resources are read from the "LMWebCreatorTxtRes6.strings" base name in this form's own
    ''' assembly. Lookups that pass no culture use the thread's CurrentUICulture, which the language
    ''' constructor sets.
    ''' </summary>
    Private ResMan As New Resources.ResourceManager("LMWebCreatorTxtRes6.strings", Me.GetType().Assembly)

    Private m_blnInitDone As Boolean = False
#End Region

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This constructor leaves the thread culture unchanged, keeps the action and link tabs
    ''' attached, and does not hook SetTitle.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        'Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()

        ' This throws if lang is not a culture name that .NET recognises. The change applies to
        ' the whole calling thread and stays in effect after the form closes. It sets number and
        ' date formatting here, and resource language on the next line.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Removing a page only detaches it from the TabControl. The page object stays alive in its
        ' field and is no longer disposed along with the form's controls.
        TabControl1.TabPages.Remove(TabAction)
        TabControl1.TabPages.Remove(TabLink)
        ' After the removals, index 0 is the first page still attached.
        TabControl1.SelectedIndex = 0
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

    'Das Formular überschreibt den Löschvorgang der Basisklasse, um Komponenten zu bereinigen.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' Only pages whose Parent is Nothing are disposed here. A page still attached to
            ' TabControl1, for example one added back later, is disposed by the base class through
            ' the control tree, so it is skipped here to avoid a second disposal.
            If TabAction IsNot Nothing AndAlso TabAction.Parent Is Nothing Then TabAction.Dispose()
            If TabLink IsNot Nothing AndAlso TabLink.Parent Is Nothing Then TabLink.Dispose()
        End If
        ' The base call runs last, after the form's own extra cleanup, and disposes the controls
        ' that are still attached.
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabTxt As System.Windows.Forms.TabPage
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The language constructor detaches this page, and Dispose releases it while its Parent is
    ''' Nothing.
    ''' </summary>
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Like TabLink, this page is removed in the language constructor and disposed separately while
    ''' detached.
    ''' </summary>
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelBackground As System.Windows.Forms.Panel
    Friend WithEvents ButChooseDocumentBkColor As System.Windows.Forms.Button
    Friend WithEvents CheckTransDocumentBkColor As System.Windows.Forms.CheckBox
    Friend WithEvents CheckALink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents PanelALinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButALinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckAUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAStrike As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButALinkColor As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckATransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALink As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkPreview As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkBKColor As System.Windows.Forms.Panel
    Friend WithEvents PanelVLinkColor As System.Windows.Forms.Panel
    Friend WithEvents ButVLinkBKColor As System.Windows.Forms.Button
    Friend WithEvents CheckVUnderline As System.Windows.Forms.CheckBox
    Friend WithEvents CheckVStrike As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButVLinkColor As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckVTransBKColor As System.Windows.Forms.CheckBox
    Friend WithEvents PanelVLink As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents CheckVLink As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMarquee As System.Windows.Forms.CheckBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents txtRight As System.Windows.Forms.TextBox
    Friend WithEvents txtBottom As System.Windows.Forms.TextBox
    Friend WithEvents CheckRuler As System.Windows.Forms.CheckBox
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
#End Region

End Class
