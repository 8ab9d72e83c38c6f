' Property-grid editors and converters for button objects: a link editor, a converter that expands
' link sub-properties, drop-down lists of type and style names, image-file editors that each fill
' one image slot, and a library editor that loads a chosen button's images and masks. Each member
' accepts either one instance or an array for a multi-selection, and several read their data from
' the first array element. The link and library editors push undo for each object before writing.
' They then call UndoPropertyMarkEnd to close the step and ForceEventObjectModified to signal the
' change.
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports MellaRex
Imports LMWebCreatorButtonLibRes6
Imports System.ComponentModel

#Region "CLinkEditor2State"
''' <summary>
''' Link editor that opens only for two-state objects; the dialog edits a copy, so cancelling leaves
''' every link untouched.
''' </summary>
Public Class CLinkEditor2State
    Inherits CLinkEditor
    ''' <summary>
    ''' Modal only when every selected object has P2States set; one object without it gives None, so
    ''' the grid shows no edit button. Each element is cast to NETComClass, so the selection must
    ''' hold only that type.
    ''' </summary>
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Dim result As UITypeEditorEditStyle
        If TypeOf (context.Instance) Is System.Array Then
            Dim oArray As System.Array
            oArray = DirectCast(context.Instance, System.Array)
            Dim i As Object
            For i = 0 To oArray.Length - 1
                Dim AtSet As NETComClass
                AtSet = DirectCast(oArray(i), NETComClass)
                If AtSet.P2States = False Then
                    result = UITypeEditorEditStyle.None
                    Return result
                End If
            Next i
        Else
            Dim AtSet As NETComClass
            AtSet = DirectCast(context.Instance, NETComClass)
            If AtSet.P2States = False Then
                result = UITypeEditorEditStyle.None
                Return result
            End If
        End If
        result = UITypeEditorEditStyle.Modal
        Return result
    End Function
    ''' <summary>
    ''' Source link: for a selection, the first element, either a CLink itself or the item at index
    ''' 1 of its m_Links; for one object, the instance if it is a CLink, otherwise the edited value.
    ''' Its branch is copied into oBranch, and the dialog works on that copy with the link's kernel.
    ''' </summary>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim result As Object
        Dim oLink As CLink
        If TypeOf (context.Instance) Is System.Array Then
            Dim oAtmArray As System.Array
            oAtmArray = DirectCast(context.Instance, System.Array)
            If TypeOf (oAtmArray(0)) Is CLink Then
                oLink = DirectCast(oAtmArray(0), CLink)
            Else
                Dim AtSet As NETComClass
                AtSet = DirectCast(oAtmArray(0), NETComClass)
                oLink = AtSet.m_Links.Items(1)
            End If
        Else
            If TypeOf (context.Instance) Is CLink Then
                oLink = DirectCast(context.Instance, CLink)
            Else
                oLink = DirectCast(value, CLink)
            End If
        End If
        Dim FormBR As New FormBranch
        ' A fresh branch receives the copy so the dialog never changes oLink.branch directly.
        Dim oBranch As LMHypKernelWrp6.CLMBranch = New LMHypKernelWrp6.CLMBranch
        oLink.branch.CopyTo(oBranch)
        Dim k As LMHypKernelWrp6.CLMKernel
        k = oLink.Kernel
        FormBR.m_kernel = k
        FormBR.SetKernelBranch(k, oBranch)
        Dim RT As System.Windows.Forms.DialogResult
        RT = FormBR.ShowDialog()
        ' Only on OK is anything written; the copy is first checked against its link target, and
        ' new-window opening is switched off where the link cannot use it.
        If RT = System.Windows.Forms.DialogResult.OK Then
            If oLink.IsCanOpenInNewWindow(oBranch.LinkTo) = False Then
                oBranch.BrowserOpenInNewWindow = False
            End If
            Dim oTargetBranch As LMHypKernelWrp6.CLMBranch
            If TypeOf (context.Instance) Is System.Array Then
                Dim oAtmArray As System.Array
                oAtmArray = DirectCast(context.Instance, System.Array)
                Dim i As Object
                ' Each selected element gets the edited branch. CLink elements supply their branch
                ' directly, and others, as ClassBasePropertiesObject, supply it through GetBranch
                ' with the button-link undo kind. The old branch is pushed on undo before the copy
                ' overwrites it.
                For i = 0 To oAtmArray.Length - 1
                    If TypeOf (oAtmArray(i)) Is CLink Then
                        Dim oLinks As CLink
                        oLinks = DirectCast(oAtmArray(i), CLink)
                        oTargetBranch = oLinks.branch
                    Else
                        Dim AtSet As ClassBasePropertiesObject
                        AtSet = DirectCast(oAtmArray(i), ClassBasePropertiesObject)
                        AtSet.m_object.GetBranch(UndoEnum.BUTTON_LINK, oTargetBranch)
                    End If
                    k.PushUndoLink(oTargetBranch)
                    oBranch.CopyTo(oTargetBranch)
                Next

            Else
                ' A single selection resolves its target the same way as at the start, then saves
                ' and overwrites that branch.
                If TypeOf (context.Instance) Is CLink Then
                    oLink = DirectCast(context.Instance, CLink)
                Else
                    oLink = DirectCast(value, CLink)
                End If
                k.PushUndoLink(oLink.branch)
                oBranch.CopyTo(oLink.branch)
            End If
            ' Ends the undo step opened by the pushes above, so one undo reverts all selected
            ' links together; then raises the modified event.
            k.UndoPropertyMarkEnd()
            k.ForceEventObjectModified()
        End If
        FormBR.Dispose()
        FormBR = Nothing
        ' The value is returned unchanged because the edit is written into the branches in place,
        ' not through the property setter.
        result = value
        Return result
    End Function


