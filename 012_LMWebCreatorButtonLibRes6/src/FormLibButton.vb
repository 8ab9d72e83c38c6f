' Declares the controls and state of a Windows form that offers button choices in two groups: a
' standard set with texture, height, size and shape combo boxes, and a pictogram set with texture,
' height and shape. Each group previews its button in raised, pressed and roll-over tabs. The
' constructor builds the controls, then hands the kernel to SetKernel, then records the
' application path. Dispose releases the designer's component container.
Imports LMWebCreatorButtonLibRes6.CCommon
Partial Public Class FormLibButton
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboStdTexture As System.Windows.Forms.ComboBox
    Friend WithEvents cboStdHeight As System.Windows.Forms.ComboBox
    Friend WithEvents cboStdSize As System.Windows.Forms.ComboBox
    Friend WithEvents cboStdShape As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The three standard previews share one user-control type, one per button state; the pictogram
    ''' previews below do the same with their own type.
    ''' </summary>
    Friend WithEvents UcButLibStdRaised As LMWebCreatorButtonLibRes6.UCButLibStandard
    Friend WithEvents UcButLibStdPressed As LMWebCreatorButtonLibRes6.UCButLibStandard
    Friend WithEvents UcButLibStdRollOver As LMWebCreatorButtonLibRes6.UCButLibStandard
    Friend WithEvents cboPictoTexture As System.Windows.Forms.ComboBox
    Friend WithEvents cboPictoHeight As System.Windows.Forms.ComboBox
    Friend WithEvents cboPictoShape As System.Windows.Forms.ComboBox
    Friend WithEvents radStandard As System.Windows.Forms.RadioButton
    Friend WithEvents radPicto As System.Windows.Forms.RadioButton
    Friend WithEvents UcButLibPictoRaised As LMWebCreatorButtonLibRes6.UCButLibPicto
    Friend WithEvents UcButLibPictoPressed As LMWebCreatorButtonLibRes6.UCButLibPicto
    Friend WithEvents UcButLibPictoRollOver As LMWebCreatorButtonLibRes6.UCButLibPicto
    Friend WithEvents panStandard As System.Windows.Forms.Panel
    Friend WithEvents panPictogram As System.Windows.Forms.Panel
    Friend WithEvents TabStdControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPictControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPictRaise As System.Windows.Forms.TabPage
    Friend WithEvents TabPictPress As System.Windows.Forms.TabPage
    Friend WithEvents TabPictOver As System.Windows.Forms.TabPage
    Friend WithEvents TabStdOver As System.Windows.Forms.TabPage
    Friend WithEvents TabStdRaise As System.Windows.Forms.TabPage
    Friend WithEvents TabStdPress As System.Windows.Forms.TabPage
    Friend WithEvents butHelp As System.Windows.Forms.Button

    ''' <summary>
    ''' Starts empty and stays empty until the constructor's last step, so anything running inside
    ''' SetKernel sees an empty path.
    ''' </summary>
    Private m_apppath As String = ""
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Begins as Nothing, so no radio button counts as the last one chosen until code assigns one.
    ''' </summary>
    Private radLastSelected As RadioButton = Nothing
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_button As LibButton = Nothing
    Private m_blnInitDone As Boolean = False
    Private m_description As String
    Private m_thumbnail As String

    ''' <summary>
    ''' InitializeComponent must run first so that every declared control exists before SetKernel is
    ''' called with the kernel.
    ''' </summary>
    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal apppath As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        Call SetKernel(kernel)
        ' Add any initialization after the InitializeComponent() call.
        m_apppath = apppath
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, as when called from a finalizer, the component container is
        ' left alone because other managed objects may already be gone; the base class is called
        ' in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
