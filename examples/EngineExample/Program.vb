' Does the native engine's part for the COM classes that only its in-page editing called (the stand-in edits no text
' in the page): opens a page through the engine stand-in with a text object on it, creates each class by its full
' name with CreateObject, calls it as the engine did, and prints what each answered and what was written into the text.
Imports LMHypKernelWrp6
Imports LMHypTxtWRP6

Module Program
    <STAThread>
    Sub Main()
        Dim k As New CLMKernel()
        k.LoadPage(IO.Path.Combine(IO.Path.GetTempPath(), "EngineExample", "Page1.htm"))
        Dim txt As CLMTxt = CType(k.GetObjectFromName(k.AddObject("LMTXT")), CLMTxt)
        Dim lang As String = ""
        k.GetAppliactionLanguage(lang)
        Console.WriteLine("Page " & k.GetCurrentPageFilename() & ", text object " & txt.ObjectName)

        ' the colour dialog on the text's colour
        Dim r, g, b As Integer, trans As Boolean
        txt.GetTextColor(r, g, b, trans)
        Dim ok As Boolean = CreateObject("MellaRex.ComChooseColor").Execute(k, r, g, b)
        If ok Then txt.SetTextColor(r, g, b, trans)
        txt.GetTextColor(r, g, b, trans)
        Console.WriteLine("ComChooseColor.Execute answered " & ok & If(ok, " (OK)", " (Cancel)") & "; text colour " & r & "," & g & "," & b)

        ' the highlight (the text's background colour)
        txt.GetTextBackgroundColor(r, g, b, trans)
        Dim hr As Byte = CByte(r), hg As Byte = CByte(g), hb As Byte = CByte(b), inv As Byte = If(trans, 1, 0)
        Dim ret As Long = CreateObject("LMWebCreatorTxtRes6.ComHighLight").ModifyDialog(k, hr, hg, hb, inv, lang)
        If ret = -1 Then txt.SetTextBackgroundColor(hr, hg, hb, inv <> 0)
        txt.GetTextBackgroundColor(r, g, b, trans)
        Console.WriteLine("ComHighLight.ModifyDialog answered " & ret & If(ret = -1, " (OK)", " (Cancel)") & "; highlight " & r & "," & g & "," & b & ", transparent " & trans)

        ' the text link (the text's first link, its link styles and tooltip)
        Dim br As CLMBranch = Nothing
        txt.GetBranch(0, br)
        br.LinkTo = "http://example.org/" : br.BrowserOpenInNewWindow = True : br.BrowserWindowName = "LinkWindow"
        Dim tb As New CLMTxtBranch(), tip As New CLMToolTip()
        ' the dialog's tabs write into what they are handed while the user edits: it gets copies, kept only on OK
        Dim edited As Object = br.Clone(), editedTip As Object = tip.Clone()
        ret = CreateObject("LMWebCreatorTxtRes6.ComTxtBranch").ModifyDialog(txt, tb, edited, editedTip, txt.ObjectName, lang)
        If ret <> -1 Then CType(edited, CLMBranch).CopyTo(br) : tip = CType(editedTip, CLMToolTip)
        Dim used, strike, under As Boolean, br1, bg1, bb1 As Integer
        tb.GetDataActiveLink(used, r, g, b, strike, under, br1, bg1, bb1, trans)
        Console.WriteLine("ComTxtBranch.ModifyDialog answered " & ret & If(ret = -1, " (Cancel)", " (OK)") & "; link " & br.LinkTo &
                          ", active link " & If(used, "", "unused ") & r & "," & g & "," & b & If(strike, " struck", "") & If(under, " underlined", "") & ", tooltip """ & tip.Message & """")

        ' the paragraph dialog
        Dim al, l, rt, fl, bf, af, ls As Integer
        ret = CreateObject("LMWebCreatorTxtRes6.ComParagraph").ModifyDialog(txt, lang)
        txt.GetParagraphData(al, l, rt, fl, bf, af, ls)
        Console.WriteLine("ComParagraph.ModifyDialog answered " & ret & {" (Cancel)", " (OK)", " (Tabs)"}(CInt(ret)) &
                          "; alignment " & al & ", left " & l & ", right " & rt & ", first line " & fl & ", before " & bf & ", after " & af & ", line spacing " & ls)

        ' the tabs dialog
        Dim def, ruler As Integer, pos(), tal(), lead() As Integer
        ok = CreateObject("LMWebCreatorTxtRes6.ComTab").ModifyDialog(txt, lang)
        txt.GetTabData(def, ruler, pos, tal, lead)
        Console.WriteLine("ComTab.ModifyDialog answered " & ok & If(ok, " (OK)", " (Cancel)") & "; default tab " & def & ", ruler " & (ruler <> 0) &
                          ", stops " & If(pos Is Nothing, "none", String.Join(" ", pos)))
    End Sub
End Module
