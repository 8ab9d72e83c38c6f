' Stand-in for the native engine's application utilities and publishing (LMHypAppWRP6.CLMAppUtil, CLMDiffusion).
' The engine's HTML generator and publisher are not rebuilt: a page becomes one plain HTML file naming its objects
' (id, kind) with their texts, pictures and links; publishing writes one such file per page, with the files they use,
' into the output folder the caller names. Thumbnails are drawn plainly with System.Drawing (object frames, pictures,
' names). Single-instance hand-over is not rebuilt: there is never another instance.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text
Imports LMHypKernelWrp6

Friend Module AppFiles
    Public Function IsRooted(ByVal f As String) As Boolean
        Return f.StartsWith("\") OrElse f.StartsWith("/") OrElse (f.Length > 1 AndAlso f(1) = ":"c)
    End Function

    ' The folder of a file, with its trailing separator ("" when there is none).
    Public Function DirOf(ByVal f As String) As String
        Dim i As Integer = Math.Max(f.LastIndexOf("\"c), f.LastIndexOf("/"c))
        Return If(i < 0, "", f.Substring(0, i + 1))
    End Function

    Public Function Resolve(ByVal f As String, ByVal dir As String) As String
        If f = "" OrElse IsRooted(f) OrElse dir = "" Then Return f
        Return Join(dir, f)
    End Function

    Public Function Join(ByVal dir As String, ByVal name As String) As String
        If dir = "" OrElse dir.EndsWith("\") OrElse dir.EndsWith("/") Then Return dir & name
        Return dir & If(dir.Contains("\"), "\", "/") & name
    End Function

    ' Forward slashes, none doubled (Mono lists "C:\dir\" entries as "C:\dir\/name").
    Private Function Norm(ByVal p As String) As String
        Return Text.RegularExpressions.Regex.Replace(p.Replace("\"c, "/"c), "/{2,}", "/")
    End Function

    ' f relative to dir (with "/") when it lies inside it, else f.
    Public Function Relative(ByVal f As String, ByVal dir As String) As String
        If Not Inside(f, dir) Then Return f
        Return Norm(f).Substring(Norm(dir).Length).TrimStart("/"c)
    End Function

    Public Function Inside(ByVal f As String, ByVal dir As String) As Boolean
        Return dir <> "" AndAlso Norm(f).StartsWith(Norm(dir), StringComparison.OrdinalIgnoreCase)
    End Function

    Public Function Same(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(Norm(a).TrimEnd("/"c), Norm(b).TrimEnd("/"c), StringComparison.OrdinalIgnoreCase)
    End Function

    ' A page file read into a kernel of its own (the document's kernel keeps its current page).
    Public Function LoadPageKernel(ByVal page As String, ByVal scn As String) As CLMKernel
        Dim k As New CLMKernel
        If scn <> "" Then k.ScnPath = scn
        k.LoadPage(page)
        Return k
    End Function

    Public Function Objects(ByVal k As CLMKernel) As List(Of CLMObject)
        Dim names As Object = Nothing
        k.GetListObjectName(names)
        Dim l As New List(Of CLMObject)
        For Each n As String In CType(names, String())
            If n <> CLMKernel.PageName Then l.Add(k.FindObject(n))
        Next
        Return l
    End Function

    Private Function Enc(ByVal s As String) As String
        Return Net.WebUtility.HtmlEncode(s)
    End Function

    Private ReadOnly FileKeys As String() = {"Filename", "SoundFilename"}
    Private ReadOnly TextKeys As String() = {"Text", "Caption", "Label", "Title", "Message"}
    Private ReadOnly Pictures As String() = {".bmp", ".jpg", ".jpeg", ".gif", ".png", ".ico", ".wmf"}

    ' The plain HTML of a page. linkOf maps a link target, fileOf a used file (absolute) to the URL written.
    Public Function PageHtml(ByVal k As CLMKernel, ByVal projectMeta As String, ByVal linkOf As Func(Of String, String), ByVal fileOf As Func(Of String, String)) As String
        Dim page As CLMObject = k.FindObject(CLMKernel.PageName)
        Dim w, h As Integer
        k.GetWH(w, h)
        Dim sb As New StringBuilder
        sb.AppendLine("<html>").AppendLine("<head>")
        sb.AppendLine("<title>" & Enc(CStr(page.GetProp("CaptionTitle", ""))) & "</title>")
        Dim meta As String = If(CBool(page.GetProp("UseProjectMeta", False)), projectMeta, CStr(page.GetProp("Metatags", "")))
        If meta <> "" Then sb.AppendLine(meta)
        If k.W3CScript <> "" Then sb.AppendLine("<script type=""text/javascript"">").AppendLine(k.W3CScript).AppendLine("</script>")
        sb.AppendLine("</head>")
        Dim bg As String = Resolve(CStr(page.GetProp("BackgroundFile", "")), k.ScnPath)
        sb.AppendLine("<body" & If(bg <> "" AndAlso File.Exists(bg), " background=""" & fileOf(bg) & """", "") & ">")
        sb.AppendLine("<div style=""position:relative;width:" & w & "px;height:" & h & "px"">")
        For Each o As CLMObject In Objects(k)
            If Not o.PublishOnInternet Then Continue For
            Dim body As New StringBuilder
            For Each key As String In FileKeys
                Dim f As String = Resolve(CStr(o.GetProp(key, "")), k.ScnPath)
                If f = "" OrElse Not File.Exists(f) Then Continue For
                Dim url As String = fileOf(f)
                If Array.IndexOf(Pictures, Path.GetExtension(f).ToLowerInvariant()) >= 0 Then
                    body.Append("<img src=""" & url & """ width=""" & o.w & """ height=""" & o.h & """ border=""0"">")
                Else
                    body.Append("<embed src=""" & url & """ width=""" & o.w & """ height=""" & o.h & """>")
                End If
            Next
            For Each key As String In TextKeys
                Dim t As String = TryCast(o.GetProp(key), String)
                If Not String.IsNullOrEmpty(t) Then body.Append("<span>" & Enc(t).Replace(vbLf, "<br>") & "</span>")
            Next
            body.Append(o.HtmlCode)
            For Each v As Object In o.Props.Values
                Dim b As CLMBranch = TryCast(v, CLMBranch)
                If b IsNot Nothing AndAlso b.LinkTo <> "" Then
                    body.Insert(0, "<a href=""" & linkOf(b.LinkTo) & """" & If(b.BrowserOpenInNewWindow, " target=""_blank""", "") & ">").Append("</a>")
                    Exit For
                End If
            Next
            sb.Append("<div id=""" & Enc(o.ObjectName) & """ class=""" & Enc(If(o.Kind, "")) & """")
            If o.TextToolTip <> "" Then sb.Append(" title=""" & Enc(o.TextToolTip) & """")
            sb.Append(" style=""position:absolute;left:" & o.x & "px;top:" & o.y & "px;width:" & o.w & "px;height:" & o.h & "px" & If(o.IsInitialyVisible, "", ";visibility:hidden") & """>")
            sb.Append(body.ToString()).AppendLine("</div>")
        Next
        sb.AppendLine("</div>").AppendLine("</body>").AppendLine("</html>")
        Return sb.ToString()
    End Function

    ' The files an object shows or plays (picture, sound, Flash, an animation's images), absolute.
    Public Function UsedFiles(ByVal o As CLMObject, ByVal scn As String) As List(Of String)
        Dim l As New List(Of String)(If(CBool(o.GetProp("IsIAnim", False)), CType(o.GetProp("ListAnimFilenames", New String() {}), String()), New String() {CStr(o.GetProp("Filename", ""))}))
        l.Add(CStr(o.GetProp("SoundFilename", "")))
        Return l.FindAll(Function(f) f <> "").ConvertAll(Function(f) Resolve(f, scn))
    End Function

    Public Function IsPage(ByVal f As String) As Boolean
        Return f.EndsWith(".pag", StringComparison.OrdinalIgnoreCase)
    End Function

    ' The preview of a page: its HTML in the kernel's cache folder; a link to another page is "?lmpage=<page file>".
    Public Function WritePreview(ByVal k As CLMKernel, ByVal scn As String) As String
        Dim dir As String = ""
        k.GetCacheDir(dir)
        Dim f As String = Path.Combine(dir, "preview" & DateTime.Now.Ticks & ".html")
        Dim html As String = PageHtml(k, k.GetGlobalMetaTags(),
            Function(l) If(IsPage(l), "?lmpage=" & Resolve(l, scn).Replace("#", "%23"), l),
            Function(fl) FileUrl(fl))
        File.WriteAllText(f, html, Encoding.UTF8)
        Return f
    End Function

    Private Function FileUrl(ByVal f As String) As String
        Try
            Return New Uri(Path.GetFullPath(f)).AbsoluteUri
        Catch
            Return f
        End Try
    End Function
End Module

Public Class CLMAppUtil
    Private m_appPath As String = ""

    Public Sub Init(ByVal exePath As String)
        m_appPath = DirOf(If(exePath, ""))
    End Sub

    Public Sub ValidQuicktimeAndOS()
    End Sub

    ' No other instance is ever found: 0.
    Public Function FindMainInstance(ByVal appName As String, ByVal exePath As String, ByVal hwnd As Integer) As Integer
        Return 0
    End Function

    Public Sub SendDocumentToInstance(ByVal hwnd As Integer, ByVal pid As Integer, ByVal document As String)
    End Sub

    Public Function GetDocumentFromCopyData(ByVal lParam As Integer) As String
        Return ""
    End Function

    ' Asks for the new project file, copies the project's folder there (the project file under its new name).
    ' 0 when cancelled or failed, 1 when done.
    Public Function SaveProjectAs(ByVal kernel As CLMKernel, ByVal projectFile As String, ByRef newProjectFile As String, ByVal logName As String) As Integer
        Using dlg As New SaveFileDialog
            dlg.Filter = "Project (*.lwc)|*.lwc"
            dlg.DefaultExt = "lwc"
            dlg.FileName = Path.GetFileName(projectFile)
            If dlg.ShowDialog() <> DialogResult.OK Then Return 0
            newProjectFile = dlg.FileName
        End Using
        Try
            Dim src As String = DirOf(projectFile), dst As String = DirOf(newProjectFile)
            If Not Same(src, dst) Then CopyDir(src, dst, dst)
            File.Copy(projectFile, newProjectFile, True)
            Dim old As String = Join(dst, Path.GetFileName(projectFile))
            If Not Same(src, dst) AndAlso Not Same(old, newProjectFile) AndAlso File.Exists(old) Then File.Delete(old)
            Return 1
        Catch
            Return 0
        End Try
    End Function

    Private Shared Sub CopyDir(ByVal src As String, ByVal dst As String, ByVal skip As String)
        Directory.CreateDirectory(dst)
        For Each f As String In Directory.GetFiles(src)
            File.Copy(f, Join(dst, Path.GetFileName(f)), True)
        Next
        For Each d As String In Directory.GetDirectories(src)
            If Same(d, skip) Then Continue For ' the new folder inside the old one
            CopyDir(d, Join(dst, Path.GetFileName(d)), skip)
        Next
    End Sub

    ' A dropped file: a page is copied into the project's folder; a picture, sound, Flash or video file becomes a
    ' new object of its kind showing that file.
    Public Sub DropFile(ByVal kernel As CLMKernel, ByVal filename As String)
        Dim ext As String = Path.GetExtension(filename).ToLowerInvariant()
        If ext = ".pag" Then
            If kernel.ScnPath <> "" AndAlso Not Inside(filename, kernel.ScnPath) Then File.Copy(filename, Join(kernel.ScnPath, Path.GetFileName(filename)), True)
            Return
        End If
        Dim kind As String = Nothing
        Select Case ext
            Case ".bmp", ".jpg", ".jpeg", ".gif", ".png", ".ico", ".wmf" : kind = "LMIMG"
            Case ".wav", ".mid", ".midi", ".mp3", ".wma", ".au" : kind = "LMSND"
            Case ".swf" : kind = "LMFLASH"
            Case ".avi", ".mov", ".mpg", ".mpeg", ".flc", ".fli" : kind = "LMFLC"
        End Select
        If kind Is Nothing Then Return
        Dim o As CLMObject = kernel.FindObject(kernel.AddObject(kind))
        o.Filename = filename
        If kind = "LMIMG" Then
            Try
                Using fs As New FileStream(filename, FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(fs)
                    o.w = img.Width : o.h = img.Height
                End Using
            Catch
            End Try
        End If
        kernel.ForceEventObjectModified()
    End Sub

    ' The page's thumbnail "~tn_<page>.gif" beside the page file. inserted is True when it was (re)drawn now, False
    ' when the one on disk is newer than the page. "" when the page file does not exist.
    Public Function GeneratePageThumbnail(ByVal kernel As CLMKernel, ByVal hwnd As Object, ByVal pageFile As String, ByRef inserted As Boolean) As String
        inserted = False
        Dim scn As String = If(kernel Is Nothing, "", kernel.ScnPath)
        Dim page As String = Resolve(If(pageFile, ""), scn)
        If page = "" OrElse Not File.Exists(page) Then Return ""
        Dim thumb As String = Join(DirOf(page), "~tn_" & Path.GetFileNameWithoutExtension(page) & ".gif")
        If File.Exists(thumb) AndAlso File.GetLastWriteTimeUtc(thumb) >= File.GetLastWriteTimeUtc(page) Then Return thumb
        Dim k As CLMKernel = LoadPageKernel(page, scn)
        Dim w, h As Integer
        k.GetWH(w, h)
        Dim s As Single = 128.0F / Math.Max(1, Math.Max(w, h))
        Using bmp As New Bitmap(Math.Max(1, CInt(w * s)), Math.Max(1, CInt(h * s))), g As Graphics = Graphics.FromImage(bmp), fnt As New Font(FontFamily.GenericSansSerif, 7)
            g.Clear(Color.White)
            g.ScaleTransform(s, s)
            For Each o As CLMObject In Objects(k)
                Dim r As New Rectangle(o.x, o.y, Math.Max(1, o.w), Math.Max(1, o.h))
                Dim f As String = Resolve(o.Filename, scn)
                Try
                    If f <> "" AndAlso File.Exists(f) AndAlso o.Kind = "LMIMG" Then
                        Using fs As New FileStream(f, FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(fs)
                            g.DrawImage(img, r)
                        End Using
                    End If
                Catch
                End Try
                g.DrawRectangle(Pens.Gray, r)
                g.DrawString(o.ObjectName, fnt, Brushes.Black, r.X + 2, r.Y + 2)
            Next
            Using fs As New FileStream(thumb, FileMode.Create) ' a stream, so that Mono's path mapping applies
                bmp.Save(fs, Imaging.ImageFormat.Gif)
            End Using
        End Using
        inserted = True
        Return thumb
    End Function

    ' Preview of the kernel's current page; webPage receives the HTML file.
    Public Sub CreateWebPage(ByVal kernel As CLMKernel, ByRef webPage As String)
        webPage = WritePreview(kernel, kernel.ScnPath)
    End Sub

    ' Preview of another page file of the project (a link followed in the preview).
    Public Sub GenerateWebPage(ByVal kernel As CLMKernel, ByVal pageFile As String, ByRef webPage As String)
        Dim k As CLMKernel = LoadPageKernel(Resolve(pageFile, kernel.ScnPath), kernel.ScnPath)
        k.SetGlobalMetaTags(kernel.GetGlobalMetaTags())
        webPage = WritePreview(k, kernel.ScnPath)
    End Sub

    Public Sub RemoveWebPage(ByVal webPage As String)
        Try
            If Not String.IsNullOrEmpty(webPage) AndAlso File.Exists(webPage) Then File.Delete(webPage)
        Catch
        End Try
    End Sub

    ' Starts the browser at browserPath on the preview of the current page (nothing when no browser is given).
    Public Sub ViewInBrowser(ByVal kernel As CLMKernel, ByVal browserPath As String)
        If String.IsNullOrEmpty(browserPath) Then Return
        Dim f As String = Nothing
        CreateWebPage(kernel, f)
        Try
            Process.Start(browserPath, """" & f & """")
        Catch
        End Try
    End Sub

    Public Sub Dispose()
    End Sub
End Class

Public Class CLMDiffusion
    Private m_kernel As CLMKernel

    Public Sub Load(ByVal kernel As CLMKernel)
        m_kernel = kernel
    End Sub

    ' The publishing methods offered: only one, a plain copy into a folder.
    Public Sub GetItem(ByVal index As Integer, ByRef name As String, ByRef id As Integer)
        name = If(index = 1, "Folder", "")
        id = If(index = 1, 1, 0)
    End Sub

    ' Publishes the project's pages (or only pageFile when given) as plain HTML into outputPath, the first page
    ' under the start page's name, the files they use beside them (in their folders relative to the project, or in
    ' "files"). Links to pages point at the pages' HTML files.
    Public Sub Execute(ByVal kernel As CLMKernel, ByVal projectFile As String, ByVal logName As String, ByVal id As Integer, ByVal outputPath As String, ByVal startPage As String, ByVal fillPct As Integer, ByVal alignment As Integer, ByVal pageFile As String)
        If String.IsNullOrEmpty(outputPath) Then Return
        Dim proj As New CLMProject
        proj.LoadFile(projectFile)
        Dim scn As String = If(kernel IsNot Nothing AndAlso kernel.ScnPath <> "", kernel.ScnPath, DirOf(projectFile))
        If String.IsNullOrEmpty(startPage) Then startPage = "index.html"
        Dim first As String = proj.FirstPageFilename
        Dim htmlOf As Func(Of String, String) = Function(p)
                                                    p = Resolve(p, scn)
                                                    If Same(p, first) Then Return startPage
                                                    Dim r As String = Relative(p, scn).Replace("\"c, "/"c)
                                                    Return r.Substring(0, r.Length - 4) & ".html"
                                                End Function
        Dim pages As New List(Of String)
        If Not String.IsNullOrEmpty(pageFile) Then
            pages.Add(Resolve(pageFile, scn))
        ElseIf scn <> "" AndAlso Directory.Exists(scn) Then
            For Each f As String In Directory.GetFiles(scn, "*", SearchOption.AllDirectories)
                If IsPage(f) AndAlso Not Inside(f, Join(outputPath, "")) Then pages.Add(f)
            Next
        End If
        Directory.CreateDirectory(outputPath)
        Dim lang As String = ""
        m_kernel.GetAppliactionLanguage(lang)
        For Each p As String In pages
            If Not File.Exists(p) Then Continue For
            Dim k As CLMKernel = LoadPageKernel(p, scn)
            ' An object whose file is missing: MellaRex.ComFileNotFound asks (0 deletes it from the page, 1 ignores
            ' it, -1 stops publishing).
            For Each o As CLMObject In Objects(k)
                Dim missing As String = UsedFiles(o, scn).Find(Function(f) Not File.Exists(f))
                If missing Is Nothing Then Continue For
                Select Case CLng(CLMKernel.CreateComObject("MellaRex.ComFileNotFound").Execute(missing, p, o.ObjectName, lang))
                    Case 0
                        k.DeleteOneSelectObjets(o.ObjectName)
                        k.SaveClick()
                        If kernel IsNot Nothing AndAlso Same(p, kernel.GetCurrentPageFilename()) Then kernel.DeleteOneSelectObjets(o.ObjectName)
                    Case -1 : Return
                End Select
            Next
            Dim html As String = PageHtml(k, proj.MetaTags,
                Function(l) If(IsPage(l), htmlOf(l), l),
                Function(f)
                    Dim r As String = If(Inside(f, scn), Relative(f, scn), "files/" & Path.GetFileName(f)).Replace("\"c, "/"c)
                    Dim dst As String = Join(outputPath, r.Replace("/"c, Path.DirectorySeparatorChar))
                    Directory.CreateDirectory(DirOf(dst))
                    File.Copy(f, dst, True)
                    Return r
                End Function)
            Dim outFile As String = Join(outputPath, htmlOf(p).Replace("/"c, Path.DirectorySeparatorChar))
            Directory.CreateDirectory(DirOf(outFile))
            File.WriteAllText(outFile, html, Encoding.UTF8)
        Next
        ' After a whole project, MellaRex.ComDelta asks how the site goes out (complete, changes only or not at all); for
        ' either upload the changes since the last publishing go into the delta folder.
        If Not String.IsNullOrEmpty(pageFile) Then Return
        Dim delta As Object = CLMKernel.CreateComObject("MellaRex.ComDelta")
        delta.SetScnPath(scn)
        If delta.CheckFTP(lang, kernel) <> 0 Then delta.DoDelta()
    End Sub

    Public Sub Dispose()
        m_kernel = Nothing
    End Sub
End Class
