' Provides a modal grid editor that lets the user pick an animation from a library dialog and
' assigns its file name to every selected object. The first selected NETComClass supplies the
' animation COM object, the kernel and the grid handle. When QuickTime is available, the file
' extension also picks a technology from m_TechnoChoice, which is applied to each target. Cancel
' or an empty selection returns with no change; otherwise the undo entries are closed once and a
' modification event is raised.
Imports System.Drawing.Design
Imports System.ComponentModel

Public Class COpenLibrairieEditor
    Inherits System.Drawing.Design.UITypeEditor
    Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' Modal makes the grid show an ellipsis button that calls EditValue.
        GetEditStyle = UITypeEditorEditStyle.Modal
    End Function
    Public Overloads Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, _
                                             ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim l_propertyobject As NETComClass
        Dim l_comclass As LMHypAnimWRP6.CLMAnim
        Dim l_dialog As FormSelectAnim
        Dim l_result As System.Windows.Forms.DialogResult
        Dim l_FileName As Object
        Dim l_array As System.Array
        Dim l_Techno As String
        Dim l_ext As String
        Dim l_extension As String
        Dim l_index As Integer
        Dim l_array2 As System.Array
        Dim l_Element As Object
        Dim l_propclass As NETComClass


        If (TypeOf context.Instance Is System.Array) Then
            l_array = CType(context.Instance, Array)
            l_propertyobject = CType(l_array.GetValue(0), NETComClass)
        Else
            l_propertyobject = CType(context.Instance, NETComClass)
        End If
        l_comclass = CType(l_propertyobject.m_object, LMHypAnimWRP6.CLMAnim)


        ' Gives the COM object the property grid's window handle as its owner.
        l_comclass.SetWindowOwner((l_propertyobject.m_propertygrid.Handle))
        l_dialog = New FormSelectAnim(l_propertyobject.m_kernel)
        l_result = l_dialog.ShowDialog()
        ' Cancel or no selection returns before anything is modified, so no undo mark or modified
        ' event is produced.
        If (l_result <> System.Windows.Forms.DialogResult.OK) Then
            EditValue = value
            Exit Function
        End If
        If (l_dialog.AnimSelect Is Nothing) Then
            EditValue = value
            Exit Function
        End If


        ' Every selected object gets the file through AnimationFilename below, which records the
        ' old name for undo.
        l_FileName = l_dialog.AnimSelect.Filename

        ' DialogResult.OK is 1, so this conversion is True whenever control reaches here.
        If CType(l_result, System.Boolean) Then

            If (l_comclass.IsQuicktimeAvailable()) Then
                ' work out the extension and set the technology
                ' accordingly
                l_index = InStrRev(l_FileName, ".")
                l_extension = Mid(l_FileName, l_index + 1, Len(l_FileName) - l_index)
                l_ext = CType(l_extension, String)
                Select Case UCase(l_ext)
                    Case "MOV", "FLC"


                        ' MOV and FLC files take entry 1 of m_TechnoChoice; any other extension,
                        ' or a name with no dot, takes entry 0.
                        l_Techno = l_propertyobject.m_TechnoChoice.GetValue(1)
                    Case Else
                        l_Techno = l_propertyobject.m_TechnoChoice.GetValue(0)
                End Select
            End If
            If (TypeOf context.Instance Is System.Array) Then
                l_array2 = CType(context.Instance, Array)
                For l_Element = 0 To l_array2.Length - 1
                    l_propclass = CType(l_array2.GetValue(l_Element), NETComClass)


                    l_propclass.AnimationFilename = CType(l_FileName, String)
                    ' The QuickTime check uses the first object's animation, and l_Techno is set
                    ' only when that check returned True.
                    If (l_comclass.IsQuicktimeAvailable()) Then
                        l_propclass.Technology = l_Techno
                    End If

                Next l_Element
            Else
                l_propertyobject.AnimationFilename = CType(l_FileName, String)
                If (l_comclass.IsQuicktimeAvailable()) Then
                    l_propertyobject.Technology = l_Techno
                End If

            End If


            ' Closes the undo entries recorded by the setters above and raises one modified event
            ' for the whole selection.
            l_propertyobject.m_kernel.UndoPropertyMarkEnd()
            l_propertyobject.m_kernel.ForceEventObjectModified()
        End If


        ' The original value is returned; the file name and technology were set on the objects
        ' themselves.
        EditValue = value
    End Function
End Class
