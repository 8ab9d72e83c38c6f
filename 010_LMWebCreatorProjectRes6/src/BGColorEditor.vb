Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms

Imports LMHypAppWRP6
Imports LMHypKernelWrp6
Imports MellaRex
Imports LMUtilCOM6

''' <class>
''' <name>BGColorEditor</name>
''' <description>With CColorEditor, allow to select a color and set a new color for the BG_COLOR.</description>
''' <see>CColorEditor class</see>
''' </class>
Public Class BGColorEditor : Inherits CColorEditor

    ''' <property>
    ''' <name>GetKernel(objet)</name>
    ''' <description>overrides the GetKernel methode in CColorEditor class.</description>
    ''' </property>
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        ' objet must be a NETComClass. Otherwise the implicit conversion throws
        ' InvalidCastException.
        Dim obj As NETComClass = objet
        Return obj.m_kernel
    End Function

    ''' <method>
    ''' <name>GetFormOwner</name>
    ''' <description>that gets the parent Form of the PropertyGrid in the mainForm.</description>
    ''' </method>
    Public Overrides Function GetFormOwner(ByVal objet As Object) As Form
        Dim projetc As NETComClass = objet
        ' ParentForm is Nothing when the grid is not hosted on a form.
        Return projetc.m_propertygrid.ParentForm
    End Function

    ''' <property>
    ''' <name>SetValue</name>
    ''' <description>To change the value of the BackgroundColor in the NETComClass</description>
    ''' <parameters>objet : as the NETComClass, str : string</parameters>
    ''' </property>
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        ' objet is typed Object, so BGColor is resolved late, at run time.
        objet.BGColor = str
    End Sub
End Class
