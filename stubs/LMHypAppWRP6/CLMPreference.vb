' Stand-in for the native engine's preferences (LMHypAppWRP6.CLMPreference): kept in an XML file under the user's
' profile (ApplicationData\<registry base key>\preferences.xml), read by Load and written by Save.
Imports System.Collections.Generic
Imports System.IO
Imports System.Xml.Linq
Imports LMHypKernelWrp6

Public Enum HypDefineNumber
    HypFalse = 0
    HypTrue = 1
End Enum

Public Class CLMPreference
    Private Const MaxHistory As Integer = 10
    Private m_file As String
    Private ReadOnly m As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly m_history As New List(Of String)

    Public Sub New()
        Defaults()
    End Sub

    Private Sub Defaults()
        m.Clear()
        m("HistoryActive") = True : m("HistoryElement") = 4 : m("AutoSave") = False : m("Compression") = 75
        m("GridVisible") = 0 : m("GridActive") = 0 : m("GridW") = 10 : m("GridH") = 10
        m("GridColorR") = 192 : m("GridColorG") = 192 : m("GridColorB") = 192
        m("InternetExplorer") = Found("C:\Program Files\Internet Explorer\iexplore.exe")
        m("Netscape") = "" : m("Netscape6andMore") = ""
        m("FireFox") = Found("C:\Program Files\Mozilla Firefox\firefox.exe", "/usr/bin/firefox", "/usr/bin/firefox-esr")
        m("BoundState") = 0L : m("BoundLeft") = 0L : m("BoundTop") = 0L : m("BoundWidth") = 800L : m("BoundHeight") = 600L : m("BoundPercent") = 0.5
    End Sub

    Private Shared Function Found(ByVal ParamArray files As String()) As String
        For Each f As String In files
            If File.Exists(f) Then Return f
        Next
        Return ""
    End Function

    Private Shared Function FileFor(ByVal regBaseKey As String) As String
        Dim key As String = If(regBaseKey, "").Replace("\"c, "_"c).Replace("/"c, "_"c).Trim("_"c)
        For Each c As Char In Path.GetInvalidFileNameChars() : key = key.Replace(c, "_"c) : Next
        Return Path.Combine(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), If(key = "", "LMHypAppWRP6", key)), "preferences.xml")
    End Function

    Public Sub Load(ByVal regBaseKey As String)
        m_file = FileFor(regBaseKey)
        Defaults()
        m_history.Clear()
        Try
            If Not File.Exists(m_file) Then Return
            Dim x As XElement = XElement.Load(m_file)
            For Each k As String In New List(Of String)(m.Keys)
                Dim e As XElement = x.Element(k)
                If e IsNot Nothing Then m(k) = Convert.ChangeType(e.Value, m(k).GetType(), Globalization.CultureInfo.InvariantCulture)
            Next
            For Each e As XElement In x.Elements("History") : m_history.Add(e.Value) : Next
        Catch
        End Try
    End Sub

    Public Sub Save()
        If m_file Is Nothing Then m_file = FileFor("")
        Dim x As New XElement("preferences")
        For Each kv As KeyValuePair(Of String, Object) In m
            x.Add(New XElement(kv.Key, Convert.ToString(kv.Value, Globalization.CultureInfo.InvariantCulture)))
        Next
        For Each h As String In m_history : x.Add(New XElement("History", h)) : Next
        Directory.CreateDirectory(Path.GetDirectoryName(m_file))
        x.Save(m_file)
    End Sub

    Public Property HistoryActive() As Boolean
        Get
            Return CBool(m("HistoryActive"))
        End Get
        Set(ByVal value As Boolean)
            m("HistoryActive") = value
        End Set
    End Property
    Public Property HistoryElement() As Integer
        Get
            Return CInt(m("HistoryElement"))
        End Get
        Set(ByVal value As Integer)
            m("HistoryElement") = value
        End Set
    End Property
    Public Property AutoSave() As Boolean
        Get
            Return CBool(m("AutoSave"))
        End Get
        Set(ByVal value As Boolean)
            m("AutoSave") = value
        End Set
    End Property
    Public Property Compression() As Integer
        Get
            Return CInt(m("Compression"))
        End Get
        Set(ByVal value As Integer)
            m("Compression") = value
        End Set
    End Property
    ' Any nonzero value (a checked box gives True) is kept as 1.
    Public Property GridVisible() As HypDefineNumber
        Get
            Return CType(m("GridVisible"), HypDefineNumber)
        End Get
        Set(ByVal value As HypDefineNumber)
            m("GridVisible") = If(value <> 0, 1, 0)
        End Set
    End Property
    Public Property GridActive() As HypDefineNumber
        Get
            Return CType(m("GridActive"), HypDefineNumber)
        End Get
        Set(ByVal value As HypDefineNumber)
            m("GridActive") = If(value <> 0, 1, 0)
        End Set
    End Property
    Public Property GridW() As Integer
        Get
            Return CInt(m("GridW"))
        End Get
        Set(ByVal value As Integer)
            m("GridW") = value
        End Set
    End Property
    Public Property GridH() As Integer
        Get
            Return CInt(m("GridH"))
        End Get
        Set(ByVal value As Integer)
            m("GridH") = value
        End Set
    End Property
    Public Property GridColorR() As Integer
        Get
            Return CInt(m("GridColorR"))
        End Get
        Set(ByVal value As Integer)
            m("GridColorR") = value
        End Set
    End Property
    Public Property GridColorG() As Integer
        Get
            Return CInt(m("GridColorG"))
        End Get
        Set(ByVal value As Integer)
            m("GridColorG") = value
        End Set
    End Property
    Public Property GridColorB() As Integer
        Get
            Return CInt(m("GridColorB"))
        End Get
        Set(ByVal value As Integer)
            m("GridColorB") = value
        End Set
    End Property
    Public Property InternetExplorer() As String
        Get
            Return CStr(m("InternetExplorer"))
        End Get
        Set(ByVal value As String)
            m("InternetExplorer") = If(value, "")
        End Set
    End Property
    Public Property Netscape() As String
        Get
            Return CStr(m("Netscape"))
        End Get
        Set(ByVal value As String)
            m("Netscape") = If(value, "")
        End Set
    End Property
    Public Property Netscape6andMore() As String
        Get
            Return CStr(m("Netscape6andMore"))
        End Get
        Set(ByVal value As String)
            m("Netscape6andMore") = If(value, "")
        End Set
    End Property
    Public Property FireFox() As String
        Get
            Return CStr(m("FireFox"))
        End Get
        Set(ByVal value As String)
            m("FireFox") = If(value, "")
        End Set
    End Property

    ' The main window's bounds: state (1 maximised), left, top, width, height and the tool panel's share.
    Public Sub GetApplicationBound(ByRef state As Long, ByRef left As Long, ByRef top As Long, ByRef width As Long, ByRef height As Long, ByRef percent As Double)
        state = CLng(m("BoundState")) : left = CLng(m("BoundLeft")) : top = CLng(m("BoundTop"))
        width = CLng(m("BoundWidth")) : height = CLng(m("BoundHeight")) : percent = CDbl(m("BoundPercent"))
    End Sub

    Public Sub SetApplicationBound(ByVal state As Long, ByVal left As Long, ByVal top As Long, ByVal width As Long, ByVal height As Long, ByVal percent As Double)
        m("BoundState") = state : m("BoundLeft") = left : m("BoundTop") = top
        m("BoundWidth") = width : m("BoundHeight") = height : m("BoundPercent") = percent
    End Sub

    ' Gives a kernel the grid and editing settings (as application data).
    Public Sub SetKenelPreference(ByVal kernel As CLMKernel)
        If kernel Is Nothing Then Return
        For Each k As String In New String() {"GridVisible", "GridActive", "GridW", "GridH", "GridColorR", "GridColorG", "GridColorB", "AutoSave", "Compression"}
            kernel.SetApplicationData(k, m(k))
        Next
    End Sub

    ' History of opened projects, most recent first.
    Public Function GetNbHistoryFiles() As Integer
        Return m_history.Count
    End Function

    Public Function GetHistoryLimit() As Integer
        Return HistoryElement
    End Function

    Public Function GetHistoryFile(ByVal index As Integer) As String
        Return If(index >= 0 AndAlso index < m_history.Count, m_history(index), "")
    End Function

    ' The name shortened for a menu: drive, "...", and the last folder and file when it is longer than 40.
    Public Function GetHistoryFileTruncate(ByVal index As Integer) As String
        Dim f As String = GetHistoryFile(index)
        If f.Length <= 40 Then Return f
        Dim parts As String() = f.Split("\"c, "/"c)
        If parts.Length < 3 Then Return "..." & f.Substring(f.Length - 37)
        Dim sep As String = If(f.Contains("\"), "\", "/")
        Return parts(0) & sep & "..." & sep & parts(parts.Length - 2) & sep & parts(parts.Length - 1)
    End Function

    Public Sub SetHistoryFile(ByVal filename As String)
        If String.IsNullOrEmpty(filename) Then Return
        m_history.RemoveAll(Function(h) String.Equals(h, filename, StringComparison.OrdinalIgnoreCase))
        m_history.Insert(0, filename)
        If m_history.Count > MaxHistory Then m_history.RemoveRange(MaxHistory, m_history.Count - MaxHistory)
    End Sub

    Public Sub Dispose()
    End Sub
End Class
