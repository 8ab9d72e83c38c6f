Option Strict Off
Option Explicit On
Imports MellaRex
''' <summary>
''' Property-grid colour editor for NETComClass.BGColor. Each override casts the edited object to
''' NETComClass, so it is only usable on that class.
''' </summary>
Public Class BGColorEditor
    Inherits CColorEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim itm As NETComClass
        itm = CType(objet, NETComClass)
        GetKernel = itm.m_kernel
    End Function
    Public Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Dim itm As NETComClass
        itm = CType(objet, NETComClass)
        GetFormOwner = itm.m_propertygrid.ParentForm
    End Function
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        ' Late-bound under Option Strict Off. On a NETComClass this runs the BGColor setter, which
        ' records the undo step.
        objet.BGColor = str
    End Sub
End Class
