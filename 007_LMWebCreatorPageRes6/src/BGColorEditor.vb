' Adapts the inherited color editor to NETComClass objects: the kernel and the owner form come
' from the edited object, and the chosen color string is stored as its BGColor.
Imports LMHypKernelWrp6
Imports MellaRex

Public Class BGColorEditor

    Inherits CColorEditor
	
	Public Overloads Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel

        Dim net As NETComClass = CType(objet, NETComClass)

        GetKernel = net.m_kernel
		
    End Function

    Public Overloads Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
		
        Dim net As NETComClass = CType(objet, NETComClass)

        GetFormOwner = net.m_propertygrid.ParentForm
		
	End Function

    Public Overloads Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
		
		' This is a late-bound assignment on Object, so BGColor is resolved at run time.
		objet.BGColor = str
		
	End Sub
    
End Class
