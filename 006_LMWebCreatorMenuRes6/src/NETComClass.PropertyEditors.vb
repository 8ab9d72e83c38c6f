' Property-grid support for a menu object wrapped by NETComClass and its nested CMenuProps. String
' converters supply fixed drop-down lists that they read from the edited object's choice arrays.
' UI type editors decide, for the current selection, whether the edit button appears, then open a
' color, font, position, image-file or items dialog and write the result back through the object's
' properties. When several objects are selected, context.Instance is an array: the converters and
' EditValue read only its first element, while most edit-style checks walk every element and
' disable editing if any element fails. The image and items editors end their changes with the
' kernel's undo-marking and modification-notification calls.
Imports MellaRex
Imports System.Drawing.Design
Imports System.ComponentModel
Imports LMHypKernelWrp6

''' <summary>
''' Drop-down converter for orientation values. The grid shows a list because
''' GetStandardValuesSupported returns True, and because GetStandardValuesExclusive returns True the
''' list is the only set of values offered.
''' </summary>
Public Class OrientationChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' With a multi-selection, only element 0 supplies the list, so the choices offered are the
    ''' first selected object's m_OrientationChoice even if other selected objects hold different
    ''' arrays.
    ''' </summary>
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_OrientationChoice)
    End Function
End Class
''' <summary>
''' Same first-element pattern as OrientationChoice, with the list taken from m_MenuStyleChoice.
''' </summary>
Public Class MenuStyleChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_MenuStyleChoice)
    End Function
End Class
''' <summary>
''' Same first-element pattern, with the list taken from m_FrameChoice.
''' </summary>
Public Class FrameChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_FrameChoice)
    End Function
End Class
''' <summary>
''' Same first-element pattern, with the list taken from m_DimensionItemsRootChoice.
''' </summary>
Public Class DimItemsRootChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_DimensionItemsRootChoice)
    End Function
End Class
''' <summary>
''' Same first-element pattern, with the list taken from m_DimensionSubItemsChoice.
''' </summary>
Public Class DimSubItemsChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_DimensionSubItemsChoice)
    End Function
End Class

''' <summary>
''' Color editor for NETComClass.FrameColor; it fills CColorEditor's hooks with the kernel, the
''' owner form and the write-back setter.
''' </summary>
Public Class FrameColorEditor
    Inherits CColorEditor
    ' Methods
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' The button is hidden as soon as any selected object's m_object.frameStyle is 0. For
        ' example, two menus with frameStyle 2 and 0 give None, while 2 and 3 give Modal.
        Dim netcl As NETComClass
        Dim i As Object
        If TypeOf context.Instance Is System.Array Then
            Dim arr As System.Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
                netcl = arr(i)
                If netcl.m_object.frameStyle = 0 Then Return System.Drawing.Design.UITypeEditorEditStyle.None
            Next
        Else
            netcl = context.Instance
            If netcl.m_object.frameStyle = 0 Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        End If
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim o As NETComClass
        o = objet
        GetKernel = o.m_kernel
    End Function

    Public Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Dim o As NETComClass
        o = objet
        ' The owner is the form that contains NETComClass's property grid, not the grid itself.
        GetFormOwner = o.m_propertygrid.ParentForm
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim o As NETComClass
        o = objet
        ' The value is written through the FrameColor property setter, so any side effects of that
        ' setter run on each edit.
        o.FrameColor = str
    End Sub


End Class

