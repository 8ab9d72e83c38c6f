' Property-grid editors, converters and a property descriptor for menu items, each resolving
' `context.Instance` to a single `CMenuProps`, `NETComClassMenuItem` or `CLink`, or to an `Array`
' of them when several items are selected at once. The color, position and font editors only hand
' their base class a kernel, an owner form, grid or window handle, and a setter for one property.
' The file, link, tooltip and rollover editors open their own dialog and write the result into
' every selected object. Several `GetEditStyle` overrides turn on the modal editor only when a
' selected item has `IsMouseOver` and a normal look or style flag set, and return `None`
' otherwise. Each `EditValue` returns the incoming value unchanged, because the change is applied
' through object properties or the kernel script instead.
Imports LMWebCreatorMenuRes6.NETComClassMenuItem
Imports LMScriptParserPrj
Imports MellaRex
Imports LMHypKernelWrp6
Imports System.ComponentModel.Design
Imports System.Windows.Forms.Design
Imports System.ComponentModel
Imports LMUtilRes6.Util
Imports System.Drawing.Design
Imports LMHypMenuWRP6

''' <summary>
''' Color editor for a menu item's background; the overrides give `CColorEditor` the item's kernel,
''' the grid's parent form as owner, and a setter that stores the picked color string in `BGColor`.
''' </summary>
Public Class CMenuItemPropsBGColorEditor
    Inherits CColorEditor
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Dim props As CMenuProps


        ' With a multi-selection, one item that has both `IsMouseOver` and `UseNormalLook` true is
        ' enough to enable the modal editor for the whole selection.
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            For i As Integer = 0 To arr.Length - 1

                props = arr(i)
                If props.IsMouseOver And props.UseNormalLook Then
                    Return UITypeEditorEditStyle.Modal
                End If
            Next
        Else
            props = context.Instance

            If props.IsMouseOver And props.UseNormalLook Then
                Return UITypeEditorEditStyle.Modal
            End If
        End If

        ' Example: two selected items, both with `IsMouseOver` False, reach this line, so the grid
        ' shows no editor button for this property.
        Return UITypeEditorEditStyle.None

    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        Dim props As CMenuProps
        ' Late-bound conversion from `Object`; passing anything other than a `CMenuProps` fails
        ' with an invalid cast at run time.
        props = objet
        Return props.m_kernel
    End Function
    Public Overrides Function GetFormOwner(ByVal objet As Object) As Form
        Dim props As CMenuProps
        props = objet
        ' The owner form is the parent form of the property grid held by the menu item that owns
        ' these props.
        Return props.m_netclassmenuitem.m_propertygrid.ParentForm
    End Function
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim props As CMenuProps
        props = objet
        props.BGColor = str
    End Sub
End Class

''' <summary>
''' Same enabling rule and plumbing as the background editor, except that the chosen color string is
''' written to `FrameColor`.
''' </summary>
Public Class CMenuItemPropsFrameColorEditor
    Inherits CColorEditor
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Dim props As CMenuProps


        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            For i As Integer = 0 To arr.Length - 1

                props = arr(i)
                If props.IsMouseOver And props.UseNormalLook Then
                    Return UITypeEditorEditStyle.Modal
                End If
            Next
        Else
            props = context.Instance

            If props.IsMouseOver And props.UseNormalLook Then
                Return UITypeEditorEditStyle.Modal
            End If
        End If

        Return UITypeEditorEditStyle.None

    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        Dim props As CMenuProps
        props = objet
        Return props.m_kernel
    End Function
    Public Overrides Function GetFormOwner(ByVal objet As Object) As Form
        Dim props As CMenuProps
        props = objet
        Return props.m_netclassmenuitem.m_propertygrid.ParentForm
    End Function
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim props As CMenuProps
        props = objet
        props.FrameColor = str
    End Sub
End Class

''' <summary>
''' Wraps a base descriptor so that `Event_Action` can only be edited while exactly one object is
''' selected in the item's property grid.
''' </summary>
Public Class CMenuItemPropertyDescriptor
    Inherits GlobalizedPropertyDescriptor

    Private m_netcommenuitem As NETComClassMenuItem
    Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal netcommenuitem As NETComClassMenuItem)
        MyBase.New(basePropertyDescriptor)
        m_netcommenuitem = netcommenuitem
    End Sub
    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Select Case Me.basePropertyDescriptor.Name
                Case "Event_Action"
                    ' Example: with three items selected `Length` is 3, so `Event_Action` is shown
                    ' read-only; with zero selected it is read-only too; with exactly one, the
                    ' base descriptor decides.
                    If m_netcommenuitem.m_propertygrid.SelectedObjects.Length() = 1 Then
                        Return (MyBase.IsReadOnly)
                    Else
                        Return True
                    End If
            End Select
            ' Every property other than `Event_Action` keeps the base descriptor's read-only
            ' state.
            Return (MyBase.IsReadOnly)
        End Get
    End Property

