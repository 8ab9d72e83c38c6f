Imports System
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports MellaRex
Imports System.Windows.Forms

''' <summary>
''' Property descriptor for page objects that adds read-only rules over the base descriptor. The
''' four password-related properties are locked while the page is not password-protected, and
''' Metatags is locked while the page uses project meta. Every other case falls through to the base
''' IsReadOnly.
''' </summary>
Public Class ObjectPropertyDescriptor
    Inherits GlobalizedBaseObjectPropertyDescriptor

    Private m_kernel As CLMKernel
    Private m_object As CLMObject

    Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal _object As CLMObject)

        MyBase.New(basePropertyDescriptor, _object)

        m_object = _object
        ' GetKernel fills m_kernel through its argument, so m_object must be set first.
        m_object.GetKernel(m_kernel)

    End Sub

    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            ' The getter runs on every read, so changing IsPassword or UseProjectMeta changes
            ' editability without building new descriptors.
            Dim page As CLMPage = CType(m_object, CLMPage)

            Select Case Me.basePropertyDescriptor.Name
                Case "PageLogin"
                    If (page.IsPassword = False) Then
                        Return True
                    End If
                Case "PagePassword"
                    If (page.IsPassword = False) Then
                        Return True
                    End If
                Case "TimeSession"
                    If (page.IsPassword = False) Then
                        Return True
                    End If
                Case "PasswordPageError"
                    If (page.IsPassword = False) Then
                        Return True
                    End If
                Case "Metatags"
                    If (page.UseProjectMeta = True) Then
                        Return True
                    End If
            End Select

            ' When a rule's condition is false, for example PageLogin on a password page, the Case
            ' ends without returning and this base result decides.
            Return MyBase.IsReadOnly

        End Get
    End Property


End Class
