Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms

Imports MellaRex

''' <class>
''' <name>COpenStartPageEditor</name>
''' <description>Define the property with the FormPageChooser form.</description>
''' <see>FormPageChooser class</see>
''' </class>
Public Class COpenStartPageEditor : Inherits UITypeEditor

    ''' <method>
    ''' <name>GetEditStyle</name>
    ''' <description>Defines the UITypeEditorEditStyle at UITypeEditorEditStyle.Modal</description>
    ''' </method>
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    ''' <method>
    ''' <name>EditValue</name>
    ''' <description>This overriding method, shows the FormtePageChooser and define with it the value of the PageName property</description>
    ''' <see>FormPageChooser class for more information</see>
    ''' <parameters>obj: As NETComClass, openPageChooser: FormPageChooser</parameters>
    ''' </method>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim obj As NETComClass = CType(context.Instance, NETComClass)
        Dim openPageChooser As FormPageChooser = New FormPageChooser(obj.m_kernel)
        ' The chooser starts from the stored name, not the relative path the grid shows.
        openPageChooser.PageName = obj.m_object.FirstPageFilename
        ' Shown without an owner window.
        openPageChooser.ShowDialog()
        If openPageChooser.DialogResult = DialogResult.OK Then
            ' Choosing the same page again adds no undo step, because the setter skips
            ' unchanged values.
            obj.FirstPageFilename = openPageChooser.PageName
        End If
        Return value
    End Function

End Class
