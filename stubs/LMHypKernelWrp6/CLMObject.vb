' Stand-in for the native engine's page object (LMHypKernelWrp6.CLMObject / ILMObject): the engine is not rebuilt;
' an object keeps its properties in a bag (set, then read back), which the kinds (LMHyp*WRP6) share.
' Drawing (thumbnails, window owner, regeneration) does nothing.
Imports System.Collections.Generic
Imports System.Xml.Linq

' Bag values are written with their type: plain values (String, numbers, Boolean, enums, Color...) through their
' TypeConverter, arrays item by item; any other value must implement IBagValue: it is written as
' <p type="AssemblyQualifiedName">ToXml()</p> and read back by Activator.CreateInstance(type) + FromXml(that element).
Public Interface IBagValue
    Function ToXml() As XElement
    Sub FromXml(ByVal e As XElement)
End Interface

Public Interface ILMObject
    Property ObjectName() As String
    Property IsMaximize() As Boolean
    Property x() As Integer
    Property y() As Integer
    Property w() As Integer
    Property h() As Integer
    Property IsInitialyVisible() As Boolean
    Property PublishOnInternet() As Boolean
    Property DelayApp() As Double
    Property DelayDisp() As Double
    Property EffectAppId() As Integer
    Property TextToolTip() As String
    Sub ObjectNameChanged(ByVal oldName As String, ByVal newName As String)
    Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
End Interface

