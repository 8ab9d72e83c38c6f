' Category attribute whose text comes from a resource lookup done once in the constructor, from
' ClassBasePropertiesObject's resources or from those of a given type. GetLocalizedString ignores
' its argument and returns that stored text; TableName is only stored.
Imports System.ComponentModel
Public Class GlobalizedCategoryAttribute
    Inherits CategoryAttribute

    Private m_table As String
    Private m_catlocalize As String

    Protected Overrides Function GetLocalizedString(ByVal toto As String) As String
        Return m_catlocalize
    End Function

    Public Sub New(ByVal _cat As String)

        Dim resman As New Resources.ResourceManager(GetType(ClassBasePropertiesObject))

        m_catlocalize = resman.GetString(_cat)
    End Sub

    Public Sub New(ByVal _cat As String, ByVal _type As Type)

        Dim resman As New Resources.ResourceManager(_type)

        m_catlocalize = resman.GetString(_cat)
    End Sub

    Public Property TableName() As String
        Get
            Return m_table
        End Get
        Set(ByVal Value As String)
            m_table = Value
        End Set
    End Property

End Class
