' Exposes a COM-creatable property object that wraps a late-bound counter object for a property
' grid, plus a drop-down editor for its HtmlCode text. SetObject hands the wrapped object to the
' base class, and HtmlCode then reads and writes through the base members m_object and m_kernel.
' The shadowed read-only properties hide inherited base properties from the grid, while HtmlCode
' gets its own category and editor. CCounterEditor edits the text for one selected object or for a
' whole multi-selection, then ends the undo mark and forces a modified event through the kernel.
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports System.Runtime.InteropServices
Imports LMHypCounterWRP6
Imports MellaRex
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.Drawing.Design
Imports LMHypKernelWrp6
''' <summary>
''' The three GUIDs in the attribute repeat ClassId, InterfaceId and EventsId below, so keep both in
''' step when changing either.
''' </summary>
<Microsoft.VisualBasic.ComClass("5DA29441-3691-4D3C-822A-5AB198A23877", "FC336BE7-4D1A-4BB5-985F-116E7441D00E", "831301F9-C290-4148-8776-3A4B32C0E334")> Public Class NETComClass
    Inherits ClassBasePropertiesObject
    Public Const ClassId As String = "5DA29441-3691-4D3C-822A-5AB198A23877"
    Public Const InterfaceId As String = "FC336BE7-4D1A-4BB5-985F-116E7441D00E"
    Public Const EventsId As String = "831301F9-C290-4148-8776-3A4B32C0E334"

    ' Constructor - Cannot contain any parameter 
    ' for the classes to be COM registered
    '------------------------------------------
    Public Sub New()
        MyBase.New()
    End Sub
    '--- Via la métyhode SetObject,VB.net transforme la classe 
    'COM en pointeur vers instance d'objet hyperplanet.
    'Dès lors, toutes les méthodes authorisées aux objet 
    'hyperplanet seront faisable
    '--------------------------------------------------------
    Public Function SetObject(ByRef obj As Object) As Boolean
        ' Returns True whatever the base call does, so callers cannot detect a rejected object
        ' from this result.
        Call SetObjectBase(obj)
        SetObject = True
    End Function
    Public Function ModifyDialog(ByRef counterparam As Object, ByVal lang As String) As Boolean
        Dim F As FormCounter
        F = New FormCounter(lang)
        ' CType throws if the argument is not a CLMCounter, before the dialog is shown.
        F.m_counter = CType(counterparam, CLMCounter)
        ' The language string is split by position: "fr-FR" gives lang "fr" from characters 1 to 2
        ' and slang "FR" from characters 4 to 5.
        F.lang = Mid(lang, 1, 2)
        F.slang = Mid(lang, 4, 2)
        ModifyDialog = False
        ' Only an OK close returns True; cancelling or any other result leaves False.
        If F.ShowDialog() = DialogResult.OK Then ModifyDialog = True
        F.Dispose()
        F = Nothing
    End Function
    ''' <summary>
    ''' Shadows together with Browsable(False) hides the inherited property from the grid while
    ''' still returning the base value to code callers.
    ''' </summary>
    <Browsable(False)> Public Shadows ReadOnly Property Delai_App() As String
        Get
            Return MyBase.Delai_App
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Delai_DisApp() As String
        Get
            Return MyBase.Delai_DisApp
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Effect() As String
        Get
            Return MyBase.Effect
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), Editor(GetType(CCounterEditor), GetType(Drawing.Design.UITypeEditor))> _
 Public Overloads Property HtmlCode() As String
        Get
            '-- Perform "late binding" call.
            Return CType(m_object.HtmlCode, System.String)
        End Get
        Set(ByVal value As String)
            Try
                '--- déclaration de l'objet dans la pile de UnDo
                Dim objname As String
                objname = m_object.ObjectName
                ' The current text is pushed onto the undo stack before the assignment, so undoing
                ' restores the previous HtmlCode.
                m_kernel.PushUndoPropertyBSTR(objname, "HtmlCode", CType(m_object.HtmlCode, System.String))
                '-- Perform "late binding" call.
                m_object.HtmlCode = value
            Catch
            End Try
        End Set
    End Property
End Class
Public Class CCounterEditor
    Inherits UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As Drawing.Design.UITypeEditorEditStyle
        ' DropDown makes the grid show an arrow button that opens EditValue's control below the
        ' property.
        Return UITypeEditorEditStyle.DropDown
    End Function

    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object

        Dim ar As Array
        Dim obj As NETComClass
        Dim text As String
        ' With several objects selected, the context instance is an array and its first element
        ' supplies the grid position and kernel; a Nothing value becomes an empty string.
        If TypeOf context.Instance Is Array Then
            ar = CType(context.Instance, Array)
            obj = ar(0)
            If value Is Nothing Then
                text = ""
            Else
                text = CType(value, String)
            End If
        Else
            obj = CType(context.Instance, NETComClass)
            text = CType(value, String)
        End If

        Dim svc As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        Dim e As UCStringEditor = New UCStringEditor
        e.EditText = text
        e.m_service = svc
        Dim p As PositionDlgInPropertygrid = New PositionDlgInPropertygrid
        p.Position(obj.m_propertygrid, e)
        ' Blocks until the editor closes; the outcome is then read from the control's
        ' DialogResult.
        svc.ShowDialog(e)

        If e.DialogResult = DialogResult.OK Then
            If TypeOf context.Instance Is Array Then
                Dim ar1 As Array = CType(context.Instance, Array)
                Dim i As Object
                ' Every selected object receives the same text, each setter pushing its own undo
                ' entry.
                For i = 0 To ar1.Length - 1
                    Dim ob As NETComClass = ar1(i)
                    ob.HtmlCode = e.EditText
                Next
            Else
                obj.HtmlCode = e.EditText
            End If
            ' Ends the undo mark once after all setters ran, then raises a single modified event.
            obj.m_kernel.UndoPropertyMarkEnd()
            obj.m_kernel.ForceEventObjectModified()
        End If
        e.Dispose()
        e = Nothing
        ' Returns the incoming value unchanged, since the new text was already written through the
        ' HtmlCode setters.
        Return value


    End Function

End Class