Public Class CLMObject
    Implements ILMObject
    Friend m_kernel As CLMKernel
    Public ReadOnly Props As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    ' The kind code the object was made for (LMTXT, LMBUT...).
    Public Kind As String

    Public Function GetProp(ByVal name As String, Optional ByVal def As Object = Nothing) As Object
        Dim v As Object = Nothing
        If Props.TryGetValue(name, v) Then Return v
        Return def
    End Function

    Public Sub SetProp(ByVal name As String, ByVal value As Object)
        Props(name) = value
    End Sub

    Public Function Kernel() As CLMKernel
        Return m_kernel
    End Function

    ' ---- state copy ----
    Public Shared Function CloneValue(ByVal v As Object) As Object
        If v Is Nothing OrElse TypeOf v Is String OrElse v.GetType().IsValueType Then Return v
        If TypeOf v Is Array Then
            Dim a As Array = CType(CType(v, Array).Clone(), Array)
            For i As Integer = 0 To a.Length - 1 : a.SetValue(CloneValue(a.GetValue(i)), i) : Next
            Return a
        End If
        If TypeOf v Is ICloneable Then Return CType(v, ICloneable).Clone()
        If TypeOf v Is IBagValue Then Return ValueFromXml(ValueToXml("v", v))
        Return v
    End Function

    Public Overridable Sub CopyStateFrom(ByVal other As CLMObject)
        Props.Clear()
        For Each kv As KeyValuePair(Of String, Object) In other.Props : Props(kv.Key) = CloneValue(kv.Value) : Next
        Kind = other.Kind
    End Sub

    Public Overridable Function CloneState() As CLMObject
        Dim o As CLMObject = CType(Activator.CreateInstance(Me.GetType()), CLMObject)
        o.CopyStateFrom(Me)
        o.m_kernel = m_kernel
        Return o
    End Function

    ' ---- XML of the bag (used by the kernel's page files) ----
    Public Shared Function ValueToXml(ByVal name As String, ByVal v As Object) As XElement
        Dim e As New XElement(name)
        If v Is Nothing Then
            e.SetAttributeValue("type", "null")
        ElseIf TypeOf v Is IBagValue Then
            e.SetAttributeValue("type", v.GetType().AssemblyQualifiedName)
            e.Add(CType(v, IBagValue).ToXml())
        ElseIf TypeOf v Is Array Then
            e.SetAttributeValue("type", v.GetType().AssemblyQualifiedName)
            For Each i As Object In CType(v, Array) : e.Add(ValueToXml("i", i)) : Next
        Else
            e.SetAttributeValue("type", If(v.GetType().Assembly Is GetType(String).Assembly, v.GetType().FullName, v.GetType().AssemblyQualifiedName))
            e.Value = ComponentModel.TypeDescriptor.GetConverter(v.GetType()).ConvertToInvariantString(v)
        End If
        Return e
    End Function

    Public Shared Function ValueFromXml(ByVal e As XElement) As Object
        Dim tn As String = CStr(e.Attribute("type"))
        If tn = "null" Then Return Nothing
        Dim t As System.Type = System.Type.GetType(tn)
        If t Is Nothing Then Return e.Value
        If t.IsArray Then
            Dim items As New List(Of XElement)(e.Elements("i"))
            Dim a As Array = Array.CreateInstance(t.GetElementType(), items.Count)
            For i As Integer = 0 To items.Count - 1 : a.SetValue(ValueFromXml(items(i)), i) : Next
            Return a
        End If
        If GetType(IBagValue).IsAssignableFrom(t) Then
            Dim o As IBagValue = CType(Activator.CreateInstance(t), IBagValue)
            For Each c As XElement In e.Elements() : o.FromXml(c) : Exit For : Next
            Return o
        End If
        Return ComponentModel.TypeDescriptor.GetConverter(t).ConvertFromInvariantString(e.Value)
    End Function

    Public Overridable Function SaveXml() As XElement
        Dim e As New XElement("object", New XAttribute("kind", If(Kind, "")), New XAttribute("class", Me.GetType().AssemblyQualifiedName))
        For Each kv As KeyValuePair(Of String, Object) In Props
            Dim p As XElement = ValueToXml("p", kv.Value)
            p.SetAttributeValue("name", kv.Key)
            e.Add(p)
        Next
        Return e
    End Function

    Public Overridable Sub LoadXml(ByVal e As XElement)
        Props.Clear()
        Kind = CStr(e.Attribute("kind"))
        For Each p As XElement In e.Elements("p") : Props(CStr(p.Attribute("name"))) = ValueFromXml(p) : Next
    End Sub

    ' ---- ILMObject / CLMObject members, bag-backed (key = member name) ----
    Public Overridable Property ObjectName() As String Implements ILMObject.ObjectName
        Get
            Return CStr(GetProp("ObjectName", ""))
        End Get
        Set(ByVal value As String)
            Dim old As String = ObjectName
            SetProp("ObjectName", value)
            If m_kernel IsNot Nothing AndAlso old <> "" AndAlso old <> value Then m_kernel.ObjectRenamed(Me, old, value)
        End Set
    End Property
    Public Overridable Sub ObjectNameChanged(ByVal oldName As String, ByVal newName As String) Implements ILMObject.ObjectNameChanged
        If m_kernel IsNot Nothing Then m_kernel.ObjectRenamed(Me, oldName, newName)
    End Sub
    Public Overridable Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer) Implements ILMObject.GetDefaultWH
        w = CInt(GetProp("DefaultW", 100)) : h = CInt(GetProp("DefaultH", 50))
    End Sub
    Public Overridable Property x() As Integer Implements ILMObject.x
        Get
            Return CInt(GetProp("x", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("x", value)
        End Set
    End Property
    Public Overridable Property y() As Integer Implements ILMObject.y
        Get
            Return CInt(GetProp("y", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("y", value)
        End Set
    End Property
    Public Overridable Property w() As Integer Implements ILMObject.w
        Get
            Return CInt(GetProp("w", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("w", value)
        End Set
    End Property
    Public Overridable Property h() As Integer Implements ILMObject.h
        Get
            Return CInt(GetProp("h", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("h", value)
        End Set
    End Property
    Public Overridable Property IsMaximize() As Boolean Implements ILMObject.IsMaximize
        Get
            Return CBool(GetProp("IsMaximize", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsMaximize", value)
        End Set
    End Property
    Public Overridable Property IsInitialyVisible() As Boolean Implements ILMObject.IsInitialyVisible
        Get
            Return CBool(GetProp("IsInitialyVisible", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsInitialyVisible", value)
        End Set
    End Property
    Public Overridable Property PublishOnInternet() As Boolean Implements ILMObject.PublishOnInternet
        Get
            Return CBool(GetProp("PublishOnInternet", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("PublishOnInternet", value)
        End Set
    End Property
    Public Overridable Property DelayApp() As Double Implements ILMObject.DelayApp
        Get
            Return CDbl(GetProp("DelayApp", 0.0))
        End Get
        Set(ByVal value As Double)
            SetProp("DelayApp", value)
        End Set
    End Property
    Public Overridable Property DelayDisp() As Double Implements ILMObject.DelayDisp
        Get
            Return CDbl(GetProp("DelayDisp", 0.0))
        End Get
        Set(ByVal value As Double)
            SetProp("DelayDisp", value)
        End Set
    End Property
    Public Overridable Property EffectAppId() As Integer Implements ILMObject.EffectAppId
        Get
            Return CInt(GetProp("EffectAppId", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("EffectAppId", value)
        End Set
    End Property
    ' One value with the Message of the object's tooltip (the bag's "ToolTip", which the kinds' GetToolTip hand out).
    Public Overridable Property TextToolTip() As String Implements ILMObject.TextToolTip
        Get
            Dim t As CLMToolTip = TryCast(GetProp("ToolTip"), CLMToolTip)
            Return If(t Is Nothing, "", t.Message)
        End Get
        Set(ByVal value As String)
            Dim t As CLMToolTip = TryCast(GetProp("ToolTip"), CLMToolTip)
            If t Is Nothing Then t = New CLMToolTip() : SetProp("ToolTip", t)
            t.Message = value
        End Set
    End Property
    Public Overridable Property GroupName() As String
        Get
            Return CStr(GetProp("GroupName", ""))
        End Get
        Set(ByVal value As String)
            SetProp("GroupName", value)
        End Set
    End Property
    Public Overridable Property IsGroup() As Boolean
        Get
            Return CBool(GetProp("IsGroup", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsGroup", value)
        End Set
    End Property
    Public Overridable Property ButtonStyle() As Integer
        Get
            Return CInt(GetProp("ButtonStyle", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("ButtonStyle", value)
        End Set
    End Property
    Public Overridable Property Target() As Integer
        Get
            Return CInt(GetProp("Target", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Target", value)
        End Set
    End Property
    Public Overridable Property IsGroupOpen() As Boolean
        Get
            Return CBool(GetProp("IsGroupOpen", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsGroupOpen", value)
        End Set
    End Property
    Public Overridable Property animationType() As Integer
        Get
            Return CInt(GetProp("animationType", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("animationType", value)
        End Set
    End Property
    Public Overridable Property NLoop() As Integer
        Get
            Return CInt(GetProp("NLoop", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("NLoop", value)
        End Set
    End Property
    Public Overridable Property [Loop]() As Boolean
        Get
            Return CBool(GetProp("Loop", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Loop", value)
        End Set
    End Property
    Public Overridable Property IsGroupLock() As Boolean
        Get
            Return CBool(GetProp("IsGroupLock", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsGroupLock", value)
        End Set
    End Property
    Public Overridable Property Message() As String
        Get
            Return CStr(GetProp("Message", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Message", value)
        End Set
    End Property
    Public Overridable Property AutoStart() As Boolean
        Get
            Return CBool(GetProp("AutoStart", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("AutoStart", value)
        End Set
    End Property
    Public Overridable Property ControlBar() As Boolean
        Get
            Return CBool(GetProp("ControlBar", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("ControlBar", value)
        End Set
    End Property
    Public Overridable Property BgGColorStr() As String
        Get
            Return CStr(GetProp("BgGColorStr", ""))
        End Get
        Set(ByVal value As String)
            SetProp("BgGColorStr", value)
        End Set
    End Property
    Public Overridable Property speed() As Integer
        Get
            Return CInt(GetProp("speed", 100))
        End Get
        Set(ByVal value As Integer)
            SetProp("speed", value)
        End Set
    End Property
    Public Overridable Property FramesBySec() As Double
        Get
            Return CDbl(GetProp("FramesBySec", 0.0))
        End Get
        Set(ByVal value As Double)
            SetProp("FramesBySec", value)
        End Set
    End Property
    Public Overridable Property Is2States() As Boolean
        Get
            Return CBool(GetProp("Is2States", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Is2States", value)
        End Set
    End Property
    Public Overridable Property HtmlCode() As String
        Get
            Return CStr(GetProp("HtmlCode", ""))
        End Get
        Set(ByVal value As String)
            SetProp("HtmlCode", value)
        End Set
    End Property
    ' The kinds whose dialogs edit the object's link (the link tab LMTabBranch, the text's link dialog) carry one.
    Public Overridable Property haveDefaultLink() As Boolean
        Get
            Return CBool(GetProp("haveDefaultLink", Array.IndexOf({"LMTXT", "LMIMG", "LMBUT", "LMFLC", "LMSND", "LMFLASH", "LMPAGE"}, Kind) >= 0))
        End Get
        Set(ByVal value As Boolean)
            SetProp("haveDefaultLink", value)
        End Set
    End Property
    Public Overridable Property supportsRegenerate() As Boolean
        Get
            Return CBool(GetProp("supportsRegenerate", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("supportsRegenerate", value)
        End Set
    End Property
    Public Overridable Property Action() As String
        Get
            Return CStr(GetProp("Action", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Action", value)
        End Set
    End Property
    Public Overridable Property Enabled() As Boolean
        Get
            Return CBool(GetProp("Enabled", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("Enabled", value)
        End Set
    End Property
    Public Overridable Property frameStyle() As Integer
        Get
            Return CInt(GetProp("frameStyle", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("frameStyle", value)
        End Set
    End Property
    Public Overridable Property IsPassword() As Boolean
        Get
            Return CBool(GetProp("IsPassword", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsPassword", value)
        End Set
    End Property
    Public Overridable Property IsPressOnStart() As Boolean
        Get
            Return CBool(GetProp("IsPressOnStart", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsPressOnStart", value)
        End Set
    End Property
    Public Overridable Property OverwriteBgGColor() As Boolean
        Get
            Return CBool(GetProp("OverwriteBgGColor", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("OverwriteBgGColor", value)
        End Set
    End Property
    Public Overridable Property IsAspectRatio() As Boolean
        Get
            Return CBool(GetProp("IsAspectRatio", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsAspectRatio", value)
        End Set
    End Property
    Public Overridable Property Compression() As Integer
        Get
            Return CInt(GetProp("Compression", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Compression", value)
        End Set
    End Property
    Public Overridable Property NBranch() As Integer
        Get
            Return CInt(GetProp("NBranch", 1))
        End Get
        Set(ByVal value As Integer)
            SetProp("NBranch", value)
        End Set
    End Property
    Public Overridable Property BgColorStr() As String
        Get
            Return CStr(GetProp("BgColorStr", ""))
        End Get
        Set(ByVal value As String)
            SetProp("BgColorStr", value)
        End Set
    End Property
    Public Overridable Property BgColorInvisible() As Boolean
        Get
            Return CBool(GetProp("BgColorInvisible", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BgColorInvisible", value)
        End Set
    End Property
    Public Overridable Property Type() As Integer
        Get
            Return CInt(GetProp("Type", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Type", value)
        End Set
    End Property
    Public Overridable Property PageError() As String
        Get
            Return CStr(GetProp("PageError", ""))
        End Get
        Set(ByVal value As String)
            SetProp("PageError", value)
        End Set
    End Property
    Public Overridable Property BlockRightClick() As Boolean
        Get
            Return CBool(GetProp("BlockRightClick", False))
        End Get
        Set(ByVal value As Boolean)
            SetProp("BlockRightClick", value)
        End Set
    End Property
    Public Overridable Property UseProjectMeta() As Boolean
        Get
            Return CBool(GetProp("UseProjectMeta", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("UseProjectMeta", value)
        End Set
    End Property
    Public Overridable Property Metatags() As String
        Get
            Return CStr(GetProp("Metatags", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Metatags", value)
        End Set
    End Property
    Public Overridable Property Filename() As String
        Get
            Return CStr(GetProp("Filename", ""))
        End Get
        Set(ByVal value As String)
            SetProp("Filename", value)
        End Set
    End Property
    Public Overridable Property FilenameBitmapMask() As String
        Get
            Return CStr(GetProp("FilenameBitmapMask", ""))
        End Get
        Set(ByVal value As String)
            SetProp("FilenameBitmapMask", value)
        End Set
    End Property
    Public Overridable Property IsEditVisible() As Boolean
        Get
            Return CBool(GetProp("IsEditVisible", True))
        End Get
        Set(ByVal value As Boolean)
            SetProp("IsEditVisible", value)
        End Set
    End Property
    Public Overridable ReadOnly Property GetTypeOf() As String
        Get
            Return Kind
        End Get
    End Property
    Public Overridable Function IsLock() As Boolean
        Return CBool(GetProp("IsLock", False))
    End Function
    Public Overridable Function Info() As String
        Return ObjectName & If(Kind <> "", " (" & Kind & ")", "")
    End Function
    Public Overridable Function Duplicate() As CLMObject
        Return CloneState()
    End Function
    Public Overridable Function GetThumnail(ByVal w As Integer, ByVal h As Integer) As Integer
        Return 0 ' the engine drew a bitmap handle; the stand-in draws none
    End Function
    Public Overridable Sub RefreshThumnail()
    End Sub
    Public Overridable Sub ReGenerate()
    End Sub
    Public Overridable Sub SetWindowOwner(ByVal hwnd As Object)
    End Sub
    Public Overridable Sub GetKernel(ByRef kernel As CLMKernel)
        kernel = m_kernel
    End Sub
    Public Overridable Sub GetBranch(ByVal index As Integer, ByRef branch As CLMBranch)
        Dim b As CLMBranch = TryCast(GetProp("Branch" & index), CLMBranch)
        If b Is Nothing Then
            b = New CLMBranch() : b.SetProp("BranchName", If(index = 0, "Link", "Link" & index)) : SetProp("Branch" & index, b)
        End If
        b.m_kernel = m_kernel
        branch = b
    End Sub
    Public Overridable Sub GetNMasks(ByRef n As Integer, Optional ByRef n2 As Integer = 0)
        n = CInt(GetProp("NMasks", 0)) : n2 = n
    End Sub
    ' group members
    Protected Function NameList(ByVal key As String) As List(Of String)
        Dim l As New List(Of String)
        Dim a As String() = TryCast(GetProp(key), String())
        If a IsNot Nothing Then l.AddRange(a)
        Return l
    End Function
    Public Overridable Sub GetListObjects(ByRef names As Object)
        names = NameList("Children").ToArray()
    End Sub
    Public Overridable Sub GroupGetChildsName(ByRef names As Object)
        names = NameList("Children").ToArray()
    End Sub
    Public Overridable Sub AddObject(ByVal name As String)
        Dim l As List(Of String) = NameList("Children")
        Dim o As CLMObject = If(m_kernel Is Nothing, Nothing, m_kernel.FindObject(name))
        If m_kernel IsNot Nothing Then m_kernel.PushUndoModifyObject(Me) : m_kernel.PushUndoModifyObject(o)
        If Not l.Contains(name) Then l.Add(name)
        SetProp("Children", l.ToArray())
        If o IsNot Nothing Then o.GroupName = ObjectName
    End Sub
    Public Overridable Sub RemoveObject(ByVal name As String)
        Dim l As List(Of String) = NameList("Children")
        Dim o As CLMObject = If(m_kernel Is Nothing, Nothing, m_kernel.FindObject(name))
        If m_kernel IsNot Nothing Then m_kernel.PushUndoModifyObject(Me) : m_kernel.PushUndoModifyObject(o)
        l.Remove(name)
        SetProp("Children", l.ToArray())
        If o IsNot Nothing AndAlso o.GroupName = ObjectName Then o.GroupName = ""
    End Sub
    ' events and actions the object offers to the script editors
    Public Overridable Sub GetEventsName(ByRef names As Object)
        names = CType(GetProp("EventsName", New String() {"OnClick", "OnMouseEnter", "OnMouseLeave"}), String()).Clone()
    End Sub
    Public Overridable Sub GetEventsDescription(ByRef names As Object)
        names = CType(GetProp("EventsDescription", New String() {"Click", "Mouse enter", "Mouse leave"}), String()).Clone()
    End Sub
    Public Overridable Sub GetLinkEventsName(ByRef names As Object)
        names = CType(GetProp("LinkEventsName", New String() {"OnClick"}), String()).Clone()
    End Sub
    Public Overridable Sub GetLinkEventsDescription(ByRef names As Object)
        names = CType(GetProp("LinkEventsDescription", New String() {"Click"}), String()).Clone()
    End Sub
    Public Overridable Sub GetActionsName(ByRef names As Object)
        names = CType(GetProp("ActionsName", New String() {"Show", "Hide"}), String()).Clone()
    End Sub
    Public Overridable Sub GetActionsDescription(ByRef names As Object)
        names = CType(GetProp("ActionsDescription", New String() {"Show", "Hide"}), String()).Clone()
    End Sub
End Class
