' Exposes a link's browser-window options as one expandable entry in a property grid.
' CBrowserWindow passes each property through to m_branch. Each setter calls
' m_kernel.PushUndoLink(m_branch) before writing. Width, height and window name are validated
' first, and rejected input shows a message and changes nothing.
' CBrowserWindowExpandableObjectConverter decides from the selected link or links whether the
' entry can expand: only when each selected link's branch opens in a new window. m_kernel and
' m_branch are public and must be assigned before any property is read or set.
Imports System.ComponentModel
Imports System.Resources
Imports LMHypKernelWrp6

<TypeConverter(GetType(CBrowserWindowExpandableObjectConverter))> _
Public Class CBrowserWindow
    Inherits GlobalizedObject

    ''' <summary>
    ''' Resource manager for this class's own resources; it supplies the localized error texts and
    ''' caption shown when validation fails.
    ''' </summary>
    Dim m_ResMan As New Resources.ResourceManager(GetType(CBrowserWindow))

    Public m_kernel As CLMKernel
    Public m_branch As CLMBranch

    ''' <summary>
    ''' TrueFalseConverter shows this value as localized true/false words rather than the default
    ''' boolean names.
    ''' </summary>
    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserStatus() As Boolean
        Get
            Return m_branch.BrowserStatus
        End Get
        Set(ByVal Value As Boolean)
            ' The undo link is pushed before the branch changes, so it is taken from the state
            ' before the edit; the other boolean setters use the same order.
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserStatus = Value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserMenuBar() As Boolean
        Get
            Return m_branch.BrowserMenuBar
        End Get
        Set(ByVal Value As Boolean)
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserMenuBar = Value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserToolBar() As Boolean
        Get
            Return m_branch.BrowserToolBar
        End Get
        Set(ByVal Value As Boolean)
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserToolBar = Value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserScrollBar() As Boolean
        Get
            Return m_branch.BrowserScrollBar
        End Get
        Set(ByVal Value As Boolean)
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserScrollBar = Value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserResizeEnable() As Boolean
        Get
            Return m_branch.BrowserResizeEnable
        End Get
        Set(ByVal Value As Boolean)
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserResizeEnable = Value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BrowserSetDefaultWH() As Boolean
        Get
            Return m_branch.BrowserSetDefaultWH
        End Get
        Set(ByVal Value As Boolean)
            m_kernel.PushUndoLink(m_branch)
            m_branch.BrowserSetDefaultWH = Value
        End Set
    End Property

    Public Property BrowserW() As String
        Get
            Return m_branch.BrowserW
        End Get
        Set(ByVal Value As String)
            Dim v As Integer
            ' CInt throws on text that is not a number, and the range check throws too, so both
            ' reach the same Catch. Example: "800" stores 800, while "abc", "-5" or "10001" show
            ' the message and leave the width unchanged; 0 and 10000 are accepted.
            Try
                v = CInt(Value)
                If v < 0 Or v > 10000 Then Throw New Exception("badwidth")
            Catch
                MsgBox(m_ResMan.GetString("RES_URL_BAD_WIDTH"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End Try
            ' Reached only after validation, so rejected input adds no undo link.
            Me.m_kernel.PushUndoLink(m_branch)
            Me.m_branch.BrowserW = v
        End Set
    End Property

    Public Property BrowserH() As String
        Get
            Return m_branch.BrowserH
        End Get
        Set(ByVal Value As String)
            Dim v As Integer
            ' Same rule as BrowserW: whole numbers 0 to 10000 inclusive are stored, anything else
            ' is reported and dropped.
            Try
                v = CInt(Value)
                If v < 0 Or v > 10000 Then Throw New Exception("badheight")
            Catch
                MsgBox(m_ResMan.GetString("RES_URL_BAD_HEIGHT"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End Try
            Me.m_kernel.PushUndoLink(m_branch)
            Me.m_branch.BrowserH = v
        End Set
    End Property

    Public Property BrowserWindowName() As String
        Get
            Return m_branch.BrowserWindowName
        End Get
        Set(ByVal Value As String)
            Dim Globalvbhelper As New VBHelpers
            ' The name is checked with IsObjectNameValid against the kernel; an invalid name
            ' records neither an undo link nor the value.
            If Not Globalvbhelper.IsObjectNameValid(Me.m_kernel, Value) Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Exit Property
            End If
            Me.m_kernel.PushUndoLink(m_branch)
            Me.m_branch.BrowserWindowName = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns empty text, so wherever this object is shown as a string, nothing appears.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return ""
    End Function

End Class

''' <summary>
''' Classe permettant de gérer l'affichage des options d'une fenêtre en tant que propriétés d'un lien.
''' </summary>
''' <remarks></remarks>
Public Class CBrowserWindowExpandableObjectConverter
    Inherits ExpandableObjectConverter

    Public Sub New()

    End Sub

    Overrides Function GetProperties(ByVal tdesc As ITypeDescriptorContext, ByVal obj As Object, ByVal attr() As Attribute) As PropertyDescriptorCollection
        Dim myArr As Array
        Dim count As Object
        Dim OneLink As CLink

        ' With several links selected the instance is an array; sub-properties are offered only if
        ' every link's branch opens in a new window, otherwise Nothing is returned and there is
        ' nothing to expand. An empty array falls through to the base properties.
        If TypeOf (tdesc.Instance) Is Array Then
            ' Spécifique au PropertiesBrowser d'ICSharpCode
            myArr = tdesc.Instance
            For count = 0 To myArr.Length - 1
                OneLink = myArr(count)
                If Not OneLink.branch.BrowserOpenInNewWindow Then Return Nothing
            Next
        Else
            OneLink = tdesc.Instance
            If Not OneLink.branch.BrowserOpenInNewWindow Then Return Nothing
        End If
        Return MyBase.GetProperties(tdesc, obj, attr)
    End Function

    ''' <summary>
    ''' Follows the same rule as GetProperties, so the grid offers expansion in the same cases where
    ''' properties would be returned.
    ''' </summary>
    Overrides Function GetPropertiesSupported(ByVal tdesc As ITypeDescriptorContext) As Boolean
        Dim myArr As Array
        Dim count As Object
        Dim OneLink As CLink

        If TypeOf (tdesc.Instance) Is Array Then
            ' Spécifique au PropertiesBrowser d'ICSharpCode
            myArr = tdesc.Instance
            ' Every selected link must open in a new window. An empty
            ' array gives True.
            For count = 0 To myArr.Length - 1
                OneLink = myArr(count)
                If Not OneLink.branch.BrowserOpenInNewWindow Then Return False
            Next
            Return True
        Else
            OneLink = tdesc.Instance
            Return OneLink.branch.BrowserOpenInNewWindow
        End If


    End Function


End Class
