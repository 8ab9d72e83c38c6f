' Supplies the property-grid editors and one display converter for a designer's rollover targets,
' event actions, image files, colors and fonts. Each editor first resolves the edited instance,
' which is either a ClassBasePropertiesObject, a CLink, or an array of these when several objects
' are selected. It then shows a dropdown or modal chooser and, on acceptance, writes the result
' through script or SetValue calls followed by the kernel's UndoPropertyMarkEnd and
' ForceEventObjectModified. Every EditValue returns the incoming value unchanged, so all edits
' happen through these side effects. The image, color and font editors depend on subclasses
' overriding GetKernel, SetValue and the related hooks, because the base versions return Nothing
' or do nothing.
Imports LMUtilRes6
Imports LMHypKernelWrp6
Imports LMHypAppWRP6
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms.Design
Imports System.Windows.Forms
Imports LMScriptParserPrj
Imports System.Globalization
''' <summary>
''' Edits which objects a rollover shows by rewriting the object's generated mouse-enter and
''' mouse-leave script functions, not by changing the property value.
''' </summary>
Public Class CRollOverEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
    End Function
    ''' <summary>
    ''' A CLink instance is edited through the object in its m_netobject, and its script functions
    ''' carry "_" plus the branch name. For object "Btn" with branch "A" the function is
    ''' "Btn_A_OnMouseEnter"; a plain ClassBasePropertiesObject gives "Btn_OnMouseEnter".
    ''' </summary>
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                  ByVal provider As System.IServiceProvider, _
                                                  ByVal value As Object) As Object
        Dim objet, selectedobjets() As String
        Dim objectname As Object
        Dim AsP As ClassBasePropertiesObject
        Dim i As Object
        Dim linkarr As System.Array
        Dim linkobj As CLink
        Dim propdlg As PositionDlgInPropertygrid
        Dim edSvc As IWindowsFormsEditorService = _
            CType(provider.GetService(GetType(IWindowsFormsEditorService)),  _
                                                Windows.Forms.Design.IWindowsFormsEditorService)

        ' Starts empty so that plain objects get no branch suffix in their function names.
        objectname = ""
        Dim cu As UCRollOver = New UCRollOver
        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            ' With a multi-selection, only the first element supplies the kernel, script parser
            ' and property grid used to show the dropdown.
            If (TypeOf linkarr(0) Is ClassBasePropertiesObject) Then
                AsP = linkarr(0)
            Else
                linkobj = linkarr(0)
            AsP = linkobj.m_netobject
                objectname = "_" + linkobj.GetBranchName()
            End If
        ElseIf TypeOf context.Instance Is ClassBasePropertiesObject Then
            AsP = context.Instance
        Else
            linkobj = context.Instance
            AsP = linkobj.m_netobject
            objectname = "_" + linkobj.GetBranchName()

        End If

        objet = AsP.m_object.ObjectName + objectname + "_OnMouseEnter"

        ' The current targets are read back only for a single instance. For a multi-selection
        ' selectedobjets stays Nothing, so the list opens with nothing preloaded from script.
        If Not (TypeOf context.Instance Is System.Array) Then
            AsP.m_scriptparser.GetRollOverObjectsInFunction( _
                                                AsP.m_kernel.LMScript, _
                                                objet, selectedobjets)
        End If

        cu.Init(edSvc, AsP.m_kernel, selectedobjets)

        ' Places the dropdown relative to the property grid before the editor service shows it and
        ' waits for it to close.
        propdlg = New PositionDlgInPropertygrid
        propdlg.Position(AsP.m_propertygrid, cu)
        edSvc.ShowDialog(cu)

        If cu.DialogResult = System.Windows.Forms.DialogResult.OK Then

            ' Rebuilds the array from the checked items one slot at a time. If nothing is checked
            ' it stays Nothing, and that is what gets written.
            selectedobjets = Nothing
            For i = 0 To cu.lbRollOver.CheckedItemsCount - 1
                ReDim Preserve selectedobjets(i)
                selectedobjets(i) = cu.lbRollOver.GetCheckedItem(i)
            Next

            ' Paired with UndoPropertyMarkEnd at the end, so all the script rewrites below fall
            ' between the two undo calls.
            AsP.m_kernel.PushUndoScript()

            AsP.m_kernel.HideVisibleStateToObjects(selectedobjets)
            If TypeOf context.Instance Is System.Array Then
                linkarr = context.Instance
                Dim li As Integer = 0
                For li = 0 To linkarr.Length - 1

                    ' objectname is reset for plain objects because the variable survives between
                    ' iterations. Without the reset, a suffix from a previous CLink element would
                    ' leak into this object's function name.
                    If TypeOf linkarr(li) Is ClassBasePropertiesObject Then
                        AsP = linkarr(li)
                        objectname = ""
                    Else
                        linkobj = linkarr(li)
                        AsP = linkobj.m_netobject
                        objectname = "_" + linkobj.GetBranchName()
                    End If

                    objet = AsP.m_object.ObjectName + objectname + "_OnMouseEnter"
                    ' The enter and leave functions get the same target list and differ only in
                    ' the fourth argument (-1 versus 0). Both read from and write back into the
                    ' kernel's LMScript.
                    AsP.m_scriptparser.SetRollOverObjectsInFunction(AsP.m_kernel.LMScript, objet, selectedobjets, -1, AsP.m_kernel.LMScript)
                    objet = AsP.m_object.ObjectName + objectname + "_OnMouseLeave"
                    AsP.m_scriptparser.SetRollOverObjectsInFunction(AsP.m_kernel.LMScript, objet, selectedobjets, 0, AsP.m_kernel.LMScript)
                    AsP.m_kernel.HideVisibleStateToObjects(selectedobjets)

                Next
            Else

                ' Resolves the single instance again exactly as at the top of the method, so the
                ' rewritten functions match the ones read before the dialog opened.
                If TypeOf context.Instance Is ClassBasePropertiesObject Then
                    AsP = context.Instance

                Else
                    linkobj = context.Instance
                    AsP = linkobj.m_netobject
                    objectname = "_" + linkobj.GetBranchName()

                End If

                objet = AsP.m_object.ObjectName + objectname + "_OnMouseEnter"
                AsP.m_scriptparser.SetRollOverObjectsInFunction(AsP.m_kernel.LMScript, objet, selectedobjets, -1, AsP.m_kernel.LMScript)
                objet = AsP.m_object.ObjectName + objectname + "_OnMouseLeave"
                AsP.m_scriptparser.SetRollOverObjectsInFunction(AsP.m_kernel.LMScript, objet, selectedobjets, 0, AsP.m_kernel.LMScript)
                AsP.m_kernel.HideVisibleStateToObjects(selectedobjets)

            End If

            ' Runs once after all instances are updated, so a multi-selection ends with a single
            ' mark end and a single modified notification.
            AsP.m_kernel.UndoPropertyMarkEnd()
            AsP.m_kernel.ForceEventObjectModified()

        End If

        Return value
    End Function
End Class
''' <summary>
''' Edits the event actions of one object or link through a dropdown that saves directly into the
''' object.
''' </summary>
Public Class CEventActionEditor
    Inherits UITypeEditor

    ''' <summary>
    ''' A multi-selection gets no editor button, so EditValue only ever sees a single instance.
    ''' </summary>
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        If TypeOf context.Instance Is System.Array Then
            Return System.Drawing.Design.UITypeEditorEditStyle.None
        Else
            Return System.Drawing.Design.UITypeEditorEditStyle.DropDown
        End If

    End Function
    ''' <summary>
    ''' For a CLink, the events and the target object come from the link itself (Objet), while the
    ''' property grid and kernel come from its m_netobject. The branch suffix is passed on so the
    ''' control can form the link's function names.
    ''' </summary>
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                  ByVal provider As System.IServiceProvider, _
                                                  ByVal value As Object) As Object

        Dim ctrlevent As LMHypKernelWrp6.CLMObject
        Dim eventnamearray(), eventdescription() As String
        Dim objectname As Object
        Dim AsP As ClassBasePropertiesObject
        Dim linkobj As CLink
        objectname = ""
        Dim edSvc As IWindowsFormsEditorService = _
                            CType(provider.GetService(GetType(IWindowsFormsEditorService)),  _
                                                                Windows.Forms.Design.IWindowsFormsEditorService)

        Dim cu As UCEventAction = New UCEventAction

        If TypeOf context.Instance Is ClassBasePropertiesObject Then
            AsP = context.Instance
        ctrlevent = AsP.m_object
            AsP.m_object.GetEventsName(eventnamearray)
            AsP.m_object.GetEventsDescription(eventdescription)
        Else
            linkobj = context.Instance
            ctrlevent = linkobj.Objet
            AsP = linkobj.m_netobject
            objectname = "_" + linkobj.GetBranchName()
            linkobj.GetEventsName(eventnamearray)
            linkobj.GetEventsDescription(eventdescription)
        End If

        cu.Init(edSvc, ctrlevent, objectname, eventnamearray, eventdescription)

        Dim propdlg As PositionDlgInPropertygrid = New PositionDlgInPropertygrid
        propdlg.Position(AsP.m_propertygrid, cu)
        edSvc.ShowDialog(cu)

        ' SaveToObject runs only on OK and is placed between PushUndoScript and
        ' UndoPropertyMarkEnd, so its changes fall inside that undo bracket.
        If cu.DialogResult = System.Windows.Forms.DialogResult.OK Then
            AsP.m_kernel.PushUndoScript()

        cu.SaveToObject()

            AsP.m_kernel.UndoPropertyMarkEnd()
            AsP.m_kernel.ForceEventObjectModified()

        End If

        Return value
    End Function

End Class
''' <summary>
''' Base modal editor for image-file properties. A subclass must override GetKernel and
''' GetClassBasePropertiesObject, which return Nothing here, and SetValue, which does nothing here.
''' </summary>
Public Class COpenImageFileEditor
    Inherits UITypeEditor
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function
    Public Overridable Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Return Nothing
    End Function
    Public Overridable Function GetClassBasePropertiesObject(ByVal objet As Object) As MellaRex.ClassBasePropertiesObject
        Return Nothing
    End Function
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                  ByVal provider As System.IServiceProvider, _
                                                  ByVal value As Object) As Object

        Dim i As Integer
        Dim linkarr As System.Array
        Dim strnewfile As String
        Dim objet As Object
        Dim openimagefile As ClassOpenFile

        ' The first selected element supplies the kernel and the property grid for the file
        ' dialog.
        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            objet = linkarr(0)
        Else
            objet = context.Instance
        End If

        openimagefile = New ClassOpenFile
        openimagefile.m_kernel = GetKernel(objet)
        strnewfile = ""
        ' An empty string from GetImageFile is treated as a cancel, and nothing is written.
        strnewfile = openimagefile.GetImageFile(GetClassBasePropertiesObject(objet).m_propertygrid, "", True)

        ' The chosen path is applied to every element of a multi-selection.
        If strnewfile <> "" Then
            If TypeOf context.Instance Is System.Array Then
                linkarr = context.Instance
                For i = 0 To linkarr.Length - 1
                    SetValue(linkarr(i), strnewfile)
                Next
            Else
                SetValue(objet, strnewfile)
            End If

            Call Me.GetKernel(objet).UndoPropertyMarkEnd()
            Call Me.GetKernel(objet).ForceEventObjectModified()

        End If
        Return value
    End Function
    Public Overridable Sub SetValue(ByVal objet As Object, ByVal str As String)

    End Sub

End Class
''' <summary>
''' Base modal editor for colors stored as "R, G, B" text. It relies on overrides of GetKernel,
''' GetFormOwner and SetValue.
''' </summary>
Public Class CColorEditor
    Inherits UITypeEditor
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function
    Public Overridable Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Return Nothing
    End Function
    Public Overridable Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Return Nothing
    End Function

    ''' <summary>
    ''' Parses the current text into the dialog's starting color. For "255, 128, 0", Split on ","
    ''' gives "255", " 128" and " 0", and CInt accepts the leading spaces, giving 255, 128 and 0. A
    ''' missing or empty value starts the dialog at black.
    ''' </summary>
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                  ByVal provider As System.IServiceProvider, _
                                                  ByVal value As Object) As Object
        Dim i As Integer

        Dim linkarr As System.Array
        Dim str As String
        Dim obj As Object
        Dim strarr() As String

        Dim r, g, b As Integer
        Dim selectedcolor As System.Drawing.Color
        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            obj = linkarr(0)
            ' In a multi-selection a Nothing value leaves str Nothing, so the dialog starts at
            ' black.
            If value IsNot Nothing Then str = value
        Else
            obj = context.Instance
            str = value
        End If

        r = 0
        g = 0
        b = 0
        If str IsNot Nothing AndAlso str <> "" Then
            strarr = Split(str, ",")
            r = CInt(strarr(0))
            g = CInt(strarr(1))
            b = CInt(strarr(2))

        End If

        Dim easyUtil As Util
        easyUtil = New Util

        ' A False result from ChooseColor leaves every instance untouched and skips the undo and
        ' modified calls.
        If easyUtil.ChooseColor(GetKernel(obj), _
                    GetFormOwner(obj), _
                    System.Drawing.Color.FromArgb(r, g, b), _
                    selectedcolor) = False Then Return value

        r = selectedcolor.R
        g = selectedcolor.G
        b = selectedcolor.B

        ' Written back in the same comma-separated form the parser above reads. For example, a
        ' chosen color of 12, 34, 56 becomes "12, 34, 56".
        str = CStr(r) + ", " + CStr(g) + ", " + CStr(b)

        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            For i = 0 To linkarr.Length - 1
                SetValue(linkarr(i), str)
            Next
        Else
            SetValue(obj, str)
        End If

        Call Me.GetKernel(obj).UndoPropertyMarkEnd()
        Call Me.GetKernel(obj).ForceEventObjectModified()

        Return value
    End Function
    Public Overloads Overrides Function GetPaintValueSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' Paints a swatch only when the value is non-empty. The 255 defaults are always overwritten
    ''' before use, so an empty value leaves the cell unpainted.
    ''' </summary>
    Public Overloads Overrides Sub PaintValue(ByVal e As PaintValueEventArgs)

        Dim strarr() As String
        Dim redcolor As Integer = 255
        Dim greencolor As Integer = 255
        Dim bluecolor As Integer = 255
        If Not e.Value Is Nothing Then
            If e.Value <> "" Then
                strarr = Split(e.Value, ",")
                redcolor = CInt(strarr(0))
                greencolor = CInt(strarr(1))
                bluecolor = CInt(strarr(2))
                Dim brush As Object = New System.Drawing.SolidBrush( _
                                    System.Drawing.Color.FromArgb(redcolor, _
                                                                    greencolor, _
                                                                    bluecolor))
                e.Graphics.FillRectangle(brush, e.Bounds)
                brush.Dispose()
            End If
        End If


    End Sub
    Public Overridable Sub SetValue(ByVal objet As Object, ByVal str As String)

    End Sub
