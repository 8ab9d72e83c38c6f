''' -----------------------------------------------------------------------------
''' Project	 : WebCreatorKernel
''' Class	 : FormMaskAdmin
''' 
''' -----------------------------------------------------------------------------
''' <summary>
''' Dialog used in the webcreator in order to edit masks
''' </summary>
''' <remarks>Boîte de dialogue utilisée dans InfoNuage afin de modifier
'''  les masques de fichier image sélectionnés</remarks>
''' <remarks>이메디지 콘서베이션(Image Conservation)에서 선택된 이미지 파일 마스크를 
''' 편집하려 사용되는 다이어로그화면</remarks>
Public Class FormMaskAdmin
    Inherits System.Windows.Forms.Form

#Region " Variables "

    'For selected image
    '형상이 선택됨때 OpenFile에 처리 설정

    Dim OpenFile As New ClassOpenFile
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Dim ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)

#End Region

    ''' <summary>
    ''' Call this before showing the form. Add, Modify, Help, PushMask and the colour refresh all
    ''' use m_kernel.
    ''' </summary>
    Public Sub Init(ByVal kern As LMHypKernelWrp6.CLMKernel)
        OpenFile.m_kernel = kern
        m_kernel = kern
    End Sub


#Region " Properties "

    Public ReadOnly Property GreyValue() As Integer
        Get
            Dim sTmp As String
            sTmp = txtGreyValue.Text
            Dim iGreyValue As Integer = -1
            Try
                ' Text that cannot be converted gives -1, outside the 0 to 255 range, instead of an
                ' exception.
                iGreyValue = CInt(sTmp)
            Catch
            End Try
            Return iGreyValue
        End Get
    End Property

    Public Property Source() As String
        Get
            If radImage.Checked Then
                Return txtSource.Text
            Else
                Return "Value:" + CStr(GreyValue)
            End If
        End Get
        Set(ByVal Value As String)
            If Value.StartsWith("Value:") Then
                radGreyValue.Checked = True
                ' "Value:" is six characters, so Mid from 7 is the number. For example "Value:128"
                ' gives "128".
                txtGreyValue.Text = Mid(Value, 7)
            Else
                radImage.Checked = True
                txtSource.Text = Value
            End If
        End Set
    End Property

#End Region

