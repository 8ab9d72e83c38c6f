Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports MellaRex
Imports System.Drawing.Design
''' <summary>
''' ExpandableObjectConverter lets the grid open Left, Top, Right and Bottom as child rows. ToString
''' returns "", so the collapsed row shows no text.
''' </summary>
<TypeConverterAttribute(GetType(ExpandableObjectConverter))> Public Class CMarge
    Inherits MellaRex.GlobalizedObject
    Private m_object As LMHypTxtWRP6.CLMTxt
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Public Sub New(ByVal objet As LMHypTxtWRP6.CLMTxt, ByVal kernel As LMHypKernelWrp6.CLMKernel)
        m_object = objet
        m_kernel = kernel
    End Sub

    ''' <summary>
    ''' Text is parsed with CInt, and negatives are clamped to 0, e.g. "-5" stores 0. Fractional
    ''' text rounds to even, so "2.5" stores 2. Empty, non-numeric or overflowing text throws and is
    ''' swallowed. In that case the margin keeps its value and no undo step is recorded.
    ''' </summary>
    Public Property Left() As String
        Get
            Return CStr(m_object.margeleft)
        End Get
        Set(ByVal value As String)
            Dim i As Integer
            Try
                i = CInt(value)
                If i < 0 Then
                    i = 0
                End If
                ' The old value must be pushed before the assignment, otherwise undo would restore
                ' the new margin.
                m_kernel.PushUndoPropertyLong(m_object.ObjectName, "margeleft", m_object.margeleft)
                m_object.margeleft = i
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Same parsing, clamping and undo order as Left.
    ''' </summary>
    Public Property Top() As String
        Get
            Return CStr(m_object.margetop)
        End Get
        Set(ByVal value As String)
            Dim i As Integer
            Try
                i = CInt(value)
                If i < 0 Then
                    i = 0
                End If
                m_kernel.PushUndoPropertyLong(m_object.ObjectName, "margetop", m_object.margetop)
                m_object.margetop = i
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Same parsing, clamping and undo order as Left.
    ''' </summary>
    Public Property Right() As String
        Get
            Return CStr(m_object.margeright)
        End Get
        Set(ByVal value As String)
            Dim i As Integer
            Try
                i = CInt(value)
                If i < 0 Then
                    i = 0
                End If
                m_kernel.PushUndoPropertyLong(m_object.ObjectName, "margeright", m_object.margeright)
                m_object.margeright = i
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Same parsing, clamping and undo order as Left.
    ''' </summary>
    Public Property Bottom() As String
        Get
            Return CStr(m_object.margebottom)
        End Get
        Set(ByVal value As String)
            Dim i As Integer
            Try
                i = CInt(value)
                If i < 0 Then
                    i = 0
                End If
                m_kernel.PushUndoPropertyLong(m_object.ObjectName, "margebottom", m_object.margebottom)
                m_object.margebottom = CInt(i)
                m_kernel.ReflectPropertyChange(m_object.ObjectName)
            Catch
            End Try
        End Set
    End Property
    Public Overrides Function ToString() As String
        ToString = ""
    End Function
End Class
