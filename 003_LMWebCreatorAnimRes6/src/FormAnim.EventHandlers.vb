' Drives the animation property dialog. It loads an animation object's settings into its tabs
' once, on first activation, and writes each later change straight back to that object.
' OnActivated gets the kernel from the animation, fills the general, action, animation and branch
' tabs, opens the preview if it is checked, and then sets m_blnInitDone. Most change handlers
' return early until that flag is set, so filling the controls does not feed values back into the
' animation. Picking a video or editing the image list refreshes the animation tab, the size
' labels and the preview, and sets the default size and position when the first media is chosen.
Option Strict Off
Option Explicit On 
Imports System.Runtime.InteropServices
Imports MellaRex

Partial Public Class FormAnim
	Inherits System.Windows.Forms.Form
	
#Region "Code généré par le Concepteur Windows Form "
	
#End Region
	
	Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
		' Commits the action tab's pending edits before closing. The other tabs and handlers have
		' already written to m_anim as the user changed them.
		LmTabAction.OK()
		Me.Close()
	End Sub
	
	Private Sub FillActionTab()
		Dim EventsName() As String
		Dim EventsDescription() As String
		Dim ToolTip As LMHypKernelWrp6.CLMToolTip
		
		' Gathers the tool tip and the event names and descriptions from the animation, then hands
		' them to the action tab with the language settings, kernel and animation.
		m_anim.GetToolTip(ToolTip)
		m_anim.GetEventsName(EventsName)
		m_anim.GetEventsDescription(EventsDescription)
		LmTabAction.SetTabActionData(lang, slang, m_kernel, m_anim, "", True, True, True, ToolTip, EventsName, EventsDescription)
	End Sub
	
	Private Sub FillGeneralTab()
		Dim w As Long
		Dim h As Long
		Dim x As Long
		Dim y As Long
		' The animation gives its default width and height, and the kernel turns them into a
		' default position. All four values are passed by reference, so w and h may come back
		' changed before they seed the general tab.
		m_anim.GetDefaultWH(w, h)
		m_kernel.GetDefaultPosition(x, y, w, h)
		LmTabGeneral1.SetDefaultSizeAndPos(x, y, w, h)
		LmTabGeneral1.SetKernel(m_kernel)
		LmTabGeneral1.SetObjet(m_anim, "Ani")
	End Sub
	
	Private Sub FillBranchTab()
		Dim Branch As LMHypKernelWrp6.CLMBranch
		LmTabBranchClick.SetKernel(m_kernel)
		LmTabBranchTerminate.SetKernel(m_kernel)
		' Branch 0 feeds the click tab and branch 1 the terminate tab. The same variable is reused
		' because each GetBranch call fills it again.
		m_anim.GetBranch(0, Branch)
		LmTabBranchClick.SetBranch(Branch)
		m_anim.GetBranch(1, Branch)
		LmTabBranchTerminate.SetBranch(Branch)
		' The loop-count controls follow chkLoop, which FillAnimationTab must already have set.
		txtNLoop.Text = CStr(m_anim.NLoop)
		txtNLoop.Enabled = chkLoop.Checked
		lblNloops1.Enabled = chkLoop.Checked
		lblNloops2.Enabled = chkLoop.Checked
	End Sub
	
	'
	' This functions the the content of the Animation Tab by reading information
	' from the anim object.
	'
	Private Sub FillAnimationTab()
		
		' There are two exclusive modes. An image series shows the image list, enables the rate
		' box and hides the control-bar box, while a video shows the filename box instead. Setting
		' the radio button here fires its CheckedChanged handler, which does nothing during the
		' first fill because m_blnInitDone is still False.
		If m_anim.IsIAnim Then
			panAnimSeries.Visible = True
			panAnimationVideo.Visible = False
			
			radAnimSeries.Checked = True
			chkControlBar.Visible = False
			
			Dim ListAnimFilenames() As String
			
			ListAnimFilenames = m_anim.ListAnimFilenames
			
			Dim MyNode As Node
			Dim n As Integer
			' Each stored path becomes a Node, so the list shows only the file name. An empty
			' array has UBound -1 and adds nothing.
			For n = 0 To UBound(ListAnimFilenames)
				MyNode = New Node(ListAnimFilenames(n))
				lbImages.Items.Add(MyNode)
			Next 
			
			txtImagesRate.Enabled = True
			LabelRate.Enabled = True
			
		Else
			chkControlBar.Visible = True
			panAnimationVideo.Visible = True
			panAnimSeries.Visible = False
			
			radAnimationVideo.Checked = True
			
			txtFilename.Text = m_anim.Filename
			
			txtImagesRate.Enabled = False
			LabelRate.Enabled = False
			
		End If
		
		' When the alternative playback is unavailable, its chooser is hidden and RadioMicrosoft
		' is forced on.
		If m_anim.IsQuicktimeAvailable() Then
			If m_anim.IsUsingQuicktime Then
				RadioQuickTime.Checked = True
			Else
				RadioMicrosoft.Checked = True
			End If
		Else
			
			LabelTechnologie.Visible = False
			RadioMicrosoft.Visible = False
			RadioQuickTime.Visible = False
			
			RadioMicrosoft.Checked = True
		End If
		
		chkControlBar.Checked = m_anim.ControlBar
		chkAutoStart.Checked = m_anim.AutoStart
		chkLoop.Checked = m_anim.Loop
		
		' The rate box shows seconds per image, which is the reciprocal of FramesBySec: 4 frames
		' per second shows 0.25. A zero rate would divide by zero, so 1 is shown instead.
		If m_anim.FramesBySec = 0 Then
			txtImagesRate.Text = CStr(1)
		Else
			txtImagesRate.Text = CStr(1 / m_anim.FramesBySec)
		End If
		
		ShowInfoTimeAndSize()
		
		CheckImageButtonStates()
		
	End Sub
	
	Private Sub UpdatePreview()
		' butStop is enabled only while playback runs, so it doubles as the "playing" flag here.
		If butStop.Enabled Then
			m_anim.StopAnim() ' Stop Anim if still playing
		End If
		
		' Play is offered only while the preview exists. The preview files are reloaded so they
		' match the current settings, and the panel is repainted immediately rather than on the
		' next paint cycle.
		butPlay.Enabled = chkPreview.Checked
		butStop.Enabled = False
		
		
		If (chkPreview.Checked = True) Then
			m_anim.LoadPreviewFiles()
		End If
		panPreview.Invalidate()
		panPreview.Update()
	End Sub
	
	Private Sub UpdateSizeTabGeneral()
		Dim w As Long
		Dim h As Long
		Dim x As Long
		Dim y As Long
		
		' Same default computation as FillGeneralTab, but it is pushed into the already filled
		' general tab and copied onto the animation. CInt narrows each Long to Integer and raises
		' an error on overflow.
		m_anim.GetDefaultWH(w, h)
		m_kernel.GetDefaultPosition(x, y, w, h)
		
		LmTabGeneral1.ModifyObjectSizeAndPos(x, y, w, h)
		
		m_anim.x = CInt(x)
		m_anim.y = CInt(y)
		m_anim.w = CInt(w)
		m_anim.h = CInt(h)
		
	End Sub
	Private Sub btnSelFromLib_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelFromLib.Click
		Dim frm As FormSelectAnim
		Dim FirstTime As Boolean
		
		' An empty filename box marks the first media choice. Only then is the size reset, so
		' later choices keep the user's size and position.
		If txtFilename.Text = "" Then
			FirstTime = True
		End If
		
		frm = New FormSelectAnim(m_kernel)
		' Cancelling the dialog or choosing nothing leaves the animation unchanged.
		If frm.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then
			Exit Sub
		End If
		
		If frm.AnimSelect Is Nothing Then
			Exit Sub
		End If
		
		m_anim.Filename = frm.AnimSelect.Filename
		txtFilename.Text = frm.AnimSelect.Filename
		
		If LabelTechnologie.Visible Then
			Dim Extension As String
			Dim ExtPos As Integer
			
			' The extension is the text after the last dot: for "clip.mov", ExtPos is 5 and Mid(…,
			' 6, 3) gives "mov", upper-cased to "MOV". A name with no dot gives ExtPos 0, and the
			' whole name is taken as the extension.
			ExtPos = InStrRev(m_anim.Filename, ".")
			Extension = Mid(m_anim.Filename, ExtPos + 1, Len(m_anim.Filename) - ExtPos)
			If Not Extension Is Nothing Then
				Extension = UCase(Extension)
				If Extension = "MOV" Or Extension = "FLC" Then
					m_anim.IsUsingQuicktime = True
				Else
					m_anim.IsUsingQuicktime = False
				End If
			End If
		End If
		
		
		' Rereads m_anim so the tab reflects the new file and playback choice before the size and
		' preview are refreshed.
		FillAnimationTab()
		If FirstTime Then
			UpdateSizeTabGeneral()
		End If
		UpdatePreview()
	End Sub
	
	
	Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
		Dim VideoFile As String
		Dim FirstTime As Boolean
		
		If txtFilename.Text = "" Then
			FirstTime = True
		End If
		
		' GetAnimFile returns "" on cancel. Choosing the same file again also exits, so neither
		' the size nor the preview is reset.
		VideoFile = OpenFile.GetAnimFile(Me, txtFilename.Text, True)
		
		If VideoFile = "" Then
			Exit Sub
		End If
		
		If VideoFile = txtFilename.Text Then
			Exit Sub
		End If
		
		' Only m_anim is updated here. In video mode FillAnimationTab then writes m_anim.Filename
		' back into txtFilename.
		m_anim.Filename = VideoFile
		
		If LabelTechnologie.Visible Then
			Dim Extension As String
			Dim ExtPos As Integer
			
			
			ExtPos = InStrRev(m_anim.Filename, ".")
			Extension = Mid(m_anim.Filename, ExtPos + 1, Len(m_anim.Filename) - ExtPos)
			If Not Extension Is Nothing Then
				Extension = UCase(Extension)
				If Extension = "MOV" Or Extension = "FLC" Then
					m_anim.IsUsingQuicktime = True
				Else
					m_anim.IsUsingQuicktime = False
				End If
			End If
		End If
		
		
		FillAnimationTab()
		If FirstTime Then
			UpdateSizeTabGeneral()
		End If
		UpdatePreview()
	End Sub
	
	'Selection Radio Video/Image-Serie
	Private Sub radAnimationVideo_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAnimationVideo.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		' Switching modes fires both radio handlers, one for the button being unchecked and one
		' for the button being checked. Only the checked one changes IsIAnim, but both refresh the
		' preview.
		If radAnimationVideo.Checked Then
			
			m_anim.IsIAnim = False
			
			panAnimationVideo.Visible = True
			panAnimSeries.Visible = False
			
			txtImagesRate.Enabled = False
			LabelRate.Enabled = False
			
			chkControlBar.Visible = True
		End If
		UpdatePreview()
	End Sub
	
	Private Sub radAnimSeries_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radAnimSeries.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		If radAnimSeries.Checked Then
			
			m_anim.IsIAnim = True
			
			panAnimationVideo.Visible = False
			panAnimSeries.Visible = True
			
			txtImagesRate.Enabled = True
			LabelRate.Enabled = True
			
			chkControlBar.Visible = False
		End If
		UpdatePreview()
	End Sub
	
	
	Private Sub chkControlBar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkControlBar.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		m_anim.ControlBar = chkControlBar.Checked
	End Sub
	
	Private Sub chkAutoStart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAutoStart.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		m_anim.AutoStart = chkAutoStart.Checked
	End Sub
	
	Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		m_anim.Loop = chkLoop.Checked
		txtNLoop.Enabled = chkLoop.Checked
		lblNloops1.Enabled = chkLoop.Checked
		lblNloops2.Enabled = chkLoop.Checked
	End Sub
	
	Private Sub txtImagesRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtImagesRate.Validating
		If Not m_blnInitDone Then Exit Sub
		' Text that CDbl cannot parse jumps to ErrHandler.
		On Error GoTo ErrHandler
		Dim n As Double
		
		n = CDbl(txtImagesRate.Text)
		
		' Converts seconds per image back to a rate: 0.5 stores 2 frames per second. A zero entry
		' stores 1.
		If n = 0 Then
			m_anim.FramesBySec = 1
		Else
			m_anim.FramesBySec = 1 / n
		End If
		
		Exit Sub
		
