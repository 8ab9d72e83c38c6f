Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design

Imports MellaRex

''' <class>
''' <name>COpenSoundFilenameEditor</name>
''' <description>It open the sound File dialog box and modify the property and the xml file of the SoundFilename property.</description>
''' </class>
Public Class COpenSoundFilenameEditor : Inherits UITypeEditor

    ''' <method>
    ''' <name>GetEditStyle</name>
    ''' <description>Defines the UITypeEditorEditStyle at UITypeEditorEditStyle.Modal</description>
    ''' </method>
    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    ''' <method>
    ''' <name>EditValue</name>
    ''' <description>Define the name of the SoundFile for the PropertyGrid and the xml file.</description>
    ''' <see>ClassOpenFile Class</see>
    ''' </method>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim truename As String
        Dim obj As NETComClass = context.Instance
        Dim openfile As ClassOpenFile

        openfile = New ClassOpenFile
        ' The dialog needs the kernel of the project being edited.
        openfile.m_kernel = obj.m_kernel
        truename = ""
        truename = openfile.GetSoundFile(obj.m_propertygrid, "", True)
        ' An empty name means nothing was chosen, and the current sound is kept. Otherwise the
        ' setter records an undo step and saves.
        If StrComp(truename, "") <> 0 Then obj.SoundFilename = truename
        Return value
    End Function

End Class