''' <summary>
''' Background-color editor for CMenuProps; it reaches the kernel directly and the owner form
''' through the parent NETComClass held in m_netclass.
''' </summary>
Public Class MenuPropsBGColorEditor
    Inherits CColorEditor
    ' Methods
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' The button is hidden if any selected menu has the default style. After the loop, netcl
        ' holds the last array element, so the mouse-over check that follows looks only at that
        ' element. Because both operands of And are evaluated, m_menu.UseNormalLook is read even
        ' when IsMouseOver is False.
        Dim netcl As NETComClass.CMenuProps
        Dim i As Object
        If TypeOf context.Instance Is System.Array Then
            Dim arr As System.Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
                netcl = arr(i)
                If netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_DEFAULT Then Return System.Drawing.Design.UITypeEditorEditStyle.None
            Next
        Else
            netcl = context.Instance
            If netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_DEFAULT Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        End If
        If netcl.IsMouseOver And netcl.m_menu.UseNormalLook Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim o As NETComClass.CMenuProps
        o = objet
        GetKernel = o.m_kernel
    End Function

    Public Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Dim o As NETComClass.CMenuProps
        o = objet
        GetFormOwner = o.m_netclass.m_propertygrid.ParentForm
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim o As NETComClass.CMenuProps
        o = objet
        o.BGColor = str
    End Sub


End Class

''' <summary>
''' Frame-color editor for CMenuProps. It uses the same edit-style rules as MenuPropsBGColorEditor
''' but writes FrameColor instead of BGColor.
''' </summary>
Public Class MenuPropsFrameColorEditor
    Inherits CColorEditor
    ' Methods
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Dim netcl As NETComClass.CMenuProps
        Dim i As Object
        If TypeOf context.Instance Is System.Array Then
            Dim arr As System.Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
                netcl = arr(i)
                If netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_DEFAULT Then Return System.Drawing.Design.UITypeEditorEditStyle.None
            Next
        Else
            netcl = context.Instance
            If netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_DEFAULT Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        End If
        ' netcl is the single instance, or else the last array element; the button is also hidden
        ' when the mouse-over state uses the normal look.
        If netcl.IsMouseOver And netcl.m_menu.UseNormalLook Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim o As NETComClass.CMenuProps
        o = objet
        GetKernel = o.m_kernel
    End Function

    Public Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Dim o As NETComClass.CMenuProps
        o = objet
        GetFormOwner = o.m_netclass.m_propertygrid.ParentForm
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim o As NETComClass.CMenuProps
        o = objet
        o.FrameColor = str
    End Sub


End Class

''' <summary>
''' Position editor for CMenuProps; it gives CPositionEditor the kernel, the property grid of the
''' parent NETComClass and a setter for Position.
''' </summary>
Public Class CPositionLabelEditor
    Inherits CPositionEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim o As NETComClass.CMenuProps
        o = objet
        GetKernel = o.m_kernel
    End Function

    Public Overrides Function GetPropertygrid(ByVal objet As Object) As System.Windows.Forms.PropertyGrid
        Dim o As NETComClass.CMenuProps
        o = objet
        GetPropertygrid = o.m_netclass.m_propertygrid
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim o As NETComClass.CMenuProps
        o = objet
        o.Position = str
    End Sub
End Class

