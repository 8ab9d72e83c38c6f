' Holds the fields, constructors, disposal and control declarations of a Windows Forms dialog
' built around a tab control, with OK, Cancel and Help buttons. Public fields keep references to
' branch, text, kernel and tooltip wrapper objects plus two language strings, and nothing here
' assigns them, so they stay Nothing until set from outside. The language constructor switches the
' thread's culture before the controls are built, so localized resources load for that culture.
' Dispose releases the designer's component container and then the base form.
Imports System
Imports LMHypKernelWrp6.ErrHandler
Imports System.Resources
Imports LMUtilCOM6


Partial Public Class FormTxtBranch
	Inherits System.Windows.Forms.Form

	Private KernelUtil As New MellaRex.Util


	''' <summary>
	''' None of these public references has an initializer, so any code that reads them needs them
	''' assigned first.
	''' </summary>
	Public m_txtbranch As LMHypTxtWRP6.CLMTxtBranch
	Public m_branch As LMHypKernelWrp6.CLMBranch
	Public m_currentname As String
	Public m_kernel As LMHypKernelWrp6.CLMKernel
	Public m_txt As LMHypTxtWRP6.CLMTxt
	Public m_tooltip As LMHypKernelWrp6.CLMToolTip

	Public m_lang As String
	Public m_slang As String

	Public m_IsDoingSometing As Boolean

	''' <summary>
	''' The manager looks up the base name in the assembly of the form's runtime type, and picks the
	''' culture from the thread's CurrentUICulture when each string is fetched.
	''' </summary>
	Private ResMan As New ResourceManager("LMWebCreatorTxtRes6.strings", Me.GetType().Assembly)

	''' <summary>
	''' Starts False for every new instance.
	''' </summary>
	Dim m_blnInitDone As Boolean = False

#Region " Windows Form Designer generated code "

	''' <summary>
	''' Leaves the thread's culture as it is, so resources resolve for whatever culture the thread
	''' already has.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

	Public Sub New(ByVal lang As String)
		MyBase.New()

		' Both cultures stay set on the calling thread after the form closes, and an unknown
		' culture name throws before any control exists.
		System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
		System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a call to Dispose(True) releases the managed components; the finalizer path skips
        ' them.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents LmTabBranch1 As MellaRex.LMTabBranch
    Friend WithEvents LmTabHyperTextProperties As System.Windows.Forms.TabPage
    Friend WithEvents CheckVLink As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine5 As LMUtilRes6.LMShadowLine
    ''' <summary>
    ''' The controls from here to CheckATransBKColor mirror the VLink set below, with a check box,
    ''' preview, color and background color panels and buttons, and underline, strike and
    ''' transparent-background check boxes.
    ''' </summary>
    Friend WithEvents CheckALink As System.Windows.Forms.CheckBox
    Friend WithEvents PanelALink As System.Windows.Forms.Panel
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelVLink As System.Windows.Forms.Panel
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
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
	Friend WithEvents ButHelp As System.Windows.Forms.Button
	Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
#End Region


End Class