ErrHandler: 
		Dim response As Integer
		' OK sets e.Cancel, which keeps focus in the box so the user can correct it. Cancel undoes
		' the last edit instead.
		response = MsgBox(ResMan.GetString("RES_ANIM_BAD_IMG_PER_SEC"), MsgBoxStyle.OKCancel, ResMan.GetString("RES_ERROR"))
		If response = MsgBoxResult.Cancel Then ' User chose Cancel.
			txtImagesRate.Undo()
		Else
			e.Cancel = True
		End If
		Exit Sub
		
	End Sub
	
	'Check or uncheck the preview
	Private Sub chkPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPreview.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		If chkPreview.Checked Then
			' The preview window is created inside panPreview. The extra parentheses pass the
			' handle by value.
			m_anim.CreatePreviewWindow((panPreview.Handle))
		Else
			m_anim.DestroyPreviewWindow()
		End If
		UpdatePreview()
	End Sub
	
	Private Sub butPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butPlay.Click
		' Play and Stop toggle each other, which keeps butStop.Enabled true exactly while playing.
		m_anim.PlayAnim()
		butPlay.Enabled = False
		butStop.Enabled = True
	End Sub
	
	Private Sub butStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butStop.Click
		m_anim.StopAnim()
		butPlay.Enabled = True
		butStop.Enabled = False
	End Sub
	
	''' <summary>
	''' Public so playback end can be reported from outside. It resets the buttons the same way
	''' UpdatePreview does, but without reloading files or repainting.
	''' </summary>
	Public Sub OnVideoTerminate()
		m_anim.StopAnim() ' Stop Anim if still playing
		
		butPlay.Enabled = chkPreview.Checked
		butStop.Enabled = False
	End Sub
	
	Private Sub CheckImageButtonStates()
		
		' SelectedIndex -1 means no selection, and then all three buttons are disabled. The first
		' item cannot move up and the last cannot move down, so a single selected item disables
		' both move buttons.
		If lbImages.SelectedIndex = -1 Then
			butDelImage.Enabled = False
		Else
			butDelImage.Enabled = True
		End If
		
		If lbImages.SelectedIndex = 0 Or lbImages.SelectedIndex = -1 Then
			butMoveUp.Enabled = False
		Else
			butMoveUp.Enabled = True
		End If
		
		If lbImages.SelectedIndex = lbImages.Items.Count - 1 Or lbImages.SelectedIndex = -1 Then
			butMoveDown.Enabled = False
		Else
			butMoveDown.Enabled = True
		End If
		
	End Sub
	
	Private Sub lbImages_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbImages.SelectedIndexChanged
		CheckImageButtonStates()
	End Sub
	
	Private Sub butAddImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAddImage.Click
		' The empty-list test must run before adding, because it decides whether the default size
		' is applied.
		Dim FirstTime As Boolean = (lbImages.Items.Count = 0)
		Dim filename() As String = OpenFile.GetImageFiles(Me, "", True, True)
		' GetImageFiles returns Nothing on cancel.
		If filename Is Nothing Then Exit Sub
		' As in UCAnimationsEditor: read from last to first, and the last item added is selected.
		Dim i As Integer
		For i = UBound(filename) To 0 Step -1
			lbImages.Items.Add(New Node(filename(i)))
		Next i
		lbImages.SelectedIndex = lbImages.Items.Count - 1
		ImagesToAnim()
		If FirstTime Then
			UpdateSizeTabGeneral()
		End If
	End Sub
	
	Private Sub butDelImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelImage.Click
		Dim index As Integer = lbImages.SelectedIndex
		If index < 0 Then Exit Sub
		lbImages.Items.RemoveAt(index)
		' The item that followed the removed one takes its index and stays selected. If the last
		' item was removed, the selection steps back: removing index 2 of 3 selects 1. An emptied
		' list is left with no selection.
		If index < lbImages.Items.Count Then
			lbImages.SelectedIndex = index
		ElseIf lbImages.Items.Count > 0 Then
			lbImages.SelectedIndex = index - 1
		End If
		ImagesToAnim()
	End Sub
	
	Private Sub butMoveUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMoveUp.Click
		MoveImage(-1)
	End Sub
	
	Private Sub butMoveDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butMoveDown.Click
		MoveImage(1)
	End Sub
	
	Private Sub MoveImage(ByVal offset As Integer)
		Dim index As Integer = lbImages.SelectedIndex
		' An offset of -1 moves the item up and +1 moves it down. A move past either end is
		' ignored.
		If index < 0 Or index + offset < 0 Or index + offset >= lbImages.Items.Count Then Exit Sub
		Dim MyNode As Object = lbImages.Items(index)
		' After the removal the list is one shorter, so inserting at index + offset places it
		' correctly. Moving index 1 down inserts it at 2, after the item that was at 2.
		lbImages.Items.RemoveAt(index)
		lbImages.Items.Insert(index + offset, MyNode)
		lbImages.SelectedIndex = index + offset
		ImagesToAnim()
	End Sub
	
	' The list as shown is the animation's image series.
	Private Sub ImagesToAnim()
		' An empty list gives files(-1), a zero-length array, so clearing the list clears the
		' series. Full paths are stored in display order.
		Dim files(lbImages.Items.Count - 1) As String
		Dim n As Integer
		For n = 0 To lbImages.Items.Count - 1
			files(n) = CType(lbImages.Items(n), Node).LongName
		Next n
		m_anim.ListAnimFilenames = files
		CheckImageButtonStates()
		ShowInfoTimeAndSize()
		UpdatePreview()
	End Sub
	
	Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
		MyBase.OnActivated(e)
		' Activated fires every time the form regains focus, and this check makes the filling
		' happen only once.
		If m_blnInitDone Then Exit Sub
		
		' The designer title is kept so SetTitle can append the object name to it each time.
		m_title = Me.Text
		SetTitle()
		
		m_anim.GetKernel(m_kernel)
		' OpenFile's file dialogs share the same kernel.
		OpenFile.m_kernel = m_kernel
		
		FillGeneralTab()
		FillActionTab()
		' Before FillBranchTab, which enables the loop count from chkLoop.
		FillAnimationTab()
		FillBranchTab()
		
		' The preview window exists while chkPreview is checked.
		If chkPreview.Checked Then
			m_anim.CreatePreviewWindow((panPreview.Handle))
		End If
		
		' From here on the change handlers write back to m_anim.
		m_blnInitDone = True
		UpdatePreview()
	End Sub
	
	Private Sub FormAnim_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		' Stops the general tab from calling SetTitle after this form closes.
		RemoveHandler LmTabGeneral1.ObjectNameChanged, AddressOf SetTitle
	End Sub
	
	Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
		If (Not m_blnInitDone) Then Exit Sub
		' The action tab is activated each time it is selected.
		If TabControl1.TabPages.Item(TabControl1.SelectedIndex) Is TabAction Then
			LmTabAction.ActivateForm()
		End If
	End Sub
	
	Private Sub txtFilename_TextChanged() Handles txtFilename.TextChanged
		' Also fires when FillAnimationTab writes the filename. ShowInfoTimeAndSize returns if
		' m_anim is not yet assigned.
		ShowInfoTimeAndSize()
	End Sub
	
	Private Sub ShowInfoTimeAndSize()
		Dim nDownloadTime As Integer
		Dim sizeUncompressedMem As Integer
		Dim sizeCompressedWeb As Integer
		
		If m_anim Is Nothing Then Exit Sub
		
		' All three values are filled by reference: the download time is in seconds and the sizes
		' are in bytes.
		m_anim.GetTimeAndSizeInfo(sizeUncompressedMem, sizeCompressedWeb, nDownloadTime)
		
		lblDownloadTime.Text = CStr(nDownloadTime) & " " & ResMan.GetString("RES_ANIM_SEC")
		' A partial kilobyte is rounded up. For example, 1100 bytes gives 1.07 and shows as 2 KB.
		lblSizeWithCompression.Text = CStr(CInt(Math.Ceiling(sizeCompressedWeb / 1024))) & _
									  " " & ResMan.GetString("KB_string")
		' Uses the same round-up to whole kilobytes as the compressed size.
		lblSize.Text = CStr(CInt(Math.Ceiling(sizeUncompressedMem / 1024))) & _
					   " " & ResMan.GetString("KB_string")
		lblSizeWithCompression.Text = CStr(CInt(Math.Ceiling(sizeCompressedWeb / 1024))) & _
									  " " & ResMan.GetString("KB_string")
	End Sub
	
	Private Sub RadioMicrosoft_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioMicrosoft.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		' Both radio handlers read RadioQuickTime.Checked, so whichever fires stores the same
		' value.
		m_anim.IsUsingQuicktime = RadioQuickTime.Checked
		UpdatePreview()
	End Sub
	
	Private Sub RadioQuickTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioQuickTime.CheckedChanged
		If Not m_blnInitDone Then Exit Sub
		m_anim.IsUsingQuicktime = RadioQuickTime.Checked
		UpdatePreview()
	End Sub
	
	Private Sub SetTitle()
		' For example, a title "Animation" and an object named "Ani1" give "Animation (Ani1)".
		Me.Text = m_title & " (" & m_anim.ObjectName & ")"
	End Sub
	
	Private Sub txtNLoop_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtNLoop.Validating
		On Error GoTo ErrHandler
		' Accepts 1 to 10000. Out-of-range and non-numeric text both reach the same message, where
		' OK keeps focus and Cancel undoes.
		If (CInt(txtNLoop.Text) < 1) Or (CInt(txtNLoop.Text) > 10000) Then GoTo ErrHandler
		m_anim.NLoop = CInt(txtNLoop.Text)
		Exit Sub
		
