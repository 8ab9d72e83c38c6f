' Property-grid editors that recolour the masks of one button state, chosen by idxbut, across one
' or several selected buttons. GetEditStyle offers the modal editor only when every selected
' button has the same mask count for that state. EditValue reads the current mask colours and
' falls back to the subclass's defcolor1/defcolor2 when the selected buttons disagree. It then
' shows UCClolorChooser and, on OK, pushes an undo step, rebuilds the masks through SetMasks and
' regenerates each button. The three subclasses differ only in the state index and default colour
' names they supply.
Imports MellaRex

Imports LMHypButtonWrp6


Imports System
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.Drawing.Design

Public Class CChooseColorEditor
	Inherits UITypeEditor

	''' <summary>
	''' Index of the button state whose masks are edited. The base returns -1, and each subclass
	''' returns 0, 1 or 2, which is passed unchanged to every GetNMasks, GetMask, ClearMasks and
	''' AddMask call.
	''' </summary>
	Public Overridable ReadOnly Property idxbut() As Integer
		Get
			Return -1
		End Get
	End Property

	''' <summary>
	''' Colour name given to the dialog as the first colour when the selected buttons disagree. The
	''' base returns Nothing, so only a subclass supplies a real default.
	''' </summary>
	Public Overridable ReadOnly Property defcolor1() As String
		Get
			Return Nothing
		End Get
	End Property

	Public Overridable ReadOnly Property defcolor2() As String
		Get
			Return Nothing
		End Get
	End Property

	''' <summary>
	''' With a multi-selection, returns None (no editor offered) as soon as a button's mask count
	''' differs from the first one's. For example, counts 2,2,1 leave the loop at J=2, and 2 &lt; 3
	''' gives None. A one-element array skips the loop and leaves J at 1, which gives Modal; any
	''' non-array instance also gets Modal.
	''' </summary>
	Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
		Dim J As Object, nethyli As NETComClass, hyli As CLMButton
		Dim nethylis As Array
		Dim nmasks, nmasks2 As Integer
		Dim hyli2 As CLMButton

		'-- Cas d'un bouton
		'- On se positionne sur la première sélection
		If TypeOf context.Instance Is System.Array Then
			nethylis = CType(context.Instance, System.Array)
			nethyli = CType(nethylis(0), NETComClass)
			hyli = CType(nethyli.m_object, CLMButton)
			hyli.GetNMasks(idxbut, nmasks)
			For J = 1 To nethylis.Length - 1
				nethyli = CType(nethylis(J), NETComClass)
				hyli2 = CType(nethyli.m_object, CLMButton)
				hyli2.GetNMasks(idxbut, nmasks2)
				If nmasks2 <> nmasks Then
					Exit For
				End If
			Next
			If J < nethylis.Length Then
				Return System.Drawing.Design.UITypeEditorEditStyle.None
			Else
				Return System.Drawing.Design.UITypeEditorEditStyle.Modal
			End If
		End If
		'--Cas d'un label
		Return System.Drawing.Design.UITypeEditorEditStyle.Modal
	End Function

	''' <summary>
	''' Replaces the colours of the state's masks while keeping their filenames: it reads masks 0
	''' and 1, clears all masks, then re-adds them in the same order. Only the first two masks are
	''' re-added, so a state with three masks ends with two. With zero masks nothing changes, and
	''' newcolor2 is ignored when there is one mask.
	''' </summary>
	Private Sub SetMasks(ByVal button As CLMButton, ByVal newcolor1 As String, ByVal newcolor2 As String)
		Dim Filename, Color1 As String
		Dim Filename2, Color2 As String, nmasks As Integer
		Color1 = ""
		Color2 = ""
		button.GetNMasks(idxbut, nmasks)
		If nmasks = 1 Then
			button.GetMask(idxbut, 0, Filename, Color1)
			button.ClearMasks(idxbut)
			button.AddMask(idxbut, Filename, newcolor1)
		End If
		If nmasks >= 2 Then
			button.GetMask(idxbut, 0, Filename, Color1)
			button.GetMask(idxbut, 1, Filename2, Color2)
			button.ClearMasks(idxbut)
			button.AddMask(idxbut, Filename, newcolor1)
			'Paramétrage de la couleur2
			button.AddMask(idxbut, Filename2, newcolor2)
		End If
	End Sub

	''' <summary>
	''' Changes the colours in place on the selected buttons and returns value unchanged, so the
	''' grid's stored value does not carry the change.
	''' </summary>
	Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
		Dim Filename, Filename2, Color1, Color2 As String
		Dim nethyli As NETComClass, hyli As CLMButton
		Dim nethylis As Array, I As Object, pd As UCClolorChooser
		Dim PosDlg As PositionDlgInPropertygrid, nmasks As Integer
		Dim nethyli2 As NETComClass, hyli3 As CLMButton, nmasks2 As Integer

		Color1 = ""
		Color2 = ""
		'-- Determination de Filename, Color1, Color2
		If TypeOf context.Instance Is System.Array Then
			nethylis = CType(context.Instance, System.Array)
			nethyli = CType(nethylis(0), NETComClass)
			hyli = CType(nethyli.m_object, CLMButton)
			hyli.GetNMasks(idxbut, nmasks)
			If nmasks = 1 Then
				hyli.GetMask(idxbut, 0, Filename, Color1)
			End If
			If nmasks >= 2 Then
				hyli.GetMask(idxbut, 0, Filename, Color1)
				hyli.GetMask(idxbut, 1, Filename2, Color2)
			End If
			For I = 1 To nethylis.Length - 1
				nethyli = CType(nethylis(I), NETComClass)
				hyli3 = CType(nethyli.m_object, CLMButton)
				hyli3.GetNMasks(idxbut, nmasks2)
				If nmasks2 <> nmasks Then
					Exit For
				End If
				Dim color1_1, color2_1 As String
				color1_1 = ""
				color2_1 = ""
				If nmasks2 = 1 Then
					hyli3.GetMask(idxbut, 0, Filename, color1_1)
					If Color1 <> color1_1 Then
						Exit For
					End If
				End If
				If nmasks2 >= 2 Then
					hyli3.GetMask(idxbut, 0, Filename, color1_1)
					hyli3.GetMask(idxbut, 1, Filename2, color2_1)
					If Color1 <> color1_1 Then
						Exit For
					End If
					If Color2 <> color2_1 Then
						Exit For
					End If
				End If
			Next
			' On any difference the dialog opens with the state's default colours. Color2 is
			' replaced only when there are at least two masks.
			If I < nethylis.Length Then
				' Example: two buttons whose mask 0 is coloured differently open the dialog with
				' defcolor1. If the state has only one mask, Color2 stays the empty string.
				Color1 = defcolor1
				If nmasks >= 2 Then
					Color2 = defcolor2
				End If
			End If
		Else '--Cas d'un bouton
			' Single instance: the colours come straight from its masks, and with no masks both
			' stay empty strings.
			nethyli = CType(context.Instance, NETComClass)
			hyli3 = CType(nethyli.m_object, CLMButton)
			hyli3.GetNMasks(idxbut, nmasks2)
			If nmasks2 = 1 Then
				hyli3.GetMask(idxbut, 0, Filename, Color1)
			End If
			If nmasks2 >= 2 Then
				hyli3.GetMask(idxbut, 0, Filename, Color1)
				hyli3.GetMask(idxbut, 1, Filename2, Color2)
			End If
		End If

		'--Création de la dialogue
		Dim EditorService As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
		' Here nethyli is the single instance or, for an array, the last element the comparison
		' loop reached; its kernel and property grid host the dialog.
		pd = New UCClolorChooser(EditorService, nethyli.m_kernel, Color1, Color2)
		PosDlg = New PositionDlgInPropertygrid()
		PosDlg.Position(nethyli.m_propertygrid, pd)
		EditorService.ShowDialog(pd)
		' On OK, each button gets its own undo entry before SetMasks, then it is regenerated and
		' its property change is reflected through its kernel. On cancel, no button is touched.
		If pd.DialogResult = System.Windows.Forms.DialogResult.OK Then
			If TypeOf context.Instance Is System.Array Then
				nethylis = CType(context.Instance, System.Array)
				For I = 0 To nethylis.Length - 1
					nethyli = CType(nethylis(I), NETComClass)
					nethyli.m_kernel.PushUndoModifyObject(nethyli.m_object)
					hyli = CType(nethyli.m_object, CLMButton)
					SetMasks(hyli, pd.UcLibColorCombo1.Couleur, pd.UcLibColorCombo2.Couleur)
					hyli.ReGenerate()
					nethyli.m_kernel.ReflectPropertyChange(nethyli.Name)
				Next
			Else
				nethyli.m_kernel.PushUndoModifyObject(nethyli.m_object)
				nethyli2 = CType(nethyli, NETComClass)
				hyli = CType(nethyli2.m_object, CLMButton)
				SetMasks(hyli, pd.UcLibColorCombo1.Couleur, pd.UcLibColorCombo2.Couleur)
				hyli.ReGenerate()
				nethyli.m_kernel.ReflectPropertyChange(nethyli.Name)
			End If
			nethyli.m_kernel.UndoPropertyMarkEnd()
			nethyli.m_kernel.ForceEventObjectModified()
			nethyli.m_kernel.UndoPropertyMarkEnd()
			nethyli.m_kernel.ForceEventObjectModified()
		End If
		' The chooser is disposed whether or not OK was pressed.
		pd.Dispose()
		pd = Nothing
		Return value
	End Function
End Class

Public Class CChooseColorUnPressEditor
	Inherits CChooseColorEditor
	''' <summary>
	''' State 0, defaulting to GlobalColor1 and GlobalColor2 when the selection disagrees.
	''' </summary>
	Public Overrides ReadOnly Property idxbut() As Integer
		Get
			Return 0
		End Get
	End Property

	Public Overrides ReadOnly Property defcolor1() As String
		Get
			Return "GlobalColor1"
		End Get
	End Property
	Public Overrides ReadOnly Property defcolor2() As String
		Get
			Return "GlobalColor2"
		End Get
	End Property
End Class

Public Class CChooseColorPressEditor
	Inherits CChooseColorEditor
	''' <summary>
	''' State 1, defaulting to GlobalSelect for the first colour.
	''' </summary>
	Public Overrides ReadOnly Property idxbut() As Integer
		Get
			Return 1
		End Get
	End Property
	Public Overrides ReadOnly Property defcolor1() As String
		Get
			Return "GlobalSelect"
		End Get
	End Property
	Public Overrides ReadOnly Property defcolor2() As String
		Get
			Return "GlobalColor2"
		End Get
	End Property
End Class

Public Class CChooseColorOverEditor
	Inherits CChooseColorEditor
	''' <summary>
	''' State 2, defaulting to GlobalRollover for the first colour.
	''' </summary>
	Public Overrides ReadOnly Property idxbut() As Integer
		Get
			Return 2
		End Get
	End Property
	Public Overrides ReadOnly Property defcolor1() As String
		Get
			Return "GlobalRollover"
		End Get
	End Property
	Public Overrides ReadOnly Property defcolor2() As String
		Get
			Return "GlobalColor2"
		End Get
	End Property
End Class
