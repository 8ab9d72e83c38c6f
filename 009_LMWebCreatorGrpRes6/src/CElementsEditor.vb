' A property-grid editor that shows a UCGroup control as a modal dialog to edit a group's
' elements. It returns the edited elements only when the dialog closes with OK.
Imports System.Drawing.Design
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6
Imports MellaRex
Public Class CElementsEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        ' With several objects selected, the grid passes an array, so no edit button is offered
        ' and EditValue never receives one.
        If TypeOf context.Instance Is Array Then
            Return UITypeEditorEditStyle.None
        End If
        Return UITypeEditorEditStyle.DropDown
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

        Dim propertycontext As ClassBasePropertiesObject
        Dim grpnamesEQQ() As String

        Dim editorService As System.Windows.Forms.Design.IWindowsFormsEditorService = CType(provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService)), System.Windows.Forms.Design.IWindowsFormsEditorService)
        Dim ucgrp As New UCGroup

        ' CType throws if the selected object is not a ClassBasePropertiesObject, or, on the Init
        ' call, if its m_object is not a CLMGroup.
        propertycontext = CType(context.Instance, ClassBasePropertiesObject)
        propertycontext.m_object.GetListObjects(grpnamesEQQ)

        ucgrp.Init(editorService, propertycontext.m_kernel, CType(propertycontext.m_object, CLMGroup))

        Dim dlgPosition As New PositionDlgInPropertygrid

        ' Position relative to the property's row in the PropertyGrid control.
        dlgPosition.Position(propertycontext.m_propertygrid, ucgrp)

        editorService.ShowDialog(ucgrp)

        ' On any other result the incoming value is returned unchanged, so the property keeps its
        ' old elements.
        If ucgrp.DialogResult = DialogResult.OK Then
            value = ucgrp.Elements
        End If

        Return value
    End Function 'EditValue

End Class
