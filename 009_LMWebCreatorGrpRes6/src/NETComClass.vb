Imports System.ComponentModel
Imports LMHypGrpWRP6
Imports MellaRex

''' <summary>
''' The group's face for the engine (created for kind LMGRP) and the property grid: its dialog and its
''' elements. A group is not drawn, so the base rows of position, size, effects and links are hidden.
''' </summary>
<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits ClassBasePropertiesObject

    ''' <summary>
    ''' These three GUIDs are what the ComClass attribute registers for the class, its interface and
    ''' its events, so COM clients find the object by them; changing one breaks existing
    ''' registrations.
    ''' </summary>
    Public Const ClassId As String = "FFBD3249-B346-4C3A-B484-F01F91D0900E"
    Public Const InterfaceId As String = "38A08C87-05EF-427A-89A9-848EF7027521"
    Public Const EventsId As String = "CC4FFE61-596C-4D14-B26D-05D8B0917132"

    ''' <summary>
    ''' COM can only create a ComClass through a public parameterless constructor, so this must stay
    ''' even though it only calls the base.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' Always reports True, whatever SetObjectBase does with the engine object.
    ''' </summary>
    Public Function SetObject(ByRef obj As Object) As Boolean
        Call SetObjectBase(obj)
        SetObject = True
    End Function

    Public Function ModifyDialog(ByRef groupparam As Object, ByVal lang As String) As Boolean
        ' The full language string goes to the form's constructor, while the two fields below get
        ' parts of it.
        Dim F As New FormGroup(lang)
        F.m_group = CType(groupparam, CLMGroup)
        ' Mid is 1-based, so for "fr-CA" lang gets "fr" and slang gets "CA"; a string shorter than
        ' four characters leaves slang empty.
        F.lang = Mid(lang, 1, 2)
        F.slang = Mid(lang, 4, 2)
        ' Only the OK result counts as a modification; Cancel or closing the window returns False.
        ModifyDialog = (F.ShowDialog() = DialogResult.OK)
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        F.Dispose()
    End Function

    ''' <summary>
    ''' The grid edits the member list as one comma-separated string through CElementsEditor.
    ''' </summary>
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass)), Editor(GetType(CElementsEditor), GetType(Drawing.Design.UITypeEditor))> _
    Public Property Elements() As String
        Get
            Dim names() As String
            m_object.GetListObjects(names)
            ' Names {"A","B"} become "A, B". The setter splits on both commas and spaces and drops
            ' empty pieces, so this text turns back into the same two names.
            Return Join(names, ", ")
        End Get
        Set(ByVal value As String)
            ' ApplyList records the change for undo
            CType(m_object, CLMGroup).ApplyList(value.Split(New Char() {","c, " "c}, StringSplitOptions.RemoveEmptyEntries))
        End Set
    End Property

    ''' <summary>
    ''' Each Shadows property hides the base row from the property grid while still returning the
    ''' base value, and being ReadOnly it offers no way to set it here.
    ''' </summary>
    <Browsable(False)> Public Shadows ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property X() As String
        Get
            Return MyBase.X
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Y() As String
        Get
            Return MyBase.Y
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Width() As String
        Get
            Return MyBase.Width
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Height() As String
        Get
            Return MyBase.Height
        End Get
    End Property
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
    ''' <summary>
    ''' Link hides a CLink object rather than a string, but the same way.
    ''' </summary>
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
End Class