''' <summary>
''' Font editor for CMenuProps text. Unlike the color editors, it hides its button only on the
''' mouse-over condition and tests UseNormalStyle rather than UseNormalLook.
''' </summary>
Public Class CFontLabelEditor
    Inherits CFontEditor

    ' Methods
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' The loop performs no test and only assigns, so for a multi-selection netcl ends as the
        ' last array element, and that element alone decides the result.
        Dim netcl As NETComClass.CMenuProps
        Dim i As Object
        If TypeOf context.Instance Is System.Array Then
            Dim arr As System.Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
                netcl = arr(i)
            Next
        Else
            netcl = context.Instance
        End If
        If netcl.IsMouseOver And netcl.m_menu.UseNormalStyle Then Return System.Drawing.Design.UITypeEditorEditStyle.None
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim o As NETComClass.CMenuProps
        o = objet
        GetKernel = o.m_kernel
    End Function

    ''' <summary>
    ''' The owner is passed as the property grid's window handle rather than as a Form.
    ''' </summary>
    Public Overrides Function GetHWNDOwner(ByVal objet As Object) As IntPtr
        Dim o As NETComClass.CMenuProps
        o = objet
        GetHWNDOwner = o.m_netclass.m_propertygrid.Handle
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim o As NETComClass.CMenuProps
        o = objet
        o.Font = str
    End Sub

    ''' <summary>
    ''' GetTexteColor yields comma-separated text that is split and converted implicitly to three
    ''' integers. For example, "255,128,0" becomes the parts {"255","128","0"} and then
    ''' Color.FromArgb(255,128,0). Text with fewer than three parts raises an index error, and a
    ''' component outside 0–255 makes FromArgb throw.
    ''' </summary>
    Public Overrides Function GetColor(ByVal objet As Object) As System.Drawing.Color
        Dim str As Object
        Dim t() As String
        Dim o As NETComClass.CMenuProps
        o = objet
        str = o.GetTexteColor
        t = Split(str, ",")
        GetColor = Color.FromArgb(t(0), t(1), t(2))
    End Function
End Class

''' <summary>
''' Drop-down converter for menu style. The list comes from the parent NETComClass's m_StyleChoice
''' through the first selected CMenuProps.
''' </summary>
Public Class StyleChoice
    Inherits StringConverter
    ' Methods
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim netcl As NETComClass.CMenuProps
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            netcl = arr(0)
        Else
            netcl = context.Instance
        End If
        Return New StandardValuesCollection(netcl.m_netclass.m_StyleChoice)
    End Function
End Class
''' <summary>
''' Editor that picks an image file for CMenuProps.ImageFilename through MellaRex.ClassOpenFile.
''' </summary>
Public Class COpenFileEditor
    Inherits UITypeEditor
    ' Methods
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        ' The button is hidden if any selected menu uses the image style. After that, the
        ' mouse-over check applies only to the single instance or to the last array element.
        Dim netcl As NETComClass.CMenuProps
        Dim i As Object
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arr As System.Array
            arr = context.Instance
            For i = 0 To arr.Length - 1
                netcl = arr(i)
                If (netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_IMAGE) Then
                    Return UITypeEditorEditStyle.None
                End If
            Next i
        Else
            netcl = context.Instance
            If (netcl.m_menu.Style = LMHypMenuWRP6.LMMENUSTYLE.LM_MENUSTYLE_IMAGE) Then
                Return UITypeEditorEditStyle.None
            End If
        End If
        If (netcl.IsMouseOver And netcl.m_menu.UseNormalLook) Then
            Return UITypeEditorEditStyle.None
        End If
        Return UITypeEditorEditStyle.Modal
    End Function

    ''' <summary>
    ''' The first selected object supplies the kernel and the grid for the file dialog. An empty
    ''' result leaves every object untouched and skips the kernel calls. Otherwise the same filename
    ''' is assigned to every selected object, and the kernel is then notified once.
    ''' </summary>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim netcl As NETComClass.CMenuProps
        Dim i As Object
        Dim arr As Array
        If (TypeOf (context.Instance) Is System.Array) Then
            Dim arra As System.Array
            arra = context.Instance
            netcl = arra(0)
        Else
            netcl = context.Instance
        End If
        Dim cof As New MellaRex.ClassOpenFile
        cof.m_kernel = netcl.m_kernel
        Dim filename As String
        filename = ""
        ' GetImageFile receives the property grid and returns the chosen path, or an empty string.
        filename = cof.GetImageFile(netcl.m_netclass.m_propertygrid, "", True)
        If filename <> "" Then
            If (TypeOf (context.Instance) Is System.Array) Then
                arr = context.Instance
                For i = 0 To arr.Length - 1
                    netcl = arr(i)
                    netcl.ImageFilename = filename
                Next i
            Else
                netcl.ImageFilename = filename
            End If
            ' These calls run after all assignments, so one multi-object change is reported once
            ' rather than once per object.
            netcl.m_kernel.UndoPropertyMarkEnd()
            netcl.m_kernel.ForceEventObjectModified()
        End If
        ' The unchanged value is returned because the change has already been applied through the
        ' ImageFilename setters; the grid's value is not the carrier of the result.
        Return value
    End Function
End Class
''' <summary>
''' Plain string converter that offers no standard values, so the grid shows no drop-down list for
''' the property.
''' </summary>
Public Class ItemsNoEditableConverter
    Inherits StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return False
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class

''' <summary>
''' Dialog editor for a menu's item list. GetEditStyle allows it only for a single selection, which
''' is why EditValue casts context.Instance straight to NETComClass.
''' </summary>
Public Class CItemsEditor
    Inherits UITypeEditor
    ' Methods
    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        If (TypeOf (context.Instance) Is System.Array) Then
            Return UITypeEditorEditStyle.None
        End If
        Return UITypeEditorEditStyle.Modal
    End Function
    ''' <summary>
    ''' The dialog edits a duplicate of the menu, so cancelling leaves the original object
    ''' unchanged.
    ''' </summary>
    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim frm As FormItems
        Dim netcl As NETComClass
        Dim menu1 As LMHypMenuWRP6.CLMMenu
        Dim menu As LMHypMenuWRP6.CLMMenu
        Dim oldscript As String
        netcl = context.Instance
        menu1 = netcl.m_object
        menu = CType(netcl.m_object.Duplicate, LMHypMenuWRP6.CLMMenu)
        frm = New FormItems
        frm.Init(menu)
        ' The script is saved before the dialog opens because both branches below rely on it: OK
        ' pushes this old script for undo, and Cancel restores it.
        oldscript = netcl.m_kernel.LMScript
        If frm.ShowDialog = DialogResult.OK Then
            Dim newscript As String
            ' The new script is captured, the old one is put back briefly so that PushUndoScript
            ' records it, and then the new script is reinstated. Swapping these steps would record
            ' the edited script as the undo state.
            newscript = netcl.m_kernel.LMScript
            netcl.m_kernel.LMScript = oldscript
            netcl.m_kernel.PushUndoScript()
            netcl.m_kernel.LMScript = newscript
            ' The original menu is registered for undo before CopyTo overwrites it with the edited
            ' duplicate.
            netcl.m_kernel.PushUndoModifyObject(menu1)
            menu.CopyTo(menu1)
            Dim itemscount As Integer
            menu1.GetMenuItemsCount(itemscount)
            Dim HTMLObjectName As Object
            Dim rollovers() As String
            Dim itmpos As Integer
            Dim item As LMHypMenuWRP6.CLMMenuItem
            ' For each item, the handler name is built as ObjectName_LogicalName_OnMouseEnter; for
            ' example, menu "Menu1" with item "Home" gives "Menu1_Home_OnMouseEnter". The parser
            ' then lists the objects named in that function of the current script, and the kernel
            ' hides them.
            For itmpos = 0 To itemscount - 1
                menu1.GetMenuItem(itmpos, item)
                HTMLObjectName = menu1.ObjectName + "_" + item.LogicalName + "" + "_OnMouseEnter"

                netcl.m_scriptparser.GetRollOverObjectsInFunction(netcl.m_kernel.LMScript, HTMLObjectName, rollovers)
                netcl.m_kernel.HideVisibleStateToObjects(rollovers)
            Next
            ' The kernel is notified in this order: the undo mark is closed, a modification event
            ' is raised, and the property change is reflected for this object's name.
            netcl.m_kernel.UndoPropertyMarkEnd()
            netcl.m_kernel.ForceEventObjectModified()
            netcl.m_kernel.ReflectPropertyChange(netcl.m_object.ObjectName)

        Else
            netcl.m_kernel.LMScript = oldscript
        End If
        ' The duplicate menu and the form are disposed on both the OK and the Cancel paths.
        menu.Dispose()
        frm.Dispose()
        Return value
    End Function
End Class
