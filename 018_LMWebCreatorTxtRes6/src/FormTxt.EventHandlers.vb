' Backs the settings dialog for a text object held in txt, moving its margins, ruler, marquee and
' colours between the object and the form's tabs. OnActivated runs once, on first activation: it
' fetches the kernel from txt, then fills the text, general and action tabs. Colour buttons and
' check boxes write to txt at once and refresh the preview panel. Margins and the ruler flag are
' written only by ButOk_Click, which Enter also triggers; Escape closes without writing them.
Imports MellaRex
Partial Public Class FormTxt
    Inherits System.Windows.Forms.Form


    Private Sub UpdatePreviewFont()
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte
        Dim backcolor As Color
        Dim backtrans As Boolean

        txt.GetDocumentBackgroundColor(backred, backgreen, backblue, backtrans)
        backcolor = Color.FromArgb(CType(backred, Integer), CType(backgreen, Integer), CType(backblue, Integer))
        If Not backtrans Then
        Else
            backcolor = Color.Transparent
        End If

    End Sub
    ''' <summary>
    ''' Paints the preview panel with the document colour, or with Transparent when the transparency
    ''' flag is set, whatever the RGB bytes are. It then chains to UpdatePreviewFont.
    ''' </summary>
    Private Sub UpdatePreviewBackgound()
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte
        Dim backcolor As Color
        Dim backtrans As Boolean

        txt.GetDocumentBackgroundColor(backred, backgreen, backblue, backtrans)
        backcolor = Color.FromArgb(CType(backred, Integer), CType(backgreen, Integer), CType(backblue, Integer))
        If Not backtrans Then
            PanelBackground.BackColor = backcolor
        Else
            PanelBackground.BackColor = Color.Transparent
        End If
        UpdatePreviewFont()

    End Sub
    ''' <summary>
    ''' Each margin box goes through CInt. Empty, non-numeric or overflowing text falls to 0, and
    ''' the result is clamped to 0..1000. For example, "1500" gives 1000, "-5" gives 0, "abc" gives
    ''' 0, and "12.6" rounds to 13. The action tab is committed first.
    ''' </summary>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        LmTabAction.OK()
        Try
            txt.margetop = CInt(txtTop.Text)
        Catch
            txt.margetop = 0
        End Try
        If txt.margetop < 0 Then txt.margetop = 0
        If txt.margetop > 1000 Then txt.margetop = 1000
        Try
            txt.margebottom = CInt(txtBottom.Text)
        Catch
            txt.margebottom = 0
        End Try
        If txt.margebottom < 0 Then txt.margebottom = 0
        If txt.margebottom > 1000 Then txt.margebottom = 1000
        Try
            txt.margeleft = CInt(txtLeft.Text)
        Catch
            txt.margeleft = 0
        End Try
        If txt.margeleft < 0 Then txt.margeleft = 0
        If txt.margeleft > 1000 Then txt.margeleft = 1000
        Try
            txt.margeright = CInt(txtRight.Text)
        Catch
            txt.margeright = 0
        End Try
        If txt.margeright < 0 Then txt.margeright = 0
        If txt.margeright > 1000 Then txt.margeright = 1000
        txt.ShowTabRuler = CheckRuler.Checked
        Me.Close()
    End Sub
    ''' <summary>
    ''' Passes txt's event names and descriptions to the action tab, together with the language
    ''' values, the kernel and the object.
    ''' </summary>
    Private Sub FillActionTab()
        Dim EventsName() As String
        Dim EventsDescription() As String
        txt.GetEventsName(EventsName)
        txt.GetEventsDescription(EventsDescription)
        LmTabAction.SetTabActionData(lang, slang, m_kernel, txt, "", False, False, False, Nothing, EventsName, EventsDescription)
    End Sub

    ''' <summary>
    ''' The default width and height come from the object, and the kernel supplies the left and top
    ''' position. All four values reach the general tab before its kernel and object are set.
    ''' </summary>
    Private Sub FillGeneralTab()
        Dim iHeight As Integer
        Dim iWidth As Integer

        txt.GetDefaultWH(iWidth, iHeight)
        Dim iLeft As Long
        Dim iTop As Long
        m_kernel.GetDefaultPosition(iLeft, iTop, iWidth, iHeight)
        LmTabGeneral1.SetDefaultSizeAndPos(iLeft, iTop, iWidth, iHeight)

        LmTabGeneral1.SetKernel(m_kernel)
        LmTabGeneral1.SetObjet(txt, "Txt")
    End Sub

    Private Sub FillBranchTab()
        LmTabBranch1.SetKernel(m_kernel)
        Dim branch As LMHypKernelWrp6.CLMBranch
        txt.GetBranch(0, branch)
        LmTabBranch1.SetBranch(branch)
    End Sub
    Private Sub FillTxtTab()
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte

        ' The Checked property is passed as the transparency output, so the stored flag comes back
        ' into the check box; the colour bytes are not used here. If this changes the box, its
        ' CheckedChanged handler runs and writes the same values back to txt.
        txt.GetDocumentBackgroundColor(backred, backgreen, backblue, CheckTransDocumentBkColor.Checked)

        txtTop.Text = CStr(txt.margetop)
        txtBottom.Text = CStr(txt.margebottom)
        txtLeft.Text = CStr(txt.margeleft)
        txtRight.Text = CStr(txt.margeright)
        CheckRuler.Checked = txt.ShowTabRuler

        CheckMarquee.Checked = txt.marquee
        UpdatePreviewBackgound()
    End Sub

    ''' <summary>
    ''' m_blnInitDone makes the filling run on first activation only, so later reactivations keep
    ''' the user's edits. The kernel must be fetched before FillGeneralTab and FillActionTab, which
    ''' pass it on.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)

        If m_blnInitDone = True Then Exit Sub
        m_title = Me.Text
        SetTitle()
        txt.GetKernel(m_kernel)
        FillTxtTab()
        FillGeneralTab()
        FillActionTab()
        m_blnInitDone = True
    End Sub

    Private Sub ButChooseFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim i As Long
        txt.GetFont(i)

        Dim red As Integer
        Dim green As Integer
        Dim blue As Integer
        Dim intrans As Boolean
        txt.GetTextColor(red, green, blue, intrans)

        Dim cols As Array
        m_kernel.GetCustomColors(cols)
        Dim util As LMUtilCOM6.CLMUtil
        util = New LMUtilCOM6.CLMUtilClass
        ' Only a confirmed dialog saves the custom colours back to the kernel and writes the
        ' chosen RGB. The original transparency flag is written back unchanged.
        If util.ChooseFontA(Me.Handle, i, cols, red, green, blue, lang, slang) Then
            m_kernel.SetCustomColors(cols)
            txt.SetTextColor(red, green, blue, intrans)
        End If
        UpdatePreviewFont()
    End Sub

    Private Sub ButChooseColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte
        Dim backcolor As Color
        Dim backtrans As Boolean

        txt.GetTextBackgroundColor(backred, backgreen, backblue, backtrans)
        backcolor = Color.FromArgb(CType(backred, Integer), CType(backgreen, Integer), CType(backblue, Integer))
        ' A cancelled dialog leaves the object untouched. A chosen colour replaces only the RGB,
        ' and the existing transparency flag is kept.
        If KernelUtil.ChooseColor(m_kernel, Me, backcolor, backcolor) = False Then Exit Sub
        txt.SetTextBackgroundColor(CType(backcolor.R, Byte), CType(backcolor.G, Byte), CType(backcolor.B, Byte), backtrans)
        UpdatePreviewFont()
    End Sub

    Private Sub ButChooseDocumentBkColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButChooseDocumentBkColor.Click
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte
        Dim backcolor As Color
        Dim backtrans As Boolean

        txt.GetDocumentBackgroundColor(backred, backgreen, backblue, backtrans)
        backcolor = Color.FromArgb(CType(backred, Integer), CType(backgreen, Integer), CType(backblue, Integer))
        ' On cancel the method exits before any write or preview refresh. Otherwise the RGB is
        ' replaced, the transparency flag is kept, and the panel is repainted.
        If KernelUtil.ChooseColor(m_kernel, Me, backcolor, backcolor) = False Then Exit Sub
        txt.SetDocumentBackgroundColor(CType(backcolor.R, Byte), CType(backcolor.G, Byte), CType(backcolor.B, Byte), backtrans)
        UpdatePreviewBackgound()
    End Sub

    Private Sub CheckTransDocumentBkColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckTransDocumentBkColor.CheckedChanged
        Dim backred As Byte
        Dim backgreen As Byte
        Dim backblue As Byte
        Dim backtrans As Boolean

        ' The current RGB is read only so that it can be written back unchanged; only the
        ' transparency flag comes from the box.
        txt.GetDocumentBackgroundColor(backred, backgreen, backblue, backtrans)
        txt.SetDocumentBackgroundColor(CType(backred, Byte), CType(backgreen, Byte), CType(backblue, Byte), CheckTransDocumentBkColor.Checked)
        UpdatePreviewBackgound()
    End Sub

    Private Sub CheckMarquee_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMarquee.CheckedChanged
        ' Written straight to the object, so Escape or closing without OK does not undo it.
        txt.marquee = CheckMarquee.Checked
    End Sub

	Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
		' Selection changes during initial filling are ignored, so the action tab is activated
		' only once the form is set up.
		If Not m_blnInitDone Then Exit Sub

		If (TabControl1.TabPages(TabControl1.SelectedIndex)) Is TabAction Then
			LmTabAction.ActivateForm()
		End If
	End Sub

	Private Sub SetTitle()
		Me.Text = m_title & " (" & txt.ObjectName & ")"
	End Sub
    Private Sub HelpDlg()
        Dim o As System.Windows.Forms.TabPage
        o = TabControl1.TabPages(TabControl1.SelectedIndex)
        ' The general, action and link tabs each show their own help. Any other tab, including the
        ' text settings, falls back to the kernel help with id 29.
        If o Is TabGeneral Then
            LmTabGeneral1.Help()
        ElseIf o Is TabAction Then
            LmTabAction.Help()
        ElseIf o Is TabLink Then
            LmTabBranch1.Help()
        Else
            m_kernel.Help(29)
        End If

    End Sub
    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub
    Private Sub FormTxt_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marking the event handled stops the default help handling after the dialog's own help is
        ' shown.
        hlpevent.Handled = True
    End Sub
    ' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Escape returns Cancel, so the margins and ruler flag are not written. Enter returns OK
        ' and commits them through ButOk_Click, which is called with no sender or arguments. Any
        ' other key keeps the base behaviour.
        If keyData = Keys.Escape Then
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.DialogResult = DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Me.Close()
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function
    Private Sub FormTxt_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Detaches SetTitle from the general tab's name-change event, so a later rename cannot
        ' update the title of this closing form.
        RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
    End Sub
End Class
