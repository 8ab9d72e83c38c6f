' Exposes a web-page form object's properties through a COM-visible property object, splitting the
' stored Action string into a type (mail, URL or JavaScript) and a target. NETComClass wraps the
' form set through SetObject and reads and writes it through the inherited m_object and m_kernel.
' FormActionType feeds the three localized type labels to the property grid as a fixed drop-down.
' The ActionType and Action properties rebuild the raw Action string from a "mailto:" or
' "javascript:" prefix plus the target, and push an undo entry before each change.
Imports LMHypKernelWrp6
Imports MellaRex
Imports LMHypFormWRP6
Imports System
Imports System.Resources
Imports System.ComponentModel
Imports System.Windows.Forms

''' <summary>
''' Makes the ActionType property an exclusive drop-down, so the grid accepts only the three labels
''' held in m_ActionType.
''' </summary>
Public Class FormActionType : Inherits StringConverter

    Public Overrides Function GetStandardValuesSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Function GetStandardValuesExclusive(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function


    Public Overrides Function GetStandardValues(ByVal context As ITypeDescriptorContext) As StandardValuesCollection
        Dim obj As NETComClass

        ' With several objects selected, context.Instance is an array and the labels come from its
        ' first element; otherwise the single instance is cast directly.
        If (TypeOf context.Instance Is Array) Then
            Dim objcolarr As Array
            objcolarr = CType(context.Instance, Array)
            obj = objcolarr(0)
        Else
            obj = CType(context.Instance, NETComClass)
        End If
        Return New StandardValuesCollection(obj.m_ActionType)
    End Function

End Class

<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits ClassBasePropertiesObject
#Region "Member Declarations"
    Public Const ClassId As String = "446EA261-021B-4058-8843-5688392F4F01"
    Public Const InterfaceId As String = "1658EF6A-6911-4AD1-9C33-AC00B661CDD6"
    Public Const EventsId As String = "D4092E9F-C307-4D2C-BFE7-E13939FA1E47"
    ''' <summary>
    ''' Holds three labels: index 0 is mail, 1 is URL and 2 is JavaScript; ActionType maps labels to
    ''' prefixes by comparing against these exact strings.
    ''' </summary>
    Public m_ActionType(2) As String

#End Region

    Public Sub New()

        ' Reads the radio-button captions from FormFormulaire's resources, so the drop-down shows
        ' the same wording as the dialog.
        Dim res_man As New ResourceManager(GetType(FormFormulaire))

        m_ActionType(0) = res_man.GetString("RadioEMail.Text")  '0
        m_ActionType(1) = res_man.GetString("RadioURL.Text") '1
        m_ActionType(2) = res_man.GetString("RadioJavascript.Text") '2


    End Sub
#Region "interface Methods"
    Public Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        SetObject = True
    End Function

    Public Function ModifyDialog(ByRef formparam As Object, ByVal lang As String) As Boolean
        Dim frm As FormFormulaire
        frm = New FormFormulaire(lang)
        frm.m_form = CType(formparam, CLMForm)
        ' Splits a culture string by position, e.g. "fr-FR" gives lang "fr" (characters 1-2) and
        ' slang "FR" (characters 4-5).
        frm.lang = Mid(lang, 1, 2)
        frm.slang = Mid(lang, 4, 2)
        ModifyDialog = False
        ' Returns True only when the dialog is closed with OK.
        If frm.ShowDialog() = DialogResult.OK Then
            ModifyDialog = True
        End If
        frm.Dispose()
        frm = Nothing

    End Function

    ''' <summary>
    ''' Hides this inherited property from the property grid and shadows it read-only.
    ''' </summary>
    <Browsable(False)> _
    Public Overloads ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get
    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Overloads ReadOnly Property Width() As Integer
        Get
            Return CType(MyBase.Width, Integer)

        End Get
    End Property


    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Overloads ReadOnly Property Height() As Integer
        Get
            Return CType(MyBase.Height, Integer)
        End Get
    End Property


    <Browsable(False)> _
    Public Overloads ReadOnly Property Visible() As Boolean
        Get
            Return MyBase.Visible

        End Get
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property Delai_App() As String
        Get
            Return MyBase.Delai_App

        End Get
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property Delai_DisApp() As String
        Get
            Return MyBase.Delai_DisApp

        End Get
    End Property

    <Browsable(False)> _
    Public Overloads Property [Effect]() As String
        Get
            Return MyBase.Effect
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link
        End Get
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <Browsable(False)> _
    Public Overloads ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property


#End Region
#Region "Properties"
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass)), TypeConverter(GetType(FormActionType))> _
    Public Property [ActionType]() As String
        Get
            ' InStr finds the prefix anywhere in the string, and "mailto:" is tested first; a
            ' string with neither prefix counts as a URL.
            If InStr(m_object.Action, "mailto:") <> 0 Then
                Return m_ActionType(0)
            ElseIf InStr(m_object.Action, "javascript:") <> 0 Then
                Return m_ActionType(2)
            Else
                Return m_ActionType(1)
            End If
        End Get
        Set(ByVal Value As String)
            Dim obj As CLMForm
            obj = CType(m_object, CLMForm)
            Dim sname As String = obj.ObjectName
            ' Saves the old raw Action, prefix included, so undo restores both the type and the
            ' target.
            m_kernel.PushUndoPropertyBSTR(sname, "Action", obj.Action)
            If Value = m_ActionType(0) Then
                ' Me.Action returns the target with its prefix removed, so changing "mailto:x" to
                ' JavaScript gives "javascript:x".
                obj.Action = "mailto:" & Me.Action
            ElseIf Value = m_ActionType(2) Then
                obj.Action = "javascript:" & Me.Action
            Else
                obj.Action = Me.Action
            End If


        End Set

    End Property

    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property [Action]() As String
        Get
            Dim pos As Integer
            Dim obj As CLMForm = CType(m_object, CLMForm)
            If InStr(obj.Action, "mailto:") <> 0 Then
                pos = InStr(obj.Action, "mailto:")
                ' Skips the 7 characters of "mailto:", so "mailto:a@b" (pos 1) yields Mid from 8,
                ' "a@b"; any text before the prefix is dropped.
                Return Mid(obj.Action, pos + 7)
            ElseIf InStr(obj.Action, "javascript:") <> 0 Then
                pos = InStr(obj.Action, "javascript:")
                ' Skips the 11 characters of "javascript:" the same way.
                Return Mid(obj.Action, pos + 11)
            Else
                Return obj.Action
            End If
        End Get
        Set(ByVal Value As String)
            ' Rejects an empty target with a localized warning; Action is left unchanged and no
            ' undo entry is pushed.
            If Value = "" Then
                Dim res_man As New ResourceManager("LMWebCreatorFormRes6.strings", Me.GetType().Assembly)

                MsgBox(res_man.GetString("RES_GENERAL_EMPTY_ACTION"), vbExclamation, res_man.GetString("RES_ERROR"))
            Else
                Dim obj As CLMForm
                obj = CType(m_object, CLMForm)

                Dim sname As String = obj.ObjectName
                m_kernel.PushUndoPropertyBSTR(sname, "Action", obj.Action)
                ' Keeps the existing prefix, so setting the target never changes the action type;
                ' only ActionType does that.
                If InStr(obj.Action, "mailto:") <> 0 Then
                    obj.Action = "mailto:" & Value
                ElseIf InStr(obj.Action, "javascript:") <> 0 Then
                    obj.Action = "javascript:" & Value

                Else
                    obj.Action = Value
                End If

            End If
        End Set
    End Property

#End Region

End Class
