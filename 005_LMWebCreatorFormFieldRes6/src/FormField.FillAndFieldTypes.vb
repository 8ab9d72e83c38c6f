' Edits one HTML form field in a dialog: the field's type (text, list, combo, check, radio, hidden
' or button) and the type's options, plus a shared set of validation flags. On first activation
' the dialog loads m_formfield into the General tab and the field tab. Its type radios switch
' panels and set m_fieldtype. OK resets m_formfield's type-specific properties, then writes back
' only the properties of the type held in m_fieldtype. List and combo items are shown as "text
' [value]" when loaded. OK splits them back into parallel arrays.
Imports System.Resources
Imports LMHypKernelWrp6
Imports LMHypFormFieldWRP6

Partial Public Class FormField
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Splits a list item shown as "text  [value]" back into its parts; the two spaces before "["
	''' are why the text ends at i - 3. Example: "Red  [r1]" has "[" at 6 and "]" at 9, giving value
	''' "Red" (3 chars) and associate "r1" (9 - 6 - 1 = 2 chars). Text not ending in "  [...]" comes
	''' back whole with an empty associate.
	''' </summary>
	Private Sub GetValueAndAssValueFormString(ByVal str As String,ByRef value As String,ByRef associate As String)
		Dim i As Object
		Dim j As Object
		
		value = str
		associate = ""
        
		' InStrRev finds the last "  [", so a text that itself contains "  [" earlier still splits
		' only at the final bracket pair.
		i = InStrRev(value,"  [")
		If i > 0 AndAlso value.EndsWith("]") Then
			i = i + 2
			j = Len(value)
			value = Mid(str,1,i - 3)
			associate = Mid(str,i + 1,j - i - 1)
		End If
		
	End Sub
	
	Private Sub ButOk_Click(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles ButOk.Click
		
		Dim strTemp As String
		Dim strTemp2 As String
		Dim val As Object
		Dim i As Object
		Dim aux() As String
		Dim aux2() As String
		Dim aux3() As Integer
        
		' These resets run before anything else because each type branch below writes only its own
		' properties. A field switched from password text to check type therefore ends with
		' Password False and Size -1 rather than keeping its old values.
		m_formfield.Size = - 1
		m_formfield.MaxLength = - 1
		m_formfield.Cols = - 1
		m_formfield.Rows = - 1
		
		m_formfield.WrapType = 1
		m_formfield.Checked = False
		m_formfield.Multilines = False
		m_formfield.Password = False
		m_formfield.Value = ""
		
		' The resets above are already applied to m_formfield when this exit is taken. The dialog
		' stays open because DialogResult is not set.
		If ComboBoxVariable.Text = "" Then
            MsgBox(ResMan.GetString("RES_GENERAL_EMPTY_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, ResMan.GetString("RES_ERROR"))
			Exit Sub
		End If
		
		m_formfield.Variable = ComboBoxVariable.Text
		m_formfield.OwnerForm = ComboBoxOwnerForm.Text
        
		m_formfield.Enabled = CheckBoxEnable.Checked
		m_formfield.Required = CheckBoxValidRequired.Checked
		m_formfield.MustDigit = CheckBoxValidDigit.Checked
		m_formfield.MustAlpha = CheckBoxValidAlpha.Checked
		m_formfield.MustMail = CheckBoxValidMail.Checked
        
		Select Case m_fieldtype
			Case 1 'TEXT
				m_formfield.Type = 1
                
				If RadioTextPassword.Checked Then
					m_formfield.Password = True
					m_formfield.Value = TextBoxInputText.Text
                    
					' An empty box is stored as -1, the "not set" value that FillFormFieldTab
					' tests with "> -1" when reloading. CInt of an empty string would throw rather
					' than give -1.
					If TextBoxSize.Text <> "" Then
						m_formfield.Size = CInt(TextBoxSize.Text)
					Else
						m_formfield.Size = - 1
					End If
                    
					If TextBoxMax.Text <> "" Then
						m_formfield.MaxLength = CInt(TextBoxMax.Text)
					Else
						m_formfield.MaxLength = - 1
					End If
                    
				ElseIf RadioTextMultiLines.Checked Then 
					m_formfield.Multilines = True
					m_formfield.Value = TextBoxInputMultiLinesText.Text
                    
					If TextBoxCols.Text <> "" Then
						m_formfield.Cols = CInt(TextBoxCols.Text)
					Else
						m_formfield.Cols = - 1
					End If
                    
					If TextBoxRows.Text <> "" Then
						m_formfield.Rows = CInt(TextBoxRows.Text)
					Else
						m_formfield.Rows = - 1
					End If
					
					' The combo's index 0..3 is stored as WrapType 1..4, which is the inverse of
					' the mapping in FillFormFieldTab. With no selection the index is -1, giving
					' 0.
					m_formfield.WrapType = (ComboTextWrap.SelectedIndex + 1)
                    
				Else
					m_formfield.Value = TextBoxInputText.Text
                    
					If TextBoxSize.Text <> "" Then
						m_formfield.Size = CInt(TextBoxSize.Text)
					Else
						m_formfield.Size = - 1
					End If
                    
					If TextBoxMax.Text <> "" Then
						m_formfield.MaxLength = CInt(TextBoxMax.Text)
					Else
						m_formfield.MaxLength = - 1
					End If
				End If
                
			Case 2 'LIST
				m_formfield.Type = 2
                
				m_formfield.AllowMultiSelect = CheckBoxListMultipleSelection.Checked
                
				If TextBoxListSize.Text <> "" Then
					m_formfield.Size = CInt(TextBoxListSize.Text)
				Else
					' Lists default to a size of 2, which matches the "2" that
					' RadioList_CheckedChanged and FillFormFieldTab put into an empty size box.
					m_formfield.Size = 2
				End If
                
				' The three arrays run parallel, one slot per item. With no items, ReDim to -1
				' gives empty arrays and the loop does not run.
				ReDim aux(CheckedListBoxListBox.Items.Count - 1)
				ReDim aux2(CheckedListBoxListBox.Items.Count - 1)
				ReDim aux3(CheckedListBoxListBox.Items.Count - 1)
                
				For i = 0 To CheckedListBoxListBox.Items.Count - 1
					val = CheckedListBoxListBox.Items.Item(CInt(i))
					' Example: a checked item "Red  [r1]" yields aux "Red", aux2 "r1" and aux3 1.
					' An unchecked "Blue" yields "Blue", "" and 0.
					GetValueAndAssValueFormString(val,strTemp2,strTemp)
					aux(CInt(i)) = strTemp2
					aux2(CInt(i)) = strTemp
                    
					If CheckedListBoxListBox.GetItemCheckState(CInt(i)) = System.Windows.Forms.CheckState.Checked Then
						aux3(CInt(i)) = 1
					Else
						aux3(CInt(i)) = 0
					End If
				Next i
                
				m_formfield.SetListValue(aux, aux2, aux3)
                
			Case 3 'COMBO
				m_formfield.Type = 3
                
				' Same item parsing as the list branch, but a combo stores no size or multi-select
				' setting.
				ReDim aux(CheckedListBoxCombo.Items.Count - 1)
				ReDim aux2(CheckedListBoxCombo.Items.Count - 1)
				ReDim aux3(CheckedListBoxCombo.Items.Count - 1)
				For i = 0 To CheckedListBoxCombo.Items.Count - 1
					val = CheckedListBoxCombo.Items.Item(CInt(i))
					GetValueAndAssValueFormString(val,strTemp2,strTemp)
					aux(CInt(i)) = strTemp2
					aux2(CInt(i)) = strTemp
                    
					If CheckedListBoxCombo.GetItemCheckState(CInt(i)) = System.Windows.Forms.CheckState.Checked Then
						aux3(CInt(i)) = 1
					Else
						aux3(CInt(i)) = 0
					End If
				Next i
				m_formfield.SetListValue(aux, aux2, aux3)
                
			Case 4 'CHECK
				m_formfield.Type = 4
                
				m_formfield.Value = TextBoxInputCheck.Text
                
				m_formfield.Checked = CheckBoxCheck.Checked
                
			Case 5 'RADIO
				m_formfield.Type = 5
				m_formfield.Value = TextBoxInputRadio.Text
                
				m_formfield.Checked = CheckBoxRadio.Checked
                
			Case 6 'HIDDEN
				m_formfield.Type = 6
				m_formfield.Value = TextBoxHidden.Text
                
			Case 7 'BUTTON
				m_formfield.Type = 7
                
				m_formfield.Value = TextBoxInputButton.Text
                
				' Button action 1 is chosen by the submit radio. Any other state stores 2, which
				' FillFormFieldTab shows as the reset radio.
				If RadioBoxSubmit.Checked Then
					m_formfield.ButtonAction = 1
				Else
					m_formfield.ButtonAction = 2
				End If
                
			' An m_fieldtype outside 1 to 7 leaves Type unchanged, but the common properties and
			' resets above are still written.
			Case Else
				
		End Select
		
		
		DialogResult = System.Windows.Forms.DialogResult.OK
		Me.Close()
	End Sub
	
	''' <summary>
	''' Activation can repeat whenever the window regains focus, so m_blnInitDone limits the filling
	''' to the first time. It is set only after all steps finish.
	''' </summary>
	Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
		
		If m_blnInitDone Then Exit Sub
		
		m_title = Me.Text
		
		SetTitle()
		
        ' m_kernel is fetched here because FillGeneralTab uses it next.
        m_formfield.GetKernel(m_kernel)
        
		FillGeneralTab()
		
		FillFormFieldTab()
		
        Me.BringToFront()

		m_blnInitDone = True

	End Sub
	
	Private Sub FillGeneralTab()
        Dim height As Integer, width As Integer
        Dim top As Long, left As Long
		
		' The field's default width and height are passed with left and top to the kernel's
		' GetDefaultPosition before the tab receives all four.
		m_formfield.GetDefaultWH(width, height)
		m_kernel.GetDefaultPosition(left, top, width, height)
		LmTabGeneral1.SetDefaultSizeAndPos(left, top, width, height)
		LmTabGeneral1.SetKernel(m_kernel)
		LmTabGeneral1.SetObjet(m_formfield,ResMan.GetString("RES_ABRVNAMEINPUT"))
		LmTabGeneral1.DisableSizeable()
	End Sub
	
	Private Sub FillFormFieldTab()
        Dim vetor() As String
        Dim val As Object
        Dim i As Object
        Dim listVetor() As String
        Dim value() As String
        Dim selected() As Integer
        Dim valueTotal As String
        Dim ret As Object
        Dim vars() As String
		
		' The combo is filled with the known variables, and its text is then set to the field's
		' own variable, which need not be one of them.
		m_formfield.GetFormVariableList(vars)
		
		For i = 0 To UBound(vars)
			ComboBoxVariable.Items.Add(vars(i))
		Next i
		
		ComboBoxVariable.Text = m_formfield.Variable
		
		m_formfield.GetFormElemList(vetor)
		
		For i = 0 To UBound(vetor)
			ComboBoxOwnerForm.Items.Add(vetor(i))
		Next i
		
		' With exactly one form it is selected outright. Otherwise FindStringExact looks for the
		' stored owner and returns -1 when none matches, which leaves the combo with no selection.
		If ComboBoxOwnerForm.Items.Count Then
			If ComboBoxOwnerForm.Items.Count = 1 Then
				ComboBoxOwnerForm.SelectedIndex = 0
			Else
				ret = ComboBoxOwnerForm.FindStringExact(m_formfield.OwnerForm)
				ComboBoxOwnerForm.SelectedIndex = ret
			End If
		End If
        
		CheckBoxEnable.Checked = m_formfield.Enabled
		' Type 0 marks a field not yet given a type. It becomes a text field with an empty name,
		' and the General tab is refreshed so it shows the cleared name.
		If m_formfield.Type = 0 Then
			m_formfield.Type = 1
			m_formfield.ObjectName = ""
			LmTabGeneral1.SetObjet(m_formfield, ResMan.GetString("RES_ABRVNAMEINPUT"))
		End If
		CheckBoxValidRequired.Checked = m_formfield.Required
		CheckBoxValidDigit.Checked = m_formfield.MustDigit
		CheckBoxValidAlpha.Checked = m_formfield.MustAlpha
		CheckBoxValidMail.Checked = m_formfield.MustMail
        
		Select Case m_formfield.Type
			Case 1 'TEXT
				' Checking the radio raises RadioText_CheckedChanged when its state changes, which
				' also shows the panel and sets m_fieldtype. The lines that follow set the same
				' values explicitly.
				RadioText.Checked = True
				PanelTextField.Visible = True
				PanelTextField.Enabled = True
				m_fieldtype = 1
				If m_formfield.Password Then 'SENHA
					TextBoxInputText.Text = m_formfield.Value
					RadioTextPassword.Checked = True
					
					' -1 means "not set", so the box is left empty instead of showing -1.
					If m_formfield.Size > - 1 Then
						TextBoxSize.Text = CStr(m_formfield.Size)
					End If
					If m_formfield.MaxLength > - 1 Then
						TextBoxMax.Text = CStr(m_formfield.MaxLength)
					End If
				ElseIf m_formfield.Multilines Then  'TEXT MULTI LINES
					TextBoxInputMultiLinesText.Text = m_formfield.Value
					RadioTextMultiLines.Checked = True
					If m_formfield.Cols > - 1 Then
						TextBoxCols.Text = CStr(m_formfield.Cols)
					End If
					If m_formfield.Rows > - 1 Then
						TextBoxRows.Text = CStr(m_formfield.Rows)
					End If
					' WrapType 1..4 selects combo index 0..3. Other values leave the combo's
					' selection as it is.
					If m_formfield.WrapType = 1 Then
						ComboTextWrap.SelectedIndex = 0
					ElseIf m_formfield.WrapType = 2 Then 
						ComboTextWrap.SelectedIndex = 1
					ElseIf m_formfield.WrapType = 3 Then 
						ComboTextWrap.SelectedIndex = 2
					ElseIf m_formfield.WrapType = 4 Then 
						ComboTextWrap.SelectedIndex = 3
					End If
				Else
					TextBoxInputText.Text = m_formfield.Value
					RadioText1Line.Checked = True
					
					If m_formfield.Size > - 1 Then
						TextBoxSize.Text = CStr(m_formfield.Size)
					End If
					If m_formfield.MaxLength > - 1 Then
						TextBoxMax.Text = CStr(m_formfield.MaxLength)
					End If
				End If
			Case 2 'LIST
				RadioList.Checked = True
				PanelListField.Visible = True
				PanelListField.Enabled = True
				m_fieldtype = 2
                
				CheckBoxListMultipleSelection.Checked = m_formfield.AllowMultiSelect
                
				If m_formfield.Size > - 1 Then
					TextBoxListSize.Text = CStr(m_formfield.Size)
				End If
				
				' A size of -1 or below shows "2", the default that ButOk_Click also uses for an
				' empty box.
				If m_formfield.Size < 0 Then
					TextBoxListSize.Text = "2"
				End If
				
				' Each item is rebuilt in the "text  [value]" form that
				' GetValueAndAssValueFormString splits on OK. Example: "Red" with value "r1" shows
				' "Red  [r1]", while an empty value shows just "Red". A nonzero selected entry
				' checks the item at the index returned by Add.
				m_formfield.GetListValue(listVetor, value, selected)
				For i = 0 To listVetor.Length - 1
					valueTotal = listVetor(CInt(i))
					If value(CInt(i)) <> "" Then
						valueTotal = valueTotal & "  [" & value(CInt(i)) & "]"
					End If
					val = CheckedListBoxListBox.Items.Add(valueTotal)
					If selected(CInt(i)) Then
						CheckedListBoxListBox.SetItemCheckState(CInt(val), System.Windows.Forms.CheckState.Checked)
					End If
				Next i
			Case 3 'COMBO
				RadioCombo.Checked = True
				PanelComboField.Visible = True
				PanelComboField.Enabled = True
				m_fieldtype = 3
				
				m_formfield.GetListValue(listVetor, value, selected)
				For i = 0 To listVetor.Length - 1
					valueTotal = listVetor(CInt(i))
					If value(CInt(i)) <> "" Then
						valueTotal = valueTotal & "  [" & value(CInt(i)) & "]"
					End If
					val = CheckedListBoxCombo.Items.Add(valueTotal)
					If selected(CInt(i)) Then
						CheckedListBoxCombo.SetItemCheckState(CInt(val), System.Windows.Forms.CheckState.Checked)
					End If
				Next i
			Case 4 'CHECK
				RadioCheck.Checked = True
				PanelCheckField.Visible = True
				PanelCheckField.Enabled = True
				m_fieldtype = 4
                
				TextBoxInputCheck.Text = m_formfield.Value
                
				CheckBoxCheck.Checked = m_formfield.Checked
                
			Case 5 'RADIO
				RadioRadio.Checked = True
				PanelRadioField.Visible = True
				PanelRadioField.Enabled = True
				m_fieldtype = 5
                
				TextBoxInputRadio.Text = m_formfield.Value
                
				CheckBoxRadio.Checked = m_formfield.Checked
                
			Case 6 'HIDDEN
				RadioHidden.Checked = True
				PanelHiddenField.Visible = True
				PanelHiddenField.Enabled = True
				m_fieldtype = 6
                
				TextBoxHidden.Text = m_formfield.Value
				
			Case 7 'BUTTON
				RadioButton.Checked = True
				PanelButtonField.Visible = True
				PanelButtonField.Enabled = True
				m_fieldtype = 7
                
				TextBoxInputButton.Text = m_formfield.Value
                
				' Only ButtonAction 1 selects submit. Every other value shows reset, and OK then
				' saves it as 2.
				If m_formfield.ButtonAction = 1 Then
					RadioBoxSubmit.Checked = True
				Else
					RadioBoxReset.Checked = True
				End If
		End Select
		
	End Sub
	
	Private Sub UnCeckAllFieldsPanel()
		RadioText.Checked = False
		RadioRadio.Checked = False
		RadioCheck.Checked = False
		RadioList.Checked = False
		RadioCombo.Checked = False
		RadioHidden.Checked = False
	End Sub
	
	''' <summary>
	''' Each type radio's handler calls this first, so at most the panel of the newly checked type
	''' stays visible.
	''' </summary>
	Private Sub HideAllFieldsPanel()
		PanelTextField.Visible = False
		PanelButtonField.Visible = False
		PanelRadioField.Visible = False
		PanelCheckField.Visible = False
		PanelListField.Visible = False
		PanelComboField.Visible = False
		PanelHiddenField.Visible = False
	End Sub
	
	''' <summary>
	''' The handler fires both for the radio losing its check and for the one gaining it. The losing
	''' radio only hides panels, and the gaining one shows its panel and sets m_fieldtype, which
	''' ButOk_Click reads.
	''' </summary>
	Private Sub RadioText_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioText.CheckedChanged
		HideAllFieldsPanel()
		If RadioText.Checked Then
			PanelTextField.Visible = True
			PanelTextField.Enabled = True
			m_fieldtype = 1
		End If
	End Sub
	
	Private Sub RadioRadio_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioRadio.CheckedChanged
		HideAllFieldsPanel()
		If RadioRadio.Checked Then
			PanelRadioField.Visible = True
			PanelRadioField.Enabled = True
			m_fieldtype = 5
		End If
	End Sub
	
	Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioButton.CheckedChanged
		HideAllFieldsPanel()
		If RadioButton.Checked Then
			PanelButtonField.Visible = True
			PanelButtonField.Enabled = True
			m_fieldtype = 7
		End If
	End Sub
	
	Private Sub RadioCheck_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioCheck.CheckedChanged
		HideAllFieldsPanel()
		If RadioCheck.Checked Then
			PanelCheckField.Visible = True
			PanelCheckField.Enabled = True
			m_fieldtype = 4
		End If
	End Sub
	
	Private Sub RadioList_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioList.CheckedChanged
		HideAllFieldsPanel()
		If RadioList.Checked Then
			PanelListField.Visible = True
			PanelListField.Enabled = True
			m_fieldtype = 2
			' An empty size box gets "2" so that the list's default size is visible before OK.
			If TextBoxListSize.Text = "" Then
				TextBoxListSize.Text = "2"
			End If
		End If
	End Sub
	
	Private Sub RadioCombo_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioCombo.CheckedChanged
		HideAllFieldsPanel()
		If RadioCombo.Checked Then
			PanelComboField.Visible = True
			PanelComboField.Enabled = True
			m_fieldtype = 3
		End If
	End Sub
	
	Private Sub RadioHidden_CheckedChanged(ByVal sender As System.Object,ByVal e As System.EventArgs) Handles RadioHidden.CheckedChanged
		HideAllFieldsPanel()
		If RadioHidden.Checked Then
			PanelHiddenField.Visible = True
			PanelHiddenField.Enabled = True
			m_fieldtype = 6
		End If
	End Sub
End Class