End Class

''' <summary>
''' Position editor; unlike the color editors it hands the base class the property grid itself
''' rather than its form, and stores the result in `Position`.
''' </summary>
Public Class CMenuItemPositionLabelEditor
    Inherits CPositionEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        Dim props As CMenuProps
        props = objet
        Return props.m_kernel
    End Function
    Public Overrides Function GetPropertygrid(ByVal objet As Object) As PropertyGrid
        Dim props As CMenuProps
        props = objet
        Return props.m_netclassmenuitem.m_propertygrid
    End Function
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim props As CMenuProps
        props = objet
        props.Position = str
    End Sub
End Class
''' <summary>
''' Font editor whose enabling test uses `UseNormalStyle` instead of `UseNormalLook`; otherwise it
''' follows the same single-or-array rule.
''' </summary>
Public Class CMenuItemFontLabelEditor
    Inherits CFontEditor
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Dim props As CMenuProps
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            For i As Integer = 0 To arr.Length - 1

                props = arr(i)
                If props.IsMouseOver And props.UseNormalStyle Then
                    Return UITypeEditorEditStyle.Modal
                End If
            Next
        Else
            props = context.Instance

            If props.IsMouseOver And props.UseNormalStyle Then
                Return UITypeEditorEditStyle.Modal
            End If
        End If

        Return UITypeEditorEditStyle.None
    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        Dim props As CMenuProps
        props = objet
        Return props.m_kernel
    End Function
    ''' <summary>
    ''' The owner is given as the grid's native window handle rather than a `Form`.
    ''' </summary>
    Public Overrides Function GetHWNDOwner(ByVal objet As Object) As IntPtr
        Dim props As CMenuProps
        props = objet
        Return props.m_netclassmenuitem.m_propertygrid.Handle
    End Function
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)

        Dim props As CMenuProps
        props = objet
        props.Font = str
    End Sub
    ''' <summary>
    ''' Expects `GetTexteColor` to yield a comma-separated "r,g,b" string. For example, "255,0,128"
    ''' splits into three parts that convert to integers, giving an opaque `Color` (255, 0, 128).
    ''' </summary>
    Public Overrides Function GetColor(ByVal objet As Object) As Color
        Dim propcouleur As Object
        Dim s() As String
        Dim props As CMenuProps
        props = objet

        propcouleur = props.GetTexteColor

        s = Split(propcouleur, ",")
        ' Fewer than three parts would index past the array, and non-numeric parts fail
        ' conversion, so the string must hold three integers.
        Return Color.FromArgb(s(0), s(1), s(2))

    End Function
End Class
''' <summary>
''' Turns the style property into a drop-down list; because `Exclusive` is True, only the listed
''' values can be chosen and free text is refused.
''' </summary>
Public Class CMenuItemStyleChoice
    Inherits StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean

        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean

        Return True
    End Function

    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim props As CMenuProps
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            ' For a multi-selection, the choice list is taken from the first selected item's
            ' `m_StyleChoice` only.
            props = arr(0)
        Else
            props = context.Instance

        End If

        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(props.m_netclassmenuitem.m_StyleChoice)
    End Function
End Class
''' <summary>
''' File-picker editor for `ImageFilename`, enabled by the same `IsMouseOver`/`UseNormalLook` rule
''' as the color editors.
''' </summary>
Public Class CMenuItemOpenFileEditor
    Inherits UITypeEditor
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Dim props As CMenuProps


        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            For i As Integer = 0 To arr.Length - 1

                props = arr(i)
                If props.IsMouseOver And props.UseNormalLook Then
                    Return UITypeEditorEditStyle.Modal
                End If
            Next
        Else
            props = context.Instance

            If props.IsMouseOver And props.UseNormalLook Then
                Return UITypeEditorEditStyle.Modal
            End If
        End If

        Return UITypeEditorEditStyle.None

    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim stringfile As String
        Dim props As CMenuProps
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            ' The dialog is set up with the first selected item's kernel and property grid, even
            ' when several items are selected.
            props = arr(0)
        Else
            props = context.Instance
        End If
        Dim FileDialog As New ClassOpenFile()

        FileDialog.m_kernel = props.m_kernel
        stringfile = ""

        stringfile = FileDialog.GetImageFile(props.m_netclassmenuitem.m_propertygrid, "", True)

        ' An empty result leaves every `ImageFilename` unchanged; otherwise the same path is
        ' written to every selected item.
        If stringfile <> "" Then
            If TypeOf context.Instance Is Array Then
                Dim arr As Array = context.Instance
                For i As Integer = 0 To arr.Length - 1
                    props = arr(i)
                    props.ImageFilename = stringfile
                Next
            Else
                props.ImageFilename = stringfile
            End If
        End If
        ' The grid gets its old value back; the new file name reaches the items only through the
        ' `ImageFilename` setter above.
        Return value
    End Function
End Class
''' <summary>
''' Reports no standard values, so the grid offers no drop-down list for properties using this
''' converter.
''' </summary>
Public Class MenuItemNoEditableConverter
    Inherits StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean

        Return False
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean

        Return True
    End Function

End Class
''' <summary>
''' Link editor that always shows a modal button and edits the `CLMBranch` behind a `CLink`.
''' </summary>
Public Class CMenuItemLinkEditor
    Inherits UITypeEditor
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal

    End Function
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim formbranch As New FormBranch()
        Dim branch As CLMBranch
        Dim kernel As CLMKernel
        Dim linktmp As CLink
        ' Selected objects may be `CLink` instances or menu items; for a menu item, its `m_link`
        ' is used. With a single non-`CLink` instance, the edited value itself is treated as the
        ' link.
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            Dim net As NETComClassMenuItem
            If TypeOf arr(0) Is CLink Then
                linktmp = arr(0)
            Else
                net = arr(0)
                linktmp = net.m_link
            End If
        ElseIf TypeOf context.Instance Is CLink Then
            linktmp = context.Instance
        Else
            linktmp = value
        End If
        ' The dialog edits a fresh copy of the first link's branch, so cancelling leaves every
        ' original branch untouched.
        branch = New CLMBranchClass()
        linktmp.branch.CopyTo(branch)
        kernel = linktmp.Kernel
        formbranch.m_kernel = kernel
        formbranch.SetKernelBranch(kernel, branch)
        If formbranch.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' If the chosen target cannot open in a new window, `BrowserOpenInNewWindow` is forced
            ' to 0 before the branch is copied back.
            If linktmp.IsCanOpenInNewWindow(branch.LinkTo) = False Then
                branch.BrowserOpenInNewWindow = 0
            End If


            ' The single edited branch is copied into each selected link, so all selected items
            ' end up with identical link settings.
            If TypeOf context.Instance Is Array Then

                Dim arr As Array = context.Instance
                For i As Integer = 0 To arr.Length - 1
                    Dim net As NETComClassMenuItem
                    Dim branchtmp As CLMBranch
                    Dim link As CLink


                    If TypeOf arr(i) Is CLink Then
                        link = arr(i)
                        branchtmp = link.branch
                    Else
                        net = arr(i)
                        branchtmp = net.m_link.branch
                    End If

                    branch.CopyTo(branchtmp)

                Next
            Else
                If TypeOf context.Instance Is CLink Then
                    linktmp = context.Instance
                Else
                    linktmp = value
                End If
                branch.CopyTo(linktmp.branch)
            End If
        End If
        ' The form is disposed on both the OK and the cancel paths.
        formbranch.Dispose()
        formbranch = Nothing
        Return value
    End Function
