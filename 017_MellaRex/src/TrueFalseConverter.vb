' Boolean converter that shows and reads localized true/false words, loaded in the constructor
' from ClassBasePropertiesObject's resources under RES_BOOL_TRUE and RES_BOOL_FALSE. ConvertTo
' turns a Boolean into one of those words; ConvertFrom maps text back to a Boolean.
Imports System.Resources

Public Class TrueFalseConverter
    Inherits System.ComponentModel.BooleanConverter

    Private valtrue As String
    Private valfalse As String

    Public Overrides Function CanConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal sourceType As System.Type) As Boolean

        ' Strings are always accepted, so text typed in the grid reaches ConvertFrom.
        If sourceType Is GetType(String) Then

            Return True
        End If

        Return MyBase.CanConvertFrom(context, sourceType)

    End Function

    ' Overrides the ConvertFrom method of BooleanConverter.
    Public Overrides Function ConvertFrom(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object) As Object

        If TypeOf value Is String Then

            Dim s As String = CType(value, String)

            ' Only the exact false word gives False; any other string, including empty or unknown
            ' text, gives True. Converting either Boolean to text and back returns the same value.
            If s = valfalse Then

                Return False
            Else
                Return True

            End If

        End If

        Return MyBase.ConvertFrom(context, culture, value)

    End Function

    Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As Type) As Object

        If destinationType Is GetType(String) Then

            If TypeOf value Is Boolean Then

                If value = False Then

                    Return valfalse

                Else

                    Return valtrue

                End If
            End If
        End If

        Return MyBase.ConvertTo(context, culture, value, destinationType)

    End Function

    Public Sub New()

        Dim resman As New ResourceManager(GetType(ClassBasePropertiesObject))
        valtrue = resman.GetString("RES_BOOL_TRUE")
        valfalse = resman.GetString("RES_BOOL_FALSE")

    End Sub

End Class
