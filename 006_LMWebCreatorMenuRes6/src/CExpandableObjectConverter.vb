Imports System.ComponentModel

Public Class CExpandableObjectConverter
    Inherits ExpandableObjectConverter


    Public Overrides Function GetProperties(ByVal tdesc As System.ComponentModel.ITypeDescriptorContext, ByVal obj As Object, ByVal attr() As Attribute) As System.ComponentModel.PropertyDescriptorCollection

        ' A multi-selection arrives as an Array, and every element must be overridden or no child
        ' properties are shown. An empty array passes.
        If TypeOf (tdesc.Instance) Is Array Then
            Dim arr As Array = tdesc.Instance
            Dim i As Object

            Dim menuItem As NETComClassMenuItem
            ' Quit if one item is not overriden
            For i = 0 To arr.Length - 1
                menuItem = arr(i)
                If Not menuItem.m_menuItem.IsOverride Then
                    Return Nothing
                End If
            Next i

        Else
            Dim menuItem As NETComClassMenuItem = tdesc.Instance

            ' Quit if one item is not overriden
            If Not menuItem.m_menuItem.IsOverride Then
                Return Nothing
            End If
        End If

        Return MyBase.GetProperties(tdesc, obj, attr)
    End Function


    Public Overrides Function GetPropertiesSupported(ByVal tdesc As System.ComponentModel.ITypeDescriptorContext) As Boolean
        ' This must apply the same IsOverride rule as GetProperties, so the grid never offers
        ' expansion that then yields Nothing.
        If TypeOf (tdesc.Instance) Is Array Then
            Dim arr As Array = tdesc.Instance
            Dim i As Object

            Dim menuItem As NETComClassMenuItem
            ' Quit if one item is not overriden
            For i = 0 To arr.Length - 1
                menuItem = arr(i)
                If Not menuItem.m_menuItem.IsOverride Then
                    Return False
                End If
            Next i

            'If the whole loop passed, then all items are overriden. Good to go.
            Return True

        Else
            Dim menuItem As NETComClassMenuItem = tdesc.Instance

            ' Quit if one item is not overriden
            Return menuItem.m_menuItem.IsOverride
        End If
    End Function

End Class
