' Holds the state of an image setup dialog form: image info and tab name arrays, bitmap objects,
' an elastic rectangle, three paint and scroll panels, the current page, an interaction mode and a
' kernel object supplied by the caller. The constructor builds the designer controls first and
' only then stores the kernel. Dispose releases the designer component container before handing
' off to the base form. The controls are declared WithEvents, so handlers in this class can bind
' to them through Handles clauses.
Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports System.Math
Imports LMImageSetup.CommonFunctions
Imports System.ComponentModel
Partial Public Class FormImageSetup
    Inherits System.Windows.Forms.Form
    Public imgInfo() As ImageInfo
    Public tabNames() As String
    Private m_blnInitDone As Boolean = False
    Private bmp() As LMUtilCOM6.CLMBMP
    Private rubber As RectElastique

    ''' <summary>
    ''' Arrays declared with an upper bound of 2 hold three elements, indices 0 to 1 to 2, which
    ''' matches the three TabPage fields declared below.
    ''' </summary>
    Private tabPaintPan(2) As Panel
    Private tabScrollBox(2) As Panel
    ''' <summary>
    ''' Because this is WithEvents, assigning a different panel to it moves any Handles-bound
    ''' handlers from the old panel to the new one.
    ''' </summary>
    Private WithEvents currentPaintPan As Panel

    ''' <summary>
    ''' Starts at 0, the first valid index into the three-element panel arrays.
    ''' </summary>
    Private currentPage As Integer = 0


    Private Const borderSize As Integer = 2

    ''' <summary>
    ''' The mode field takes one of these three values.
    ''' </summary>
    Private Const MODE_NONE As Integer = 0
    Private Const MODE_PICCOLOR As Integer = 1
    Private Const MODE_SELREGION As Integer = 2

    ''' <summary>
    ''' It has no initializer, so it starts at the Integer default 0, which equals MODE_NONE.
    ''' </summary>
    Dim mode As Integer

    Dim m_kernel As LMHypKernelWrp6.CLMKernel

    Public Sub New(ByRef kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'Cet appel est nécessaire au Concepteur Windows Form.
        InitializeComponent()
        ' This is assigned after InitializeComponent, so m_kernel is still Nothing while the
        ' designer setup code runs.
        m_kernel = kern
        'Add any initialization after the InitializeComponent() call.

    End Sub

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose (disposing True), not on the
        ' finalizer path, but MyBase.Dispose runs in both cases.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents butRotate As System.Windows.Forms.Button
    Friend WithEvents butCropApplyAll As System.Windows.Forms.Button
    Friend WithEvents butCropReset As System.Windows.Forms.Button
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox
    Friend WithEvents chkTransActive As System.Windows.Forms.CheckBox
    Friend WithEvents TabControlImage As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents panTrans As System.Windows.Forms.Panel
    Friend WithEvents panTransPreview As System.Windows.Forms.Panel
    Friend WithEvents txtBlue As System.Windows.Forms.TextBox
    Friend WithEvents txtGreen As System.Windows.Forms.TextBox
    Friend WithEvents txtRed As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkTransSelect As System.Windows.Forms.CheckBox
    Friend WithEvents chkCropSelect As System.Windows.Forms.CheckBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents panImage1 As System.Windows.Forms.Panel
    Friend WithEvents panImage2 As System.Windows.Forms.Panel
    Friend WithEvents panImage3 As System.Windows.Forms.Panel
    Friend WithEvents chkVerticalFlip As System.Windows.Forms.CheckBox
    Friend WithEvents chkHorizontalFlip As System.Windows.Forms.CheckBox
    Friend WithEvents butTransApplyAll As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel

End Class