End Class

''' <summary>
''' Expands the link property into sub-properties only when the selection is two-state.
''' </summary>
Public Class CLinkEditor2StateConverter
    Inherits ExpandableObjectConverter
    ''' <summary>
    ''' Returning Nothing means no sub-properties; any selected object with P2States off hides them
    ''' for the whole selection.
    ''' </summary>
    Public Overrides Function GetProperties(ByVal tdesc As System.ComponentModel.ITypeDescriptorContext, ByVal obj As Object, ByVal attr() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        Dim result As System.ComponentModel.PropertyDescriptorCollection
        If TypeOf (tdesc.Instance) Is System.Array Then
            Dim oArray As System.Array
            oArray = DirectCast(tdesc.Instance, System.Array)
            Dim i As Object
            For i = 0 To oArray.Length - 1
                Dim AtSet As NETComClass
                AtSet = DirectCast(oArray(i), NETComClass)
                If AtSet.P2States = False Then
                    result = Nothing
                    Return result
                End If
            Next i
        Else
            Dim AtSet As NETComClass
            AtSet = DirectCast(tdesc.Instance, NETComClass)
            If AtSet.P2States = False Then
                result = Nothing
                Return result
            End If
        End If
        result = MyBase.GetProperties(tdesc, obj, attr)
        Return result
    End Function
    ''' <summary>
    ''' For an array, the loop returns on its first pass, so the first element's P2States decides;
    ''' the assignment of True is reached only for an empty array.
    ''' </summary>
    Public Overrides Function GetPropertiesSupported(ByVal tdesc As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Dim rslt As Boolean
        If TypeOf (tdesc.Instance) Is System.Array Then
            Dim oArray As System.Array
            oArray = DirectCast(tdesc.Instance, System.Array)
            Dim i As Object
            For i = 0 To oArray.Length - 1
                Dim AtSet As NETComClass
                AtSet = DirectCast(oArray(i), NETComClass)
                rslt = AtSet.P2States
                Return rslt
            Next i
            rslt = True
        Else
            Dim AtSet As NETComClass
            AtSet = DirectCast(tdesc.Instance, NETComClass)
            rslt = AtSet.P2States
        End If
        Return rslt
    End Function
End Class
#End Region

#Region "ObjectPropertyDescriptor"
''' <summary>
''' Property descriptor tied to one kernel object; the kernel is fetched from that object at
''' construction.
''' </summary>
Public Class ObjectPropertyDescriptor
    Inherits GlobalizedPropertyDescriptor
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_object As LMHypKernelWrp6.CLMObject
    Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, _object As LMHypKernelWrp6.CLMObject)
        MyBase.New(basePropertyDescriptor)
        m_object = _object
        m_object.GetKernel(m_kernel)
    End Sub
    ''' <summary>
    ''' Always reports the wrapped descriptor's IsReadOnly; the object must be a CLMButton, or the
    ''' cast throws.
    ''' </summary>
    Public Overrides ReadOnly Property IsReadOnly As Boolean
        Get
            Dim but As LMHypButtonWrp6.CLMButton
            but = DirectCast(m_object, LMHypButtonWrp6.CLMButton)

            Select Case basePropertyDescriptor.Name
                Case "Name"
            End Select
            Return basePropertyDescriptor.IsReadOnly
        End Get
    End Property
End Class
#End Region

#Region "TypeChoice"
''' <summary>
''' Exclusive drop-down: the grid accepts only the listed values, taken from m_TypeChoice of the
''' single object or of the first selected one.
''' </summary>
Public Class TypeChoice
    Inherits StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As StandardValuesCollection
        Dim netcontrole As NETComClass
        If TypeOf (context.Instance) Is System.Array Then
            Dim oAtmArray As System.Array
            oAtmArray = DirectCast(context.Instance, System.Array)
            netcontrole = DirectCast(oAtmArray(0), NETComClass)
        Else
            netcontrole = DirectCast(context.Instance, NETComClass)
        End If
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(netcontrole.m_TypeChoice)
    End Function
End Class
#End Region

#Region "StyleChoice"
''' <summary>
''' Same exclusive-list pattern, but the selection must hold CLabel objects, and the list comes from
''' m_StyleChoice of the label's m_netclass, read from the first element of a multi-selection.
''' </summary>
Public Class StyleChoice
    Inherits StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As StandardValuesCollection
        Dim nettextcontrole As NETComClass.CLabel
        If TypeOf (context.Instance) Is System.Array Then
            Dim oAtmArray As System.Array
            oAtmArray = DirectCast(context.Instance, System.Array)
            nettextcontrole = DirectCast(oAtmArray(0), NETComClass.CLabel)
        Else
            nettextcontrole = DirectCast(context.Instance, NETComClass.CLabel)
        End If
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(nettextcontrole.m_netclass.m_StyleChoice)
    End Function
End Class
#End Region

#Region "COpenImageFileEditor"
''' <summary>
''' The four editors below differ only in which image property SetValue writes: ImagePress,
''' ImageUnPress, ImageOver or ImageMask. The edited object must be a NETComClass and must also cast
''' to ClassBasePropertiesObject; the kernel comes from its m_kernel.
''' </summary>
Public Class COpenImageFilePress
    Inherits COpenImageFileEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim result As LMHypKernelWrp6.CLMKernel
        Dim cls As NETComClass
        cls = DirectCast(objet, NETComClass)
        result = cls.m_kernel
        Return result
    End Function

    Public Overrides Function GetClassBasePropertiesObject(ByVal objet As Object) As ClassBasePropertiesObject
        Dim result As ClassBasePropertiesObject
        result = DirectCast(objet, ClassBasePropertiesObject)
        Return result
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim obj As NETComClass
        obj = DirectCast(objet, NETComClass)
        obj.ImagePress = str
    End Sub

