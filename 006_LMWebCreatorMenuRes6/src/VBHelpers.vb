Friend Module VBHelpers

    ''' <summary>
    ''' The font dialog for a menu label: font and text colour are read from the label and, on OK,
    ''' written back to it; the kernel's custom colours are kept.
    ''' </summary>
    Public Function ChooseFont(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal hwnd As IntPtr, ByVal lang As String, ByVal slang As String, ByVal lbl As LMHypMenuWRP6.CLMLabel) As Boolean
        Dim hfont As Long
        Dim r As Integer, g As Integer, b As Integer, nocolor As Boolean
        Dim colors As Object = Nothing

        lbl.GetFont(hfont)
        lbl.GetTextColor(r, g, b, nocolor)
        kernel.GetCustomColors(colors)

        Dim oUtil As New LMUtilCOM6.CLMUtilClass
        If oUtil.ChooseFontA(hwnd, hfont, colors, r, g, b, lang, slang) = 0 Then Return False

        kernel.SetCustomColors(colors)
        lbl.SetFont(hfont)
        lbl.SetTextColor(r, g, b, nocolor)
        Return True
    End Function

End Module
