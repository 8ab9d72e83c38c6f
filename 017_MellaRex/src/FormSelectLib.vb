Imports System.IO

''' <summary>
''' Library picker shared by FormSelectImage, FormSelectSound, FormSelectPage, FormSelectAnim and
''' FormSelectFlash. It lists the entries of one kind found in the Lib\*.lml files beside the
''' executable (default.lml first), laid out as FormSelectProject reads them: "Description {", a
''' description, a line naming the kind (e.g. "Images"), a flags line, then "Images {" and for each
''' entry a description, a thumbnail (or NULL), a file, an optional "MASKS {" block of
''' "color file" lines closed by "}", and a separator line; "}" ends the list. Paths are relative
''' to the application folder. A missing thumbnail is looked for in Lib\Thumbnails\kind\.
''' </summary>
Public Class FormSelectLib
    Inherits System.Windows.Forms.Form

    Public Class LibEntry
        Public Description As String
        Public Thumbnail As String
        Public Filename As String
        Public LibFilename As String
    End Class

    Protected m_kernel As LMHypKernelWrp6.CLMKernel
    Protected m_kind As String
    Protected m_select As LibEntry
    Protected apppath As String
    Protected m_ResMan As New System.Resources.ResourceManager("MellaRex.strings", GetType(FormSelectLib).Assembly)
    Private lmutil As New LMUtilCOM6.CLMUtil

    Friend WithEvents ListView As System.Windows.Forms.ListView
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal kind As String)
        MyBase.New()
        InitializeComponent()
        m_kernel = kernel
        m_kind = kind
        Dim fi As New FileInfo(Application.ExecutablePath)
        apppath = fi.Directory.FullName & "\"
    End Sub

    Private Sub InitializeComponent()
        Me.ListView = New System.Windows.Forms.ListView
        Me.ImageList = New System.Windows.Forms.ImageList
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        Me.ImageList.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageList.ImageSize = New System.Drawing.Size(64, 64)
        Me.ListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView.HideSelection = False
        Me.ListView.LargeImageList = Me.ImageList
        Me.ListView.MultiSelect = False
        Me.ListView.Name = "ListView"
        Me.ListView.TabIndex = 0
        Me.butOK.Location = New System.Drawing.Point(236, 8)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 0
        Me.butOK.Text = "OK"
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butCancel.Location = New System.Drawing.Point(317, 8)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 1
        Me.butCancel.Text = "Cancel"
        Me.PanelBottom.Controls.Add(Me.butOK)
        Me.PanelBottom.Controls.Add(Me.butCancel)
        Me.PanelBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(400, 40)
        Me.PanelBottom.TabIndex = 1
        Me.AcceptButton = Me.butOK
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(400, 320)
        Me.Controls.Add(Me.ListView)
        Me.Controls.Add(Me.PanelBottom)
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Library"
        Me.PanelBottom.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>The item type the entry is read into; the image picker adds masks to its own.</summary>
    Protected Overridable Function NewEntry() As LibEntry
        Return New LibEntry
    End Function

    Protected Overridable Sub AddMask(ByVal entry As LibEntry, ByVal color As String, ByVal filename As String)
    End Sub

    ''' <summary>What OK hands back for the selected entry; Nothing keeps the dialog open.</summary>
    Protected Overridable Function Pick(ByVal entry As LibEntry) As LibEntry
        Return entry
    End Function

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ListView.Items.Clear()
        ImageList.Images.Clear()
        LoadFile(apppath & "Lib\default.lml")
        Try
            For Each f As String In Directory.GetFiles(apppath & "Lib\", "*.lml")
                If Not f.ToLower.EndsWith("default.lml") Then LoadFile(f)
            Next
        Catch
            ' no Lib folder: the list stays empty
        End Try
        MyBase.OnLoad(e)
    End Sub

    Private Sub LoadFile(ByVal libfilename As String)
        If Not File.Exists(libfilename) Then Exit Sub
        Dim FileNum As Integer = FreeFile()
        Dim lname As String
        FileOpen(FileNum, libfilename, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
        Try
            If LineInput(FileNum).Trim <> "Description {" Then Exit Try
            LineInput(FileNum)
            If InStr(LineInput(FileNum), m_kind) <= 0 Then Exit Try
            Do While Not EOF(FileNum)
                If LineInput(FileNum).Trim = m_kind & " {" Then Exit Do
            Loop
            Do While Not EOF(FileNum)
                Dim ObjLib As LibEntry = NewEntry()
                ObjLib.LibFilename = libfilename
                lname = LineInput(FileNum).Trim
                If lname = "}" Then Exit Do
                ObjLib.Description = If(lname = "NULL", "", lname)
                lname = LineInput(FileNum).Trim
                If lname = "}" Then Exit Do
                ObjLib.Thumbnail = lmutil.FileToAbsolutePath(apppath, If(lname = "NULL", "", lname))
                ObjLib.Filename = lmutil.FileToAbsolutePath(apppath, LineInput(FileNum).Trim)
                AddEntry(ObjLib)
                If EOF(FileNum) Then Exit Do
                lname = LineInput(FileNum).Trim
                If lname = "MASKS {" Then
                    Do
                        lname = LineInput(FileNum).Trim
                        If lname = "}" Then Exit Do
                        Dim sp As Integer = InStr(lname, " ")
                        Dim mfile As String = Mid(lname, sp + 1)
                        ' "Value:n" masks are grey levels, not files.
                        If Not mfile.StartsWith("Value:") Then mfile = lmutil.FileToAbsolutePath(apppath, mfile)
                        AddMask(ObjLib, Microsoft.VisualBasic.Left(lname, sp - 1), mfile)
                    Loop
                    If EOF(FileNum) Then Exit Do
                    lname = LineInput(FileNum).Trim
                End If
                If lname = "}" Then Exit Do
            Loop
        Catch
            ' a truncated file keeps the entries read so far
        Finally
            FileClose(FileNum)
        End Try
    End Sub

    Private Sub AddEntry(ByVal ObjLib As LibEntry)
        ImageList.Images.Add(LoadThumbnail(ObjLib))
        Dim l As ListViewItem = ListView.Items.Add(ObjLib.Description)
        l.Tag = ObjLib
        l.ImageIndex = ImageList.Images.Count - 1
    End Sub

    ''' <summary>
    ''' The entry's own thumbnail, else Lib\Thumbnails\kind\name.bmp, else (for images) the picture
    ''' itself; a blank square when none can be read. Read through memory so no file stays locked.
    ''' </summary>
    Private Function LoadThumbnail(ByVal ObjLib As LibEntry) As Image
        Dim tn As String = apppath & "Lib\Thumbnails\" & m_kind & "\" & Path.GetFileNameWithoutExtension(ObjLib.Filename) & ".bmp"
        For Each f As String In New String() {ObjLib.Thumbnail, tn, If(m_kind = "Images", ObjLib.Filename, "")}
            If f <> "" AndAlso File.Exists(f) Then
                Try
                    Using img As Image = Image.FromStream(New MemoryStream(File.ReadAllBytes(f)))
                        Return New Bitmap(img, ImageList.ImageSize)
                    End Using
                Catch
                End Try
            End If
        Next
        Return New Bitmap(ImageList.ImageSize.Width, ImageList.ImageSize.Height)
    End Function

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        If ListView.SelectedItems.Count <> 1 Then
            MsgBox(m_ResMan.GetString("RES_MUST_SINGLE_SEL"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        m_select = Pick(CType(ListView.SelectedItems(0).Tag, LibEntry))
        If m_select Is Nothing Then Exit Sub
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        m_select = Nothing
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ListView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView.DoubleClick
        butOK_Click(Nothing, Nothing)
    End Sub

End Class
