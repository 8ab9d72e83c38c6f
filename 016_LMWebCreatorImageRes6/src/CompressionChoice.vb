' Supplies the fixed drop-down for the Compression property: the two localized strings that the
' NETComClass constructor loads into m_CompressionChoice. Because the list is exclusive, the grid
' accepts only these entries. The Compression setter then maps the first entry to 0 and any other
' entry to the global compression level.
Option Strict Off
Option Explicit On 

Imports System
Imports System.ComponentModel
Imports System.Drawing.Design
Imports Microsoft.VisualBasic
Imports System.Windows.Forms

Imports MellaRex
Imports LMUtilRes6
Imports LMHypImageWRP6
Imports LMHypKernelWrp6
Imports System.Resources
Imports LMWebCreatorButtonLibRes6

Public Class CompressionChoice
  Inherits StringConverter

  Public Overloads Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean

    GetStandardValuesSupported = True

  End Function

  Public Overloads Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean

    GetStandardValuesExclusive = True

  End Function

  Public Overloads Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection

    Dim Obj As NETComClass
    ' With a multi-selection, the first object's list is used for all of them.
    If TypeOf (context.Instance) Is Array Then
      Dim arr As Array
      arr = CType(context.Instance, Array)
      Obj = CType(arr.GetValue(0), NETComClass)
    Else
      Obj = CType(context.Instance, NETComClass)
    End If

    Return New TypeConverter.StandardValuesCollection(Obj.m_CompressionChoice)
  End Function


End Class
