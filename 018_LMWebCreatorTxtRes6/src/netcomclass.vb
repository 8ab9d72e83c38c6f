Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports MellaRex
''' <summary>
''' These GUIDs are the COM identity and must stay equal to the three constants below. Changing
''' either set alters the class, interface and events identity seen by COM clients.
''' </summary>
<ComClass("44FDAE9B-FD3A-4CC2-8A57-6258FB40B01B", "0AA283EB-2790-4879-9C13-1BF85FEB82C9", "0B99A051-3B20-45C9-BBA3-DB5AFB350526")> _
Public Class NETComClass
    Inherits ClassBasePropertiesObject

    Public Const ClassId As String = "44FDAE9B-FD3A-4CC2-8A57-6258FB40B01B"
    Public Const InterfaceId As String = "0AA283EB-2790-4879-9C13-1BF85FEB82C9"
    Public Const EventsId As String = "0B99A051-3B20-45C9-BBA3-DB5AFB350526"

    Private m_marge As CMarge

    Public Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        SetObject = True
    End Function
    ''' <summary>
    ''' Runs the base Init before anything here reads m_object, m_kernel or m_Links.
    ''' </summary>
    Public Overrides Sub Init(ByVal _kernel As LMHypKernelWrp6.CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
        Dim i As Integer
        Dim link1 As CLinkTxt
        Dim link2 As MellaRex.CLink
        MyBase.Init(_kernel, _propertygrid)
        ' Throws if the edited object is not a CLMTxt. The margins act directly on the same object
        ' and kernel.
        m_marge = New CMarge(CType(m_object, LMHypTxtWRP6.CLMTxt), m_kernel)
        ' Replaces each link in place with a CLinkTxt, so the grid shows the text-specific
        ' RollOver and Event_Action editors. Only branch, Objet and Kernel are carried over from
        ' the original link.
        For i = 0 To m_Links.Count - 1
            link1 = New CLinkTxt
            link2 = m_Links.Items(i)
            link1.m_netobject = Me
            link1.branch = link2.branch
            link1.Objet = link2.Objet
            link1.Kernel = link2.Kernel
            m_Links.Items(i) = link1
        Next i
    End Sub

    ''' <summary>
    ''' lang is read by position. Characters 1-2 become lang and 4-5 become slang, e.g. "fr-CA"
    ''' gives "fr" and "CA". Shorter input yields shorter or empty parts. Returns True only when the
    ''' dialog closes with OK.
    ''' </summary>
    Public Function ModifyDialog(ByRef txtparam As Object, ByVal lang As String) As Boolean
        Dim dialog As FormTxt
        dialog = New FormTxt(lang)
        dialog.txt = CType(txtparam, LMHypTxtWRP6.CLMTxt)
        dialog.lang = Mid(lang, 1, 2)
        dialog.slang = Mid(lang, 4, 2)
        ModifyDialog = False
        If dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ModifyDialog = True
        End If
        dialog.Dispose()
        dialog = Nothing
    End Function

    ''' <summary>
    ''' Shadowing with Browsable(False) hides these base members from the property grid, while Links
    ''' stays visible.
    ''' </summary>
    <BrowsableAttribute(False)> Public Shadows ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link
        End Get
    End Property

    <BrowsableAttribute(True)> Public Shadows ReadOnly Property Links() As CLinkCollection
        Get
            Return Me.m_Links
        End Get
    End Property

    <BrowsableAttribute(False)> Public Shadows ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property
    <BrowsableAttribute(False)> Public Shadows ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <BrowsableAttribute(False)> Public Shadows ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property

    ''' <summary>
    ''' Records the old value for undo before assigning, then refreshes the view. Assigning first
    ''' would make undo restore the new value.
    ''' </summary>
    <Editor(GetType(BGColorEditor), GetType(System.Drawing.Design.UITypeEditor)), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property BGColor() As String
        Get
            BGColor = CType(m_object, LMHypTxtWRP6.CLMTxt).BgColorStr
        End Get
        Set(ByVal value As String)
            m_kernel.PushUndoPropertyBSTR(m_object.ObjectName, "BgColorStr", m_object.BgColorStr)
            m_object.BgColorStr = value
            m_kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property

    ''' <summary>
    ''' Same undo, assign, refresh order as BGColor, using the Boolean undo call.
    ''' </summary>
    <TypeConverterAttribute((GetType(TrueFalseConverter))), GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Property BkColorInvisible() As Boolean
        Get
            BkColorInvisible = CType(m_object, LMHypTxtWRP6.CLMTxt).BgColorInvisible
        End Get
        Set(ByVal value As Boolean)
            m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "BgColorInvisible", m_object.BgColorInvisible)
            m_object.BgColorInvisible = value
            m_kernel.ReflectPropertyChange(m_object.ObjectName)
        End Set
    End Property
    ''' <summary>
    ''' Replacing the wrapper here records no undo step.
    ''' </summary>
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> Public Shadows Property Marge() As CMarge
        Get
            Return m_marge
        End Get
        Set(ByVal value As CMarge)
            m_marge = value
        End Set
    End Property

End Class
