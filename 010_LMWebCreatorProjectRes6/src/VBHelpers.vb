''' <summary>
''' Shared pieces the program's menus call: the paste check.
''' </summary>
Public Module VBHelpers
    ' True when the Windows clipboard holds something to paste.
    Public Function GetClipboardPasteInfo() As Boolean
        Dim data As IDataObject = Clipboard.GetDataObject()
        Return data IsNot Nothing AndAlso data.GetFormats().Length > 0
    End Function
End Module
