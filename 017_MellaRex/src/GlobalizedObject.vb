Imports System.ComponentModel

''' <summary>
''' Base of the property-grid classes: the grid reads the properties through DerivedClassGetProperties,
''' which a derived class may override to wrap each descriptor its own way.
''' </summary>
Public Class GlobalizedObject
    Implements ICustomTypeDescriptor

    ''' <summary>
    ''' Filled once by Globalize and then returned as is, whichever of the two overloads asks later.
    ''' </summary>
    Protected globalizedProps As PropertyDescriptorCollection

    ''' <summary>
    ''' Nothing is set here, and globalizedProps stays Nothing until the first property request.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Built once and cached in globalizedProps: each property wrapped in a GlobalizedPropertyDescriptor,
    ''' which reads its display name from the class's table (Namespace.ClassName, key = property name).
    ''' </summary>
    Public Overridable Function DerivedClassGetProperties() As PropertyDescriptorCollection
        ' Passing True makes TypeDescriptor read the reflected properties without calling back
        ' into this class's GetProperties, which would loop.
        Return Globalize(TypeDescriptor.GetProperties(Me, True))
    End Function

    Public Overridable Function DerivedClassGetPropertiesParam(ByVal attributes() As Attribute) As PropertyDescriptorCollection
        ' Works the same way with the attribute filter. Once the cache exists, the attributes no
        ' longer change the result.
        Return Globalize(TypeDescriptor.GetProperties(Me, attributes, True))
    End Function

    Private Function Globalize(ByVal baseProps As PropertyDescriptorCollection) As PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            ' Passing Nothing gives an empty collection that is not read-only, so Add works.
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each p As PropertyDescriptor In baseProps
                ' Every property is wrapped in the order the base collection lists them.
                globalizedProps.Add(New GlobalizedPropertyDescriptor(p))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <summary>
    ''' These members forward to TypeDescriptor with True for the same reason: it returns the
    ''' default reflected data without re-entering this class.
    ''' </summary>
    Public Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes
        Return TypeDescriptor.GetAttributes(Me, True)
    End Function
    Public Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName
        Return TypeDescriptor.GetClassName(Me, True)
    End Function
    Public Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName
        Return TypeDescriptor.GetComponentName(Me, True)
    End Function
    Public Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter
        Return TypeDescriptor.GetConverter(Me, True)
    End Function
    Public Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent
        Return TypeDescriptor.GetDefaultEvent(Me, True)
    End Function
    Public Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty
        Return TypeDescriptor.GetDefaultProperty(Me, True)
    End Function
    Public Function GetEditor(ByVal editorBaseType As Type) As Object Implements ICustomTypeDescriptor.GetEditor
        Return TypeDescriptor.GetEditor(Me, editorBaseType, True)
    End Function
    Public Function GetEvents() As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
        Return TypeDescriptor.GetEvents(Me, True)
    End Function
    Public Function GetEvents(ByVal attributes() As Attribute) As EventDescriptorCollection Implements ICustomTypeDescriptor.GetEvents
        Return TypeDescriptor.GetEvents(Me, attributes, True)
    End Function
    Public Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
        ' Going through the overridable method lets a derived class change what the grid shows.
        Return DerivedClassGetProperties()
    End Function
    Public Function GetProperties(ByVal attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties
        ' The filtered request takes its own overridable path, so a derived class must override
        ' both methods to change every property list.
        Return DerivedClassGetPropertiesParam(attributes)
    End Function
    Public Function GetPropertyOwner(ByVal pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner
        ' Returns Me because the wrapped descriptors get and set values on this object itself.
        Return Me
    End Function
End Class
