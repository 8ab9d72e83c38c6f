' Wraps each property descriptor of an image object so that its read-only state follows the
' image's current settings rather than only static attributes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypImageWRP6
Imports MellaRex

Public Class ObjectPropertyDescriptor
  Inherits GlobalizedBaseObjectPropertyDescriptor

  Private m_kernel As LMHypKernelWrp6.CLMKernel
  Private m_object As LMHypKernelWrp6.CLMObject

  Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _object As LMHypKernelWrp6.CLMObject)
    MyBase.New(basePropertyDescriptor, _object)
    Me.m_object = _object
    m_object.GetKernel(Me.m_kernel)
  End Sub

  Public Overrides ReadOnly Property IsReadOnly() As Boolean
    Get
      ' CompressionLevel is locked while Compression is 0, which is the first Compression choice,
      ' and otherwise falls back to the base rule. AspectRatio is locked exactly when the image
      ' reports that masks are available.
      If Me.basePropertyDescriptor.Name = "CompressionLevel" Then
        Dim Img As CLMImage = CType(m_object, CLMImage)
        If Img.Compression = 0 Then Return True
      ElseIf Me.basePropertyDescriptor.Name = "AspectRatio" Then
        Dim Img As CLMImage = CType(m_object, CLMImage)
        Return Img.IsMaskAvailable()
      End If

      Return MyBase.IsReadOnly
    End Get
  End Property

End Class
