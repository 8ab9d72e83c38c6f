' Builds a library button from the dialog's choices and keeps three previews in step with them.
' Every combo change and child-control setting change leads to UpdateStdPreview or
' UpdatePictPreview. Each of these builds a throwaway LibButton through FillBouton, hands its
' raised, pressed and roll-over states to the matching child controls, and repaints the preview on
' the selected tab. Load fills the icon lists and default selections before it sets m_blnInitDone,
' so change events raised during that setup build no preview. OK runs FillBouton once more into
' m_button, which Bouton exposes; Cancel clears it.
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D

Imports LMHypKernelWrp6
Imports MellaRex

Partial Public Class FormLibButton
    Inherits System.Windows.Forms.Form

    #Region " Windows Form Designer generated code "

#End Region

    Private Sub cboPictoShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoShape.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub cboPictoHeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoHeight.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub cboPictoTexture_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPictoTexture.SelectedIndexChanged
        UpdatePictPreview()
    End Sub

    Private Sub UpdateStdPreview()
        ' Selection changes fired while Load is still filling the combos arrive before
        ' m_blnInitDone is set and are ignored; Load calls this once itself afterwards.
        If Not m_blnInitDone Then Exit Sub

        Dim bout As LibButton = New LibButton
        ' FillBouton builds all three states in one pass, in the order Raise, Press, Over that the
        ' three child controls below receive.
        FillBouton(bout)

        UcButLibStdRaised.SetPreviewData(bout.Raise)
        UcButLibStdPressed.SetPreviewData(bout.Press)
        UcButLibStdRollOver.SetPreviewData(bout.Over)

        ' Only the preview box on the selected tab is invalidated here.
        If TabStdControl.SelectedTab Is TabStdRaise Then
            UcButLibStdRaised.pbPreview.Invalidate()
        End If
        If TabStdControl.SelectedTab Is TabStdPress Then
            UcButLibStdPressed.pbPreview.Invalidate()
        End If
        If TabStdControl.SelectedTab Is TabStdOver Then
            UcButLibStdRollOver.pbPreview.Invalidate()
        End If

    End Sub

    Private Sub cboStdShape_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdShape.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdSize_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdSize.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdHeight_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdHeight.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub cboStdTexture_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStdTexture.SelectedIndexChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibPictoRaised_SettingChanged() Handles UcButLibPictoRaised.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibPictoPressed_SettingChanged() Handles UcButLibPictoPressed.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibPictoRollOver_SettingChanged() Handles UcButLibPictoRollOver.SettingChanged
        UpdatePictPreview()
    End Sub

    Private Sub UcButLibStdRaised_SettingChanged() Handles UcButLibStdRaised.SettingChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibStdPressed_SettingChanged() Handles UcButLibStdPressed.SettingChanged
        UpdateStdPreview()
    End Sub

    Private Sub UcButLibStdRollOver_SettingChanged() Handles UcButLibStdRollOver.SettingChanged
        UpdateStdPreview()
    End Sub

    ''' <summary>
    ''' Answers the child's request through the ByRef argument: it receives the raised control's
    ''' icon index, for example 3 when the raised combo shows its fourth entry, or -1 when nothing
    ''' is selected.
    ''' </summary>
    Private Sub UcButLibPictoPressed_UseRaisedIcon(ByRef idx As Integer) Handles UcButLibPictoPressed.UseRaisedIcon
        idx = UcButLibPictoRaised.cboIcon.SelectedIndex
    End Sub

    Private Sub UcButLibPictoRollOver_UseRaisedIcon(ByRef idx As Integer) Handles UcButLibPictoRollOver.UseRaisedIcon
        idx = UcButLibPictoRaised.cboIcon.SelectedIndex
    End Sub

    ''' <summary>
    ''' Copies a new raised icon to the other two states, but only to those whose chkUseRaised box
    ''' is ticked; the unticked ones keep their own icon.
    ''' </summary>
    Private Sub UcButLibPictoRaised_IconChanged(ByVal idx As Integer) Handles UcButLibPictoRaised.IconChanged
        If UcButLibPictoPressed.chkUseRaised.Checked Then
            UcButLibPictoPressed.cboIcon.SelectedIndex = idx
        End If

        If UcButLibPictoRollOver.chkUseRaised.Checked Then
            UcButLibPictoRollOver.cboIcon.SelectedIndex = idx
        End If
    End Sub

    ''' <summary>
    ''' Escape, Enter and F1 are caught before the focused control sees them, and True ends further
    ''' handling, so Enter confirms even while a combo has focus. The click handlers get Nothing
    ''' arguments, which they do not read. Other keys keep the base behaviour.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter Then
            butOK_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.F1 Then
            HelpDlg()
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If
    End Function

#Region "Help & 2 more"
    Private Sub butHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub
    Private Sub HelpDlg()
        ' Needs SetKernel to have run before help is requested, since m_kernel is cast to
        ' ILMKernel to reach Help.
        CType(m_kernel, ILMKernel).Help(32)
    End Sub

    Private Sub FormLibButton_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops it from travelling further once the kernel's help has
        ' been shown.
        hlpevent.Handled = True
    End Sub
#End Region

#Region "Building the library button"
    Public Sub SetKernel(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        m_kernel = kernel
    End Sub

    ''' <summary>The library button made with OK; Nothing after Cancel.</summary>
    Public ReadOnly Property Bouton() As LibButton
        Get
            Return m_button
        End Get
    End Property

    ''' <summary>
    ''' Fills the icon lists from Lib\Materials\Buttons\Icons\*.bmp, selects the first item of each combo, shows the
    ''' panel of the checked kind, and lets the previews run.
    ''' </summary>
    Private Sub FormLibButton_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts empty, and the bare Catch keeps it so, which means a missing or unreadable icon
        ' folder leaves the icon combos empty and the load carries on.
        Dim icons() As String = {}
        Try
            icons = System.IO.Directory.GetFiles(m_apppath & "Lib\Materials\Buttons\Icons\", "*.bmp")
            ' Sorting gives the same alphabetical list order on every run.
            Array.Sort(icons)
        Catch
        End Try
        ' All three pictogram controls receive the same list, so an index copied between them by
        ' UseRaisedIcon or IconChanged names the same icon.
        For Each uc As UCButLibPicto In New UCButLibPicto() {UcButLibPictoRaised, UcButLibPictoPressed, UcButLibPictoRollOver}
            For Each f As String In icons
                uc.cboIcon.Items.Add(System.IO.Path.GetFileNameWithoutExtension(f))
            Next
            If uc.cboIcon.Items.Count > 0 Then uc.cboIcon.SelectedIndex = 0
        Next
        ' The raised state is the one the others copy from, so its own use-raised box is hidden.
        UcButLibPictoRaised.chkUseRaised.Visible = False
        For Each cbo As ComboBox In New ComboBox() {cboStdShape, cboStdSize, cboStdHeight, cboStdTexture, cboPictoShape, cboPictoHeight, cboPictoTexture}
            ' Every unset combo defaults to its first item; an empty combo stays at -1, and
            ' FillBouton would then put 0 into the file name.
            If cbo.SelectedIndex < 0 AndAlso cbo.Items.Count > 0 Then cbo.SelectedIndex = 0
        Next
        ' Called directly so the panels match the radio state even if no CheckedChanged fired
        ' during setup.
        radStandard_CheckedChanged(Nothing, Nothing)
        ' Set only now, so the two previews below are built once from the completed selections.
        m_blnInitDone = True
        UpdateStdPreview()
        UpdatePictPreview()
    End Sub

    ''' <summary>
    ''' Handles both radios; reading both Checked values keeps the panels consistent whichever radio
    ''' raised the event.
    ''' </summary>
    Private Sub radStandard_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radStandard.CheckedChanged, radPicto.CheckedChanged
        panStandard.Visible = radStandard.Checked
        panPictogram.Visible = radPicto.Checked
    End Sub

    Private Sub UpdatePictPreview()
        If Not m_blnInitDone Then Exit Sub
        Dim bout As LibButton = New LibButton
        FillBouton(bout)
        UcButLibPictoRaised.SetPreviewData(bout.Raise)
        UcButLibPictoPressed.SetPreviewData(bout.Press)
        UcButLibPictoRollOver.SetPreviewData(bout.Over)
        If TabPictControl.SelectedTab Is TabPictRaise Then UcButLibPictoRaised.pbPreview.Invalidate()
        If TabPictControl.SelectedTab Is TabPictPress Then UcButLibPictoPressed.pbPreview.Invalidate()
        If TabPictControl.SelectedTab Is TabPictOver Then UcButLibPictoRollOver.pbPreview.Invalidate()
    End Sub

    ''' <summary>
    ''' Each state is a SrcMask: the texture (Lib\Materials\Buttons\Textures\T&lt;n&gt;.bmp, or the flat grey "Value:128"
    ''' for the first texture) with the shape's mask in the state's primary colour (Standard\S&lt;shape&gt;_&lt;size&gt;_&lt;height&gt;.bmp
    ''' or Pictogram\P&lt;shape&gt;_&lt;height&gt;.bmp, numbered from 1) and, for a pictogram, the state's icon in white.
    ''' </summary>
    Private Sub FillBouton(ByVal bout As LibButton)
        Dim mat As String = m_apppath & "Lib\Materials\Buttons\"
        Dim tex As ComboBox, shape As String, ucs() As UCButLibStandard
        If radStandard.Checked Then
            tex = cboStdTexture
            ' Indices become 1-based numbers: shape index 2, size 0 and height 1 give
            ' Standard\S3_1_2.bmp.
            shape = mat & "Standard\S" & (cboStdShape.SelectedIndex + 1) & "_" & (cboStdSize.SelectedIndex + 1) & "_" & (cboStdHeight.SelectedIndex + 1) & ".bmp"
            ucs = New UCButLibStandard() {UcButLibStdRaised, UcButLibStdPressed, UcButLibStdRollOver}
        Else
            tex = cboPictoTexture
            shape = mat & "Pictogram\P" & (cboPictoShape.SelectedIndex + 1) & "_" & (cboPictoHeight.SelectedIndex + 1) & ".bmp"
            ' The pictogram controls fit in this UCButLibStandard array; the TypeOf test below
            ' tells them apart from the standard ones.
            ucs = New UCButLibStandard() {UcButLibPictoRaised, UcButLibPictoPressed, UcButLibPictoRollOver}
        End If
        Dim states(2) As SrcMask
        For i As Integer = 0 To 2
            states(i) = New SrcMask
            ' Texture index 0, or no selection at -1, gives the flat value; index 3 gives
            ' Textures\T3.bmp. The same texture is used for all three states.
            states(i).Filename = If(tex.SelectedIndex <= 0, "Value:128", mat & "Textures\T" & tex.SelectedIndex & ".bmp")
            Dim m As New Mask
            m.Filename = shape
            ' PrimaryColor is appended after the FF alpha, so a value such as 3366CC gives the
            ' opaque ARGB:FF3366CC.
            m.Color = "ARGB:FF" & ucs(i).PrimaryColor
            states(i).Masks.Add(m)
            ' The icon mask goes after the shape mask and only for pictogram controls with a
            ' selected icon. The file is found by the combo's text, which is the name without .bmp
            ' that Load added.
            If TypeOf ucs(i) Is UCButLibPicto AndAlso CType(ucs(i), UCButLibPicto).cboIcon.SelectedIndex >= 0 Then
                m = New Mask
                m.Filename = mat & "Icons\" & CType(ucs(i), UCButLibPicto).cboIcon.Text & ".bmp"
                m.Color = "ARGB:FFFFFFFF"
                states(i).Masks.Add(m)
            End If
        Next
        ' The caller's button is filled in place; description and thumbnail come from the form's
        ' fields unchanged.
        bout.Description = m_description
        bout.Thumbnail = m_thumbnail
        bout.Raise = states(0)
        bout.Press = states(1)
        bout.Over = states(2)
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' A fresh button is built at OK, so Bouton reflects the selections at the moment of
        ' confirming.
        m_button = New LibButton
        FillBouton(m_button)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        ' Clearing m_button makes Bouton return Nothing after Cancel, including a Cancel reached
        ' by Escape through ProcessDialogKey.
        m_button = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
#End Region
End Class
