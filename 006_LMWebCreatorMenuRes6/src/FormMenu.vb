' A Windows Forms dialog class for editing a menu. The constructor sets the thread culture from
' the given language, builds the controls, then takes the kernel from the menu and hands it to the
' file opener. The kernel and menu references stay in public fields so other code can reach them.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Resources
Imports MellaRex
Imports LMUtilRes6

Partial Public Class FormMenu
    Inherits System.Windows.Forms.Form


	Private Const TS_ENGRAVED As Integer = 0
	Private Const TS_NONE As Integer = 1
	Private Const TS_EMBOSSED As Integer = 2
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Looks up the base name LMWebCreatorMenuRes6.strings in the assembly that defines this form's
    ''' runtime type, so lookups follow the UI culture that the constructor sets.
    ''' </summary>
    Private ResMan As ResourceManager = New ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)
	Private m_title As String
	Private OpenFile As New MellaRex.ClassOpenFile
	Private KernelUtil As New MellaRex.Util

	''' <summary>
	''' Holds whatever menu.GetKernel places here in the constructor; OpenFile receives this same
	''' reference.
	''' </summary>
	Public m_kernel As LMHypKernelWrp6.CLMKernel
    Public m_menu As LMHypMenuWRP6.CLMMenu

    Private m_itemsToFlush As New Collection
    Private m_skipWarning As Boolean = False

    Public lang As String
    Public slang As String

	''' <summary>
	''' The lang value must be a culture name that CultureInfo accepts, or its constructor throws
	''' before any control exists.
	''' </summary>
	Public Sub New(ByRef menu As LMHypMenuWRP6.CLMMenu, ByVal lang As String)

		MyBase.New()

        ' Both cultures are set before InitializeComponent so that any localized designer
        ' resources load in the requested language.
        Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Set the title
		m_title = Me.Text

        'pass the kernel
        menu.GetKernel(m_kernel)

        'pass the kernel for use in opening files
        OpenFile.m_kernel = m_kernel

        'assign the menu object
        m_menu = menu

    End Sub

	''' <summary>
	''' Only an explicit Dispose call (Disposing True) releases the designer container; the base
	''' call always runs and frees the form's own resources.
	''' </summary>
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
		End If
        MyBase.Dispose(Disposing)
	End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls through Handles clauses.
    ''' </summary>
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabControlGlobal As System.Windows.Forms.TabControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents radImage As System.Windows.Forms.RadioButton
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents radHorz As System.Windows.Forms.RadioButton
    Friend WithEvents radVert As System.Windows.Forms.RadioButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine7 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine8 As LMUtilRes6.LMShadowLine
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents txtRootWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtRootHeight As System.Windows.Forms.TextBox
    Friend WithEvents radRootFixed As System.Windows.Forms.RadioButton
    Friend WithEvents rad2D As System.Windows.Forms.RadioButton
    Friend WithEvents radRootVariable As System.Windows.Forms.RadioButton
    Friend WithEvents radRootLargest As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
End Class
