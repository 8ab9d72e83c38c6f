' A Windows Forms user control for editing a branch's link, wait delay and new-browser-window
' options, holding the LMHypKernelWrp6 branch and kernel objects it works on. It also declares a
' resource manager for localized strings, a ClassOpenFile helper and the designer-created
' controls: link path box, link-type buttons, delay box, window size fields and window option
' check boxes.
Partial Public Class LMTabBranch
    Inherits System.Windows.Forms.UserControl

#Region "Variables declaration"

    ''' <summary>
    ''' Starts as Nothing, as does m_kernel, so any member that reads either must allow for that
    ''' until it is set.
    ''' </summary>
    Private m_branch As LMHypKernelWrp6.CLMBranch
    Private m_kernel As LMHypKernelWrp6.CLMKernel

    ''' <summary>
    ''' Looks up the "MellaRex.strings" resources in the assembly that defines the control's runtime
    ''' type, which Me.GetType gives.
    ''' </summary>
    Private ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType.Assembly) 'traduction'

    ''' <summary>
    ''' Each control instance gets its own ClassOpenFile, created with the object.
    ''' </summary>
    Private OpenFile As New ClassOpenFile

#End Region

    ''' <summary>
    ''' Field initializers such as ResMan and OpenFile run before this body, so they already exist
    ''' when InitializeComponent builds the child controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose call, not during
        ' finalization.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always runs, whatever the disposing flag, so the base control can release its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents butEmail As System.Windows.Forms.Button
    Friend WithEvents butURL As System.Windows.Forms.Button
    Friend WithEvents butDelLink As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtLink As LMUtilRes6.LMPathBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtDelay As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents butGadget As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butAnchor As System.Windows.Forms.Button
    Friend WithEvents butFile As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents butPage As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelNewBrowser As System.Windows.Forms.Panel
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkScrollbars As System.Windows.Forms.CheckBox
    Friend WithEvents chkMenuBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkDimension As System.Windows.Forms.CheckBox
    Friend WithEvents chkResizable As System.Windows.Forms.CheckBox
    Friend WithEvents chkToolBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkStatusBar As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWindowName As System.Windows.Forms.TextBox
    Friend WithEvents chkNewWindow As System.Windows.Forms.CheckBox
    Friend WithEvents PanWindow As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

End Class
