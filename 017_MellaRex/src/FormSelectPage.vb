Imports System.IO

''' <summary>
''' Makes a new page of the project from a library page (Lib\*.lml, kind "Pages"), as
''' FormSelectProject does for projects: OK copies the chosen page into the project's Pages folder
''' under the name typed, with its thumbnail as ~tn_name.gif, and PageSelect.Filename is the new page.
''' </summary>
Public Class FormSelectPage
    Inherits FormSelectLib

    Friend WithEvents PanelName As System.Windows.Forms.Panel
    Friend WithEvents LabelPageName As System.Windows.Forms.Label
    Friend WithEvents TextPageName As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The base constructor has already built the list and stored the kernel, which NewPageFile
    ''' needs below.
    ''' </summary>
    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Pages")
        Me.PanelName = New System.Windows.Forms.Panel
        Me.LabelPageName = New System.Windows.Forms.Label
        Me.TextPageName = New System.Windows.Forms.TextBox
        Me.LabelPageName.Location = New System.Drawing.Point(8, 11)
        Me.LabelPageName.Size = New System.Drawing.Size(80, 16)
        Me.LabelPageName.Text = "Page name:"
        Me.TextPageName.Location = New System.Drawing.Point(92, 8)
        Me.TextPageName.Size = New System.Drawing.Size(200, 20)
        Me.PanelName.Controls.Add(Me.LabelPageName)
        Me.PanelName.Controls.Add(Me.TextPageName)
        Me.PanelName.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelName.Size = New System.Drawing.Size(400, 36)
        Me.Controls.Add(Me.PanelName)

        ' Proposes the first name not used yet: Page1, Page2...
        Dim n As Integer = 1
        ' With Page1.pag and Page2.pag present, the loop stops at n = 3.
        Do While File.Exists(NewPageFile("Page" & n))
            n += 1
        Loop
        TextPageName.Text = "Page" & n
    End Sub

    Public ReadOnly Property PageSelect() As LibEntry
        Get
            Return m_select
        End Get
    End Property

    Private Function NewPageFile(ByVal name As String) As String
        ' With ScnPath C:\proj and name Page3, this gives C:\proj\Pages\Page3.pag.
        Return Path.Combine(Path.Combine(m_kernel.ScnPath, "Pages"), name & ".pag")
    End Function

    ''' <summary>
    ''' Each refusal returns Nothing, which keeps the dialog open. Nothing is written until the name
    ''' is non-empty and free and the source file exists.
    ''' </summary>
    Protected Overrides Function Pick(ByVal entry As LibEntry) As LibEntry
        Dim name As String = TextPageName.Text.Trim
        If name = "" Then Return Nothing
        Dim dest As String = NewPageFile(name)
        ' The name is checked after trimming, so " Page3 " clashes with Page3.pag.
        If File.Exists(dest) Then
            MsgBox(m_ResMan.GetString("RES_PAGE_ALREADY_EXIST"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Return Nothing
        End If
        If Not File.Exists(entry.Filename) Then
            MsgBox(m_ResMan.GetString("RES_PAGE_SRC_NOTFOUND"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Return Nothing
        End If
        ' Creates the Pages folder when the project has none yet. An existing folder is left as it
        ' is.
        Directory.CreateDirectory(Path.GetDirectoryName(dest))
        ' Copy does not overwrite; the check above makes sure dest is free.
        File.Copy(entry.Filename, dest)
        If entry.Thumbnail <> "" AndAlso File.Exists(entry.Thumbnail) Then
            ' The thumbnail copy overwrites a leftover ~tn file of the same name.
            File.Copy(entry.Thumbnail, Path.Combine(Path.GetDirectoryName(dest), "~tn_" & name & ".gif"), True)
        End If
        ' A fresh entry is returned, so the listed item keeps pointing at the library file. Only
        ' Filename differs from it.
        Dim page As New LibEntry
        page.Description = entry.Description
        page.Thumbnail = entry.Thumbnail
        page.LibFilename = entry.LibFilename
        page.Filename = dest
        Return page
    End Function
End Class