End Class
''' <summary>
''' Drop-down text editor for a menu item's `ToolTip`.
''' </summary>
Public Class CMenuItemToolTipEditor
    Inherits UITypeEditor
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.DropDown
    End Function
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim str As String
        Dim propsmenuitem As NETComClassMenuItem

        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            propsmenuitem = arr(0)
            ' A `Nothing` value becomes an empty string so the edit box starts blank for a
            ' multi-selection.
            If value Is Nothing Then
                str = ""
            Else
                str = value
            End If

        Else
            propsmenuitem = (context.Instance)
            str = value
        End If


        Dim service As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        Dim ctrl As New UCStringEditor()
        ctrl.EditText = str
        ctrl.TxtBackColor = Color.FromArgb(255, 255, 225)
        ctrl.m_service = service

        ' Places the drop-down control relative to the property grid before it is shown.
        Dim positiondlg As New PositionDlgInPropertygrid()

        positiondlg.Position(propsmenuitem.m_propertygrid, ctrl)

        service.ShowDialog(ctrl)


        ' The outcome is read from the control's own `DialogResult`, not from the return value of
        ' `ShowDialog`.
        If ctrl.DialogResult = System.Windows.Forms.DialogResult.OK Then

            If TypeOf context.Instance Is Array Then
                Dim arr As Array = context.Instance
                For i As Integer = 0 To arr.Length - 1
                    Dim props As NETComClassMenuItem

                    props = arr(i)
                    ' Every selected item receives the same tooltip text.
                    props.ToolTip = ctrl.EditText

                Next
            Else
                propsmenuitem.ToolTip = ctrl.EditText
            End If
        End If
        ctrl.Dispose()
        ctrl = Nothing
        Return value

    End Function
End Class

''' <summary>
''' Edits the list of objects named in the kernel script functions `&lt;menu ObjectName&gt;_&lt;item
''' LogicalName&gt;_OnMouseEnter` and `_OnMouseLeave`. For example, menu "M1" with item "A" gives
''' "M1_A_OnMouseEnter".
''' </summary>
Public Class CMenuItemRollOverEditor
    Inherits UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.DropDown

    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim nomfunc As String
        Dim kernel As CLMKernel
        Dim rolloverobjects() As String
        Dim menu As CLMMenu
        Dim propsmenuitem As NETComClassMenuItem
        Dim nomscript As String = ""
        Dim service As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        Dim ctrl As New UCRollOver()
        If TypeOf context.Instance Is Array Then
            Dim arr As Array = context.Instance
            propsmenuitem = arr(0)
        Else
            propsmenuitem = context.Instance
        End If

        kernel = propsmenuitem.m_kernel
        menu = propsmenuitem.m_menu
        nomscript = "_" & propsmenuitem.m_menuItem.LogicalName
        Dim scriptparse As New CLMScriptParserClass
        ' Only a single selection preloads the current list from the enter function; with several
        ' items, `rolloverobjects` stays `Nothing` when passed to `Init`.
        If Not (TypeOf context.Instance Is Array) Then
            nomfunc = menu.ObjectName & nomscript & "_OnMouseEnter"
            scriptparse.GetRollOverObjectsInFunction(kernel.LMScript, nomfunc, rolloverobjects)

        End If


        ctrl.Init(service, kernel, rolloverobjects)


        Dim pos As New PositionDlgInPropertygrid()
        pos.Position(propsmenuitem.m_propertygrid, ctrl)


        service.ShowDialog(ctrl)

        If ctrl.DialogResult = System.Windows.Forms.DialogResult.OK Then
            Dim an As Integer
            Dim i As Integer
            ' The list is rebuilt from the checked items, growing by one slot each time; with none
            ' checked it stays `Nothing`.
            rolloverobjects = Nothing
            For an = 0 To (ctrl.lbRollOver.CheckedItemsCount() - 1)
                ReDim Preserve rolloverobjects(an)
                rolloverobjects(an) = ctrl.lbRollOver.GetCheckedItem(an)

            Next an
            If TypeOf context.Instance Is Array Then
                Dim arr As Array = context.Instance
                ' The kernel and parser from the first item are reused for every selected item,
                ' while the function names are rebuilt from each item's own menu and logical name.
                For i = 0 To arr.Length - 1
                    propsmenuitem = arr(i)
                    menu = propsmenuitem.m_menu
                    nomscript = "_" & propsmenuitem.m_menuItem.LogicalName

                    nomfunc = menu.ObjectName & nomscript & "_OnMouseEnter"
                    ' Both the enter and the leave functions are rewritten with the same object
                    ' list; only the numeric argument differs, -1 for enter and 0 for leave.
                    scriptparse.SetRollOverObjectsInFunction(kernel.LMScript, nomfunc, rolloverobjects, -1, kernel.LMScript)
                    nomfunc = menu.ObjectName & nomscript & "_OnMouseLeave"
                    scriptparse.SetRollOverObjectsInFunction(kernel.LMScript, nomfunc, rolloverobjects, 0, kernel.LMScript)
                Next
            Else
                propsmenuitem = context.Instance
                menu = propsmenuitem.m_menu
                nomscript = "_" & propsmenuitem.m_menuItem.LogicalName
                nomfunc = menu.ObjectName & nomscript & "_OnMouseEnter"
                scriptparse.SetRollOverObjectsInFunction(kernel.LMScript, nomfunc, rolloverobjects, -1, kernel.LMScript)
                nomfunc = menu.ObjectName & nomscript & "_OnMouseLeave"
                scriptparse.SetRollOverObjectsInFunction(kernel.LMScript, nomfunc, rolloverobjects, 0, kernel.LMScript)
            End If
        End If

        ' The drop-down control is disposed whether or not the user confirmed.
        ctrl.Dispose()
        ctrl = Nothing
        Return value

    End Function

End Class
