Option Explicit On

Imports System.ComponentModel

''' <class>
''' <name>HTMLPageChoice</name>
''' <description>A converter that gets the different HTMLChoice, and permit the PropertyGrid to set the value (for the dropdownList).</description>
''' <see>TypeConverter class for more information</see>
''' </class>
Public Class HTMLPageChoice : Inherits StringConverter

    ''' <method>
    ''' <name>GetStandardValuesSupported</name>
    ''' <description>Overriding the GetStandardValuesSupported method.</description>
    ''' </method>
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        ' The grid shows a dropdown for this property.
        Return True
    End Function

    ''' <method>
    ''' <name>GetStandardValuesExclusive</name>
    ''' <description>Overriding the GetStandardValuesExclusive method.</description>
    ''' </method>
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        ' Only listed names are accepted, so typed text outside the list is rejected.
        Return True
    End Function

    ''' <method>
    ''' <name>GetStandardValues</name>
    ''' <description>Overriding the GetStandardValues method with the NETComClass object.</description>
    ''' </method>
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim obj As NETComClass
        ' With several objects selected the instance is an array, and the list comes from the
        ' first object only.
        If TypeOf context.Instance Is Array Then
            Dim instance As System.Array = CType(context.Instance, System.Array)
            obj = CType(instance(0), NETComClass)
        Else
            obj = CType(context.Instance, NETComClass)
        End If
        ' The list is that object's m_HTMLPageChoice array. It holds the four fixed names plus
        ' the project-named page once Init has run.
        Return New StandardValuesCollection(obj.m_HTMLPageChoice)
    End Function

End Class

''' <class>
''' <name>HTMLStretchChoice</name>
''' <description>A converter that gets the different HTMLStretchChoice, and permit the PropertyGrid to set the value (for the dropdownList).</description>
''' <see>TypeConverter class for more information</see>
''' </class>
Public Class HTMLStretchChoice : Inherits StringConverter

    ''' <method>
    ''' <name>GetStandardValuesSupported</name>
    ''' <description>Overriding the GetStandardValuesSupported method.</description>
    ''' </method>
    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        ' The grid shows a dropdown for the stretch mode.
        Return True
    End Function

    ''' <method>
    ''' <name>GetStandardValuesExclusive</name>
    ''' <description>Overriding the GetStandardValuesExclusive method.</description>
    ''' </method>
    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        ' Only the two localized labels are accepted, which HTMLStretch's setter relies on.
        Return True
    End Function

    ''' <method>
    ''' <name>GetStandardValues</name>
    ''' <description>Overriding the GetStandardValues method with the NETComClass object.</description>
    ''' </method>
    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim obj As NETComClass
        If TypeOf context.Instance Is Array Then
            ' With several objects selected the list comes from the first one.
            Dim instance As System.Array = CType(context.Instance, System.Array)
            obj = CType(instance(0), NETComClass)
        Else
            obj = CType(context.Instance, NETComClass)
        End If
        ' The labels come from the FormProject resources loaded in Init.
        Return New StandardValuesCollection(obj.m_StretchChoice)
    End Function

End Class
