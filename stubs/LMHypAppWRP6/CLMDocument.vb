' Stand-in for the native engine's document and project (LMHypAppWRP6.CLMDocument, CLMProject). The engine is not
' rebuilt: a document holds the kernel of one open project (pages are loaded through CLMKernel.LoadPage); a project
' keeps its settings in a bag and is saved/loaded as a plain XML file of the stand-in's own (.LWC; an .XSC is read
' the same way and becomes the .LWC beside it). Nothing is drawn: SetMode/SetExtent only keep their values.
' Beyond the listed members: CLMDocument.GetProject(ByRef) hands out the project bound to the document's kernel,
' New CLMProject(kernel) binds one directly; LoadFile of a missing project file starts a new project of that name.
Imports System.IO
Imports System.Xml.Linq
Imports LMHypKernelWrp6

Public Class CLMDocument
    Private m_kernel As CLMKernel
    Private m_project As CLMProject
    Private m_mode As Integer
    Private m_extent As Rectangle

    Public Sub Initialise(ByVal hwnd As Object, ByVal regBaseKey As String, ByVal environment As String, ByVal cdrom As String, ByVal exePath As String, ByVal appName As String, ByVal comName As String, ByVal wrpName As String, ByVal helpFile As String, ByVal flags As Integer)
        m_kernel = New CLMKernel
        m_kernel.RegKeyBase = regBaseKey
        m_project = New CLMProject(m_kernel)
    End Sub

    Public Sub GetKernel(ByRef kernel As CLMKernel)
        kernel = m_kernel
    End Sub

    Public Sub GetProject(ByRef project As CLMProject)
        project = m_project
    End Sub

    ' Loads a page file into the kernel (a relative name is taken in the project's folder).
    Public Sub LoadFile(ByVal filename As String)
        If m_kernel Is Nothing Then Return
        m_kernel.LoadPage(AppFiles.Resolve(filename, m_kernel.ScnPath))
    End Sub

    Public Sub SetMode(ByVal mode As Integer)
        m_mode = mode
    End Sub

    Public Sub SetExtent(ByVal x As Integer, ByVal y As Integer, ByVal w As Integer, ByVal h As Integer)
        m_extent = New Rectangle(x, y, w, h)
    End Sub

    ' Pastes a picture of the Windows clipboard as a new image object (saved into the project's folder).
    ' Returns 0 when the clipboard holds no picture, so that the kernel pastes its own objects.
    Public Function PasteFromWinFormat() As Integer
        If m_kernel Is Nothing OrElse m_kernel.ScnPath = "" Then Return 0
        Try
            If Not Clipboard.ContainsImage() Then Return 0
            Dim img As Image = Clipboard.GetImage()
            Dim n As Integer = 1
            While File.Exists(m_kernel.ScnPath & "Paste" & n & ".png") : n += 1 : End While
            Dim f As String = m_kernel.ScnPath & "Paste" & n & ".png"
            Using fs As New FileStream(f, FileMode.Create)
                img.Save(fs, Imaging.ImageFormat.Png)
            End Using
            Dim o As CLMObject = m_kernel.FindObject(m_kernel.AddObject("LMIMG"))
            o.Filename = f : o.w = img.Width : o.h = img.Height
            img.Dispose()
            m_kernel.ForceEventObjectModified()
            Return 1
        Catch
            Return 0
        End Try
    End Function

    Public Sub Dispose()
        m_kernel = Nothing
        m_project = Nothing
    End Sub
End Class

