' Declares the fields, constants and controls of a Windows Forms dialog built around a button
' object from LMHypButtonWrp6, holding a kernel reference, the button, three labels named for up,
' down and over, and a branch as public fields. The constructor that takes a language switches the
' current thread's culture and UI culture before building the controls, then attaches SetTitle to
' the general tab's ObjectNameChanged event; the parameterless constructor does neither. Integer
' constants give the button appearance codes and the text style codes with their inclusive bounds.
' Option Strict Off allows implicit narrowing conversions and late binding throughout the file.
Option Strict Off
Option Explicit On
Imports LMImage6.LMImageCls
Imports MellaRex.Util
Imports MellaRex
Imports LMUtilRes6
Imports LMHypKernelWrp6
Imports LMHypButtonWrp6

Partial Public Class FormButton
    Inherits System.Windows.Forms.Form
#Region "Importation des class"
    Private OpenFile As New MellaRex.ClassOpenFile
    Private KernelUtil As New MellaRex.Util
#End Region
#Region "Importation des membres"
    ''' <summary>
    ''' Declared without an initializer, so it holds Nothing until something assigns it.
    ''' </summary>
    Public m_kernel As LMHypKernelWrp6.CLMKernel
    Dim m_title As String
    Dim CanRegenerate As Boolean = True
#End Region
#Region "Constantes"
    ''' <summary>
    ''' Appearance codes run 0 to 3; BUT_MIN and BUT_MAX alias the first and last codes, so the
    ''' inclusive range is 0 to 3 and a new code after BUT_BITMAP means moving BUT_MAX to it.
    ''' </summary>
    Const BUT_INVISIBLE As Integer = 0
    Const BUT_2D As Integer = 1
    Const BUT_3D As Integer = 2
    Const BUT_BITMAP As Integer = 3
    Const BUT_MIN As Integer = BUT_INVISIBLE
    Const BUT_MAX As Integer = BUT_BITMAP

    ''' <summary>
    ''' Text style codes run 0 to 2 with TS_NONE in the middle, so a range check against TS_MIN and
    ''' TS_MAX accepts 0, 1 and 2 and rejects 3.
    ''' </summary>
    Const TS_ENGRAVED As Integer = 0
    Const TS_NONE As Integer = 1
    Const TS_EMBOSSED As Integer = 2
    Const TS_MIN As Integer = TS_ENGRAVED
    Const TS_MAX As Integer = TS_EMBOSSED
#End Region
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Looks up "MelvaTor.strings" in the assembly of the form's runtime type; lookups made without
    ''' an explicit culture use the thread's CurrentUICulture at call time, so they follow whatever
    ''' the language constructor set.
    ''' </summary>
    Dim ResMan As New System.Resources.ResourceManager("MelvaTor.strings", Me.GetType.Assembly)

    Public button As LMHypButtonWrp6.CLMButton
    Public m_labelUp As LMHypButtonWrp6.CLMLabel
    Public m_labelDown As LMHypButtonWrp6.CLMLabel
    Public m_labelOver As LMHypButtonWrp6.CLMLabel
    Public branch As LMHypKernelWrp6.CLMBranch
    ''' <summary>
    ''' As String applies to both names in the list. The constructor parameter called lang shadows
    ''' this field, so New(lang) leaves the field unassigned.
    ''' </summary>
    Public lang, slang As String

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Keeps the thread's existing culture and attaches no ObjectNameChanged handler.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Culture is set before InitializeComponent so localized resources resolve in the requested
    ''' language; the change lasts on the thread after the form closes, and an unrecognised name
    ''' makes the CultureInfo constructor throw before any control exists.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)
        InitializeComponent()
        ' lmObjTabGeneral has no initializer, so this stays after InitializeComponent, because
        ' AddHandler on Nothing throws. AddHandler binds to the current instance only, so a
        ' handler added here does not carry over if the field is later given a new object.
        AddHandler lmObjTabGeneral.ObjectNameChanged, AddressOf SetTitle
    End Sub

    ''' <summary>
    ''' disposing is True on an explicit Dispose call and False from finalization; only the True
    ''' path touches the managed components container, while the base call runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' WithEvents lets Handles clauses follow whatever control is assigned to each field.
    ''' </summary>
    Friend WithEvents radEngravedRaised As System.Windows.Forms.RadioButton
    Friend WithEvents radEmbossedRaised As System.Windows.Forms.RadioButton
    Friend WithEvents radNoneRaised As System.Windows.Forms.RadioButton
    Friend WithEvents btnSelFromLib As System.Windows.Forms.Button
    Friend WithEvents butConfigure As System.Windows.Forms.Button
    Friend WithEvents butDelMask As System.Windows.Forms.Button
    Friend WithEvents butFNSelMask As System.Windows.Forms.Button
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
#Region "Définition de l'interface de sélection du fichier de masque"
    Friend WithEvents txtFNmask As LMUtilRes6.LMPathBox
