' Drop-down editor for the metatags text. It hosts a UCMetatagsEditor in the grid's editor
' service, seeded with the current value and the object's kernel, and on OK writes the result
' straight to the object's Metatags.
Imports System.Windows.Forms.Design

Public Class CMetatagsEditor

    Inherits System.Drawing.Design.UITypeEditor
	

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

        ' A multi-selection arrives as an array, so the value is returned unchanged and no editor
        ' opens.
        If TypeOf context.Instance Is Array Then
            ' Do not allow multiple objects
            Return value
        End If

        Dim Objet As NETComClass = CType(context.Instance, NETComClass)


        Dim org As String = CType(value, String)
        Dim editorService As IWindowsFormsEditorService
        editorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        Dim dlg As New MellaRex.UCMetatagsEditor

        dlg.EditText = org
        dlg.m_kernel = Objet.m_kernel
        dlg.m_service = editorService
        Dim PosDlg As New MellaRex.PositionDlgInPropertygrid
		' The control is placed relative to the property grid before the service shows it.
		PosDlg.Position(Objet.m_propertygrid, dlg)
        editorService.ShowDialog(dlg)

        If (dlg.DialogResult = DialogResult.OK) Then
            Objet.Metatags = dlg.EditText
        End If

        dlg.Dispose()
        dlg = Nothing


        ' The original value is returned, so the update relies on the direct Metatags assignment
        ' above.
        Return value

    End Function
End Class
