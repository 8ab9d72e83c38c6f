Option Strict Off
Option Explicit On 

Imports System.Windows.Forms
Imports LMUtilRes6
Imports MellaRex
Imports LMHypKernelWrp6

Imports LMHypFormFieldWRP6
Imports System.ComponentModel
Imports System.Drawing.Design

Imports System.Runtime.InteropServices

''' <summary>
''' Offers the form element names of the selected field's owner form as a fixed drop-down.
''' </summary>
Public Class OwnerFormChoice
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Exclusive, so only names from the list are accepted.
    ''' </summary>
    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ' This method returns the values for the dropdown list.
    ' The values need to be placed in a collection of some type.
    ' I am using StandardValuesCollection because it is easy to
    ' create from an array of values.
    Public Overloads Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim ff As CLMFormField
        Dim tabElem() As String
        Dim tmpNETComClass As NETComClass
        ' With a multi-selection the grid passes an array of instances, and only the first element
        ' supplies the list, so all selected fields get the first one's choices.
        If TypeOf context.Instance Is System.Array Then
            Dim obj As System.Array = CType(context.Instance, System.Array)
            tmpNETComClass = CType(obj(0), NETComClass)
        Else
            tmpNETComClass = CType(context.Instance, NETComClass)
        End If
        ff = CType(tmpNETComClass.m_object, CLMFormField)
        ff.GetFormElemList(tabElem)
        Return New StandardValuesCollection(tabElem)
    End Function

End Class

''' <summary>
''' Suggests the form's variable names but lets the user type any name.
''' </summary>
Public Class VariableChoice
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Not exclusive, so a variable name not in the list can still be typed.
    ''' </summary>
    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return False
    End Function

    Public Overloads Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim ff As CLMFormField
        Dim tmpNETComClass As NETComClass
        Dim tabVar() As String
        If TypeOf context.Instance Is System.Array Then
            Dim obj As System.Array = CType(context.Instance, System.Array)
            tmpNETComClass = CType(obj(0), NETComClass)
        Else
            tmpNETComClass = CType(context.Instance, NETComClass)
        End If
        ff = CType(tmpNETComClass.m_object, CLMFormField)
        ff.GetFormVariableList(tabVar)
        Return New StandardValuesCollection(tabVar)
    End Function

End Class

Public Class TypeChoice
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ' This method returns the values for the dropdown list.
    ' The values need to be placed in a collection of some type.
    ' I am using StandardValuesCollection because it is easy to
    ' create from an array of values.
    Public Overloads Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim tmpNETComClass As NETComClass
        If TypeOf context.Instance Is System.Array Then
            Dim obj As System.Array = CType(context.Instance, System.Array)
            tmpNETComClass = CType(obj(0), NETComClass)
        Else
            tmpNETComClass = CType(context.Instance, NETComClass)
        End If
        ' The type list comes from the wrapper's m_TypeChoice, not from the form field.
        Return New StandardValuesCollection(tmpNETComClass.m_TypeChoice)
    End Function

End Class

Public Class ActionChoice
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ' This method returns the values for the dropdown list.
    ' The values need to be placed in a collection of some type.
    ' I am using StandardValuesCollection because it is easy to
    ' create from an array of values.
    Public Overloads Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim tmpNETComClass As NETComClass
        If TypeOf context.Instance Is System.Array Then
            Dim obj As System.Array = CType(context.Instance, System.Array)
            tmpNETComClass = CType(obj(0), NETComClass)
        Else
            tmpNETComClass = CType(context.Instance, NETComClass)
        End If
        Return New StandardValuesCollection(tmpNETComClass.m_ActionChoice)
    End Function

End Class

Public Class TextTypeChoice
    Inherits StringConverter

    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ' This method returns the values for the dropdown list.
    ' The values need to be placed in a collection of some type.
    ' I am using StandardValuesCollection because it is easy to
    ' create from an array of values.
    Public Overloads Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim tmpNETComClass As NETComClass
        If TypeOf context.Instance Is System.Array Then
            Dim obj As System.Array = CType(context.Instance, System.Array)
            tmpNETComClass = CType(obj(0), NETComClass)
        Else
            tmpNETComClass = CType(context.Instance, NETComClass)
        End If
        Return New StandardValuesCollection(tmpNETComClass.m_TextTypeChoice)
    End Function

