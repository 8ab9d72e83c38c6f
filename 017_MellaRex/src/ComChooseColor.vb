Option Strict Off
Option Explicit On


Imports LMHypKernelWrp6

<ComClass(ComChooseColor.ClassId, ComChooseColor.InterfaceId, ComChooseColor.EventsId)> _
Public Class ComChooseColor

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "D6D6B99C-178B-4245-AC71-F938C6F6ACC8"
    Public Const InterfaceId As String = "34AEDBA4-E887-40A9-8DA1-55CE59C25C3C"
    Public Const EventsId As String = "88693C3A-A0C8-4715-8BA0-32CC2442E000"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    '
    Public Sub New()
        MyBase.New()
    End Sub

    ''' <summary>
    ''' r, g and b give the start colour and are overwritten with the picked colour only when the
    ''' dialog ends with OK. Otherwise they keep their values and False is returned. Color.FromArgb
    ''' throws if a value lies outside 0 to 255.
    ''' </summary>
    Public Function Execute(ByRef kernel As CLMKernel, ByRef r As Integer, ByRef g As Integer, ByRef b As Integer) As Boolean

        Dim mycolor As Object = System.Drawing.Color.FromArgb(r, g, b)
        Dim dialog As LMColorPicker = New LMColorPicker
        dialog.FullOpen = True
        dialog.AllowFullOpen = True
        dialog.AnyColor = True
        dialog.Color = CType(mycolor, System.Drawing.Color)
        dialog.m_kernel = kernel

        Dim k As System.Array
        ' The kernel's custom colours are loaded into the dialog and saved back only on OK.
        kernel.GetCustomColors(k)
        dialog.CustomColors = k

        If dialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            kernel.SetCustomColors(dialog.CustomColors)
            r = dialog.Color.R
            g = dialog.Color.G
            b = dialog.Color.B
            Execute = True
        Else
            Execute = False
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here on
        ' both paths.
        dialog.Dispose()
    End Function

End Class
