' Adapts the position editor to labels: each override casts the edited object to
' NETCOMCLASS.CLabel, then reads its kernel or property grid or writes the chosen text back as an
' integer Position.
Imports System
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design

Imports LMHypKernelWrp6

Imports MellaRex

Public Class CPositionLabelEditor
	Inherits CPositionEditor
	Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
		Dim label1 As NETCOMCLASS.CLabel = CType(objet, NETCOMCLASS.CLabel)
		Return label1.m_kernel
	End Function
	Public Overrides Function GetPropertygrid(ByVal objet As Object) As System.Windows.Forms.PropertyGrid
		Dim label1 As NETCOMCLASS.CLabel = CType(objet, NETCOMCLASS.CLabel)
		Return label1.m_netclass.m_propertygrid
	End Function
	Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
		Dim label1 As NETCOMCLASS.CLabel = CType(objet, NETCOMCLASS.CLabel)
		' CInt throws on text that is not numeric.
		label1.Position = CInt(str)
	End Sub
End Class
