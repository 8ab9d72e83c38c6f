' Fixed GUID strings that the ComClass attribute uses to register NETComClass, its interface and
' events.
Imports System

Partial Public Class NETComClass

    Public Const ClassId As String = "F0A3BC45-BA43-4A94-A373-518AF9A5DE0B"
    Public Const InterfaceId As String = "D100EEE1-0E8B-4045-8852-D90EEA04BC99"
    Public Const EventsId As String = "55A93229-E2EE-45B2-9482-375CDD5441DE"
End Class
