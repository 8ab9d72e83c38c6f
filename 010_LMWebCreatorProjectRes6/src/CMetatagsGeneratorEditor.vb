Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design

Imports MellaRex

''' <class>
''' <name>CMetatagsGeneratorEditor</name>
''' <description>It help the user to generate the metatags property with the FormMetaGenerator class.</description>
''' <see>FormMetaGenerator Class</see>
''' </class>
Public Class CMetatagsGeneratorEditor : Inherits UITypeEditor

    ''' <method>
    ''' <name>GetEditStyle</name>
    ''' <description>Defines the UITypeEditorEditStyle at UITypeEditorEditStyle.Modal</description>
    ''' </method>
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    ''' <method>
    ''' <name>EditValue</name>
    ''' <description>It shows the FormMetaGenerator and sends the new Metatags property to the xml file.</description>
    ''' <see>FormMetaGenerator Class</see>
    ''' </method>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        ' DirectCast throws when the grid holds a different type or several objects.
        Dim obj As NETComClass = DirectCast(context.Instance, NETComClass)

        Dim formGenerator As FormMetaGenerator = New FormMetaGenerator
        formGenerator.m_kernel = obj.m_kernel
        ' Shown modally with the property grid as owner.
        formGenerator.ShowDialog(obj.m_propertygrid)
        ' Only an OK press changes anything. The generated text replaces the whole Metatags
        ' value rather than adding to it.
        If formGenerator.blnOkPressed Then
            obj.Metatags = formGenerator.generatedtexte
        End If
        ' The update happened through obj.Metatags, so the original value is returned.
        Return value
    End Function

End Class
