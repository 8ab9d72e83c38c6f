' A dialog for the paragraph settings of the CLMTxt held in txt. On first activation it passes the
' alignment, left and right indents, first-line indent, space before and after, and line-spacing
' choice from its controls to txt.GetParagraphData. The OK and Tabs buttons write those controls
' back through SetParagraphData, and Tabs also closes. The caller must set txt before the form is
' shown.
Imports LMHypTxtWRP6

Public Class FormParagraph
    Inherits System.Windows.Forms.Form

#Region " Windows Form-Designer Code "

    'Wird vom Windows-Formular-Designer für die Initialisierung benötigt
    Public Sub New()
        MyBase.New()

        'Erforderlich für die Windows-Formular-Designerunterstützung
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sets both the thread's culture and UI culture from lang before InitializeComponent, so
    ''' localized resources load in that language; the thread keeps this culture after the form
    ''' closes.
    ''' </summary>
    Public Sub New(ByVal lang As String)
        MyBase.New()

        System.Threading.Thread.CurrentThread.CurrentCulture = New System.Globalization.CultureInfo(lang)
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(lang)

        'Erforderlich für die Windows-Formular-Designerunterstützung
        InitializeComponent()
    End Sub

#End Region

    Public txt As CLMTxt
    ''' <summary>
    ''' Limits GetParagraphData to the first activation, so switching back to the form does not
    ''' overwrite edits.
    ''' </summary>
    Private m_blnInitDone As Boolean = False

    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If m_blnInitDone Then Return
        With txt
            .GetParagraphData(ComboAlign.SelectedIndex, _
                NUDLeft.Value, NUDRight.Value, _
                NUDFirstLine.Value, NUDBefore.Value, _
                NUDAfter.Value, ComboLineSpacing.SelectedIndex)
        End With
        m_blnInitDone = True
    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        With txt
            ' CInt rounds to nearest with halves to even, so 2.5 becomes 2.
            .SetParagraphData(ComboAlign.SelectedIndex, _
                CInt(NUDLeft.Value), CInt(NUDRight.Value), _
                CInt(NUDFirstLine.Value), CInt(NUDBefore.Value), _
                CInt(NUDAfter.Value), ComboLineSpacing.SelectedIndex)
        End With
    End Sub

    Private Sub ButTabs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButTabs.Click
        With txt
            .SetParagraphData(ComboAlign.SelectedIndex, _
                CInt(NUDLeft.Value), CInt(NUDRight.Value), _
                CInt(NUDFirstLine.Value), CInt(NUDBefore.Value), _
                CInt(NUDAfter.Value), ComboLineSpacing.SelectedIndex)
        End With

        Close()
    End Sub

    ''' <summary>
    ''' Enter runs the OK handler even when another control has focus, and closes with
    ''' DialogResult.OK; Escape closes with Cancel.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = System.Windows.Forms.Keys.Escape Then
            DialogResult = System.Windows.Forms.DialogResult.Cancel
            Close()
            Return True
        End If
        If keyData = System.Windows.Forms.Keys.Enter Then
            DialogResult = System.Windows.Forms.DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