End Class

Public Class ItemsNoEditableConverter
    Inherits StringConverter

    ''' <summary>
    ''' No standard values are offered, so no drop-down list appears for the items property.
    ''' </summary>
    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return False
    End Function

    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

End Class

''' <summary>
''' Drop-down editor for a list field's items, storing value, label and checked state per item.
''' </summary>
Public Class CItemsEditor
    Inherits UITypeEditor

    ' Indicates whether the UITypeEditor provides a form-based (modal dialog) 
    ' drop-down resizable interface or not.

    Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        ' When several objects are selected, no edit button is shown, because EditValue casts
        ' context.Instance to a single NETComClass and would fail on an array.
        If TypeOf context.Instance Is System.Array Then
            Return UITypeEditorEditStyle.None
        Else
            Return UITypeEditorEditStyle.DropDown
        End If
    End Function

    ' Displays the UI for value selection.
    Public Overloads Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim elem As Object
        Dim marker() As String
        Dim value2, label(), tmp As String
        Dim check() As Integer
        Dim ff As CLMFormField
        Dim i As Object
        Dim ctl As NETComClass
        Dim winFormEditorService As System.Windows.Forms.Design.IWindowsFormsEditorService
        Dim m_fpf As UCFFItems
        Dim pos As PositionDlgInPropertygrid
        ' This assumes a single selection, which GetEditStyle enforces.
        ctl = CType(context.Instance, NETComClass)
        ff = ctl.m_ff
        ff.GetListValue(marker, label, check)

        'On va chercher le GUI associé au service.
        winFormEditorService = CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)
        m_fpf = New UCFFItems
        m_fpf.Init(winFormEditorService, ctl.m_kernel, marker, label, check)
        ' This is set after Init, from the field's current multi-select setting.
        m_fpf.m_allowmultiselect = ff.AllowMultiSelect
        pos = New PositionDlgInPropertygrid
        pos.Position(ctl.m_propertygrid, m_fpf)
        ' When the dialog is cancelled, the field is left untouched and no undo entry is made.
        winFormEditorService.ShowDialog(m_fpf)
        If m_fpf.DialogResult = DialogResult.OK Then
            ' The undo snapshot must be taken before SetListValue so it holds the old items, and
            ' it is closed by UndoPropertyMarkEnd once the new list is stored.
            ctl.m_kernel.PushUndoModifyObject(ff)
            ' The three arrays are rebuilt to the dialog's item count and stay parallel by index;
            ' with zero items, 0 To -1 gives empty arrays and clears the list.
            ReDim marker(0 To m_fpf.CheckedListBoxCombo.Items.Count - 1)
            ReDim label(0 To m_fpf.CheckedListBoxCombo.Items.Count - 1)
            ReDim check(0 To m_fpf.CheckedListBoxCombo.Items.Count - 1)
            For i = 0 To m_fpf.CheckedListBoxCombo.Items.Count - 1
                elem = m_fpf.CheckedListBoxCombo.Items.Item(i)
                m_fpf.GetValueAndAssValueFormString(elem, tmp, value2)
                marker(i) = tmp
                label(i) = value2
                'gestion du check
                If (m_fpf.CheckedListBoxCombo.GetItemCheckState(i) = CheckState.Checked) Then
                    check(i) = 1
                Else
                    check(i) = 0
                End If
            Next i
            ff.SetListValue(marker, label, check)
            ctl.m_kernel.UndoPropertyMarkEnd()
            ' Notifications come only after the new list is stored, so listeners see the final
            ' items.
            ctl.m_kernel.ForceEventObjectModified()
            ctl.m_kernel.ReflectPropertyChange(ff.ObjectName)
        End If
        m_fpf.Dispose()
        ' The items are written straight to the form field, so the incoming value is returned
        ' unchanged and the grid sees no value change of its own.
        Return value
    End Function

End Class