End Class

''' <summary>
''' Writes the chosen path into ImageUnPress.
''' </summary>
Public Class COpenImageFileUnPress
    Inherits COpenImageFileEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim result As LMHypKernelWrp6.CLMKernel
        Dim cls As NETComClass
        cls = DirectCast(objet, NETComClass)
        result = cls.m_kernel
        Return result
    End Function

    Public Overrides Function GetClassBasePropertiesObject(ByVal objet As Object) As ClassBasePropertiesObject
        Dim result As ClassBasePropertiesObject
        result = DirectCast(objet, ClassBasePropertiesObject)
        Return result
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim obj As NETComClass
        obj = DirectCast(objet, NETComClass)
        obj.ImageUnPress = str
    End Sub

End Class
''' <summary>
''' Writes the chosen path into ImageOver.
''' </summary>
Public Class COpenImageFileOver
    Inherits COpenImageFileEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim result As LMHypKernelWrp6.CLMKernel
        Dim cls As NETComClass
        cls = DirectCast(objet, NETComClass)
        result = cls.m_kernel
        Return result
    End Function

    Public Overrides Function GetClassBasePropertiesObject(ByVal objet As Object) As ClassBasePropertiesObject
        Dim result As ClassBasePropertiesObject
        result = DirectCast(objet, ClassBasePropertiesObject)
        Return result
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim obj As NETComClass
        obj = DirectCast(objet, NETComClass)
        obj.ImageOver = str
    End Sub

