Option Explicit On

Public Class LMTabGeneral
    Inherits System.Windows.Forms.UserControl

    'Raised when the name is changed
    Public Event ObjectNameChanged()

    'Variables membre
    Private m_objet As LMHypKernelWrp6.CLMObject
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private vbhelper As New VBHelpers()

    'Variables pour les param de taille et position par defaut
    Private m_x As Integer
    Private m_y As Integer
    Private m_w As Integer
    Private m_h As Integer

    'Variable pour la liste des effets
    Private ListIDApp() As Integer
    ''' <summary>
    ''' When True, the next preview paint plays the effect. Each paint resets it.
    ''' </summary>
    Private DrawEffectApp As Boolean

    'Variables de chaine
    Private ResMan As New System.Resources.ResourceManager("MellaRex.strings", [GetType]().Assembly)

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

#End Region

#Region "code pour la class LMCntrlEditorTypeObject"
    'Class pour charger les données dans les combo box
    Private Class Node
        ''' <summary>
        ''' The combo shows Text through ToString and keeps Value as the effect id.
        ''' </summary>
        Public Text As String
        Public Value As Integer
        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

    'Fonction pour desactiver les coordonnéees
    Public Sub DisableCoordinates()
        Me.LabelSizePosition.Enabled = False
        Me.radDefined.Enabled = False
        Me.radFitToPage.Enabled = False
        Me.panSize.Enabled = False
        Me.panPosition.Enabled = False
    End Sub

    'Fonction pour desactiver les tailles
    Public Sub DisableSizeable()
        Me.radDefined.Enabled = False
        Me.radFitToPage.Enabled = False
        Me.panSize.Enabled = False
    End Sub

    'Fonction pour desactiver le delais et effet d'apparition
    Public Sub DisableDelayEffect()
        Me.PanelDelayEffect.Enabled = False
    End Sub

    'Fonction pour desactiver etat initial
    Public Sub DisableInitialyVisible()
        Me.LabelInitialState.Enabled = False
        Me.chkDisplayAppear.Enabled = False
    End Sub

    'fonction pour changer l'ui prentation pour les pages
    Public Sub ChangeForPage()
        radFitToPage.Text = ResMan.GetString("RES_GENERAL_MAXIMIZED")
        radFitToPage.Visible = False
        radFitToPage.Enabled = False
        ' Moves the remaining radio into the hidden one's place.
        Me.radDefined.Top = radFitToPage.Top
        Me.panPosition.Visible = False
        Me.PanelDelayEffect.Enabled = False
    End Sub

    'Fonction pour desactiver le nom pour la mise en page
    Public Sub DisableNameEdit()
        Me.txtName.Enabled = False
    End Sub

    'Fonction pour desactiver et cocher initialement visible
    Public Sub DisableAndCheckInitiallyVisible()
        Me.chkDisplayAppear.Enabled = False
        ' Raises chkDisplayAppear_CheckedChanged, so SetObjet must come first.
        Me.chkDisplayAppear.Checked = True
    End Sub

    'Fonction pour desactiver inclus dans le site
    Public Sub DisableAndCheckIncludeInSite()
        Me.chkIncludeInSite.Enabled = False
        ' Raises chkIncludeInSite_CheckedChanged, so SetObjet must come first.
        Me.chkIncludeInSite.Checked = True
    End Sub

    'Fonction pour definir la position et taille par defaut
    Public Sub SetDefaultSizeAndPos(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        ' Read only by radDefined_CheckedChanged to reset the boxes and the object.
        m_x = x
        m_y = y
        m_w = w
        m_h = h
    End Sub

    'Fonction pour modifier la position et taille de l'objet
    Public Sub ModifyObjectSizeAndPos(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        ' Also stores these values as defaults, so a later switch back to a defined size restores
        ' them.
        SetDefaultSizeAndPos(x, y, w, h)
        txtLeft.Text = CStr(x)
        txtTop.Text = CStr(y)
        txtWidth.Text = CStr(w)
        txtHeight.Text = CStr(h)
    End Sub

    'Fonction pour modifer l'objet en cours
    Public Sub SetObjet(ByVal obj As LMHypKernelWrp6.CLMObject, ByVal defObjNamePrefix As String)
        Dim Index As Integer
        Dim IsOK As Object
        Dim NewNameTmp As String

        m_objet = obj

        If m_objet.ObjectName = "" Then
            Index = 1
            IsOK = False
            NewNameTmp = ""

            ' Tries prefix1, prefix2 and so on, keeping the first name that passes the script-name
            ' check, is not already used and is not "Page". For example, with prefix "Image" and
            ' "Image1" taken, the result is "Image2". SetKernel must have been called first,
            ' because both checks go through m_kernel.
            Do While IsOK = False
                NewNameTmp = defObjNamePrefix & CStr(Index)
                If vbhelper.IsObjectNameValid(m_kernel, NewNameTmp) Then 'nom valide par rapport au script
                    If (m_kernel.IsObjectNameExist(NewNameTmp) = 0) And (NewNameTmp <> "Page") Then 'si n'existe pas
                        IsOK = True
                    Else 'si existe
                        Index = Index + 1
                    End If
                End If
            Loop
            m_objet.ObjectName = NewNameTmp
        End If

        FillControls()
    End Sub

    Public Sub SetKernel(ByVal newKernel As LMHypKernelWrp6.CLMKernel)
        m_kernel = newKernel
    End Sub

    'fonction pour remplir les combo box
    Private Sub FillControls()

        'Verifier si l'objet est initialisé
        If m_objet Is Nothing Then Return

        Dim varListDelais() As String
        Dim Index As Integer
        Dim APN As Node

        'Initialiser le dessin de l'effet
        DrawEffectApp = False

        'ecriture du text
        txtName.Text = m_objet.ObjectName
        ' The boxes are filled before the radio is set because radDefined_CheckedChanged may
        ' replace them afterwards.
        txtWidth.Text = CStr(m_objet.w)
        txtHeight.Text = CStr(m_objet.h)
        txtTop.Text = CStr(m_objet.y)
        txtLeft.Text = CStr(m_objet.x)

        'selection du radio
        If m_objet.IsMaximize Then
            radFitToPage.Checked = True
            panSize.Enabled = False
            panPosition.Enabled = False
        Else
            ' The designer starts this radio checked, so on a fresh tab no CheckedChanged fires
            ' and the values loaded above stay. If it was unchecked, its handler overwrites the
            ' boxes and the object with the stored defaults.
            radDefined.Checked = True
        End If

        'Effect App
        'Remplir  la liste des effets
        Try
            ' Any failure is swallowed. varListDelais then stays Nothing and the combo is disabled
            ' below.
            m_kernel.GetListEffectApp(ListIDApp, varListDelais)
        Catch Exc As Exception
        End Try

        If varListDelais Is Nothing Then
            Me.cboApparitionEffect.Enabled = False
        Else
            For Index = 0 To UBound(ListIDApp) 'rappeler que la premiere case =0
                ' Ids 1 to 15, 23, 28 and 29 are never offered in the combo. ListIDApp and
                ' varListDelais are parallel, so index i names effect ListIDApp(i).
                If Not (ListIDApp(Index) >= 1 And ListIDApp(Index) <= 15 Or ListIDApp(Index) = 23 Or ListIDApp(Index) = 28 Or ListIDApp(Index) = 29) Then
                    APN = New Node
                    APN.Text = varListDelais(Index)
                    APN.Value = ListIDApp(Index)
                    cboApparitionEffect.Items.Add(APN)
                    If m_objet.EffectAppId = ListIDApp(Index) Then
                        ' Setting Text on a DropDownList selects the matching item, which raises
                        ' SelectedIndexChanged. That writes the same id back and draws the
                        ' preview. An object whose id is filtered out ends with no selection, and
                        ' the preview then draws nothing.
                        cboApparitionEffect.Text = varListDelais(Index)
                    End If
                End If
            Next
        End If

        'delaiApp
        txtApparitionDelay.Text = CStr(m_objet.DelayApp)

        'checked appear
        chkDisplayAppear.Checked = m_objet.IsInitialyVisible

        'Check Include in site
        chkIncludeInSite.Checked = m_objet.PublishOnInternet

        'delaiDisp
        txtDisparitionDelay.Text = CStr(m_objet.DelayDisp)

        'Gestion de l'activation des infos du delai et de l'effet
        lblApDelay.Enabled = chkDisplayAppear.Checked
        lblDispDelay.Enabled = chkDisplayAppear.Checked
        txtApparitionDelay.Enabled = chkDisplayAppear.Checked
        txtDisparitionDelay.Enabled = chkDisplayAppear.Checked

    End Sub

    'fonction pour verifier si l'objet est valide par rapport à celui dans le fichier
    Private Sub txtWidth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtWidth.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        ' CType rounds numeric text, so "12.6" stores 13. Empty or non-numeric text raises and
        ' jumps to the message. Cancel undoes the last edit, and OK keeps focus in the box.
        m_objet.w = CType(txtWidth.Text, Integer)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_WIDTH"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtWidth.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'fonction pour verifier si l'objet est valide par rapport à celui dans le fichier
    Private Sub txtHeight_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtHeight.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        m_objet.h = CType(txtHeight.Text, Integer)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_HEIGHT"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtHeight.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'fonction pour verifier si l'objet est valide par rapport à celui dans le fichier
    Private Sub txtTop_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTop.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        m_objet.y = CType(txtTop.Text, Integer)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_TOP"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtTop.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'fonction pour verifier si l'objet est valide par rapport à celui dans le fichier
    Private Sub txtLeft_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtLeft.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        m_objet.x = CType(txtLeft.Text, Integer)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_LEFT"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtLeft.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'fonction pour activer la taille et position par defaut
    Private Sub radFitToPage_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radFitToPage.CheckedChanged

        ' si l'option est activée
        If radFitToPage.Checked Then
            'mettre à jour l'objet
            If Not m_objet Is Nothing Then
                ' Guarded because the radio can change before SetObjet is called.
                m_objet.IsMaximize = True
            End If

            'griser l'interface pour les options
            panSize.Enabled = False
            panPosition.Enabled = False
        End If
    End Sub

    'fonction pour activer la taille et position par defaut
    Private Sub radDefined_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radDefined.CheckedChanged

        ' si l'option est activée
        If radDefined.Checked Then
            'mettre à jour l'objet
            If Not m_objet Is Nothing Then
                m_objet.IsMaximize = False
            End If

            'degriser l'interface pour les options
            panSize.Enabled = True
            panPosition.Enabled = True

            'remettre les valeurs par defaut
            txtWidth.Text = CStr(m_w)
            txtHeight.Text = CStr(m_h)
            txtLeft.Text = CStr(m_x)
            txtTop.Text = CStr(m_y)

            If Not m_objet Is Nothing Then
                m_objet.x = m_x
                m_objet.y = m_y
                m_objet.w = m_w
                m_objet.h = m_h
            End If

        End If
    End Sub

    'fonction de selection d'un effet 
    Private Sub cboApparitionEffect_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboApparitionEffect.SelectedIndexChanged
        Dim APN As Node

        If Not m_objet Is Nothing Then
            ' Reads the Node back, because the combo holds Node items and not plain ids.
            APN = CType(cboApparitionEffect.Items(cboApparitionEffect.SelectedIndex), Node)
            m_objet.EffectAppId = APN.Value
        End If

        DrawEffectApp = True
        UpdatePreviewEffectApp()
    End Sub

    'fonction pour mettre à jour le delai d'apparition/disparition
    Private Sub txtApparitionDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtApparitionDelay.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        ' The text is parsed with the current culture's decimal separator, and failure is handled
        ' as in the size boxes.
        m_objet.DelayApp = CType(txtApparitionDelay.Text, Double)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_APP_DELAY"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtApparitionDelay.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'fonction ppour mettre à jour le delai de disparition
    Private Sub txtDisparitionDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDisparitionDelay.Validating
        Dim answer As Integer

        'essayer d'activer la valeur saisie
        On Error GoTo ActivateError
        m_objet.DelayDisp = CType(txtDisparitionDelay.Text, Double)

        'fin de la fonction
        Exit Sub

ActivateError:
        answer = MsgBox(ResMan.GetString("RES_GENERAL_BAD_DISP_DELAY"), MsgBoxStyle.OkCancel + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        If answer = MsgBoxResult.Cancel Then
            txtDisparitionDelay.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    'Fonction pour modifier les affichages de l'apparition/dispar pour le comp Son
    Public Sub ModifyAspectForSound()
        Me.lblApparitionDisparition.Text = ResMan.GetString("RES_EFF_SND_TITLE")
        Me.chkDisplayAppear.Text = ResMan.GetString("RES_EFF_SND_CHK")
        Me.lblApDelay.Text = ResMan.GetString("RES_EFF_SND_ACT")
        Me.lblDispDelay.Text = ResMan.GetString("RES_EFF_SND_DEACT")
        Me.lblApEffect.Visible = False
        Me.cboApparitionEffect.Visible = False
        Me.butPlayEffectApp.Visible = False
        Me.panApparitionPreview.Visible = False
    End Sub

    'Fonction pour modifier les affichages de l'apparition/dispar pour le comp compteur
    Public Sub ModifyAspectForCounter()
        Me.PanelDelayEffect.Visible = False
    End Sub

    'Fonction pour valider le nom de l'objet
    Private Sub txtName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtName.Validating
        If m_kernel Is Nothing Then Return

        If txtName.Text = "" Then
            MsgBox(ResMan.GetString("RES_GENERAL_EMPTY_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Return
        End If

        If vbhelper.IsObjectNameValid(m_kernel, txtName.Text) = False Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Return
        End If

        ' "Page" is reserved and refused like an existing name.
        If m_kernel.IsObjectNameExist(txtName.Text) = True Or txtName.Text = "Page" Then
            MsgBox(ResMan.GetString("RES_GENERAL_BAD_NAME_EXISTS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
            e.Cancel = True
            Return
        End If

        ' The name reaches the object only after all three checks pass. If m_kernel is Nothing the
        ' handler returns above without saving it.
        m_objet.ObjectName = txtName.Text
        RaiseEvent ObjectNameChanged()
    End Sub

#End Region

#Region "Section pour le aspect Delai et effect"
    'Fonction pour mettre à jour le preview de l'effect
    Private Sub panApparitionPreview_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles panApparitionPreview.Paint
        Dim obj As Node

        If cboApparitionEffect.SelectedIndex < 0 Then Return

        obj = CType(cboApparitionEffect.Items(cboApparitionEffect.SelectedIndex), Node)
        ' CType of a Boolean gives -1 for True and 0 for False, and that is what the kernel
        ' receives.
        m_kernel.DrawEffectApp(panApparitionPreview.Handle, obj.Value, CType(DrawEffectApp, Integer))
        ' The flag is one-shot, so later repaints of the panel do not replay the effect.
        DrawEffectApp = False
    End Sub

    'Fonction pour mettre à jour l'affichage
    Private Sub UpdatePreviewEffectApp()
        panApparitionPreview.Invalidate()
        ' Update paints at once, so the flag set just before is read by this paint and not by some
        ' later one.
        panApparitionPreview.Update()
    End Sub

    'Fonction pour tester l'effect
    Private Sub butPlayEffectApp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butPlayEffectApp.Click
        DrawEffectApp = True
        UpdatePreviewEffectApp()
    End Sub

    'Fonction si ecrin initialement visible
    Private Sub chkDisplayAppear_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkDisplayAppear.CheckedChanged
        ' m_objet must be set before this fires. Setting Checked from code, in FillControls or
        ' DisableAndCheckInitiallyVisible, also raises it.
        m_objet.IsInitialyVisible = chkDisplayAppear.Checked

        'Gestion de l'activation des infos du delai et de l'effet
        lblApDelay.Enabled = chkDisplayAppear.Checked
        lblDispDelay.Enabled = chkDisplayAppear.Checked
        txtApparitionDelay.Enabled = chkDisplayAppear.Checked
        txtDisparitionDelay.Enabled = chkDisplayAppear.Checked
    End Sub

#End Region

    'Fonction pour modifier Include in site
    Private Sub chkIncludeInSite_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkIncludeInSite.CheckedChanged
        ' Needs m_objet, because FillControls raises this when it sets Checked.
        m_objet.PublishOnInternet = chkIncludeInSite.Checked
    End Sub

    'Fonction de l'aide
    Public Sub Help()
        m_kernel.Help(18)
    End Sub

End Class
