''' <summary>
''' Supplies the technology drop-down list for the property grid, marked exclusive so that only
''' listed values can be chosen. The choices come from the first selected object's m_TechnoChoice
''' array. There is no list when the animation reports IsIAnim, the whole array when QuickTime is
''' available, and otherwise a one-element array holding only entry 0. With a multi-selection, only
''' the first object is consulted.
''' </summary>
Public Class TechnoChoice
    Inherits System.ComponentModel.StringConverter
    Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overloads Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim l_Array As System.Array
        Dim l_PropertyObject As NETComClass
        Dim l_Comclass As LMHypAnimWRP6.CLMAnim
        Dim lcollection() As String

        If (TypeOf context.Instance Is System.Array) Then
            l_Array = CType(context.Instance, Array)
            l_PropertyObject = CType(l_array.GetValue(0), NETComClass)
        Else
            l_PropertyObject = CType(context.Instance, NETComClass)
        End If
        l_Comclass = CType(l_PropertyObject.m_object, LMHypAnimWRP6.CLMAnim)
        If (l_Comclass.IsIAnim()) Then
            Return New System.ComponentModel.TypeConverter.StandardValuesCollection(Nothing)
        End If
        If (l_Comclass.IsQuicktimeAvailable()) Then
            Return New System.ComponentModel.TypeConverter.StandardValuesCollection(l_PropertyObject.m_TechnoChoice)
        Else
            ReDim lcollection(0)
            lcollection.SetValue(l_PropertyObject.m_TechnoChoice.GetValue(0), 0)

            Return New System.ComponentModel.TypeConverter.StandardValuesCollection(lcollection)

        End If

    End Function
End Class
