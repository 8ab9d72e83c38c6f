' Partial declaration of a Flash settings dialog: shared fields, two constructors, disposal and
' the designer's control fields. The language constructor switches the thread culture before the
' controls are built, so the resource lookups and designer layout pick up that language. It then
' hides the action and link tabs, which leaves them without a parent. Because of that, Dispose
' frees those two pages itself.
Imports System.ComponentModel
Imports System.Windows.Forms

Partial Public Class FormFlash
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Win32 message number that turns a window's redrawing off and on according to its wParam.
    ''' </summary>
    Const WM_SETREDRAW As Integer = 11
#Region "Declarations"
    Public m_flash As LMHypFlashWRP6.CLMFlash

    Public R As Byte
    Public G As Byte
    Public B As Byte

    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_title As String

    Public lang As String
    Public slang As String
    ''' <summary>
    ''' Starts False on every new instance; nothing in this part of the class sets it.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Dim OpenFile As New MellaRex.ClassOpenFile
    ''' <summary>
    ''' Reads the "strings" resources from the form's own assembly; lookups follow the thread's
    ''' CurrentUICulture, which the language constructor sets.
    ''' </summary>
    Dim ResMan As Resources.ResourceManager = New Resources.ResourceManager("LMWebCreatorFlashRes6.strings", Me.GetType().Assembly)
    Dim KernelUtil As New MellaRex.Util


    ''' <summary>
    ''' No player control exists until one is assigned here; code that uses it must handle Nothing.
    ''' </summary>
    Dim Flash As AxShockwaveFlashObjects.AxShockwaveFlash = Nothing

    Private components As System.ComponentModel.IContainer
#End Region
#Region "CONSTRUCTOR"

    ''' <summary>
    ''' Keeps the thread culture and all designer tabs as they are, unlike the language constructor.
    ''' </summary>
    Sub New()

        InitializeComponent()




    End Sub

    Sub New(ByVal lang As String)

        ' Both cultures must be set before InitializeComponent so localized resources resolve; an
        ' unrecognized culture name throws here, before any control exists.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        InitializeComponent()

        ' Removal only detaches the pages from the tab control, so they stay alive with no parent
        ' until Dispose handles them.
        TabControl1.TabPages.Remove(TabAction)
        TabControl1.TabPages.Remove(TabLink)

        ' Index 0 now refers to the first page left after the two removals.
        TabControl1.SelectedIndex = 0
        ' Each ObjectNameChanged raised by the general tab calls SetTitle.
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub

#End Region
#Region "Dispose"
    ' Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
            ' A removed page is no longer in the form's control tree, so the base disposal skips
            ' it; a page whose Parent is set is left for its parent to dispose.
            If TabAction IsNot Nothing AndAlso TabAction.Parent Is Nothing Then TabAction.Dispose()
            If TabLink IsNot Nothing AndAlso TabLink.Parent Is Nothing Then TabLink.Dispose()
        End If
        ' Runs on both the disposing and the finalizer path, after the form has released its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub
#End Region
#Region "WINDOW CONTROLS"

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabFlash As System.Windows.Forms.TabPage
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents PanelSetting As System.Windows.Forms.Panel
    Friend WithEvents chkBackground As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
    Friend WithEvents chkControlBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents PanelBgColorSample As System.Windows.Forms.Panel
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents panPreview As System.Windows.Forms.Panel
    Friend WithEvents butColFond As System.Windows.Forms.Button
    Friend WithEvents butPlay As System.Windows.Forms.Button
    Friend WithEvents butStop As System.Windows.Forms.Button
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents ComboWMode As System.Windows.Forms.ComboBox
    Friend WithEvents ComboQuality As System.Windows.Forms.ComboBox
    Friend WithEvents ComboScale As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
#End Region
End Class