ErrHandler: 
		Dim response As Integer
		response = MsgBox(ResMan.GetString("RES_ANIM_BAD_NB_LOOPS"), MsgBoxStyle.OKCancel Or MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
		If response = MsgBoxResult.Cancel Then ' User chose Cancel.
			txtNLoop.Undo()
		Else
			e.Cancel = True
		End If
		Exit Sub
	End Sub
	
	Private Sub lbImages_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbImages.MouseMove
		Dim idx As Object
		Dim laNode As Node
		
		' IndexFromPoint returns -1 when the pointer is not over an item, and then the tool tip is
		' cleared. Otherwise it shows the full path hidden by the short list text.
		idx = lbImages.IndexFromPoint(e.X, e.Y)

		If idx < 0 Then
			ToolTipManager.SetToolTip(lbImages, "")
		Else
			laNode = CType(lbImages.Items(idx), Node)
			ToolTipManager.SetToolTip(lbImages, laNode.LongName)
		End If
		
	End Sub
	
	Private Sub HelpDlg()
		Dim selTab As TabPage
		' Help is routed by tab, and the link tab uses the click-branch help. Any other tab, such
		' as the animation tab, calls the kernel's help with 27.
		selTab = TabControl1.TabPages.Item(TabControl1.SelectedIndex)
		If selTab Is TabGeneral Then
			LmTabGeneral1.Help()
		ElseIf selTab Is TabAction Then 
			LmTabAction.Help()
		ElseIf selTab Is TabLink Then 
			LmTabBranchClick.Help()
		Else
			m_kernel.Help(27)
		End If
	End Sub
	
	Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
		HelpDlg()
	End Sub
	
	Private Sub FormAnim_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
		HelpDlg()
		' Handled stops further processing of the help request.
		hlpevent.Handled = True
	End Sub
	
	' Mono validates every box of the form when it closes, Windows only the one being left: do as Windows.
	Public Overrides Function ValidateChildren() As Boolean
		Return Validate()
	End Function

	Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
		' Escape closes with Cancel without committing the action tab. Enter commits through
		' ButOk_Click and closes with OK. Returning True marks the key as consumed.
		If keyData = System.Windows.Forms.Keys.Escape Then
			DialogResult = System.Windows.Forms.DialogResult.Cancel
			Me.Close()
			Return True
		End If
		If keyData = System.Windows.Forms.Keys.Enter Then
			DialogResult = System.Windows.Forms.DialogResult.OK
			ButOk_Click(Nothing, Nothing)
			Me.Close()
			Return True
		End If
		Return MyBase.ProcessDialogKey(keyData)
	End Function
End Class

''' <summary>
''' List item for the image series. The list box displays ToString, the file name alone, while
''' LongName keeps the full path that ImagesToAnim and the tool tip use.
''' </summary>
Public Class Node
	Public ShortName As String
	Public LongName As String
	Public Sub New(ByVal filename As String)
		Dim splitname() As String
		Dim i As Object
		
		' Splits on backslashes and keeps the last segment: "C:\img\a.png" gives "a.png", and a
		' name with no backslash stays whole.
		splitname = Split(filename, "\", -1, CompareMethod.Text)
		i = splitname(UBound(splitname))
		ShortName = CStr(i)
		LongName = filename
	End Sub
	Public Overrides Function ToString() As String
		Return ShortName
	End Function
End Class
