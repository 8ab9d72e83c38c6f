''' <summary>
''' Lets the user pick a .pag page file from the subfolders of the kernel's ScnPath. Init stores the
''' kernel and fills the folder combo box, and picking a folder rebuilds the list view with one
''' thumbnail and caption per page file. Selecting exactly one item stores that file's full path as
''' the page name and raises SelectionChanged. Setting PageName goes the other way, choosing the
''' folder and selecting the matching item. Nothing is listed until Init has supplied a kernel, and
''' disabling the control clears it while enabling runs Init again.
''' </summary>
Public Class UCPageSelection

    Public Event DoubleClick()
    Public Event SelectionChanged()
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private lmutil As LMUtilCOM6.CLMUtil = New LMUtilCOM6.CLMUtilClass
    Private m_ResMan As New System.Resources.ResourceManager("MellaRex.strings", _
                                                             Me.GetType().Assembly)

    Private m_pagename As String
    Private m_bitmaps As New System.Collections.Generic.List(Of System.Drawing.Image)

    Sub New()
        ' Cet appel est nécessaire pour le Concepteur Windows Form.
        InitializeComponent()

    End Sub

    Public Property PageName() As String
        Get
            Return Me.m_pagename
        End Get
        Set(ByVal value As String)
            ' A Nothing value leaves the current page name unchanged.
            If value Is Nothing Then Exit Property

            m_pagename = value
            Try
                Dim fi As System.IO.FileInfo = New System.IO.FileInfo(value)
                Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(fi.DirectoryName)
                Try
                    ' Only the folder's own name is used here, so the combo changes only when an
                    ' item's text is exactly that name. Items are matched against each item's Tag,
                    ' which holds the full file path.
                    Me.ComboBoxFolder.Text = di.Name
                    Dim i
                    For i = 0 To Me.ListView.Items.Count - 1
                        Dim lvi As System.Windows.Forms.ListViewItem = Me.ListView.Items(i)
                        If lvi.Tag = value Then
                            lvi.Selected = True
                        Else
                            lvi.Selected = False
                        End If
                    Next

                Catch ex As Exception
                    ' do not display anything
                End Try
            Catch ex2 As Exception
                ' do not do anything
            End Try
        End Set
    End Property
    Public Sub Init(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        Me.m_kernel = kernel
        Me.UpdateFolderList()
        If Me.ComboBoxFolder.Items.Count > 0 Then
            Try
                ' Setting Text selects the item with that exact text. If no item matches,
                ' SelectedIndex stays -1, and the check below falls back to the first folder.
                Me.ComboBoxFolder.Text = "Pages"
            Catch ex As Exception
                Me.ComboBoxFolder.SelectedIndex = 0
            End Try
            If Me.ComboBoxFolder.SelectedIndex < 0 Then Me.ComboBoxFolder.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Scans only the direct subdirectories, not deeper levels, and adds a folder only if it holds
    ''' at least one .pag file. The first two characters of the relative path are dropped, and
    ''' UpdateListView puts ".\" back in front to rebuild the absolute path.
    ''' </summary>
    Sub ProcessDirectory(ByVal targetDirectory As String)
        ' Process the list of subdirectories found in the directory.
        Dim subdirectoryEntries As String() = System.IO.Directory.GetDirectories(targetDirectory)
        Dim subdirectory As String
        For Each subdirectory In subdirectoryEntries
            Dim di As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(subdirectory)

            Dim pagefiles() As String = System.IO.Directory.GetFiles(subdirectory, "*.pag")
            If pagefiles.Length > 0 Then
                Dim rela As String = lmutil.FileToRelatifPath(m_kernel.ScnPath, subdirectory)
                Me.ComboBoxFolder.Items.Add(Microsoft.VisualBasic.Mid(rela, 3))
            End If
        Next

    End Sub
    Public Sub UpdateFolderList()
        If Me.m_kernel Is Nothing Then Exit Sub

        Me.ComboBoxFolder.Items.Clear()

        Me.ComboBoxFolder.BeginUpdate()

        ' Process the list of subdirectories found in the directory.
        Me.ProcessDirectory(m_kernel.ScnPath)

        Me.ComboBoxFolder.EndUpdate()
    End Sub
    Private Sub UpdateListView()
        If Me.m_kernel Is Nothing Then Exit Sub

        Me.ImageList.Images.Clear()
        Me.ListView.Clear()
        ' The old bitmaps are disposed only after the ImageList and ListView have been cleared, so
        ' no control still shows them.
        For Each oldBmp As System.Drawing.Image In m_bitmaps
            oldBmp.Dispose()
        Next
        m_bitmaps.Clear()
        If Me.ComboBoxFolder.SelectedIndex < 0 Then Exit Sub

        Dim directory As String = lmutil.FileToAbsolutePath(Me.m_kernel.ScnPath, ".\" + Me.ComboBoxFolder.Items(Me.ComboBoxFolder.SelectedIndex))
        Dim fichiers() As String
        Try
            fichiers = System.IO.Directory.GetFiles(directory, "*.pag")
        Catch ex As Exception
            Exit Sub
        End Try
        Me.ListView.BeginUpdate()
        Dim fichier As String
        For Each fichier In fichiers

            Dim fic As System.IO.FileInfo = New System.IO.FileInfo(fichier)
            ' Builds the thumbnail name from the file name without its extension, so "Intro.pag"
            ' looks for "~tn_Intro.gif" in the same folder.
            Dim rawfilename As String = Microsoft.VisualBasic.Mid(fic.Name, 1, Microsoft.VisualBasic.Len(fic.Name) - Microsoft.VisualBasic.Len(fic.Extension))
            Dim imagePath As String = fic.DirectoryName + "\" + "~tn_" + rawfilename + ".gif"
            Dim bmp As System.Drawing.Bitmap
            Try
                ' The file's bytes are read into memory first, so the image file is not held open
                ' while the bitmap exists.
                bmp = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(imagePath)))
            Catch ex As Exception
                ' utilise le fichier not found
                Dim F As New System.IO.FileInfo(System.Windows.Forms.Application.ExecutablePath)
                Dim strpath As String = F.Directory.FullName + "\"
                ' When there is no thumbnail, a placeholder from Lib\Materials\Pages under the
                ' executable's folder is used.
                bmp = System.Drawing.Image.FromStream(New IO.MemoryStream(IO.File.ReadAllBytes(strpath + "Lib\Materials\Pages\notfound.bmp")))
            End Try

            Me.ImageList.Images.Add(bmp)
            m_bitmaps.Add(bmp)
            Dim buf As String = ""
            Dim fnum As Integer = FreeFile()
            Dim thisLine As String
            FileOpen(fnum, fic.FullName, OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
            ' Every "PAGE {" line takes the line after it as the caption, so the last one wins and
            ' "NULL" means an empty caption. For example, a file Intro.pag holding "PAGE {" then
            ' "Menu" shows as "Menu (Intro.pag)". A file with no such line shows as "
            ' (Intro.pag)".
            While Not EOF(fnum)
                thisLine = LineInput(fnum)
                If thisLine = "PAGE {" Then
                    buf = LineInput(fnum)
                    If buf = "NULL" Then buf = ""
                End If
            End While

            FileClose(fnum)
            buf = buf + " (" + fic.Name + ")"
            Dim lvi As System.Windows.Forms.ListViewItem = Me.ListView.Items.Add(buf)
            lvi.Tag = fichier
            ' One image is added per file in the same order, so the last index points to this
            ' file's thumbnail.
            lvi.ImageIndex = Me.ImageList.Images.Count - 1

        Next
        Me.ListView.EndUpdate()
    End Sub


    Private Sub ComboBoxFolder_SelectedIndexChanged_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxFolder.SelectedIndexChanged
        If Me.m_kernel Is Nothing Then Exit Sub
        Me.UpdateListView()

    End Sub

    Private Sub ListView_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView.SelectedIndexChanged
        ' Multiple or empty selections are ignored, so PageName keeps the last single choice.
        If Me.ListView.SelectedIndices.Count <> 1 Then Exit Sub
        Dim selItem As System.Windows.Forms.ListViewItem = Me.ListView.SelectedItems(0)
        If selItem Is Nothing Then Exit Sub

        m_pagename = selItem.Tag
        RaiseEvent SelectionChanged()
    End Sub

    Private Sub ListView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView.DoubleClick
        RaiseEvent DoubleClick()
    End Sub

    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        If Me.Enabled = False Then
            Me.ComboBoxFolder.Items.Clear()
            Me.ImageList.Images.Clear()
            Me.ListView.Clear()
        Else
            Me.Init(Me.m_kernel)
        End If
        MyBase.OnEnabledChanged(e)
    End Sub

End Class
