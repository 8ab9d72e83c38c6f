Imports System.Resources


''' <summary>
''' Cette classe pour avoir une combobox et empecher modification valeur
''' </summary>
''' <remarks></remarks>
Public Class StringComboNoEditableConverter
    Inherits System.ComponentModel.StringConverter

    Public Sub New()

    End Sub

    ''' <summary>
    ''' Supported plus Exclusive makes the grid show a dropdown and refuse typed values that are not
    ''' in the list. This class supplies no list itself.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class

''' <summary>
''' Cette classe pour avoir un bouton dans le fichier
''' </summary>
''' <remarks></remarks>
Public Class FilenameNoEditableConverter
    Inherits System.ComponentModel.StringConverter

    Public Sub New()

    End Sub

    ''' <summary>
    ''' With Supported set to False, no dropdown is shown, so the Exclusive setting has no list to
    ''' restrict.
    ''' </summary>
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return False
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
End Class
