' Declares the controls, fields and constructors of a Windows Forms dialog for editing the
' animation held in m_anim, with m_kernel alongside it. The controls cover an image-series list
' with reordering and preview, a video option, playback settings and action and link tabs. The
' constructor that takes a language sets the thread cultures before the controls are built. That
' constructor also subscribes SetTitle to the general tab's name-change event, which the
' parameterless constructor does not do.
Option Strict Off
Option Explicit On 
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypAnimWRP6
Imports MellaRex
Imports LMUtilRes6
Imports System.Globalization
Partial Public Class FormAnim
    Inherits System.Windows.Forms.Form
#Region "Form Windows Designer"
    ''' <summary>
    ''' WithEvents lets these controls' events be bound through Handles clauses; each field stays
    ''' Nothing until a control instance is assigned to it.
    ''' </summary>
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmTabBranchTerminate As MellaRex.LMTabBranch
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents butPlay As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LmTabBranchClick As MellaRex.LMTabBranch
    Friend WithEvents lblDownloadTime As System.Windows.Forms.Label
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSizeWithCompression As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents LabelTechnologie As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioQuickTime As System.Windows.Forms.RadioButton
    Friend WithEvents RadioMicrosoft As System.Windows.Forms.RadioButton
    Friend WithEvents LabelRate As System.Windows.Forms.Label
    Friend WithEvents txtImagesRate As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents butMoveDown As System.Windows.Forms.Button
    Friend WithEvents butMoveUp As System.Windows.Forms.Button
    Friend WithEvents lbImages As System.Windows.Forms.ListBox
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents butAddImage As System.Windows.Forms.Button
    Friend WithEvents butDelImage As System.Windows.Forms.Button
    Friend WithEvents panAnimSeries As System.Windows.Forms.Panel
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents panAnimationVideo As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnimationVideo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents radAnimSeries As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents chkControlBar As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents panPreview As System.Windows.Forms.Panel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TabAnim As System.Windows.Forms.TabPage
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TabLink1 As System.Windows.Forms.TabPage
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents TabLink0 As System.Windows.Forms.TabPage
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents lblNloops1 As System.Windows.Forms.Label
    Friend WithEvents txtNLoop As System.Windows.Forms.TextBox
    Friend WithEvents lblNloops2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Container for designer components that need disposal; it is disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Managed components are released only when disposing is True, meaning a call through
    ''' Dispose() rather than finalization. The base call runs in both cases so the window resources
    ''' are still freed.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#End Region

    ''' <summary>
    ''' Public, so code outside the form can read or assign the animation and kernel objects
    ''' directly.
    ''' </summary>
    Public m_anim As CLMAnim
    Public m_kernel As CLMKernel
    Private m_title As String
    Public lang As String
    Public slang As String
    Private m_blnInitDone As Boolean = False
    Private OpenFile As New MellaRex.ClassOpenFile

    ''' <summary>
    ''' Looks up the strings resource set in the form's own assembly. Lookups without an explicit
    ''' culture use CurrentUICulture, so the culture set in New(lang) picks the satellite resources.
    ''' </summary>
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorAnimRes6.strings", Me.GetType().Assembly)
    Private ToolTipManager As ToolTip

    ''' <summary>
    ''' Leaves the thread cultures unchanged and attaches no ObjectNameChanged handler, so SetTitle
    ''' is not wired through this path.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub
    Public Sub New(ByVal lang As String)
        MyBase.new()
        ' Both cultures change for the whole calling thread and stay in effect after the form
        ' closes. For "fr-FR", a number formats as 12,5 instead of 12.5. An unrecognised name
        ' throws before any control is created. Setting the cultures ahead of InitializeComponent
        ' lets resources loaded while building the form follow the chosen language.
        Threading.Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Threading.Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)
        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' This must follow InitializeComponent because LmTabGeneral1 is Nothing until then, and
        ' AddHandler on a Nothing reference fails. The handler is tied to that one instance, so a
        ' replacement control would not raise SetTitle.
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
        'Add any initialization after the InitializeComponent() call
    End Sub
End Class
