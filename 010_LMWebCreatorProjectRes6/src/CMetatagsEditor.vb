' Edits the project's Metatags text in a drop-down that the property grid shows, using
' UCMetatagsEditor. The new text is written through the NETComClass Metatags setter rather than
' returned, so the grid always gets back the value it passed in.
Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms

Imports System.Windows.Forms.Design
Imports MellaRex

''' <class>
''' <name>CMetatagsEditor</name>
''' <description>A UITypeEditor to change the MetaTags property with help of UCMetatagsEditor.</description>
''' <see>UCMetatagsEditor class</see>
''' </class>
Public Class CMetatagsEditor : Inherits UITypeEditor

    ''' <method>
    ''' <name>GetEditStyle</name>
    ''' <description>Set the editStyle at UITypeEditorEditStyle.DropDown for the Metatags editor.</description>
    ''' </method>
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
    End Function

    ''' <method>
    ''' <name>EditValue</name>
    ''' <description>Overriding the EditValue methode.</description>
    ''' <see>UCMetatagsEditor class</see>
    ''' </method>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        ' When several objects are selected, the instance is an array, so the edit is skipped and
        ' the value comes back unchanged.
        If TypeOf context.Instance Is Array Then Return value
        Dim obj As NETComClass = context.Instance
        Dim text As String
        Dim service As IWindowsFormsEditorService
        Dim dial As UCMetatagsEditor
        Dim placeform As PositionDlgInPropertygrid

        text = CType(value, String)
        service = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        dial = New UCMetatagsEditor
        dial.EditText = text
        dial.m_kernel = obj.m_kernel
        dial.m_service = service

        placeform = New PositionDlgInPropertygrid
        placeform.Position(obj.m_propertygrid, dial)

        service.ShowDialog(dial)
        ' Only an OK result writes the text back, and that setter pushes an undo step, sets the
        ' kernel's global metatags and saves the project.
        If dial.DialogResult = DialogResult.OK Then obj.Metatags = dial.EditText
        dial.Dispose()
        dial = Nothing
        Return value
    End Function
End Class
