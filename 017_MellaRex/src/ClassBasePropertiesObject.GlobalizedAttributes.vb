Imports System.ComponentModel

Imports VB = Microsoft.VisualBasic
Imports LMHypKernelWrp6
Imports LMUtilRes6


''' <summary>
''' Support class for customization of the objects properties.
''' Only LMSKbaseobject ClassBasePropertiesObject is responsible for this functionality
''' </summary>
''' <remarks></remarks>
Public Class GlobalizedBaseObjectPropertyDescriptor
    Inherits GlobalizedPropertyDescriptor

    Private m_kernel As CLMKernel
    Private m_object As CLMObject

    ''' <summary>
    ''' When _object is Nothing, m_kernel stays Nothing, so the multi-selection rules in IsReadOnly
    ''' are skipped.
    ''' </summary>
    Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal _object As CLMObject)
        MyBase.New(basePropertyDescriptor)
        m_object = _object
        If Not m_object Is Nothing Then m_object.GetKernel(m_kernel)
    End Sub

    ''' <summary>
    ''' X, Y, Width and Height are read-only while the object is maximized. Name and Event_Action
    ''' are read-only when more than one object is selected. Otherwise the wrapped descriptor
    ''' decides.
    ''' </summary>
    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            'pour les positions et hauteur largeurs des composants invisibles dans le browser
            'c'est read only
            If basePropertyDescriptor.Name = "X" Or basePropertyDescriptor.Name = "Y" Or _
                basePropertyDescriptor.Name = "Width" Or basePropertyDescriptor.Name = "Height" Then
                ' This test runs before the kernel check, so a maximized object's position and
                ' size stay locked whatever the selection count.
                If Not m_object Is Nothing AndAlso m_object.IsMaximize = True Then
                    Return True
                End If
            End If

            If Not m_kernel Is Nothing Then
                ' Only the two names below are locked in multi-selection. Every other property
                ' keeps the wrapped descriptor's state.
                If m_kernel.GetNSelect() > 1 Then
                    ' Placer ici les attributs qui resteront en lecture seule en multisélection
                    If basePropertyDescriptor.Name = "Name" Then Return True
                    If basePropertyDescriptor.Name = "Event_Action" Then Return True

                    ' Je laisse les autres proprietes modifiables
                    Return MyBase.IsReadOnly
                Else
                    ' Laisser les caractéristiques originales du composant
                    Return MyBase.IsReadOnly
                End If
            Else
                Return MyBase.IsReadOnly
            End If
        End Get
    End Property
End Class


''' <summary>
''' Support class for customization of the bjects properties.
''' Only LMSKBaseObject.ClassBaseObject is responsible for this functionality
''' </summary>
''' <remarks></remarks>
Public Class GlobalizedPropertyAttribute
    Inherits Attribute

    Private resourceName As String


    ''' <summary>
    ''' Only the name is set here. Description and Table stay Nothing until they are assigned.
    ''' </summary>
    Public Sub New(ByVal name As String)
        resourceName = name
    End Sub

    Public Property Name() As String
        Get
            Return resourceName
        End Get
        Set(ByVal Value As String)
            resourceName = Value
        End Set
    End Property

    Private resourceDescription As String


    Public Property Description() As String
        Get
            Return resourceDescription
        End Get
        Set(ByVal Value As String)
            resourceDescription = Value
        End Set
    End Property


    Private resourceTable As String


    Public Property Table() As String
        Get
            Return resourceTable
        End Get
        Set(ByVal value As String)
            resourceTable = value
        End Set
    End Property

    ''' <summary>
    ''' Sets the name, description and table in one step.
    ''' </summary>
    Public Sub New(ByVal _Name As String, ByVal Description As String, ByVal Table As String)
        resourceName = _Name
        resourceDescription = Description
        resourceTable = Table
    End Sub

End Class


''' <summary>
''' Support class for customization of the objects properties.
''' Only LMSKBaseObject.ClassBaseObject is responsible for this functionality
''' </summary>
''' <remarks></remarks>
Public Class GlobalizedObjectAttribute
    Inherits Attribute

    Private resourceTable As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Writes the same field as the Table setter.
    ''' </summary>
    Public Sub SetTable(ByVal name As String)
        resourceTable = name
    End Sub

    Public Property Table() As String
        Get
            Return resourceTable
        End Get
        Set(ByVal value As String)
            resourceTable = value
        End Set
    End Property

End Class