#Region " UI Event handlers "

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        'Selected image
        '이메이지가 선택됩니다
        If radImage.Checked And txtSource.Text = "" Then
            MsgBox(ResMan.GetString("RES_MUST_SELECT_SOURCE_FILE"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        If radGreyValue.Checked AndAlso (GreyValue < 0 Or GreyValue > 255 Or txtGreyValue.Text = "") Then
            MsgBox(ResMan.GetString("RES_BAD_GREY_VALUE"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        Dim NbReally As Long = 0
        For Each item As ListViewItem In ListViewMasks.Items
            'No validation if no source is available for the mask
            If item.SubItems(2).Text <> "" Then
                NbReally = NbReally + 1
            End If
        Next
        If NbReally < 1 Then
            MsgBox(ResMan.GetString("RES_MUST_SELECT_MASK_FILE_COLOR"), MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        Me.DialogResult = DialogResult.OK
        ' The form is hidden rather than closed, so the caller can still read the list through
        ' GetMaskCount and GetMask.
        Me.Hide()

    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Hide()
    End Sub

    Private Sub butDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDel.Click
        ' FocusedItem is used, so the row acted on is the focused one, which may differ from the
        ' highlighted selection.
        If ListViewMasks.FocusedItem Is Nothing Then Exit Sub
        ListViewMasks.FocusedItem.Remove()
    End Sub

    Private Sub butOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOpen.Click
        txtSource.Text = OpenFile.GetImageFile(Me, txtSource.Text, True)
    End Sub

    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd.Click
        Dim frm As New FormLinkMask
        frm.Init(m_kernel)

        frm.ShowDialog()

        If frm.DialogResult = DialogResult.OK Then
            ' Column layout: item text is the colour name, subitem 1 is the colour swatch and
            ' subitem 2 is the source. Tag keeps the colour key used by RefreshColorsFromKernel
            ' and GetMask.
            Dim lvItem As ListViewItem = ListViewMasks.Items.Add(frm.UcLibColorCombo1.TexteCouleur)
            lvItem.Tag = frm.UcLibColorCombo1.Couleur
            ' This must be False, or the BackColor set on subitem 1 is ignored and no swatch
            ' shows.
            lvItem.UseItemStyleForSubItems = False
            lvItem.SubItems.Add("")
            If frm.Source.StartsWith("Value:") Then
                lvItem.SubItems.Add(ResMan.GetString("RES_GREY_SCALE_VALUE") + Mid(frm.Source, 7))
            Else
                lvItem.SubItems.Add(frm.Source)
            End If
            lvItem.SubItems(1).BackColor = Color.FromArgb(frm.UcLibColorCombo1.R, frm.UcLibColorCombo1.G, frm.UcLibColorCombo1.B)

            ' This re-checks every row, not only the new one, against the kernel's current mask
            ' colours.
            RefreshColorsFromKernel()
        End If
        frm.Dispose()

    End Sub

    Private Sub ListViewMasks_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListViewMasks.DoubleClick
        butModify_Click(Nothing, Nothing)
    End Sub

    Private Sub butModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butModify.Click
        If ListViewMasks.FocusedItem Is Nothing Then Exit Sub

        Dim frm As New FormLinkMask
        frm.Init(m_kernel)
        frm.UcLibColorCombo1.Couleur = CStr(ListViewMasks.FocusedItem.Tag)
        ' The list shows a grey value as the localized prefix plus the number. It is turned back
        ' into the "Value:n" form that FormLinkMask.Source expects.
        If ListViewMasks.FocusedItem.SubItems(2).Text.StartsWith(ResMan.GetString("RES_GREY_SCALE_VALUE")) Then
            ' Mid is 1-based, so the number starts one past the prefix. With a prefix of length
            ' 11, Mid starts at 12.
            frm.Source = "Value:" + Mid(ListViewMasks.FocusedItem.SubItems(2).Text, ResMan.GetString("RES_GREY_SCALE_VALUE").Length + 1)
        Else
            frm.Source = ListViewMasks.FocusedItem.SubItems(2).Text
        End If

        frm.ShowDialog()

        If frm.DialogResult = DialogResult.OK Then
            ListViewMasks.FocusedItem.Text = frm.UcLibColorCombo1.TexteCouleur
            ListViewMasks.FocusedItem.Tag = frm.UcLibColorCombo1.Couleur
            If frm.Source.StartsWith("Value:") Then
                ListViewMasks.FocusedItem.SubItems(2).Text = ResMan.GetString("RES_GREY_SCALE_VALUE") + Mid(frm.Source, 7)
            Else
                ListViewMasks.FocusedItem.SubItems(2).Text = frm.Source
            End If
            ListViewMasks.FocusedItem.SubItems(1).BackColor = Color.FromArgb(frm.UcLibColorCombo1.R, frm.UcLibColorCombo1.G, frm.UcLibColorCombo1.B)
            RefreshColorsFromKernel()
        End If
        frm.Dispose()
    End Sub

    Private Sub RefreshColorsFromKernel()
        For Each lvItem As ListViewItem In ListViewMasks.Items
            Dim ArgbMask As String = lvItem.Tag, no_ARGB As Boolean
            ' Only named colours are checked against the kernel. ARGB entries carry their own
            ' value and are left unchanged.
            If Not ArgbMask.StartsWith("ARGB:") Then
                no_ARGB = False
                'If a mask from the dialog is now absent from the kernel, indicate this has follow :
                '런마스크 다이어로그에서 커널에 존재하지 않아 마스크 파일이 커널에서 사라짐, 사라진 마스크임을 표시
                For idx As Integer = 0 To m_kernel.GetNMaskColor - 1
                    Dim r, g, b As Byte, kMaskColor As String
                    Dim alpha As Byte
                    m_kernel.GetMaskColorAt(idx, r, g, b, alpha, kMaskColor)

                    If kMaskColor = ArgbMask Then
                        lvItem.SubItems(1).BackColor = Color.FromArgb(r, g, b)
                        no_ARGB = True
                    End If
                Next
                ' A named colour that the kernel no longer defines is replaced by the kernel's
                ' first mask colour, at index 0.
                If Not no_ARGB Then
                    Dim r, g, b As Byte, kMaskColor As String
                    Dim alpha As Byte
                    m_kernel.GetMaskColorAt(0, r, g, b, alpha, kMaskColor)
                    lvItem.Text = VBHelpers.ConvertColorName(kMaskColor)
                    lvItem.Tag = kMaskColor
                    lvItem.SubItems(1).BackColor = Color.FromArgb(r, g, b)
                End If
            End If
        Next
    End Sub

    Private Sub radImage_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radImage.CheckedChanged
        panImage.Enabled = radImage.Checked
        ' Clearing the path means that going back to image mode needs a new file before OK is
        ' accepted.
        If Not radImage.Checked Then txtSource.Text = ""
    End Sub

    Private Sub radGreyValue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radGreyValue.CheckedChanged
        panGreyValue.Enabled = radGreyValue.Checked
    End Sub

    Public Sub PushMask(ByVal colorname As String, ByVal source As String)
        'This method adds a mask on the ListViewMasks, without showing FormLinkMask, Using -colorname- and -source-
        'This entails to handle ArgbColors different from the old one, because they are too numerous
        '
        'cette méthode ajoute un masque sur le ListViewMasks sans faire apparaître le FormLinMask à partir des chaînes colorname et source
        'Elle doit intégrer les spécificités de la gestion des couleurs ARGB, dont la profusion mérite une gestion à part
        '
        '이메소드는 FormLinkMask 생성없이 채색 이름과 소스를 사용하여 ListViewMasks에서 마스크를 추가합니다.
        '이때문에 마스크 수가 많기 때문에 (이전 마스크와 다른) ARGB 색상을 사용한 처리가 필요합니다.
        Dim lvItem As New ListViewItem(VBHelpers.ConvertColorName(colorname))
        lvItem.Tag = colorname
        lvItem.UseItemStyleForSubItems = False
        ' This placeholder stays only when the colour is not found below. An ARGB colour or a
        ' kernel match clears it.
        lvItem.SubItems.Add("(deleted)")
        If source.StartsWith("Value:") Then
            lvItem.SubItems.Add(ResMan.GetString("RES_GREY_SCALE_VALUE") + Mid(source, 7))
        Else
            lvItem.SubItems.Add(source)
        End If

        'Search for the color in ARGB and set the default color (box for color) and expected message (red (deleted) text)
        ''ARGB색 검색과 기본 색상과 예상 메시지(빨강(deleted) 텍스트) 설정(색을 위한 상자)
        If colorname.StartsWith("ARGB:") Then
            ' "ARGB:" is five characters, so the hex digits start at position 6 as AA RR GG BB.
            ' For example "ARGB:FF102030" gives alpha 255, red 16, green 32 and blue 48. Alpha is
            ' read but the swatch uses only red, green and blue.
            Dim my_alpha As Integer = CInt("&H" & Mid(colorname, 6, 2))
            Dim my_red As Integer = CInt("&H" & Mid(colorname, 8, 2))
            Dim my_green As Integer = CInt("&H" & Mid(colorname, 10, 2))
            Dim my_blue As Integer = CInt("&H" & Mid(colorname, 12, 2))
            lvItem.SubItems(1).BackColor = Color.FromArgb(my_red, my_green, my_blue)
            lvItem.SubItems(1).Text = ""
        Else
            'Search for the other colors :
            '나머지 색상 검색:
            'if not found within the mask of the kernel, give an expected message (red (deleted) text)
            '커널 마스크 붙잡지 않으면 기대 메시지 부여(빨강(deleted) 텍스트)
            For i As Integer = 0 To m_kernel.GetNMaskColor - 1
                Dim sMaskColor As String, r As Byte, g As Byte, b As Byte, alpha As Integer
                m_kernel.GetMaskColorAt(i, r, g, b, alpha, sMaskColor)
                If sMaskColor = colorname Then
                    lvItem.SubItems(1).BackColor = Color.FromArgb(r, g, b)
                    lvItem.SubItems(1).Text = ""

                End If
            Next

        End If

        ListViewMasks.Items.Add(lvItem)

    End Sub
    ''' <summary>
    ''' Valid indexes are 0 to GetMaskCount - 1.
    ''' </summary>
    Public Sub GetMask(ByVal idx As Integer, ByRef colorname As String, ByRef source As String)
        Dim lvItem As ListViewItem = ListViewMasks.Items(idx)
        colorname = lvItem.Tag
        ' This mirrors the conversion done in PushMask, so the caller gets back the "Value:n" form
        ' it pushed.
        If lvItem.SubItems(2).Text.StartsWith(ResMan.GetString("RES_GREY_SCALE_VALUE")) Then
            source = "Value:" + Mid(lvItem.SubItems(2).Text, ResMan.GetString("RES_GREY_SCALE_VALUE").Length + 1)
        Else
            source = lvItem.SubItems(2).Text
        End If
    End Sub
    Public Function GetMaskCount()
        Return ListViewMasks.Items.Count
    End Function

    Private Sub butHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(86)
    End Sub

#End Region

#Region " Others "

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Enter always runs the OK validation and Escape always cancels, whatever control has
        ' focus.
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

    Private Sub FormMaskAdmin_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        ' Marking the event handled stops any further help processing after the kernel help opens.
        hlpevent.Handled = True
    End Sub

#End Region

End Class
