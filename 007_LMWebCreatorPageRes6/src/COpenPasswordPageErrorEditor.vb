' Editor for a page's password error page. The modal button is offered only while the wrapped
' object's IsPassword is true. The button opens a FormPageChooser preset to the current PageError
' and, on OK, stores the chosen page name in PasswordPageError.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports MellaRex

Public Class COpenPasswordPageErrorEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As UITypeEditorEditStyle
        Dim objet As NETComClass = CType(context.Instance, NETComClass)

        If objet.m_object.IsPassword = False Then
            ' With None the grid shows no edit button for this property.
            Return UITypeEditorEditStyle.None
        Else
            Return UITypeEditorEditStyle.Modal
        End If
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim objet As NETComClass = CType(context.Instance, NETComClass)
        Dim FPC As New FormPageChooser(objet.m_kernel)
        FPC.PageName = objet.m_object.PageError
        FPC.ShowDialog()
        If (FPC.DialogResult = DialogResult.OK) Then
            objet.PasswordPageError = FPC.PageName
        End If
        ' The chooser is disposed whatever the result; the value returned is the unchanged
        ' original.
        FPC.Dispose()
        Return value
    End Function

End Class
