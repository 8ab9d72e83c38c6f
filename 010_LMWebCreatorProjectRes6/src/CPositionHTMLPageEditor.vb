Imports LMHypKernelWrp6
Imports MellaRex

''' <class>
''' <name>CPositionHTMLPageEditor</name>
''' <description>A CPositionEditor to change the HTMLPagePosition property.</description>
''' <see>CPositionEditor class</see>
''' </class>
Public Class CPositionHTMLPageEditor : Inherits CPositionEditor

    ''' <property>
    ''' <name>GetKernel</name>
    ''' <description>Do not use the Kernel, so it return nothing</description>
    ''' </property>
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        ' objet must still be a NETComClass, or the conversion throws, although the kernel is
        ' never returned.
        Dim obje As NETComClass = objet
        Return Nothing
    End Function

    Public Overrides Function GetPropertygrid(ByVal objet As Object) As System.Windows.Forms.PropertyGrid
        Dim obje As NETComClass = objet
        ' Used as the grid of the project being edited.
        Return obje.m_propertygrid
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim obje As NETComClass = objet
        ' CInt throws on non-numeric text. A valid value goes through the setter, which pushes
        ' undo, reapplies the position and saves.
        obje.HTMLPagePosition = CInt(str)
    End Sub

End Class
