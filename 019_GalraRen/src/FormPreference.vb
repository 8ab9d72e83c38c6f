' Declares the fields and lifetime code of a preferences dialog: a tab control with pages for
' miscellaneous options, grid settings, browser paths and compression, plus OK, Cancel and Help
' buttons. Construction runs the base constructor and then InitializeComponent, which creates
' every WithEvents control, so those fields stay Nothing until it returns. The public preference
' and kernel references have no initializer, so a caller must assign them before any code that
' reads them runs. Dispose releases the designer's component container only on an explicit
' dispose, then always defers to the base form.
Imports System.Runtime.InteropServices.Marshal
Imports System.IO
Imports System.Drawing.Printing
Imports MellaRex
Imports MellaRex.Util
Imports LMHypKernelWrp6.CLMKernelStruct
Partial Public Class FormPreference
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Any custom setup belongs after InitializeComponent, because the control fields are Nothing
    ''' before it runs.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Managed resources are released only when disposing is True, not from a finalizer, where they
    ''' may already have been finalized; MyBase.Dispose is reached in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' The container can be Nothing when the designer created no components that need one.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these controls; reassigning a field
    ''' moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabMiscellaneous As System.Windows.Forms.TabPage
    Friend WithEvents CheckShowEffect As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAutoLink As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAutomticSave As System.Windows.Forms.CheckBox
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckRecentlyUsedFile As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TabGrid As System.Windows.Forms.TabPage
    Friend WithEvents PanelGridColor As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextGridH As System.Windows.Forms.TextBox
    Friend WithEvents TextGridW As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents CheckGridActive As System.Windows.Forms.CheckBox
    Friend WithEvents CheckGridVisible As System.Windows.Forms.CheckBox
    Friend WithEvents TabBrowser As System.Windows.Forms.TabPage
    Friend WithEvents TabCompression As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControlPreference As System.Windows.Forms.TabControl
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine5 As LMUtilRes6.LMShadowLine
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents TextNetscape4 As LMUtilRes6.LMPathBox
    Friend WithEvents ButNetscape4 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextNetscape6 As LMUtilRes6.LMPathBox
    Friend WithEvents TextIE As LMUtilRes6.LMPathBox
    Friend WithEvents ButNetscape6 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents butFNSelUp As System.Windows.Forms.Button
    Friend WithEvents TextFireFox As LMUtilRes6.LMPathBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButFireFox As System.Windows.Forms.Button
    Friend WithEvents txtCompression As System.Windows.Forms.TextBox
    Friend WithEvents txtRecentFiles As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
#End Region

    Private OpenFile As New ClassOpenFile
    ''' <summary>
    ''' Starts False for each new instance of the form.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private KernelUtil As New MellaRex.Util
    ''' <summary>
    ''' Public and uninitialized, so it is Nothing until a caller sets it; reading a member before
    ''' then throws NullReferenceException.
    ''' </summary>
    Public m_prefs As LMHypAppWRP6.CLMPreference
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    ''' <summary>
    ''' Built when the instance is created; it describes the running executable's file, whose
    ''' directory can serve as a base for relative paths.
    ''' </summary>
    Dim fitmp As System.IO.FileInfo = New FileInfo(Application.ExecutablePath)
    ''' <summary>
    ''' Me.GetType() gives the runtime type, so a derived form defined in another assembly would
    ''' look up "GalraRen.strings" in that assembly instead of this one.
    ''' </summary>
    Public m_ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("GalraRen.strings", Me.GetType().Assembly)

End Class