End Class
''' <summary>
''' Base modal editor for fonts stored as a comma-separated description string. It relies on
''' overrides of GetKernel, SetValue, GetHWNDOwner and GetColor.
''' </summary>
Public Class CFontEditor
    Inherits UITypeEditor
    Public Overloads Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                                  ByVal provider As System.IServiceProvider, _
                                                  ByVal value As Object) As Object

        Dim linkarr As System.Array
        Dim fontString As String
        Dim i As Integer
        Dim obj As Object
        Dim lang As String
        Dim x As Object

        Dim y As Object
        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            obj = linkarr(0)
            If value IsNot Nothing Then fontString = CStr(value)
        Else
            obj = context.Instance
            fontString = CStr(value)
        End If

        ' Or evaluates both sides, but VB compares Nothing equal to "", so a missing value also
        ' falls back to the default description without an exception.
        If fontString Is Nothing Or fontString = "" Then fontString = "0,-21,0,0,400,0,0,0,0,3,2,0,34,0,0,0,Arial"

        ' The first two characters of the language string and the two starting at position 4 are
        ' passed to the font chooser. For "ab-CD" this gives "ab" and "CD".
        GetKernel(obj).GetAppliactionLanguage(lang)
        x = Mid(lang, 1, 2)
        y = Mid(lang, 4, 2)

        Dim major As VBHelpers
        major = New VBHelpers

        ' After a successful ChooseFont, fontString is written to the instances as it stands when
        ' the call returns. A False result leaves everything unchanged.
        If major.ChooseFont(GetKernel(obj), _
                        GetHWNDOwner(obj), _
                        x, _
                        y, _
                        fontString) = False Then Return value


        If TypeOf context.Instance Is System.Array Then
            linkarr = context.Instance
            For i = 0 To linkarr.Length - 1
                SetValue(linkarr(i), fontString)
            Next
        Else
            SetValue(obj, fontString)
        End If
        ' Unlike the script-based editors, no PushUndoScript precedes these writes. Only the mark
        ' end and the modified notification follow them.
        GetKernel(obj).UndoPropertyMarkEnd()
        GetKernel(obj).ForceEventObjectModified()

        Return value
    End Function
    Public Overridable Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Return Nothing
    End Function

    ''' <summary>
    ''' Activator.CreateInstance on IntPtr yields IntPtr.Zero, so the base version always returns a
    ''' zero handle unless it is overridden.
    ''' </summary>
    Public Overridable Function GetHWNDOwner(ByVal objet As Object) As System.IntPtr
        Dim ocx
        ocx = Nothing
        If ocx Is Nothing Then
            ocx = System.Activator.CreateInstance(GetType(System.IntPtr))
        End If
        Return ocx
    End Function


    Public Overridable Sub SetValue(ByVal objet As Object, ByVal str As String)

    End Sub
    ''' <summary>
    ''' Returns the default, empty Color unless a subclass supplies the font's color.
    ''' </summary>
    Public Overridable Function GetColor(ByVal objet As Object) As System.Drawing.Color
        Dim ocx As System.Drawing.Color
        Return ocx
    End Function
    Public Overloads Overrides Function GetPaintValueSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    ''' <summary>
    ''' The swatch shows GetColor for the first selected object when the value is non-empty, and
    ''' plain black otherwise. The r, g and b locals play no part in it.
    ''' </summary>
    Public Overloads Overrides Sub PaintValue(ByVal e As PaintValueEventArgs)

        Dim r As Integer = 255
        Dim g As Integer = 255
        Dim b As Integer = 255
        Dim obj As Object
        If TypeOf e.Context.Instance Is System.Array Then
            Dim linkarr As System.Array
            linkarr = e.Context.Instance
            obj = linkarr(0)
        Else
            obj = e.Context.Instance
        End If
        Dim colorbrush As Object
        colorbrush = New System.Drawing.SolidBrush(System.Drawing.Color.Black)
        If Not e.Value Is Nothing Then
            ' The initial black brush is disposed before it is replaced, so only one brush is left
            ' to dispose after painting.
            If e.Value <> "" Then colorbrush.Dispose() : colorbrush = New System.Drawing.SolidBrush(GetColor(obj))
        End If

        e.Graphics.FillRectangle(colorbrush, e.Bounds)
        colorbrush.Dispose()

    End Sub

End Class
''' <summary>
''' Displays a font description string in the grid as "face, sizept". It offers no list of standard
''' values.
''' </summary>
Public Class CFontDisplayConverter
    Inherits StringConverter
    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return False
    End Function
    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function


    ''' <summary>
    ''' Field 16 is the face name with "~" turned back into spaces. Field 1 holds a negative size
    ''' that is negated and scaled by 72/96. For the default "-21": CInt(21 * 72 / 96) = CInt(15.75)
    ''' = 16, giving "Arial, 16pt". An empty or Nothing value goes to the base StringConverter.
    ''' </summary>
    Public Overloads Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
        If value <> "" Then
            Dim fontname As Object
            Dim strarr() As String
            strarr = Split(value, ",")
            fontname = strarr(16).Replace("~", " ")
            Dim fontsize As Integer = CInt(-CInt(strarr(1)) * 72 / 96)
            Return fontname + ", " + CStr(fontsize) + "pt"
        End If

        Return MyBase.ConvertTo(context, culture, value, destinationType)
    End Function
End Class
