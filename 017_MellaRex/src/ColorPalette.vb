' Keeps one CPaletteColor per mask colour that the kernel reports, and shows them to a
' PropertyGrid as rows of their own. The grid asks GetProperties for the rows, and each row is a
' CPalettePropertyDescriptor that holds only an index into the list. The row reads its name,
' description and value from the live entry whenever the grid asks. The remaining
' ICustomTypeDescriptor members hand off to TypeDescriptor. RaiseColorChange is public, so code
' outside the class can fire ColorChanged.
Imports LMHypKernelWrp6
Imports System.ComponentModel

Public Class CPalette
    Inherits CollectionBase
    Implements ICustomTypeDescriptor
    Private m_ResMan As New System.Resources.ResourceManager(GetType(CPaletteColor))

    Public m_kernel As CLMKernel
    Public m_propertygrid As PropertyGrid

    Public Event ColorChanged()

    Public Sub RaiseColorChange()
        RaiseEvent ColorChanged()
    End Sub

    ''' <summary>
    ''' Fills the list in kernel order, so entry i is mask colour i. For example, if GetNMaskColor
    ''' returns 3, indices 0, 1 and 2 are built; if it returns 0 or less, the loop is skipped and
    ''' the palette stays empty.
    ''' </summary>
    Sub New(ByVal kernel As CLMKernel, ByVal propGrid As PropertyGrid)
        MyBase.New()
        Dim nMaskColor As Integer
        Dim i As Integer
        Dim c As CPaletteColor
        m_kernel = kernel
        m_propertygrid = propGrid
        nMaskColor = m_kernel.GetNMaskColor
        For i = 0 To nMaskColor - 1
            c = New CPaletteColor(kernel, m_propertygrid, i, m_propertygrid, True, Me)
            Add(c)
        Next
    End Sub

    Public Sub Add(ByVal emp As CPaletteColor)

        List.Add(emp)

    End Sub

    Public Sub Remove(ByVal emp As CPaletteColor)

        List.Remove(emp)

    End Sub

    Default Public Property Items(ByVal index As Integer) As CPaletteColor

        Get
            Return CType(List(index), CPaletteColor)
        End Get
        Set(ByVal Value As CPaletteColor)
            List(index) = Value
        End Set

    End Property

    Function GetClassName() As String Implements ICustomTypeDescriptor.GetClassName

        ' Passing True as noCustomTypeDesc makes TypeDescriptor read the class's own metadata
        ' instead of calling back into this ICustomTypeDescriptor implementation, which would
        ' recurse; the delegating members below rely on the same flag.
        Return TypeDescriptor.GetClassName(Me, True)

    End Function

    Function GetAttributes() As AttributeCollection Implements ICustomTypeDescriptor.GetAttributes

        Return TypeDescriptor.GetAttributes(Me, True)

    End Function

    Function GetComponentName() As String Implements ICustomTypeDescriptor.GetComponentName

        Return TypeDescriptor.GetComponentName(Me, True)

    End Function

    Function GetConverter() As TypeConverter Implements ICustomTypeDescriptor.GetConverter

        Return TypeDescriptor.GetConverter(Me, True)

    End Function

    Function GetDefaultEvent() As EventDescriptor Implements ICustomTypeDescriptor.GetDefaultEvent

        Return TypeDescriptor.GetDefaultEvent(Me, True)

    End Function

    Function GetDefaultProperty() As PropertyDescriptor Implements ICustomTypeDescriptor.GetDefaultProperty

        Return TypeDescriptor.GetDefaultProperty(Me, True)

    End Function

    Function GetEditor(ByVal editorBaseType As System.Type) As Object Implements ICustomTypeDescriptor.GetEditor

        Return TypeDescriptor.GetEditor(Me, editorBaseType, True)

    End Function

    Function GetEvents(ByVal attributes() As Attribute) As EventDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetEvents

        Return TypeDescriptor.GetEvents(Me, attributes, True)

    End Function

    Function GetEvents() As EventDescriptorCollection Implements System.ComponentModel.ICustomTypeDescriptor.GetEvents

        Return TypeDescriptor.GetEvents(Me, True)

    End Function

    ''' <summary>
    ''' The grid passes the returned object as the component to the descriptors, and their GetValue
    ''' ignores it and reads from the collection it was built with.
    ''' </summary>
    Public Function GetPropertyOwner(ByVal pd As PropertyDescriptor) As Object Implements ICustomTypeDescriptor.GetPropertyOwner

        Return Me

    End Function

    ''' <summary>
    ''' The attribute filter is not applied, so every entry is listed whatever attributes the grid
    ''' asks for.
    ''' </summary>
    Function GetProperties(ByVal attributes() As Attribute) As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties

        Return GetProperties()

    End Function

    Function GetProperties() As PropertyDescriptorCollection Implements ICustomTypeDescriptor.GetProperties

        Dim idx As Integer
        Dim pds As PropertyDescriptorCollection
        pds = New PropertyDescriptorCollection(Nothing)
        Dim pd

        ' Descriptors are rebuilt on every call and capture only an index. After Remove, an older
        ' descriptor's index points to whichever entry now sits there, or past the end.
        For idx = 0 To Me.List.Count - 1
            pd = New CPalettePropertyDescriptor(Me, idx)
            pds.Add(pd)
        Next
        Return pds

    End Function

End Class

Public Class CPalettePropertyDescriptor
    Inherits PropertyDescriptor
    Private collection As CPalette = Nothing
    Private index As Integer = -1

    Public Sub New(ByVal coll As CPalette, ByVal idx As Integer)
        ' The internal name is "#" plus the index, so index 4 becomes "#4"; Name below rebuilds
        ' the same string rather than reading the stored one.
        MyBase.New("#" & idx.ToString(), Nothing)
        Me.collection = coll
        Me.index = idx
    End Sub
    Public Overrides ReadOnly Property Attributes() As AttributeCollection
        Get
            Return New AttributeCollection(Nothing)
        End Get
    End Property

    Public Overrides Function CanResetValue(ByVal component As Object) As Boolean
        Return True
    End Function

    Public Overrides ReadOnly Property ComponentType() As Type
        Get
            Return Me.collection.GetType()
        End Get
    End Property

    Public Overrides ReadOnly Property DisplayName() As String
        Get
            ' Read on each request, so after a colour is renamed the grid shows the new name the
            ' next time it refreshes.
            Dim p As CPaletteColor = CType(Me.collection(Me.index), CPaletteColor)
            Return p.ColorName
        End Get
    End Property

    Public Overrides ReadOnly Property Description() As String
        Get
            Dim p As CPaletteColor = CType(Me.collection(Me.index), CPaletteColor)
            Return p.ColorStr
        End Get
    End Property

    Public Overrides Function GetValue(ByVal component As Object) As Object
        ' The whole CPaletteColor object is the row's value, and PropertyType reports that entry's
        ' runtime type, so the grid treats the entry as the property value.
        Return Me.collection(Me.index)
    End Function

    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Return False
        End Get
    End Property

    Public Overrides ReadOnly Property Name() As String
        Get
            Return "#" & Me.index.ToString()
        End Get
    End Property

    Public Overrides ReadOnly Property PropertyType() As Type
        Get
            Return Me.collection(Me.index).GetType()
        End Get
    End Property

    Public Overrides Sub [ResetValue](ByVal component As Object)
    End Sub

    ''' <summary>
    ''' Returning True makes the grid treat every row as changed from its default.
    ''' </summary>
    Public Overrides Function ShouldSerializeValue(ByVal component As Object) As Boolean
        Return True
    End Function

    Public Overrides Sub SetValue(ByVal component As Object, ByVal value As Object)
    End Sub

End Class
