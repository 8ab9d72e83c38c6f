' Stand-in for the native engine's link (LMHypKernelWrp6.CLMBranch / CLMBranchClass): a bag of link settings,
' set then read back, copied and saved with the object that holds it.
Imports System.Collections.Generic
Imports System.Xml.Linq

Public Class CLMBranch
    Implements IBagValue, ICloneable
    Friend m_kernel As CLMKernel
    Public ReadOnly Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Function GetProp(ByVal name As String, Optional ByVal def As Object = Nothing) As Object
        Dim v As Object = Nothing
        If Props.TryGetValue(name, v) Then Return v
        Return def
    End Function
    Public Sub SetProp(ByVal name As String, ByVal value As Object)
        Props(name) = value
    End Sub

    Public Sub CopyTo(ByVal other As CLMBranch)
        other.Props.Clear()
        For Each kv As KeyValuePair(Of String, Object) In Props : other.Props(kv.Key) = kv.Value : Next
    End Sub
    Public Function Clone() As Object Implements ICloneable.Clone
        Dim b As New CLMBranch() : CopyTo(b) : b.m_kernel = m_kernel : Return b
    End Function
    Public Sub GetKernel(ByRef kernel As CLMKernel)
        kernel = m_kernel
    End Sub
    Public Function ToXml() As XElement Implements IBagValue.ToXml
        Dim e As New XElement("branch")
        For Each kv As KeyValuePair(Of String, Object) In Props
            Dim p As XElement = CLMObject.ValueToXml("p", kv.Value) : p.SetAttributeValue("name", kv.Key) : e.Add(p)
        Next
        Return e
    End Function
    Public Sub FromXml(ByVal e As XElement) Implements IBagValue.FromXml
        Props.Clear()
        For Each p As XElement In e.Elements("p") : Props(CStr(p.Attribute("name"))) = CLMObject.ValueFromXml(p) : Next
    End Sub

    Public ReadOnly Property BranchName() As String
        Get
            Return CStr(GetProp("BranchName", "Link"))
        End Get
    End Property
    ' the link relative to the project's folder
    Public ReadOnly Property RelatifLinkTo() As String
        Get
            Return If(m_kernel Is Nothing, LinkTo, m_kernel.FileToRelatifPath(LinkTo))
        End Get
    End Property
    Public Property LinkTo() As String
        Get
            Return CStr(GetProp("LinkTo", ""))
        End Get
        Set(ByVal value As String)
            SetProp("LinkTo", value)
        End Set
    End Property
    Public Property BrowserOpenInNewWindow() As Boolean
        Get
            Return CBool(GetProp("BrowserOpenInNewWindow", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserOpenInNewWindow", value)
        End Set
    End Property
    Public Property BrowserW() As Integer
        Get
            Return CInt(GetProp("BrowserW", 640))
        End Get
        Set(ByVal value As Integer)
            SetProp("BrowserW", value)
        End Set
    End Property
    Public Property BrowserH() As Integer
        Get
            Return CInt(GetProp("BrowserH", 480))
        End Get
        Set(ByVal value As Integer)
            SetProp("BrowserH", value)
        End Set
    End Property
    Public Property GadgetID() As Integer
        Get
            Return CInt(GetProp("GadgetID", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("GadgetID", value)
        End Set
    End Property
    Public Property IsShowStamp() As Boolean
        Get
            Return CBool(GetProp("IsShowStamp", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsShowStamp", value)
        End Set
    End Property
    Public Property delay() As Single
        Get
            Return CSng(GetProp("delay", 0))
        End Get
        Set(ByVal value As Single)
            SetProp("delay", value)
        End Set
    End Property
    Public Property BrowserStatus() As Boolean
        Get
            Return CBool(GetProp("BrowserStatus", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserStatus", value)
        End Set
    End Property
    Public Property BrowserMenuBar() As Boolean
        Get
            Return CBool(GetProp("BrowserMenuBar", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserMenuBar", value)
        End Set
    End Property
    Public Property BrowserToolBar() As Boolean
        Get
            Return CBool(GetProp("BrowserToolBar", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserToolBar", value)
        End Set
    End Property
    Public Property BrowserScrollBar() As Boolean
        Get
            Return CBool(GetProp("BrowserScrollBar", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserScrollBar", value)
        End Set
    End Property
    Public Property BrowserResizeEnable() As Boolean
        Get
            Return CBool(GetProp("BrowserResizeEnable", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserResizeEnable", value)
        End Set
    End Property
    Public Property BrowserSetDefaultWH() As Boolean
        Get
            Return CBool(GetProp("BrowserSetDefaultWH", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BrowserSetDefaultWH", value)
        End Set
    End Property
    Public Property BrowserWindowName() As String
        Get
            Return CStr(GetProp("BrowserWindowName", ""))
        End Get
        Set(ByVal value As String)
            SetProp("BrowserWindowName", value)
        End Set
    End Property
    Public Property Parameter() As String
        Get
            Return CStr(GetProp("Parameter", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Parameter", value)
        End Set
    End Property
    Public Property CmdShow() As Boolean
        Get
            Return CBool(GetProp("CmdShow", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("CmdShow", value)
        End Set
    End Property
    Public Property IsProgDependant() As Boolean
        Get
            Return CBool(GetProp("IsProgDependant", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsProgDependant", value)
        End Set
    End Property
    Public Property IsCloseApp() As Boolean
        Get
            Return CBool(GetProp("IsCloseApp", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsCloseApp", value)
        End Set
    End Property
End Class

Public Class CLMBranchClass
    Inherits CLMBranch
End Class
