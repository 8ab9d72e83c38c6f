Option Explicit On

Imports System.ComponentModel
Imports System.Drawing.Design

Imports MellaRex

''' <class>
''' <name>COpenLibrairieEditor</name>
''' <description>It open the sound library dialog box and modify the property and the xml file of the SoundFilename property.</description>
''' </class>
Public Class COpenLibrairieEditor : Inherits UITypeEditor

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
    ''' <see>Util Class</see>
    ''' </method>
    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim obj As NETComClass = context.Instance
        Dim truename As String

        truename = ""
        Dim utilclass As Util = New Util()
        ' truename stays empty when no sound is picked from the library.
        utilclass.GetSoundFromLibrairie(obj.m_kernel, truename)
        utilclass = Nothing
        ' An empty result leaves SoundFilename, and so LoopSound, untouched. A pick goes
        ' through the setter, which pushes undo and saves.
        If StrComp(truename, "") <> 0 Then obj.SoundFilename = truename
        ' Returning the old value leaves the change to the setter above.
        Return value
    End Function

End Class
