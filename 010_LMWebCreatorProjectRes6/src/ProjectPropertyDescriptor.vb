Imports System.ComponentModel

Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports MellaRex

''' <class>
''' <name>ProjectPropertyDescriptor</name>
''' <description>It is a PropertyDescriptor, herited by GlobalizedPropertyDescriptor, see more information in this class.</description>
''' </class>
Public Class ProjectPropertyDescriptor : Inherits GlobalizedPropertyDescriptor
    Private m_kernel As CLMKernel
    Private m_project As CLMProject

    ''' <method>
    ''' <name>New</name>
    ''' <description>the constructor class.</description>
    ''' <parameters>basePropertyDescriptor</parameters>
    ''' </method>
    Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByVal _project As CLMProject)
        ' _project must not be Nothing, because the constructor calls into it.
        MyBase.New(basePropertyDescriptor)
        m_project = _project
        m_project.GetKernel(m_kernel)
    End Sub

    ''' <method>
    ''' <name>IsReadOnly</name>
    ''' <description>LoopSound is read only without sound file, HTMLStretchValue is read only when the fill is 0.</description>
    ''' </method>
    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            ' Checked each time the grid asks, so the state follows the current project. Other
            ' rows use the base rule.
            Select Case Name

                Case "LoopSound"
                    ' No sound file means there is nothing to loop.
                    If StrComp(m_project.SoundFilename, "") = 0 Then
                        Return True
                    End If

                Case "HTMLStretchValue"
                    ' With fill 0 the page is not stretched, so the percentage cannot be
                    ' edited.
                    If m_project.fillPct = 0 Then
                        Return True
                    End If

            End Select
            Return MyBase.IsReadOnly
        End Get
    End Property

End Class
