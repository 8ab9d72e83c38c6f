' Stand-in for the native engine's Flash movie object (LMHypFlashWRP6.CLMFlash, kind LMFLASH): settings in the base
' bag (set, then read back); size, download time and the movie's own frame size come from the file. The engine
' drew the movie; the stand-in draws nothing.
Public Class CLMFlash
    Inherits CLMObject

    Public Sub New()
        Kind = "LMFLASH"
    End Sub

    Public Property Scale() As Integer
        Get
            Return CInt(GetProp("Scale", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Scale", value)
        End Set
    End Property
    Public Property Quality() As Integer
        Get
            Return CInt(GetProp("Quality", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("Quality", value)
        End Set
    End Property
    Public Property WMode() As Integer
        Get
            Return CInt(GetProp("WMode", 0))
        End Get
        Set(ByVal value As Integer)
            SetProp("WMode", value)
        End Set
    End Property

    ' the colour is the bag's BgGColorStr, "r, g, b" as the colour editors write it
    Public Sub SetBgGColor(ByVal r As Byte, ByVal g As Byte, ByVal b As Byte)
        BgGColorStr = r & ", " & g & ", " & b
    End Sub
    Public Sub GetBgGColor(ByRef r As Byte, ByRef g As Byte, ByRef b As Byte)
        Dim p() As String = Split(BgGColorStr, ",")
        If p.Length < 3 Then r = 255 : g = 255 : b = 255 : Return
        r = CByte(Val(p(0))) : g = CByte(Val(p(1))) : b = CByte(Val(p(2)))
    End Sub

    Public Sub GetFileSize(ByRef size As Integer)
        size = 0
        If Filename <> "" AndAlso IO.File.Exists(Filename) Then size = CInt(New IO.FileInfo(Filename).Length)
    End Sub
    ' seconds over a 56 kbit/s modem (7000 bytes/s), rounded up
    Public Sub GetDownloadTime(ByRef seconds As Integer)
        Dim n As Integer : GetFileSize(n)
        seconds = CInt(Math.Ceiling(n / 7000.0))
    End Sub

    ' the movie's frame size from its SWF header (FWS plain, CWS zlib), else 550 x 400
    Public Overrides Sub GetDefaultWH(ByRef w As Integer, ByRef h As Integer)
        w = 550 : h = 400
        Try
            Dim b As Byte() = IO.File.ReadAllBytes(Filename)
            If b.Length < 9 OrElse b(1) <> 87 OrElse b(2) <> 83 Then Return
            Dim body As Byte() = b
            Dim bit As Integer = 64
            If b(0) = 67 Then
                body = New Byte(31) {} : bit = 0
                Using z As New IO.Compression.DeflateStream(New IO.MemoryStream(b, 10, b.Length - 10), IO.Compression.CompressionMode.Decompress)
                    z.Read(body, 0, 32)
                End Using
            ElseIf b(0) <> 70 Then
                Return
            End If
            Dim rd = Function(n As Integer) As Integer
                         Dim v As Integer = 0
                         For i As Integer = 1 To n
                             v = (v << 1) Or ((body(bit \ 8) >> (7 - bit Mod 8)) And 1) : bit += 1
                         Next
                         Return v
                     End Function
            Dim nb As Integer = rd(5)
            Dim x0 As Integer = rd(nb), x1 As Integer = rd(nb), y0 As Integer = rd(nb), y1 As Integer = rd(nb)
            If x1 > x0 AndAlso y1 > y0 Then w = (x1 - x0) \ 20 : h = (y1 - y0) \ 20
        Catch
        End Try
    End Sub
End Class
