' Provides the property-grid editor for a menu item's event action. A single selected item gets a
' drop-down button, and a multi-selection gets none. EditValue reads the item's event names and
' descriptions, passes them with the menu and a name suffix to a UCEventAction dialog, places the
' dialog over the grid, and shows it through the editor service.
Imports LMHypKernelWrp6


Public Class CMenuItemEventActionEditor
    Inherits System.Drawing.Design.UITypeEditor

    ' As MenuItem is transfomed into a Net class we can no more nativly use Editor.
    ' In the other hand, with a NET class we had to implement a Type converter.


    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' A multi-selection arrives as an Array instance, and returning None hides the editor
        ' button for it.
        If TypeOf (context.Instance) Is Array Then
            Return Drawing.Design.UITypeEditorEditStyle.None
        Else
            Return Drawing.Design.UITypeEditorEditStyle.DropDown
        End If
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

        Dim suffixSObjectName As Object = ""
        Dim SEventsDescription() As String, SEventsName() As String
        Dim menu As LMHypMenuWRP6.CLMMenu
        Dim item As LMHypMenuWRP6.CLMMenuItem


        Dim svcEditorService As System.Windows.Forms.Design.IWindowsFormsEditorService
        svcEditorService = provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService))


        Dim [myclass] As NETComClassMenuItem
        [myclass] = CType(context.Instance, NETComClassMenuItem)

        item = [myclass].m_menuItem
        menu = [myclass].m_menu

        ' For example, a logical name of Item1 gives the suffix "_Item1", which is passed to Init
        ' below.
        suffixSObjectName = "_" & item.LogicalName

        item.GetEventsName(SEventsName)
        item.GetEventsDescription(SEventsDescription)

        Dim dlgAction As New MellaRex.UCEventAction

        dlgAction.Init(svcEditorService, menu, suffixSObjectName, SEventsName, SEventsDescription)

        Dim PosDlgInPropertygrid As New MellaRex.PositionDlgInPropertygrid

        PosDlgInPropertygrid.Position([myclass].m_propertygrid, dlgAction)

        svcEditorService.ShowDialog(dlgAction)

        ' Only OK saves, through SaveToObject rather than the return value, which goes back
        ' unchanged.
        If dlgAction.DialogResult = DialogResult.OK Then
            dlgAction.SaveToObject()
        End If
        dlgAction.Dispose()


        Return value

    End Function
End Class