End Class
''' <summary>
''' Writes the chosen path into ImageMask.
''' </summary>
Public Class COpenImageFileMask
    Inherits COpenImageFileEditor

    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim result As LMHypKernelWrp6.CLMKernel
        Dim cls As NETComClass
        cls = DirectCast(objet, NETComClass)
        result = cls.m_kernel
        Return result
    End Function

    Public Overrides Function GetClassBasePropertiesObject(ByVal objet As Object) As ClassBasePropertiesObject
        Dim result As ClassBasePropertiesObject
        result = DirectCast(objet, ClassBasePropertiesObject)
        Return result
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim obj As NETComClass
        obj = DirectCast(objet, NETComClass)
        obj.ImageMask = str
    End Sub
End Class

#End Region

#Region "COpenLibrairieEditor"
''' <summary>
''' Replaces a button's three state images with those of a button picked in a library dialog.
''' </summary>
Public Class COpenLibrairieEditor
    Inherits UITypeEditor
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    ''' <summary>
    ''' Fills one state slot of the button: 0 not pressed, 1 pressed, 2 mouse over. The slot's masks
    ''' and bitmap filename are cleared first, so a Nothing source leaves the slot empty.
    ''' </summary>
    Private Sub SetFiles(but As LMHypButtonWrp6.CLMButton, source As SrcMask, idxmask As Integer, ByRef wi As Integer, ByRef hi As Integer)
        Dim bmp As LMUtilCOM6.CLMBMP
        bmp = New LMUtilCOM6.CLMBMP
        but.ClearMasks(idxmask)
        Select Case idxmask
            Case 0 : but.FilenameBitmapNotPress = ""
            Case 1 : but.FilenameBitmapPress = ""
            Case 2 : but.FilenameBitmapMouseOver = ""
        End Select
        If source Is Nothing Then Exit Sub
        Dim nmask
        nmask = source.Masks.Count

        ' With masks, the source becomes the mask source and each mask is added with its color.
        ' Without masks, the filename goes straight to the slot's bitmap property and no size is
        ' measured.
        If nmask Then
            but.SetMaskSource(idxmask, source.Filename)
            ' wi and hi are shared by reference across the three calls, so only the first
            ' importable file sets the button size, and names containing "Value:" are never
            ' imported. Example: a 120x40 Raise source sets wi=120 and hi=40; the Press and Over
            ' calls then skip measuring.
            If wi = 0 And hi = 0 And InStr(source.Filename, "Value:") = 0 Then
                bmp.Import(source.Filename)
                bmp.GetWH(wi, hi)
                but.w = wi
                but.h = hi
            End If
            Dim idx
            ' Masks are read from positions 1 through Count.
            For idx = 1 To nmask
                Dim oMask As LMWebCreatorButtonLibRes6.Mask
                oMask = CType(source.Masks.Item(idx), LMWebCreatorButtonLibRes6.Mask)
                but.AddMask(idxmask, oMask.Filename, oMask.Color)
                If wi = 0 And hi = 0 And InStr(oMask.Filename, "Value:") = 0 Then
                    bmp.Import(oMask.Filename)
                    bmp.GetWH(wi, hi)
                    but.w = wi
                    but.h = hi
                End If
            Next
        Else
            Select Case idxmask
                Case 0 : but.FilenameBitmapNotPress = source.Filename
                Case 1 : but.FilenameBitmapPress = source.Filename
                Case 2 : but.FilenameBitmapMouseOver = source.Filename
            End Select
        End If
    End Sub
    ''' <summary>
    ''' W and H collect the size found by SetFiles. The dialog receives the kernel of the single
    ''' object, or of the first selected one.
    ''' </summary>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim W As Integer = 0
        Dim H As Integer = 0
        Dim Clss As NETComClass
        If TypeOf (context.Instance) Is System.Array Then
            Dim oArray As System.Array
            oArray = DirectCast(context.Instance, System.Array)
            Clss = DirectCast(oArray(0), NETComClass)
        Else
            Clss = DirectCast(context.Instance, NETComClass)
        End If
        Dim F As New FormSelectButton(Clss.m_kernel)
        Dim r As System.Windows.Forms.DialogResult = F.ShowDialog
        If r = System.Windows.Forms.DialogResult.OK Then
            ' With no button chosen on OK, the method returns at once, before the undo step is
            ' ended.
            If F.ButtonSelect Is Nothing Then
                F.Dispose()
                Return value
            End If
            ' Nothing changes unless at least one of the three state sources is set.
            If Not F.ButtonSelect.Press Is Nothing Or Not F.ButtonSelect.Raise Is Nothing Or Not F.ButtonSelect.Over Is Nothing Then
                If TypeOf (context.Instance) Is System.Array Then
                    Dim oArray As System.Array
                    oArray = DirectCast(context.Instance, System.Array)
                    Dim i As Object
                    For i = 0 To oArray.Length - 1
                        Dim ClssItem As NETComClass
                        ClssItem = DirectCast(oArray(i), NETComClass)
                        ClssItem.m_kernel.PushUndoModifyObject(ClssItem.m_object)
                        Dim but As LMHypButtonWrp6.CLMButton
                        but = DirectCast(ClssItem.m_object, LMHypButtonWrp6.CLMButton)
                        but.ButtonStyle = 3

                        ' Reset for each button, so it is measured from its own images rather than
                        ' keeping the previous button's size.
                        W = 0
                        H = 0
                        SetFiles(but, F.ButtonSelect.Raise, 0, W, H)
                        SetFiles(but, F.ButtonSelect.Press, 1, W, H)
                        SetFiles(but, F.ButtonSelect.Over, 2, W, H)
                        ' If no image was measured (only mask-less sources, or only "Value:"
                        ' names), the fallback size is 75 by 23.
                        If W = 0 And H = 0 Then
                            W = 75
                            H = 23
                            but.w = W
                            but.h = H
                        End If
                        ' Rebuilds the button from the new images, then reports the change under
                        ' the object's Name.
                        but.ReGenerate()

                        ClssItem.m_kernel.ReflectPropertyChange(ClssItem.Name)
                    Next
                Else
                    ' A single object follows the same steps as each array element: push undo, set
                    ' the style, load the three slots, size, regenerate, report.
                    Clss.m_kernel.PushUndoModifyObject(Clss.m_object)
                    Dim but As LMHypButtonWrp6.CLMButton
                    but = DirectCast(Clss.m_object, LMHypButtonWrp6.CLMButton)
                    but.ButtonStyle = 3

                    W = 0
                    H = 0
                    SetFiles(but, F.ButtonSelect.Raise, 0, W, H)
                    SetFiles(but, F.ButtonSelect.Press, 1, W, H)
                    SetFiles(but, F.ButtonSelect.Over, 2, W, H)
                    If W = 0 And H = 0 Then
                        W = 75
                        H = 23
                        but.w = W
                        but.h = H
                    End If
                    but.ReGenerate()

                    Clss.m_kernel.ReflectPropertyChange(Clss.Name)
                End If
            End If
            ' Undo is closed on the first object's kernel, also for a multi-selection; this runs
            ' on OK even when no source was set.
            Clss.m_kernel.UndoPropertyMarkEnd()
            Clss.m_kernel.ForceEventObjectModified()
        End If
        F.Dispose()
        ' Returns the original value, because the button was changed in place.
        Return value
    End Function
End Class
#End Region
