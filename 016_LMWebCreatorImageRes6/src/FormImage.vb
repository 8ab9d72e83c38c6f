' Declares the fields and constructors of a Windows Forms dialog that holds an image object and a
' kernel object and lays its controls out on tabs for general, image, action and link settings.
' Either constructor builds the controls through InitializeComponent. The language constructor
' first switches the current thread's culture so that localized resources load in that language.
' It also routes name changes from the general tab to SetTitle. Both constructors reveal the mask
' button only when a file named devmode.txt sits in the executable's folder.
Imports MellaRex
Imports LMUtilRes6
Imports System.Globalization
Imports System.Threading

Partial Public Class FormImage
    Inherits System.Windows.Forms.Form

    Public m_img As LMHypImageWRP6.CLMImage
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_title As String
    Public lang As String
    Public slang As String
    Private m_blnInitDone As Boolean = False
    Private OpenFile As New MellaRex.ClassOpenFile()
    ''' <summary>
    ''' Looks up the "strings" resources embedded in this form's assembly; lookups follow the
    ''' thread's CurrentUICulture, which the language constructor sets.
    ''' </summary>
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorImageRes6.strings", Me.GetType().Assembly)
    Private CanRegenerate As Boolean = True

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Leaves the thread culture unchanged and attaches no handler to the general tab, so object
    ''' name changes do not reach SetTitle through this constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Only the existence of devmode.txt beside the executable is tested; its contents are
        ' never read.
        Dim info As New IO.FileInfo(Application.ExecutablePath)

        If IO.File.Exists(info.Directory.FullName & "\devmode.txt") Then
            butMask.Visible = True
        End If


    End Sub
    ''' <summary>
    ''' The lang parameter shadows the lang field, and this constructor does not assign the field.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()


        ' Set before InitializeComponent so the designer's localized resources resolve in this
        ' culture; CultureInfo throws for a culture name .NET does not recognize, before any
        ' control exists.
        Thread.CurrentThread.CurrentCulture = New CultureInfo(lang)
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(lang)


        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Must follow InitializeComponent, because LmTabGeneral1 is Nothing until the designer
        ' code creates it.
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle

        Dim info As New IO.FileInfo(Application.ExecutablePath)

        If IO.File.Exists(info.Directory.FullName & "\devmode.txt") Then
            butMask.Visible = True
        End If

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose (disposing True), not from
        ' finalization; the base Form is disposed in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets these designer-created controls be wired to handlers through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents TabImage As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelCompression As System.Windows.Forms.Panel
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblDownloadTime As System.Windows.Forms.Label
    Friend WithEvents lblSizeWithCompression As System.Windows.Forms.Label
    Friend WithEvents lblNcolors As System.Windows.Forms.Label
    Friend WithEvents lblHeight As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents lblWidth As System.Windows.Forms.Label
    Friend WithEvents radPreference As System.Windows.Forms.RadioButton
    Friend WithEvents radDefineComp As System.Windows.Forms.RadioButton
    Friend WithEvents lblComp1 As System.Windows.Forms.Label
    Friend WithEvents lblComp2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents chkKeepAspect As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtFilename As LMUtilRes6.LMPathBox
#End Region

End Class
