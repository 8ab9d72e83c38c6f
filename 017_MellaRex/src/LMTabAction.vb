' A user control that edits three kinds of behaviour for one kernel object: its tooltip (text,
' colours, font, delay, sound), which other objects show on mouse rollover, and which actions run
' on its events. SetTabActionData must be called first to hand over the kernel, object, tooltip
' and event lists. ActivateForm fills the panels once, and on later calls only refreshes the
' thumbnail and reacts to a rename. Tooltip edits are written to the tooltip object as they
' happen. Rollover and event-action choices reach the kernel's script only through OK, under
' function names built from object name, subset suffix and event name.
Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports LMUtilCOM6

Public Class LMTabAction
    Inherits System.Windows.Forms.UserControl

#Region " Code généré par le Concepteur Windows Form "

    Public Sub New()
        MyBase.New()

        'Cet appel est requis par le Concepteur Windows Form.
        InitializeComponent()

        ' Ajouter un code d’initialisation quelconque après l’appel InitializeComponent()
        m_textroolover = lblTitreRollOVer.Text

    End Sub

#End Region

    ''' <summary>
    ''' Object name used to build script function names; it changes only in OK, so script writes
    ''' keep using the last name OK saw.
    ''' </summary>
    Private m_ObjectName As String
    ''' <summary>
    ''' Last object name the tab was told about; comparing it with the live name detects a rename,
    ''' and it must still hold the old name when RenameObjectNameInTab runs.
    ''' </summary>
    Private m_LastObjectName As String
    ''' <summary>
    ''' Either empty or an underscore plus the subset, so it can be pasted between object name and
    ''' event suffix without a check.
    ''' </summary>
    Private m_SubSet As String
    Private m_kernel As CLMKernel
    Private m_object As CLMObject
    Private m_tooltip As CLMToolTip

    Private m_ListEventsName() As String
    Private m_ListEventsDescription() As String
    Private m_lang As String
    Private m_slang As String
    Private m_names As New ListBox()
    ''' <summary>
    ''' Thumbnail handles filled by GetListObjectNameFull, indexed like the names array; 0 stands
    ''' for a thumbnail that could not be made.
    ''' </summary>
    Private m_hbitmaps() As Integer
    Private m_EnableToolTip As Boolean
    Private m_EnableRollOver As Boolean
    Private m_EnableEventAction As Boolean
    ''' <summary>
    ''' False until ActivateForm has filled the panels once; OK does nothing and IsDoingSometing
    ''' forces a fill while it is False.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private m_textroolover As String
    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("MellaRex.strings", Me.GetType.Assembly)
    Private OpenFile As New ClassOpenFile()
    Private KernelUtil As New Util()
    Private scriptparser As New LMScriptParserPrj.CLMScriptParser

    ''' <summary>
    ''' Must run before any other public member, since they all read m_object and m_kernel. The
    ''' late-bound kernel, object and tooltip arguments are converted to their typed fields here.
    ''' </summary>
    Public Sub SetTabActionData(ByVal lang As String, ByVal slang As String, ByVal newKernel As Object, ByVal newObject As Object, ByVal newSubSet As String, ByVal EnableToolTip As Boolean, ByVal EnableRollOver As Boolean, ByVal EnableEventAction As Boolean, ByVal newtooltip As Object, ByVal ListEventsName() As String, ByVal ListEventsDescription() As String)
        m_lang = lang
        m_slang = slang
        m_kernel = newKernel
        m_object = newObject
        m_tooltip = newtooltip
        m_ListEventsName = ListEventsName
        m_ListEventsDescription = ListEventsDescription
        m_EnableToolTip = EnableToolTip
        m_EnableRollOver = EnableRollOver
        m_EnableEventAction = EnableEventAction
        m_ObjectName = m_object.ObjectName
        m_LastObjectName = m_object.ObjectName
        m_SubSet = ""
        ' For example subset "A" gives "_A", so object "Btn" gets script functions such as
        ' "Btn_A_OnMouseEnter"; an empty subset gives "Btn_OnMouseEnter".
        If newSubSet <> "" Then
            m_SubSet = "_" & newSubSet
        End If

        UcEventAction21.Init(m_object, m_SubSet, m_ListEventsName, m_ListEventsDescription)

    End Sub
    Public Sub ActivateForm()
        Dim SubSet As String

        ' After the first fill, only the current object's thumbnail in the last bitmap slot and
        ' the rename state are refreshed; the rollover list is not rebuilt.
        If m_blnInitDone Then
            m_object.RefreshThumnail()
            Try
                ' The inner Catch stores 0 when the thumbnail call fails; the outer one absorbs
                ' the failure when the bitmap array was never filled.
                Try
                    m_hbitmaps(UBound(m_hbitmaps)) = m_object.GetThumnail(lbRollOver.ItemHeight - 2, lbRollOver.ItemHeight - 2)
                Catch
                    m_hbitmaps(UBound(m_hbitmaps)) = 0
                End Try
            Catch
            End Try

            If m_LastObjectName <> m_object.ObjectName Then
                RenameObjectNameInTab(m_object.ObjectName)
                m_LastObjectName = m_object.ObjectName
                lblTitreRollOVer.Text = m_textroolover & " " & m_object.ObjectName
            End If

            Exit Sub

        End If

        lblTitreRollOVer.Text = m_textroolover & " " & m_object.ObjectName

        FillControls(m_EnableToolTip, m_EnableRollOver, m_EnableEventAction)

        ' Fill lbRollOver

        lbRollOver.ItemsClear()

        Dim names() As String
        Dim width() As Integer
        Dim heights() As Integer
        Dim rollOverobjects() As String
        Dim i As Integer
        Dim j As Integer

        If PanelRollOver.Enabled Then
            ' Names, sizes and thumbnails of all kernel objects come back in parallel arrays, with
            ' thumbnails sized to fit one list row.
            m_kernel.GetListObjectNameFull(names, width, heights, m_hbitmaps, lbRollOver.ItemHeight - 2, lbRollOver.ItemHeight - 2)

            ' Afficher les items dans la liste
            SubSet = m_ObjectName & m_SubSet & "_OnMouseEnter"
            ' The objects already listed in this object's OnMouseEnter function are read back from
            ' the script, so the checks below reflect what OK last wrote.
            scriptparser.GetRollOverObjectsInFunction(m_kernel.LMScript, SubSet, rollOverobjects)

            If names Is Nothing Then
                PanelRollOver.Enabled = False
            Else
                lbRollOver.BeginUpdate()
                ' Items are added from the last name down to index 1, so element 0 is not listed.
                ' With UBound 3, names(3), names(2) and names(1) land at list positions 0, 1 and
                ' 2.
                For i = UBound(names) To 1 Step -1
                    Dim info As String = ""
                    Dim myTempObject As CLMObject
                    Call m_kernel.GetObjectFromName(names(i), myTempObject)
                    If Not myTempObject Is Nothing Then
                        info = myTempObject.Info
                    End If
                    lbRollOver.Add(names(i), info, 0, m_hbitmaps(i))
                Next

                If rollOverobjects Is Nothing = False Then
                    For i = 0 To UBound(rollOverobjects)
                        For j = 1 To UBound(names)
                            If rollOverobjects(i) = names(j) Then
                                ' Because of the reversed order, name j sits at position
                                ' UBound(names) - j; with UBound 3, j = 1 maps to position 2.
                                lbRollOver.SetItemChecked(UBound(names) - j, True)
                            End If
                        Next
                    Next
                End If
                lbRollOver.EndUpdate()
            End If
        End If

        If m_LastObjectName <> m_object.ObjectName Then
            RenameObjectNameInTab(m_object.ObjectName)
            m_LastObjectName = m_object.ObjectName
        End If

        m_blnInitDone = True
    End Sub

    Public Class EventObjectAction
        Public EventName As String
        Public ListObjectAction() As String
    End Class
    ''' <summary>
    ''' Groups actions by event name into a growing array. An existing entry has the action
    ''' appended, and a Nothing action leaves it unchanged. An unknown name adds a new entry whose
    ''' action list stays Nothing when the action is Nothing.
    ''' </summary>
    Private Sub AddEventObjectAction(ByRef ListEventObjectAction() As EventObjectAction, ByRef fctname As String, ByRef objectaction As String)
        Dim nbelt As Integer
        If Not ListEventObjectAction Is Nothing Then
            Dim i As Integer
            For i = 0 To UBound(ListEventObjectAction)
                If fctname = ListEventObjectAction(i).EventName Then
                    nbelt = 0
                    If Not ListEventObjectAction(i).ListObjectAction Is Nothing Then
                        nbelt = UBound(ListEventObjectAction(i).ListObjectAction) + 1
                    End If
                    If objectaction Is Nothing Then
                        Exit Sub
                    End If
                    ReDim Preserve ListEventObjectAction(i).ListObjectAction(nbelt)
                    ListEventObjectAction(i).ListObjectAction(nbelt) = objectaction
                    Exit Sub
                End If
            Next
        End If

        ' jeu pas encore créé
        nbelt = 0
        If Not ListEventObjectAction Is Nothing Then
            nbelt = UBound(ListEventObjectAction) + 1
        End If
        ReDim Preserve ListEventObjectAction(nbelt)
        ListEventObjectAction(nbelt) = New EventObjectAction()
        ListEventObjectAction(nbelt).EventName = fctname
        If Not objectaction Is Nothing Then
            ReDim Preserve ListEventObjectAction(nbelt).ListObjectAction(0)
            ListEventObjectAction(nbelt).ListObjectAction(0) = objectaction
        End If
    End Sub
  
    ''' <summary>
    ''' The first call triggers ActivateForm so the rollover checks exist before being counted. The
    ''' result is True when the tooltip has text, any rollover object is checked, or the
    ''' event-action control reports content.
    ''' </summary>
    Public Function IsDoingSometing() As Boolean
        If m_blnInitDone = False Then
            ActivateForm()
        End If

        Dim res As Boolean
        res = False
        If m_tooltip IsNot Nothing AndAlso m_tooltip.Message.Length > 0 Then
            res = True
        End If
        If lbRollOver.CheckedItemsCount <> 0 Then
            res = True
        End If
        If UcEventAction21.IsDoingSomething Then
            res = True
        End If
        Return res
    End Function
	
    Public Sub OK()
        If m_blnInitDone = False Then
            Exit Sub
        End If

        ' Compares with m_ObjectName rather than m_LastObjectName, so a rename already shown by
        ' ActivateForm is still noticed here before the new name is used for script functions.
        If m_ObjectName <> m_object.ObjectName Then
            RenameObjectNameInTab(m_object.ObjectName)
            m_ObjectName = m_object.ObjectName
        End If
        UcEventAction21.NotifyOK()

        Dim i As Integer
        Dim names() As String
        If lbRollOver.Items.Count > 0 Then
            ' With nothing checked, names stays Nothing and is passed that way to the parser and
            ' kernel.
            For i = 0 To lbRollOver.CheckedItemsCount - 1
                ReDim Preserve names(i)
                names(i) = lbRollOver.GetCheckedItem(i)
            Next
            Dim SubSet As String = m_ObjectName & m_SubSet & "_OnMouseEnter"
            ' The same checked names are written into both the OnMouseEnter and OnMouseLeave
            ' functions; only the flag argument differs, -1 for enter and 0 for leave.
            scriptparser.SetRollOverObjectsInFunction(m_kernel.LMScript, SubSet, names, -1, m_kernel.LMScript)
            SubSet = m_ObjectName & m_SubSet & "_OnMouseLeave"
            scriptparser.SetRollOverObjectsInFunction(m_kernel.LMScript, SubSet, names, 0, m_kernel.LMScript)
            m_kernel.HideVisibleStateToObjects(names)
        End If

        If m_ListEventsName Is Nothing Then
            Exit Sub
        End If

        Dim EventName As String
        Dim ListEventObjectAction() As EventObjectAction
        ' Seeding with every known event, each with a Nothing action list, means every listed
        ' event gets its script function written in list order, even when no line names it.
        For i = 0 To UBound(m_ListEventsName)
            AddEventObjectAction(ListEventObjectAction, m_ListEventsName(i), Nothing)
        Next

        Dim p As Integer

        For i = 0 To UcEventAction21.lbEventAction.Items.Count - 1
            ' Récuperer la ligne de la liste de la forme CONDITION: ACTION ;ACTION ;ACTION
            Dim des As String
            des = CStr(UcEventAction21.lbEventAction.Items(i))
            ' Only the first colon splits a line. For "OnClick: Show ;Hide", p is 8, the event is
            ' "OnClick" and the whole trimmed remainder "Show ;Hide" is kept as one action string.
            ' Lines without a colon are skipped.
            p = InStr(1, des, ":", CompareMethod.Text)
            If p > 0 Then
                EventName = LTrim(RTrim(Mid(des, 1, p - 1)))
                Dim ObjectAction As String

                ObjectAction = LTrim(RTrim(Mid(des, p + 1, Len(des) - p)))
                AddEventObjectAction(ListEventObjectAction, EventName, ObjectAction)
            End If
        Next


        If Not ListEventObjectAction Is Nothing Then
            For i = 0 To UBound(ListEventObjectAction)
                ' Event names found only in the list, not in m_ListEventsName, were appended after
                ' the seeded ones and are written the same way.
                EventName = m_ObjectName & m_SubSet & "_" & ListEventObjectAction(i).EventName
                scriptparser.SetEventActionInFunction(m_kernel.LMScript, EventName, ListEventObjectAction(i).ListObjectAction, m_kernel.LMScript)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Passes the new name together with m_LastObjectName, so callers update m_LastObjectName only
    ''' after this call.
    ''' </summary>
    Private Sub RenameObjectNameInTab(ByRef objname As String)
        UcEventAction21.ObjectRenamed(objname, m_LastObjectName)
    End Sub

    ''' <summary>
    ''' The flags set the panels first; a missing tooltip or a missing event name or description
    ''' list then disables its panel whatever the flag said.
    ''' </summary>
    Public Sub FillControls(ByVal EnableToolTip As Boolean, ByVal EnableRollOver As Boolean, ByVal EnableEventAction As Boolean)

        PanelToolTip.Enabled = EnableToolTip
        PanelRollOver.Enabled = EnableRollOver
        PanelEventAction.Enabled = EnableEventAction

        If m_tooltip Is Nothing Then
            PanelToolTip.Enabled = False
        Else
            ' Tooltip background Color
            Dim r As Integer
            Dim g As Integer
            Dim b As Integer
            Dim selected As Boolean
            m_tooltip.GetBackgroundColor(r, g, b, selected)
            txtToolTip.BackColor = System.Drawing.Color.FromArgb(r, g, b)

            ' The font handle names the tooltip in the AppDomain ("LMFONT:<n>"), whose FontDesc
            ' describes the font. If it cannot become a Font, the designer font is kept.
            Dim hfont As Int64
            m_tooltip.GetFont(hfont)
            Try
                txtToolTip.Font = New FontConverter().ConvertFromInvariantString(AppDomain.CurrentDomain.GetData("LMFONT:" & hfont).FontDesc)
            Catch
            End Try

            ' get text parameters
            txtToolTip.Text = m_tooltip.Message
            ' Setting txtToolTip.Text fires its TextChanged handler, which writes the same message
            ' back to the tooltip.
            txtDelay.Text = CStr(m_tooltip.delay)
            txtSoundName.Text = m_tooltip.SoundFilename

        End If

        If (m_ListEventsName Is Nothing) Or (m_ListEventsDescription Is Nothing) Then
            PanelEventAction.Enabled = False
        End If
    End Sub

    Private Sub butFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFont.Click
        Dim r As Int64
        Dim g As Int64
        Dim b As Int64
        Dim selected As Boolean
        m_tooltip.GetTextColor(r, g, b, selected)

        Dim hfont As Int64
        m_tooltip.GetFont(hfont)

        Dim colllist As Array
        m_kernel.GetCustomColors(colllist)

        Dim util As New CLMUtil
        ' The font handle is passed by reference, so the font lookup below uses whatever handle
        ' the dialog leaves. Custom colours and text colour are stored only when the dialog
        ' returns non-zero. The font box is refreshed either way.
        Dim res As Integer = util.ChooseFontA(Me.Handle, hfont, colllist, r, g, b, m_lang, m_slang)
        If res <> 0 Then
            m_kernel.SetCustomColors(colllist)
            ' CByte raises an overflow for any component outside 0 to 255.
            m_tooltip.SetTextColor(CByte(r), CByte(g), CByte(b), selected)
        End If
        Try
            txtToolTip.Font = New FontConverter().ConvertFromInvariantString(AppDomain.CurrentDomain.GetData("LMFONT:" & hfont).FontDesc)
        Catch
        End Try
    End Sub

    Private Sub butColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butColor.Click
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer
        Dim selected As Boolean

        m_tooltip.GetBackgroundColor(r, g, b, selected)
        Dim bgColor As Color
        bgColor = Color.FromArgb(r, g, b)

        Dim util As New CLMUtil
        ' The current background is both the start colour and the result; on acceptance its RGB
        ' goes to the tooltip with the old selected flag kept.
        If (KernelUtil.ChooseColor(Me.m_kernel, Me.ParentForm, bgColor, bgColor)) Then
            m_tooltip.SetBackgroundColor(bgColor.R, bgColor.G, bgColor.B, selected)
            txtToolTip.BackColor = bgColor
        End If
    End Sub

    Private Sub butSoundFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSoundFromLib.Click
    End Sub

    Private Sub butOpenSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOpenSound.Click
        ' The file dialog helper needs the kernel before it is shown; its returned text replaces
        ' both the box and the tooltip's sound file.
        OpenFile.m_kernel = m_kernel
        txtSoundName.Text = OpenFile.GetSoundFile(Me, txtSoundName.Text, True)
        m_tooltip.SoundFilename = txtSoundName.Text
    End Sub

    Private Sub butDelSound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelSound.Click
        txtSoundName.Text = ""
        m_tooltip.SoundFilename = ""
    End Sub

    ''' <summary>
    ''' The delete button is usable only while a sound file name is present, including after
    ''' FillControls loads one.
    ''' </summary>
    Private Sub txtSoundName_TextChanged() Handles txtSoundName.TextChanged
        If txtSoundName.Text = "" Then
            butDelSound.Enabled = False
        Else
            butDelSound.Enabled = True
        End If
    End Sub

    Private Sub txtToolTip_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtToolTip.TextChanged
        ' The message is stored on every keystroke, so IsDoingSometing sees typed text before OK.
        m_tooltip.Message = txtToolTip.Text
    End Sub

    Private Sub txtDelay_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDelay.Validating
        ' A delay that CInt cannot convert, such as "abc", jumps to the message box instead of
        ' being stored. The tooltip keeps its previous delay.
        On Error GoTo err_delay
        m_tooltip.delay = CInt(txtDelay.Text)
        Exit Sub
err_delay:
        Dim res As Integer
        res = MsgBox(ResMan.GetString("RES_ACTION_BAD_DELAY"), MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
        ' Cancel restores the previous text; any other answer cancels validation, so focus stays
        ' on the delay box.
        If res = MsgBoxResult.Cancel Then
            txtDelay.Undo()
        Else
            e.Cancel = True
        End If
    End Sub

    Public Sub Help()
        m_kernel.Help(68)
    End Sub
End Class