Public Class CLMProject
    Private m_kernel As CLMKernel
    Private m_filename As String = ""
    ' The settings live in an object's bag so that the kernel's undo (PushUndoModifyObject) restores them.
    Private ReadOnly m_state As New CLMObject
    ' The LIB_FROM block of the project file's comment (the library a template came from), kept as read: its first
    ' line the library file, its second the description of the library's entry it was made from.
    Private m_libFrom As String
    Private Shared ReadOnly Defaults As Object(,) = {{"FirstPageFilename", ""}, {"startPage", "index.html"}, {"fillPct", 0}, {"projectAlignment", 0}, {"MetaTags", ""}, {"SoundFilename", ""}, {"LoopSound", 0}}

    Public Sub New(Optional ByVal kernel As CLMKernel = Nothing)
        m_kernel = kernel
        Reset()
    End Sub

    Private Sub Reset()
        m_state.Props.Clear()
        m_libFrom = "LIB_FROM {" & vbLf & "}"
        For i As Integer = 0 To Defaults.GetUpperBound(0) : m_state.SetProp(CStr(Defaults(i, 0)), Defaults(i, 1)) : Next
    End Sub

    Public Sub GetKernel(ByRef kernel As CLMKernel)
        kernel = m_kernel
    End Sub

    Public ReadOnly Property filename() As String
        Get
            Return m_filename
        End Get
    End Property

    Public Property FirstPageFilename() As String
        Get
            Return CStr(m_state.GetProp("FirstPageFilename"))
        End Get
        Set(ByVal value As String)
            m_state.SetProp("FirstPageFilename", If(value, ""))
        End Set
    End Property

    Public Property startPage() As String
        Get
            Return CStr(m_state.GetProp("startPage"))
        End Get
        Set(ByVal value As String)
            m_state.SetProp("startPage", If(value, ""))
        End Set
    End Property

    Public Property fillPct() As Integer
        Get
            Return CInt(m_state.GetProp("fillPct"))
        End Get
        Set(ByVal value As Integer)
            m_state.SetProp("fillPct", value)
        End Set
    End Property

    Public Property projectAlignment() As Integer
        Get
            Return CInt(m_state.GetProp("projectAlignment"))
        End Get
        Set(ByVal value As Integer)
            m_state.SetProp("projectAlignment", value)
        End Set
    End Property

    Public Property MetaTags() As String
        Get
            Return CStr(m_state.GetProp("MetaTags"))
        End Get
        Set(ByVal value As String)
            m_state.SetProp("MetaTags", If(value, ""))
        End Set
    End Property

    Public Property SoundFilename() As String
        Get
            Return CStr(m_state.GetProp("SoundFilename"))
        End Get
        Set(ByVal value As String)
            m_state.SetProp("SoundFilename", If(value, ""))
        End Set
    End Property

    Public Property LoopSound() As Integer
        Get
            Return CInt(m_state.GetProp("LoopSound"))
        End Get
        Set(ByVal value As Integer)
            m_state.SetProp("LoopSound", value)
        End Set
    End Property

    Public ReadOnly Property LMLFilename() As String
        Get
            Return LibFromLine(1)
        End Get
    End Property

    Public ReadOnly Property LMLDescription() As String
        Get
            Return LibFromLine(2)
        End Get
    End Property

    ' Line n of the LIB_FROM block, or "" where the block ends before it.
    Private Function LibFromLine(ByVal n As Integer) As String
        Dim lines As String() = m_libFrom.Split(ControlChars.Lf)
        Return If(n < lines.Length - 1, lines(n).TrimEnd(ControlChars.Cr), "")
    End Function

    Public Sub PushUndo()
        If m_kernel IsNot Nothing Then m_kernel.PushUndoModifyObject(m_state)
    End Sub

    ' Reads the project file; the project's folder becomes the kernel's ScnPath. Page names are kept relative to
    ' that folder in the file and absolute in memory.
    Public Sub LoadFile(ByVal file As String)
        Reset()
        m_filename = If(file, "")
        Dim dir As String = AppFiles.DirOf(m_filename)
        Try
            If IO.File.Exists(m_filename) Then
                Dim x As XElement = XElement.Load(m_filename)
                Dim libFrom As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(x.ToString(), "(?ms)^LIB_FROM.*?^}")
                If libFrom.Success Then m_libFrom = libFrom.Value
                For i As Integer = 0 To Defaults.GetUpperBound(0)
                    Dim e As XElement = x.Element(CStr(Defaults(i, 0)))
                    If e IsNot Nothing Then m_state.SetProp(CStr(Defaults(i, 0)), Convert.ChangeType(e.Value, Defaults(i, 1).GetType(), Globalization.CultureInfo.InvariantCulture))
                Next
                If FirstPageFilename <> "" Then FirstPageFilename = AppFiles.Resolve(FirstPageFilename, dir)
            End If
        Catch
            Reset()
        End Try
        If m_filename.EndsWith(".xsc", StringComparison.OrdinalIgnoreCase) Then
            m_filename = m_filename.Substring(0, m_filename.Length - 4) & ".lwc"
            Save()
        End If
        If m_kernel IsNot Nothing Then
            m_kernel.ScnPath = dir
            m_kernel.SetGlobalMetaTags(MetaTags)
        End If
    End Sub

    Public Sub Save()
        If m_filename = "" Then Return
        Dim dir As String = AppFiles.DirOf(m_filename)
        ' The first page's name, as the program's open box reads it: the line after "GENERAL {"; then the LIB_FROM block
        ' that the library's project chooser rewrites in a copy of a template.
        Dim x As New XElement("lwcproject", New XAttribute("version", 1), New XComment(vbLf & "GENERAL {" & vbLf & AppFiles.Relative(FirstPageFilename, dir) & vbLf & "}" & vbLf & m_libFrom & vbLf))
        For i As Integer = 0 To Defaults.GetUpperBound(0)
            Dim v As Object = m_state.GetProp(CStr(Defaults(i, 0)))
            If i = 0 Then v = AppFiles.Relative(CStr(v), dir)
            x.Add(New XElement(CStr(Defaults(i, 0)), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)))
        Next
        If dir <> "" Then Directory.CreateDirectory(dir)
        x.Save(m_filename)
    End Sub
End Class
