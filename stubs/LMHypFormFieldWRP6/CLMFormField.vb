' Stand-in for the native engine's form field (LMHypFormFieldWRP6.CLMFormField, kind LMFFIELD): its settings and the
' items of a list/combo field (text, value, selected) are kept in the base bag (set, then read back, copied, saved);
' the owner forms and variables offered are those of the kernel's current page. The engine drew the field; the
' stand-in draws nothing.
Public Class CLMFormField
    Inherits CLMObject

    Public Sub New()
        Kind = "LMFFIELD"
    End Sub

    Public Property Size() As Integer
        Get
            Return CInt(GetProp("Size", -1))
        End Get
        Set(ByVal value As Integer)
            SetProp("Size", value)
        End Set
    End Property
    Public Property Value() As String
        Get
            Return CStr(GetProp("Value", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Value", value)
        End Set
    End Property
    Public Property MaxLength() As Integer
        Get
            Return CInt(GetProp("MaxLength", -1))
        End Get
        Set(ByVal value As Integer)
            SetProp("MaxLength", value)
        End Set
    End Property
    Public Property Multilines() As Boolean
        Get
            Return CBool(GetProp("Multilines", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Multilines", value)
        End Set
    End Property
    Public Property Cols() As Integer
        Get
            Return CInt(GetProp("Cols", -1))
        End Get
        Set(ByVal value As Integer)
            SetProp("Cols", value)
        End Set
    End Property
    Public Property Rows() As Integer
        Get
            Return CInt(GetProp("Rows", -1))
        End Get
        Set(ByVal value As Integer)
            SetProp("Rows", value)
        End Set
    End Property
    Public Property Checked() As Boolean
        Get
            Return CBool(GetProp("Checked", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Checked", value)
        End Set
    End Property
    Public Property Password() As Boolean
        Get
            Return CBool(GetProp("Password", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Password", value)
        End Set
    End Property
    Public Property ButtonAction() As Integer
        Get
            Return CInt(GetProp("ButtonAction", 1))
        End Get
        Set(ByVal value As Integer)
            SetProp("ButtonAction", value)
        End Set
    End Property
    Public Property WrapType() As Integer
        Get
            Return CInt(GetProp("WrapType", 1))
        End Get
        Set(ByVal value As Integer)
            SetProp("WrapType", value)
        End Set
    End Property
    Public Property AllowMultiSelect() As Boolean
        Get
            Return CBool(GetProp("AllowMultiSelect", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("AllowMultiSelect", value)
        End Set
    End Property
    Public Property Variable() As String
        Get
            Return CStr(GetProp("Variable", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Variable", value)
        End Set
    End Property
    Public Property OwnerForm() As String
        Get
            Return CStr(GetProp("OwnerForm", ""))
        End Get
        Set(ByVal value As String)
            SetProp("OwnerForm", value)
        End Set
    End Property
    Public Property Required() As Boolean
        Get
            Return CBool(GetProp("Required", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Required", value)
        End Set
    End Property
    Public Property MustDigit() As Boolean
        Get
            Return CBool(GetProp("MustDigit", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("MustDigit", value)
        End Set
    End Property
    Public Property MustAlpha() As Boolean
        Get
            Return CBool(GetProp("MustAlpha", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("MustAlpha", value)
        End Set
    End Property
    Public Property MustMail() As Boolean
        Get
            Return CBool(GetProp("MustMail", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("MustMail", value)
        End Set
    End Property

    ' list/combo items: parallel arrays of texts, values and selected flags (1/0)
    Public Sub SetListValue(ByVal labels As Object, ByVal values As Object, ByVal selected As Object)
        Dim n As Integer = If(labels Is Nothing, 0, CType(labels, Array).Length)
        Dim l(n - 1) As String, v(n - 1) As String, s(n - 1) As Integer
        For i As Integer = 0 To n - 1
            l(i) = CStr(CType(labels, Array).GetValue(i))
            v(i) = If(values Is Nothing OrElse i >= CType(values, Array).Length, "", CStr(CType(values, Array).GetValue(i)))
            s(i) = If(selected Is Nothing OrElse i >= CType(selected, Array).Length, 0, CInt(CType(selected, Array).GetValue(i)))
        Next
        SetProp("ListLabels", l) : SetProp("ListValues", v) : SetProp("ListSelected", s)
    End Sub
    Public Sub GetListValue(ByRef labels() As String, ByRef values() As String, ByRef selected() As Integer)
        labels = CType(CType(GetProp("ListLabels", New String() {}), String()).Clone(), String())
        values = CType(CType(GetProp("ListValues", New String() {}), String()).Clone(), String())
        selected = CType(CType(GetProp("ListSelected", New Integer() {}), Integer()).Clone(), Integer())
    End Sub

    ' names of the page's forms
    Public Sub GetFormElemList(ByRef names() As String)
        Dim l As New List(Of String)
        For Each o As CLMObject In PageObjects()
            If o.Kind = "LMFORM" Then l.Add(o.ObjectName)
        Next
        names = l.ToArray()
    End Sub
    ' the variables the page's fields already use
    Public Sub GetFormVariableList(ByRef names() As String)
        Dim l As New List(Of String)
        For Each o As CLMObject In PageObjects()
            Dim f As CLMFormField = TryCast(o, CLMFormField)
            If f IsNot Nothing AndAlso f.Variable <> "" AndAlso Not l.Contains(f.Variable) Then l.Add(f.Variable)
        Next
        names = l.ToArray()
    End Sub
    Private Function PageObjects() As List(Of CLMObject)
        Dim r As New List(Of CLMObject)
        Dim k As CLMKernel = Kernel()
        If k Is Nothing Then Return r
        Dim names As Object = Nothing
        k.GetListObjectName(names)
        For Each n As Object In CType(names, IEnumerable)
            Dim o As CLMObject = k.FindObject(CStr(n))
            If o IsNot Nothing Then r.Add(o)
        Next
        Return r
    End Function

    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 120 : h = 22
    End Sub
End Class
