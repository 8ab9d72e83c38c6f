''' <summary>
''' Drop-down list of effect names, limited to the listed values because both standard-value methods
''' return True. GetStandardValues takes the edited object, or the first when several are selected,
''' and walks m_ListIDApp and m_ListEffects by the same index, so the two arrays must line up. Names
''' whose ID is 1 to 15, 23, 28 or 29 are skipped; the rest are appended by growing the array one
''' slot at a time. Example: IDs {3, 20, 28, 40} keep the names at indices 1 and 3.
''' </summary>
Public Class EffectList
    Inherits System.ComponentModel.StringConverter

    Public Sub New()
    End Sub

    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection

        Dim oEffListe As ClassBasePropertiesObject
        Dim i As Integer
        Dim u As Integer
        Dim aTheTabEffets() As String
        If TypeOf (context.Instance) Is Array Then
            Dim chemin As Array
            chemin = context.Instance
            oEffListe = chemin(0)
        Else
            oEffListe = context.Instance
        End If

        If oEffListe.m_ListEffects Is Nothing Then Return New System.ComponentModel.TypeConverter.StandardValuesCollection(Nothing)

        For i = 0 To UBound(oEffListe.m_ListIDApp)
            If Not ((oEffListe.m_ListIDApp(i) >= 1 And oEffListe.m_ListIDApp(i) <= 15) Or _
                oEffListe.m_ListIDApp(i) = 23 Or oEffListe.m_ListIDApp(i) = 28 Or oEffListe.m_ListIDApp(i) = 29) Then
                If aTheTabEffets Is Nothing Then
                    u = 0
                Else
                    u = UBound(aTheTabEffets) + 1
                End If
                ReDim Preserve aTheTabEffets(u)
                aTheTabEffets(u) = oEffListe.m_ListEffects(i)
            End If
        Next
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(aTheTabEffets)
    End Function

End Class