#End Region
    Friend WithEvents LmTextPosRaised As LMUtilRes6.LMTextPos
    Friend WithEvents lmObjTabGeneral As MellaRex.LMTabGeneral
    Friend WithEvents LmTabAction As MellaRex.LMTabAction
    Friend WithEvents lmTabBranchPressed As MellaRex.LMTabBranch
    Friend WithEvents lmTabBranchRaised As MellaRex.LMTabBranch
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region

    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabControlLink As System.Windows.Forms.TabControl
    Friend WithEvents TabBouton As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents TabAction As System.Windows.Forms.TabPage
    Friend WithEvents TabLink As System.Windows.Forms.TabPage
    Friend WithEvents TabLink0 As System.Windows.Forms.TabPage
    Friend WithEvents TabLink1 As System.Windows.Forms.TabPage
    Friend WithEvents TabControlGlobal As System.Windows.Forms.TabControl
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents ButLabelRaisedFont As System.Windows.Forms.Button
    Friend WithEvents chkShowPressed As System.Windows.Forms.CheckBox
    Friend WithEvents radInvisible As System.Windows.Forms.RadioButton
    Friend WithEvents radImage As System.Windows.Forms.RadioButton
    Friend WithEvents rad2D As System.Windows.Forms.RadioButton
    Friend WithEvents rad3D As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Pressed-state counterparts of the Raised controls: a text-position control, three text-style
    ''' radio buttons and a font button.
    ''' </summary>
    Friend WithEvents LmTextPosPressed As LMUtilRes6.LMTextPos
    Friend WithEvents radEmbossedPressed As System.Windows.Forms.RadioButton
    Friend WithEvents radNonePressed As System.Windows.Forms.RadioButton
    Friend WithEvents ButLabelPressedFont As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents radEngravedPressed As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' With Option Strict Off, these strings convert to numbers implicitly, and text that is not
    ''' numeric, such as an empty box, throws InvalidCastException at the conversion.
    ''' </summary>
    Friend WithEvents txtTopPressed As System.Windows.Forms.TextBox
    Friend WithEvents txtLeftPressed As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents radEmbossedOver As System.Windows.Forms.RadioButton
    Friend WithEvents radNoneOver As System.Windows.Forms.RadioButton
    Friend WithEvents ButLabelOverFont As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents radEngravedOver As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' Over-state offset boxes, paired with txtTopOver further down.
    ''' </summary>
    Friend WithEvents txtLeftOver As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PressPanTxtRaisedText As System.Windows.Forms.Panel
    Friend WithEvents PressPanTxtRaisedSetting As System.Windows.Forms.Panel
    Friend WithEvents OverPanTxtRaisedText As System.Windows.Forms.Panel
    Friend WithEvents OverPanTxtRaisedSetting As System.Windows.Forms.Panel
    Friend WithEvents LmTextPosOver As LMUtilRes6.LMTextPos
    Friend WithEvents txtTopOver As System.Windows.Forms.TextBox
    Friend WithEvents PanelMask As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LabelPreview As System.Windows.Forms.Label
    Friend WithEvents PanelSettings As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
End Class
