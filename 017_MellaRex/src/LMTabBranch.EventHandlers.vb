' Edits the link target and new-window options of one branch object, held in m_branch, with
' m_kernel supplying gadget lists, chooser dialogs and help. The host calls SetKernel and
' SetBranch, and FillControls reads the stored LinkTo string to decide what txtLink shows and
' whether PanWindow is visible. Each link button follows the same path: it asks the user for a
' target, calls ResetBranch to wipe the old link data, then writes LinkTo (plus Parameter or
' GadgetID where needed). The checkbox and text handlers copy each window option into m_branch as
' soon as the control changes, so filling controls in code also writes to the branch.
Option Strict Off
Option Explicit On 

Partial Public Class LMTabBranch
    Inherits System.Windows.Forms.UserControl
    

    ''' <summary>
    ''' FillControls runs at once, so SetKernel should be called first when the branch may link to a
    ''' gadget, because that case calls m_kernel.GetListGadget.
    ''' </summary>
    Public Sub SetBranch(ByVal newBranch As LMHypKernelWrp6.CLMBranch)
        Me.m_branch = newBranch
        Me.FillControls()
    End Sub
    Public Sub SetKernel(ByVal newKernel As LMHypKernelWrp6.CLMKernel)
        Me.m_kernel = newKernel
    End Sub

    ''' <summary>
    ''' The link checks below are independent Ifs rather than an ElseIf chain, so when several
    ''' match, the last one decides txtLink and PanWindow.
    ''' </summary>
    Private Sub FillControls()
        ' Riempie i controlli con i dati presi dal branch
        If Me.m_branch Is Nothing Then Exit Sub
        ' Only the gadget lookup loop uses this counter.
        Dim i As Integer

        Me.PanWindow.Visible = False
        'General info

        Me.txtDelay.Text = Me.m_branch.delay
        ' Cleared so the final "Caso 0" check can tell whether any earlier case recognised the
        ' link.
        Me.txtLink.Text = ""


        'Caso 1)  link vuoto
        If Len(Me.m_branch.LinkTo) = 0 Then
            Me.PanWindow.Visible = False
            ' An empty link returns here, before the new-window controls below are loaded.
            Exit Sub
        End If


        'Caso 2)  link email
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, 1, 6)) = "MAILTO" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = False
        End If

        'Caso 3)  link a anchor
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, 1, 8)) = "#ANCHOR_" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If

        'Caso 4)  link a javascript
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, 1, 11)) = "JAVASCRIPT:" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If

        'Caso 4bis)  link a NOT-javascript
        If InStr(Me.m_branch.LinkTo, "://", CompareMethod.Text) Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If

        'Caso 5)  link a pag
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, Len(Me.m_branch.LinkTo) - 2, 3)) = "PAG" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If

        'Caso 6)  link a gadget
        '       a gadget
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, Len(Me.m_branch.LinkTo) - 2, 3)) = "EXE" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If
        '       a comando DOS XP
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, Len(Me.m_branch.LinkTo) - 2, 3)) = "COM" Then
            Me.txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If

        ' These locals are filled only in the gadget case; Ifaces and iG are parallel arrays, so
        ' the name at index i belongs to the id at index i.
        Dim Ifaces() As String
        Dim nIfaces As Integer
        Dim iG() As Integer
        Dim NomeGadget As String

        'if link to gadget
        If (UCase(Microsoft.VisualBasic.Mid(Me.m_branch.LinkTo, 1, 6)) = "GADGET" And m_branch.GadgetID > 0) Then

            'with gadget object take gadget filename
            m_kernel.GetListGadget(iG, Ifaces)

            ' If two entries carry the same id, the last one wins, and the name stays empty when
            ' no id matches.
            For i = 0 To UBound(iG)
                If iG(i) = Me.m_branch.GadgetID Then NomeGadget = Ifaces(i)
            Next


            'add file to hidden txtbox for hyperlink
            Me.txtLink.Text = "GADGET : " & NomeGadget
            Me.PanWindow.Visible = False
        End If

        'Caso 7)  link a pag con anchor
        Dim Pagina As String = Me.m_branch.LinkTo
        ' Lower-casing makes the ".pag" test below case-insensitive.
        Pagina = Pagina.ToLower()
        ' This rejoins the page and anchor that butAnchor_Click stores separately, e.g. LinkTo
        ' "menu.pag" and Parameter "#ANCHOR_top" display as "menu.pag#ANCHOR_top".
        If UCase(Microsoft.VisualBasic.Mid(Me.m_branch.Parameter, 1, 8)) = "#ANCHOR_" And Pagina.EndsWith(".pag") Then
            Me.txtLink.Text = Me.m_branch.LinkTo & Me.m_branch.Parameter
            Me.PanWindow.Visible = True
        End If

        ' Caso 0
        If txtLink.Text = "" Then
            txtLink.Text = m_branch.LinkTo
            Me.PanWindow.Visible = True
        End If


        ' The check is set without chkNewWindow_CheckedChanged, so the stored settings are read
        ' before any defaults are loaded.
        RemoveHandler chkNewWindow.CheckedChanged, AddressOf chkNewWindow_CheckedChanged
        chkNewWindow.Checked = m_branch.BrowserOpenInNewWindow
        AddHandler chkNewWindow.CheckedChanged, AddressOf chkNewWindow_CheckedChanged
        ' The detached handler would normally set this, so it is done here by hand.
        Me.PanelNewBrowser.Enabled = chkNewWindow.Checked
        If chkNewWindow.Checked Then
            ' Each assignment below fires that control's own handler only if the value actually
            ' changes, and the handler writes the same value back into m_branch.
            txtWindowName.Text = m_branch.BrowserWindowName
            chkDimension.Checked = m_branch.BrowserSetDefaultWH
            If chkDimension.Checked Then
                txtWidth.Text = m_branch.BrowserW
                txtHeight.Text = m_branch.BrowserH
            End If
            chkResizable.Checked = m_branch.BrowserResizeEnable
            chkMenuBar.Checked = m_branch.BrowserMenuBar
            chkToolBar.Checked = m_branch.BrowserToolBar
            chkStatusBar.Checked = m_branch.BrowserStatus
            chkScrollbars.Checked = m_branch.BrowserScrollBar
        Else
            ' The defaults also reach m_branch through the checkbox and text handlers wherever a
            ' control's value changes.
            FillControlsWithDefaultValues()
        End If
    End Sub

 

    Private Sub butURL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butURL.Click
        Dim res As String = "", Title, msg

        ' The current text is offered for editing only when the stored link is already a URL;
        ' otherwise the box starts empty.
        If InStr(m_branch.LinkTo, "://", CompareMethod.Text) Then
            res = txtLink.Text
        End If

        ' chiede all'utente un indirizzo valido finche' non lo ottiene
        Title = ResMan.GetString("RES_URLTITLE")
        msg = ResMan.GetString("RES_URLTEXT")
        ' The loop repeats until the input contains "://" or is empty; InputBox returns an empty
        ' string on Cancel, which leaves the branch untouched.
        Do
            res = InputBox(msg, Title, res)
            If res = "" Then Exit Sub
            If UCase(Mid(res, 1, 3)) = "WWW" Then res = "http://" & res
            Dim bOK = InStr(res, "://", CompareMethod.Text)
            If bOK Then Exit Do
            MsgBox(ResMan.GetString("RES_URL_BAD_FORMAT"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        Loop

        ' pulisce il branch dalle eventuali impostazioni precedenti
        ResetBranch()

        ' mette il nuovo collegamento
        Me.txtLink.Text = res
        m_branch.LinkTo = res
        Me.PanWindow.Visible = True
    End Sub

    Private Sub butEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butEmail.Click
        Dim res As String = "", Title, msg

        ' se il link e' gia' di quel tipo lo prepara per il cambiamento
        If UCase(Mid(txtLink.Text, 1, 6)) = "MAILTO" Then
            res = Mid(txtLink.Text, 8)
        End If

        ' chiede l'indirizzo e-mail all'utente
        Title = ResMan.GetString("RES_EmailTitle")
        msg = ResMan.GetString("RES_EmailText")
        res = InputBox(msg, Title, res)
        If res = "" Then Exit Sub

        ' pulisce il branch dalle eventuali impostazioni precedenti
        ResetBranch()

        ' mette il nuovo collegamento
        txtLink.Text = "mailto:" & res
        ' The stored link always carries the lower-case "mailto:" prefix that FillControls tests
        ' case-insensitively.
        m_branch.LinkTo = Me.txtLink.Text
        Me.PanWindow.Visible = False
    End Sub

    ''' <summary>
    ''' The delay is left unchanged, so it survives a change of link type.
    ''' </summary>
    Private Sub ResetBranch()
        ' Pulisce le informazioni sul link dal branch senza cancellare la label
        ' che identifica il branch nella pagina (il LinkName)

        ' Browser info
        m_branch.LinkTo = ""
        m_branch.GadgetID = 0

        ' browser info
        m_branch.BrowserOpenInNewWindow = False
        ' If the box was checked, this fires chkNewWindow_CheckedChanged, which disables the
        ' window panel and reloads the default window options into the controls and the branch.
        chkNewWindow.Checked = False
        m_branch.CmdShow = True
        m_branch.IsProgDependant = False
        m_branch.IsCloseApp = False
        m_branch.Parameter = ""

        ' anchor info
        Me.PanWindow.Visible = False
    End Sub

    ''' <summary>
    ''' The text is cleared before the reset, and its TextChanged handler then disables this button.
    ''' </summary>
    Private Sub butDelLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelLink.Click
        txtLink.Text = ""
        ResetBranch()
    End Sub

    ''' <summary>
    ''' The delete button is enabled only while there is a link to delete.
    ''' </summary>
    Private Sub txtLink_TextChanged() Handles txtLink.TextChanged
        If txtLink.Text = "" Then
            butDelLink.Enabled = False
        Else
            butDelLink.Enabled = True
        End If
    End Sub

    Private Sub butPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPage.Click
        ' The chooser starts with the current link text as its selected page.
        Dim f As New FormPageChooser(m_kernel)

        ' stabilisce quale e' il pag corrente
        f.PageName = txtLink.Text
        ' esegue la form
        f.ShowDialog(Me)

        ' dice se e' schiacciato modal declassa il parent a modal
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            ResetBranch()

            txtLink.Text = f.PageName
            m_branch.LinkTo = f.PageName
            Me.PanWindow.Visible = True
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        f.Dispose()
    End Sub


    ''' <summary>
    ''' Validation is never cancelled, so focus can always leave the box.
    ''' </summary>
    Private Sub txtDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDelay.Validating
        On Error GoTo BAD_FORMAT
        Dim ValoreDelay As Single
        ' If the text cannot convert to Single (e.g. "abc"), On Error jumps to BAD_FORMAT, which
        ' puts the stored delay back in the box.
        ValoreDelay = CSng(Me.txtDelay.Text)
        ' Negative delays are stored as 0, e.g. "-3" saves 0.
        If ValoreDelay < 0 Then ValoreDelay = 0
        m_branch.delay = ValoreDelay

        Exit Sub
BAD_FORMAT:
        Me.txtDelay.Text = Me.m_branch.delay
    End Sub

    ''' <summary>
    ''' m_kernel is used without a null check, so SetKernel must have been called first.
    ''' </summary>
    Public Sub Help()
        ' help contestuale
        m_kernel.Help(19)
    End Sub

    Private Sub butGadget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butGadget.Click
        ' The dialog gets the kernel directly and the gadget names through its list box.
        Dim f As New FormGadget
        Dim i As Integer
        Dim Ifaces() As String
        Dim iG() As Integer

        f.m_kernel = m_kernel

        'Carica i gadget presenti nel progetto
        m_kernel.GetListGadget(iG, Ifaces)

        'mete i default alla fine
        f.lbGadgets.Items.Add(Ifaces(0))
        f.lbGadgets.Items.Add(Ifaces(1))
        f.lbGadgets.Items.Add(Ifaces(5))
        f.lbGadgets.Items.Add(Ifaces(7))
        f.lbGadgets.Items.Add(Ifaces(8))
        f.lbGadgets.Items.Add(Ifaces(6))
        f.lbGadgets.Items.Add(Ifaces(2))
        f.lbGadgets.Items.Add(Ifaces(4))
        For i = 12 To UBound(iG)
            If iG(i) <> 4 Then f.lbGadgets.Items.Add(Ifaces(i))
        Next

        'junta il nome del gadget col link , in modo univoco al nome
        If Mid(txtLink.Text, 1, 6) = "GADGET" Then
            For i = 0 To UBound(iG)
                If iG(i) = m_branch.GadgetID Then f.lbGadgets.SelectedItem = Ifaces(i)
            Next
        End If
        ' dice se e' schiacciato modal declassa il parent a modal
        f.ShowDialog(Me)
        ' The dialog reports its outcome through blnOkPressed rather than DialogResult.
        If f.blnOkPressed Then
            ' ResetBranch sets GadgetID to 0 first, so it stays 0 if no name matches the
            ' selection.
            ResetBranch()
            For i = 0 To UBound(Ifaces)
                If Ifaces(i) = f.lbGadgets.SelectedItem Then m_branch.GadgetID = iG(i)
            Next
            txtLink.Text = "GADGET : " + f.lbGadgets.SelectedItem
            ' The display shows the gadget name while the stored link holds its id, e.g. id 14
            ' gives "GADGET : 14", which FillControls recognises by the "GADGET" prefix and
            ' GadgetID > 0.
            m_branch.LinkTo = "GADGET : " & CStr(m_branch.GadgetID)
            Me.PanWindow.Visible = False
        End If
        f.Dispose()
    End Sub

    ' LNK 2 ANCHOR
    Private Sub butAnchor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAnchor.Click
        ' scrive l'inputbox per sapere a quale anchor e pagina bisogna legare il branch
        Dim f As New FormAnchorPageChooser(m_kernel)
        ' The chooser returns either "#ANCHOR_name" for the current page or "page#ANCHOR_name";
        ' SplitPageAnchor separates the two parts.
        Dim Anchor As String, Page As String

        ' stabilisce quale e' il pag corrente
        f.AnchorName = txtLink.Text
        ' esegue la form
        f.ShowDialog(Me)

        ' dice se e' schiacciato modal declassa il parent a modal
        If f.DialogResult = Windows.Forms.DialogResult.OK Then
            ' clean the old branch data
            ResetBranch()

            ' set link text
            txtLink.Text = f.AnchorName

            ' divide page and anchor
            SplitPageAnchor(txtLink.Text, Page, Anchor)

            ' aggiorna il branch
            If Page = "" Then
                ' stesso pag
                m_branch.LinkTo = Anchor
            Else
                ' altra pag
                m_branch.LinkTo = Page
                ' Storing the page in LinkTo and the anchor in Parameter is the form that
                ' FillControls case 7 joins back together.
                m_branch.Parameter = Anchor
            End If

            Me.PanWindow.Visible = True
        End If
        ' The dialog is disposed whichever button closed it.
        f.Dispose()
    End Sub

    ' ritorna il nome del pag designato dal link
    Public Sub SplitPageAnchor(ByVal link As String, ByRef page As String, ByRef anchor As String)
        ' Both outputs are cleared first, so callers get empty strings on every early exit.
        page = ""
        anchor = ""
        If link.Length() < 4 Then Exit Sub
        ' IndexOf is case-sensitive here, e.g. "menu.pag#ANCHOR_top" gives page "menu.pag" and
        ' anchor "#ANCHOR_top", while "#ANCHOR_top" gives only the anchor.
        Dim poz As Long = link.IndexOf("#ANCHOR_")
        If poz = -1 Then Exit Sub
        If poz = 0 Then
            anchor = link
        Else
            page = link.Substring(0, poz)
            anchor = link.Substring(poz)
        End If
    End Sub

    Private Sub butFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFile.Click
        Dim OldLink As String = txtLink.Text
        Dim NewLink As String

        'chiama la classe di open file dialog per trovare il file
        OpenFile.m_kernel = m_kernel
        NewLink = OpenFile.GetLinkFile(Me, OldLink, True)

        ' An empty result or an unchanged link leaves the branch as it is.
        If NewLink <> "" And NewLink <> txtLink.Text Then
            ' Page files are refused with a message; pages must be chosen through butPage, and the
            ' branch stays unchanged.
            If UCase(NewLink).EndsWith(".PAG") Then
                MsgBox(ResMan.GetString("RES_DONT_LINK_TO_PAGE"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
                Exit Sub
            End If
            ResetBranch()
            txtLink.Text = NewLink
            m_branch.LinkTo = NewLink
            Me.PanWindow.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Toggling either way reloads the defaults, so per-window settings entered earlier are
    ''' replaced in both the controls and m_branch.
    ''' </summary>
    Private Sub chkNewWindow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNewWindow.CheckedChanged
        If Me.chkNewWindow.Checked Then
            m_branch.BrowserOpenInNewWindow = True
            Me.PanelNewBrowser.Enabled = True
        Else
            m_branch.BrowserOpenInNewWindow = False
            Me.PanelNewBrowser.Enabled = False
        End If
        FillControlsWithDefaultValues()
    End Sub

    ''' <summary>
    ''' Setting chkDimension to False disables the width and height boxes through its handler; 640
    ''' and 480 are written even though those boxes end up disabled.
    ''' </summary>
    Private Sub FillControlsWithDefaultValues()
        Me.chkDimension.Checked = False
        Me.txtWidth.Text = "640"
        Me.txtHeight.Text = "480"
        Me.chkResizable.Checked = True
        Me.chkMenuBar.Checked = True
        Me.chkToolBar.Checked = True
        Me.chkStatusBar.Checked = True
        Me.chkScrollbars.Checked = True
        Me.txtWindowName.Text = ""
    End Sub

    ''' <summary>
    ''' Enabling the size boxes does not depend on a branch; only the write-back needs one.
    ''' </summary>
    Private Sub chkDimension_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkDimension.CheckedChanged
        Me.txtWidth.Enabled = Me.chkDimension.Checked
        Me.txtHeight.Enabled = Me.chkDimension.Checked
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserSetDefaultWH = Me.chkDimension.Checked
    End Sub

    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box until the name is accepted or changed.
    ''' </summary>
    Private Sub txtWindowName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWindowName.Validating
        ' chiama la funzione che dice se il js accetta quel nome di variabile
        If m_kernel Is Nothing Then Exit Sub
        Dim vbh As New VBHelpers
        If Not vbh.IsObjectNameValid(m_kernel, Me.txtWindowName.Text) Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' This runs on every keystroke, and any exception from the branch is discarded.
    ''' </summary>
    Private Sub txtWindowName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWindowName.TextChanged
        Try
            If m_branch Is Nothing Then Exit Sub
            m_branch.BrowserWindowName = Me.txtWindowName.Text
        Catch
        End Try
    End Sub

    Private Sub chkMenuBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMenuBar.CheckedChanged
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserMenuBar = Me.chkMenuBar.Checked
    End Sub

    Private Sub chkResizable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkResizable.CheckedChanged
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserResizeEnable = Me.chkResizable.Checked
    End Sub

    Private Sub chkScrollbars_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkScrollbars.CheckedChanged
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserScrollBar = Me.chkScrollbars.Checked
    End Sub

    Private Sub chkToolBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkToolBar.CheckedChanged
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserToolBar = Me.chkToolBar.Checked
    End Sub

    Private Sub chkStatusBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkStatusBar.CheckedChanged
        If m_branch Is Nothing Then Exit Sub
        m_branch.BrowserStatus = Me.chkStatusBar.Checked
    End Sub

    ''' <summary>
    ''' Text that CInt cannot convert, e.g. "" or "abc", throws and is ignored, leaving the previous
    ''' width; values are clamped to 0..5000, e.g. "9000" stores 5000.
    ''' </summary>
    Private Sub txtWidth_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWidth.TextChanged
        Try
            If m_branch Is Nothing Then Exit Sub
            m_branch.BrowserW = CInt(Me.txtWidth.Text)
            If m_branch.BrowserW < 0 Then m_branch.BrowserW = 0
            If m_branch.BrowserW > 5000 Then m_branch.BrowserW = 5000
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' This matches the width handler: unconvertible text keeps the old height, and values are
    ''' clamped to 0..5000.
    ''' </summary>
    Private Sub txtHeight_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHeight.TextChanged
        Try
            If m_branch Is Nothing Then Exit Sub
            m_branch.BrowserH = CInt(Me.txtHeight.Text)
            If m_branch.BrowserH < 0 Then m_branch.BrowserH = 0
            If m_branch.BrowserH > 5000 Then m_branch.BrowserH = 5000
        Catch
        End Try
    End Sub

End Class
