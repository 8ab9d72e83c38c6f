''' <summary>
''' Gathers shared helpers: window show-state constants and a font-dialog routine that passes a
''' label's font handle, its text colour and the kernel's custom colours to ChooseFontA.
''' </summary>
Friend Module VBHelpers

   Public Const SW_NORMAL As Integer = 1
   Public Const SW_MAXIMIZE As Integer = 3
   Public Const SW_MINIMIZE As Integer = 6

#Region "COMMON DIALOGS HELPER FUNCTIONS"

   Public Function ChooseFont(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal hwnd As IntPtr, ByVal lang As String, ByVal slang As String, ByVal lbl As LMHypButtonWrp6.CLMLabel) As System.Drawing.Font
      Dim ret As Integer
      Dim oUtil As LMUtilCOM6.CLMUtil
      Dim hDC As Long
      Dim font As Font
      Dim r As Long, g As Long, b As Long, nocolor As Boolean

      Dim colors As System.Array

      lbl.GetFont(hDC)
      lbl.GetTextColor(r, g, b, nocolor)

      kernel.GetCustomColors(colors)

      oUtil = New LMUtilCOM6.CLMUtilClass
      ret = oUtil.ChooseFontA(hwnd, hDC, colors, r, g, b, lang, slang)

      ' Only a nonzero result writes the colours back to the kernel and the label, and nocolor is
      ' passed back just as GetTextColor supplied it.
      If (ret <> 0) Then
         kernel.SetCustomColors(colors)
         lbl.SetTextColor(r, g, b, nocolor)
      End If
      Return font
   End Function

 #End Region

End Module
