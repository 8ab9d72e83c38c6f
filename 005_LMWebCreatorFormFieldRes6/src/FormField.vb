' Declares the state and construction of a Windows Forms dialog built from designer controls:
' tabs, panels, text boxes, radio buttons, checked item lists, validation check boxes and OK,
' Cancel and Help buttons. It also holds references to a CLMFormField and a CLMKernel. The
' constructor that takes a language sets the thread's culture before the controls are built, so
' localized resources load in that language. It then subscribes SetTitle to the general tab's
' ObjectNameChanged event. Field kinds are integer constants, and m_fieldtype holds the current
' one. Dispose releases the designer's component container before the base form.
Imports LMUtilRes6
Imports LMHypFormFieldWRP6
Imports LMHypKernelWrp6
Imports LMScriptParserPrj
Imports System.Globalization
Imports System.threading
Imports MellaRex

Partial Public Class FormField
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls are declared WithEvents so that Handles clauses anywhere in this partial class
    ''' can bind their events. InitializeComponent creates and lays them out, so they are Nothing
    ''' until it has run.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabForm As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents LmTabGeneral1 As MellaRex.LMTabGeneral
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
    Friend WithEvents PanelTextField As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelComboField As System.Windows.Forms.Panel
    Friend WithEvents PanelRadioField As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxRadio As System.Windows.Forms.CheckBox
    Friend WithEvents PanelListField As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PanelCheckField As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxInputText As System.Windows.Forms.TextBox
    Friend WithEvents RadioText1Line As System.Windows.Forms.RadioButton
    Friend WithEvents RadioTextPassword As System.Windows.Forms.RadioButton
    Friend WithEvents LabelCols As System.Windows.Forms.Label
    Friend WithEvents LabelRows As System.Windows.Forms.Label
    Friend WithEvents LabelSize As System.Windows.Forms.Label
    Friend WithEvents LabelMax As System.Windows.Forms.Label
    Friend WithEvents RadioTextMultiLines As System.Windows.Forms.RadioButton
    Friend WithEvents ComboTextWrap As System.Windows.Forms.ComboBox
    Friend WithEvents LabelWrap As System.Windows.Forms.Label
    Friend WithEvents TextBoxMax As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSize As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRows As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCols As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInputButton As System.Windows.Forms.TextBox
    Friend WithEvents RadioBoxReset As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBoxSubmit As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PanelButtonField As System.Windows.Forms.Panel
    Friend WithEvents CheckBoxValidMail As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxValidAlpha As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxValidRequired As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxValidDigit As System.Windows.Forms.CheckBox
    Friend WithEvents PanelHiddenField As System.Windows.Forms.Panel
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents TextBoxHidden As System.Windows.Forms.TextBox
    Friend WithEvents RadioRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RadioList As System.Windows.Forms.RadioButton
    Friend WithEvents RadioText As System.Windows.Forms.RadioButton
    Friend WithEvents RadioHidden As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCheck As System.Windows.Forms.RadioButton
    Friend WithEvents RadioCombo As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxOwnerForm As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxVariable As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxEnable As System.Windows.Forms.CheckBox
    Friend WithEvents ButComboBoxUp As System.Windows.Forms.Button
    Friend WithEvents ButComboBoxDown As System.Windows.Forms.Button
    Friend WithEvents ButListBoxUp As System.Windows.Forms.Button
    Friend WithEvents ButListBoxDown As System.Windows.Forms.Button
    Friend WithEvents ButAddItemCombobox As System.Windows.Forms.Button
    Friend WithEvents ButDelItemCombobox As System.Windows.Forms.Button
    Friend WithEvents ButModItemCombobox As System.Windows.Forms.Button
    Friend WithEvents CheckedListBoxCombo As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxListSize As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxListMultipleSelection As System.Windows.Forms.CheckBox
    Friend WithEvents CheckedListBoxListBox As System.Windows.Forms.CheckedListBox
    Friend WithEvents ButAddItemListbox As System.Windows.Forms.Button
    Friend WithEvents ButDelItemListbox As System.Windows.Forms.Button
    Friend WithEvents ButModItemListbox As System.Windows.Forms.Button
    Friend WithEvents TextBoxInputRadio As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxInputCheck As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxInputMultiLinesText As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label

    ''' <summary>
    ''' These are public fields, so any code holding the form can read or replace them. Nothing in
    ''' the constructors assigns them, so they start as Nothing.
    ''' </summary>
    Public m_formfield As CLMFormField
    Public m_kernel As CLMKernel
    Private m_title As String
    Public lang As String
    Public slang As String
    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Looks up the "strings" resources embedded in this form's own assembly. Calls such as
    ''' GetString that pass no explicit culture resolve against the thread's CurrentUICulture, which
    ''' the language constructor sets. They fall back to the neutral resources when that culture has
    ''' no entry.
    ''' </summary>
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("LMWebCreatorFormFieldRes6.strings", Me.GetType().Assembly)

    ''' <summary>
    ''' There are two separate code sets. TYPE_NULL to TYPE_INPUTBUTTON (0 to 7) name the input
    ''' kind. TYPE_DEFAULT to TYPE_VIRTUAL reuse the values 1 to 4, so 3 means a combo box in the
    ''' first set but physical in the second. The caller must know which set a value belongs to. A
    ''' Const without As takes the Integer type of its literal.
    ''' </summary>
    Const TYPE_NULL = 0
    Const TYPE_INPUTTEXT = 1
    Const TYPE_INPUTLISTBOX = 2
    Const TYPE_INPUTCOMBOBOX = 3
    Const TYPE_INPUTCHECKBOX = 4
    Const TYPE_INPUTRADIOBOX = 5
    Const TYPE_INPUTHIDDEN = 6
    Const TYPE_INPUTBUTTON = 7
    Const TYPE_DEFAULT = 1
    Const TYPE_OFF = 2
    Const TYPE_PHYSICAL = 3
    Const TYPE_VIRTUAL = 4
    ''' <summary>
    ''' The Integer constants widen to Long implicitly, so this field can be compared with or
    ''' assigned any TYPE_ value without conversion.
    ''' </summary>
    Public m_fieldtype As Long

    ''' <summary>
    ''' This constructor leaves the thread culture unchanged and does not subscribe SetTitle to
    ''' ObjectNameChanged. A form built this way does not react to that event.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Sub New(ByVal lang As String)
        MyBase.New()
        ' Both cultures are set before InitializeComponent. CurrentUICulture decides which
        ' localized resources the designer code loads, and CurrentCulture decides number and date
        ' formatting. The change stays on the calling thread after the form closes. A null name
        ' throws ArgumentNullException, and an unrecognized name throws an ArgumentException, both
        ' before any control exists.
        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.
        AddHandler LmTabGeneral1.ObjectNameChanged, AddressOf Me.SetTitle

    End Sub

    '''Overrides dispose so that class is cleaned up properly
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False on the finalizer path. On the
        ' finalizer path, other managed objects may already be finalized, so only the base call
        ' runs. components is Nothing when the designer created no container-owned components.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base call runs in both cases, releasing the window handle and the child controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
