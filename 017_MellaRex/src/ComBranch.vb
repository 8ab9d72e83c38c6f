Option Strict Off
Option Explicit On


Imports LMHypKernelWrp6.CLMBranch

<ComClass(ComBranch.ClassId, ComBranch.InterfaceId, ComBranch.EventsId)> _
Public Class ComBranch

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "569389C8-C15E-4767-8EE6-8C263B5DF459"
    Public Const InterfaceId As String = "3B4E6FCB-4065-407A-B454-DB5709435D50"
    Public Const EventsId As String = "830ED43B-840E-4455-B3D2-D57492F58574"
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
    ''' branchparam must hold a CLMBranch or the cast throws. Returns True only when the form closes
    ''' with OK. lang is passed to the form.
    ''' </summary>
    Public Function Execute(ByRef branchparam As Object, ByVal lang As String) As Boolean
        Dim param As LMHypKernelWrp6.CLMBranch
        Dim kern As LMHypKernelWrp6.CLMKernel
        Dim cp As New FormBranch(lang)

        param = CType(branchparam, LMHypKernelWrp6.CLMBranch)
        ' The kernel comes from the branch itself, so the form and the tab work against the kernel
        ' that owns the branch.
        param.GetKernel(kern)
        cp.m_kernel = kern

        cp.LmTabBranch1.SetKernel(kern)
        cp.LmTabBranch1.SetBranch(param)

        Execute = False
        If cp.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Execute = True
        End If

        cp.Dispose()
        cp = Nothing

    End Function

End Class
