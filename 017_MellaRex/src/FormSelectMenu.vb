' Shows a dialog that lists menu files (*.MNU) from a page folder, together with names added in
' this session and the caller's initial file, and lets the user add, duplicate, delete and pick
' one. The list box holds short names while m_fullNames holds the matching full paths, so list row
' i is collection item i + 1. UpdateListBox rebuilds both together after every change. The first
' activation fills the list and selects the initial file, and Filename returns the chosen path
' after the dialog closes. Window size, position and state are kept in a per-user registry key
' under the kernel's base path.
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypAppWRP6


#Region "Imports"
Imports LMUtilCOM6
Imports Microsoft.Win32
#End Region

Public Class FormSelectMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set after the first activation, so the list is built and the initial file selected only
    ''' once, not each time the form regains focus.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Dim m_kernel As LMHypKernelWrp6.CLMKernel
    Private lmutil As LMUtilCOM6.CLMUtil = New LMUtilCOM6.CLMUtilClass
    Private m_ResMan As New System.Resources.ResourceManager("MellaRex.strings", Me.GetType().Assembly)
    Private m_pagePath As String
    Private m_initialFilename As String
    ''' <summary>
    ''' True while bounds are being applied; SaveWindowState writes nothing while it is set, so
    ''' resizes caused by loading are not saved back.
    ''' </summary>
    Private m_loadingReg As Boolean = False
    ''' <summary>
    ''' Full paths parallel to ListBoxMenus.Items, in a 1-based Collection that is replaced on each
    ''' UpdateListBox.
    ''' </summary>
    Dim m_fullNames As Collection
    ''' <summary>
    ''' Paths chosen with Add that need not exist on disk; they survive rebuilds and stay listed
    ''' until deleted.
    ''' </summary>
    Dim m_newNames As New Collection

    Sub New(ByVal kern As CLMKernel, ByVal pagePath As String, ByVal initialFilename As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        m_kernel = kern

        ' When a kernel is given, LoadWindowState leaves m_loadingReg False on return, which is
        ' why it is set again below.
        Me.LoadWindowState()
        ' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
        ' until Load has restored them once more.
        m_loadingReg = True

        butImport.Visible = False

        'Add any initialization after the InitializeComponent() call

        m_pagePath = pagePath
        m_initialFilename = initialFilename

    End Sub

    ''' <summary>
    ''' Maps the 0-based list index to the 1-based collection. With no selection the index is -1,
    ''' the item lookup throws and the empty string is returned.
    ''' </summary>
    Public ReadOnly Property Filename() As String
        Get
            Dim retString As String

            Try

                ' Create a FileInfo object on the selection
                Dim fi As New System.IO.FileInfo(m_fullNames.Item(ListBoxMenus.SelectedIndex + 1))
                retString = fi.FullName

            Catch
                retString = ""
            End Try

            Return retString
        End Get
    End Property
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        Dim i As Integer


        If Not m_blnInitDone Then
            UpdateListBox()

            ' Selects the first entry matching the initial file; collection item 3, for example,
            ' becomes list row 2.
            For i = 1 To m_fullNames.Count
                ' Create a FileInfo object on the selection
                Dim fi As New System.IO.FileInfo(m_fullNames.Item(i))

                ' Case-insensitive compare, as Windows paths are, so a path differing only in case
                ' is selected.
                If String.Compare(fi.FullName, m_initialFilename, True) = 0 Then
                    ListBoxMenus.SelectedIndex = i - 1
                    Exit For
                End If
            Next

            m_blnInitDone = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds list rows and m_fullNames in the same order: folder files, then m_newNames, then
    ''' the initial file if nothing matches it, so both stay index-aligned.
    ''' </summary>
    Private Sub UpdateListBox()
        m_fullNames = New Collection
        ListBoxMenus.Items.Clear()
        ListBoxMenus.BeginUpdate()

        Dim di As New System.IO.DirectoryInfo(m_pagePath)
        ' GetFiles throws if the page folder does not exist.
        For Each fi As System.IO.FileInfo In di.GetFiles("*.MNU")
            ' List box
            ListBoxMenus.Items.Add(fi.Name)
            m_fullNames.Add(fi.FullName)
        Next

        For Each newName As String In m_newNames
            Dim fi As New System.IO.FileInfo(newName)
            ListBoxMenus.Items.Add(fi.Name)
            m_fullNames.Add(fi.FullName)
        Next

        ' Add initial filename so that it will be selected after a assign palette from library
        If Not m_initialFilename = "" Then
            Dim bIsFileInList As Boolean = False
            Dim i As Integer

            For i = 1 To m_fullNames.Count
                Dim fi As New System.IO.FileInfo(m_fullNames.Item(i))

                If String.Compare(fi.FullName, m_initialFilename, True) = 0 Then
                    bIsFileInList = True
                End If
            Next

            ' Add m_initialMenuFilename if it is not in list
            If Not bIsFileInList Then
                Dim fi As New System.IO.FileInfo(m_initialFilename)
                ListBoxMenus.Items.Add(fi.Name)
                ' The initial name is stored as given, not normalized through FileInfo like the
                ' other entries.
                m_fullNames.Add(m_initialFilename)
            End If
        End If

        ListBoxMenus.EndUpdate()
        ' Called directly to sync Duplicate and Delete with the rebuilt list, which has no
        ' selection after Clear.
        ListBoxMenus_SelectedIndexChanged(Nothing, Nothing)
    End Sub

    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCancel.Click
        SaveWindowState()
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Exactly one selected row is required; none or several show an error and the dialog stays
        ' open.
        If ListBoxMenus.SelectedIndices.Count <> 1 Then
            MsgBox(m_ResMan.GetString("RES_MUST_SINGLE_SEL"), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
        Else
            SaveWindowState()

            DialogResult = DialogResult.OK
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Selected paths are collected first, because each deletion rebuilds the list and drops the
    ''' selection. The user is asked once per selection and the loop stops at the first answer other
    ''' than Yes; a file on disk is deleted, otherwise the path is removed from m_newNames.
    ''' </summary>
    Private Sub butDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDelete.Click
        If butDelete.Enabled() Then
            Dim i As Integer
            Dim selNames As New Collection
            For Each selIndex As Integer In ListBoxMenus.SelectedIndices
                selNames.Add(m_fullNames.Item(selIndex + 1))
            Next

            ' Walks selNames backwards using item i + 1; with two selections, item 2 is handled
            ' before item 1.
            For i = ListBoxMenus.SelectedIndices.Count - 1 To 0 Step -1
                If MsgBox(m_ResMan.GetString("RES_DELETE_MENU"), MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING")) <> MsgBoxResult.Yes Then
                    Exit For
                Else
                    ' Create a FileInfo object on the selection
                    Dim fi As New System.IO.FileInfo(selNames.Item(i + 1))

                    If fi.Exists Then
                        ' Delete the existing file
                        fi.Delete()
                    Else
                        ' In the newNames array?
                        Dim index As Integer
                        For index = 1 To m_newNames.Count
                            If m_newNames.Item(index) = fi.FullName Then
                                m_newNames.Remove(index)
                                Exit For
                            End If
                        Next
                    End If

                    ' Clearing the initial name stops UpdateListBox from adding the deleted entry
                    ' back.
                    If String.Compare(fi.FullName, m_initialFilename, True) = 0 Then
                        m_initialFilename = ""
                    End If

                    UpdateListBox()
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' FormMenuName receives the page folder and supplies the new path; the name is only remembered
    ''' in m_newNames and no file is created here.
    ''' </summary>
    Private Sub butAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butAdd.Click
        Dim selectmenuname As New FormMenuName(m_pagePath)

        selectmenuname.Text = m_ResMan.GetString("RES_ADD_MENU_TITLE")

        selectmenuname.ShowDialog(Me)

        If selectmenuname.DialogResult = DialogResult.OK Then
            m_newNames.Add(selectmenuname.Filename)

            UpdateListBox()
        End If
    End Sub

    ''' <summary>
    ''' Copies the selected file to the chosen name. CopyTo without overwrite throws if the target
    ''' already exists.
    ''' </summary>
    Private Sub butDuplicate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDuplicate.Click
        Dim selectmenuname As New FormMenuName(m_pagePath)

        selectmenuname.ShowDialog(Me)

        If selectmenuname.DialogResult = DialogResult.OK Then
            ' Create a FileInfo object on the selection
            Dim fi As New System.IO.FileInfo(m_fullNames.Item(ListBoxMenus.SelectedIndex + 1))

            fi.CopyTo(selectmenuname.Filename)

            UpdateListBox()
        End If
    End Sub

    ''' <summary>
    ''' Duplicate needs a real file to copy, so it follows fi.Exists; Delete stays enabled for
    ''' entries not on disk, which it removes from m_newNames.
    ''' </summary>
    Private Sub ListBoxMenus_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMenus.SelectedIndexChanged
        If ListBoxMenus.SelectedItems.Count = 0 Then
            butDuplicate.Enabled = False
            butDelete.Enabled = False
        Else
            ' Create a FileInfo object on the selection
            Dim fi As New System.IO.FileInfo(m_fullNames.Item(ListBoxMenus.SelectedIndex + 1))

            butDuplicate.Enabled = fi.Exists
            butDelete.Enabled = True
        End If
    End Sub

    Private Sub ListBoxMenus_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxMenus.DoubleClick
        butOK_Click(Nothing, Nothing)
    End Sub

    Private Sub ListBoxMenus_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles ListBoxMenus.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                butDelete_Click(Nothing, Nothing)
        End Select
    End Sub

    ''' <summary>
    ''' Escape and Enter are routed to Cancel and OK before default dialog handling; returning True
    ''' marks the key as handled.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                butCancel_Click(Nothing, Nothing)
                Return True

            Case Keys.Enter
                butOK_Click(Nothing, Nothing)
                Return True
        End Select

        Return MyBase.ProcessDialogKey(keyData)
    End Function

    ''' <summary>
    ''' Writes only when a kernel exists and no load is under way. Size and position are written
    ''' only in Normal state, so a maximized or minimized window keeps the last normal bounds
    ''' stored.
    ''' </summary>
    Public Function SaveWindowState()
        If (Not (m_kernel) Is Nothing) Then

            If (Not (m_loadingReg)) Then
                Dim strBaseKeyPath As String

                ' GetRegKeyBase fills strBaseKeyPath by reference.
                m_kernel.GetRegKeyBase(strBaseKeyPath)

                strBaseKeyPath = strBaseKeyPath & "Environnement\LibSon"

                Dim objSubKey As Microsoft.Win32.RegistryKey

                ' The key is opened writable under the current user and created if missing; if
                ' creation also fails, nothing is saved.
                objSubKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strBaseKeyPath, True)

                If (objSubKey Is Nothing) Then
                    objSubKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(strBaseKeyPath)
                    If (objSubKey Is Nothing) Then
                        Exit Function
                    End If
                End If

                objSubKey.SetValue("WindowState", CInt(Me.WindowState))
                If (Me.WindowState = FormWindowState.Normal) Then
                    objSubKey.SetValue("Width", Me.Width)
                    objSubKey.SetValue("Height", Me.Height)
                    objSubKey.SetValue("X", Me.Location.X)
                    objSubKey.SetValue("Y", Me.Location.Y)
                End If
                objSubKey.Close()
            End If
        End If
    End Function

    ''' <summary>
    ''' Each value is read with the current bound as its default, so missing values leave the form
    ''' as designed. A missing key also centers the form on its parent for the first show.
    ''' </summary>
    Public Function LoadWindowState()
        Dim strBaseKeyPath As String

        If (Not (m_kernel) Is Nothing) Then
            ' Blocks saves that SizeChanged would trigger while the bounds below are set one by
            ' one.
            m_loadingReg = True

            m_kernel.GetRegKeyBase(strBaseKeyPath)

            strBaseKeyPath = strBaseKeyPath & "Environnement\LibSon"

            Dim objSubKey As Microsoft.Win32.RegistryKey

            objSubKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strBaseKeyPath, True)
            If (objSubKey Is Nothing) Then
                ' initial default position
                Me.StartPosition = FormStartPosition.CenterParent
                objSubKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(strBaseKeyPath)
                If (objSubKey Is Nothing) Then
                    m_loadingReg = False
                    Exit Function
                End If

            End If

            Me.Width() = CInt(objSubKey.GetValue("Width", Me.Width))
            Me.Height() = CInt(objSubKey.GetValue("Height", Me.Height))
            Me.Location() = New Point(CInt(objSubKey.GetValue("X", Me.Location.X)), CInt(objSubKey.GetValue("Y", Me.Location.Y)))
            ' WindowState is applied last, so the bounds set above become the normal bounds behind
            ' a saved maximized state.
            Me.WindowState() = CInt(objSubKey.GetValue("WindowState", FormWindowState.Normal))
            objSubKey.Close()

            m_loadingReg = False
        End If
    End Function

    ''' <summary>
    ''' Running LoadWindowState again clears the m_loadingReg set in the constructor, which lets
    ''' SizeChanged save from here on.
    ''' </summary>
    Private Sub FormSelectMenu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadWindowState()
    End Sub

    ''' <summary>
    ''' Saves on every resize, subject to m_loadingReg.
    ''' </summary>
    Private Sub FormSelectSound_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        SaveWindowState()
    End Sub

    ''' <summary>
    ''' Unless the dialog ends with OK, closing is refused while the kernel's palette file is
    ''' missing, for example after it was deleted here. Cancel and Escape are then blocked too.
    ''' </summary>
    Private Sub FormSelectMenu_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        If DialogResult <> DialogResult.OK Then
            Dim fi As New System.IO.FileInfo(m_kernel.PaletteFilename)

            If Not fi.Exists() Then
                MsgBox(m_ResMan.GetString("RES_MENU_DELETED"), MsgBoxStyle.OKOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub butImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butImport.Click
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(109)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butHelp.Click
        HelpDlg()
    End Sub

    ''' <summary>
    ''' F1 on the form opens the same help, and Handled stops the event from going further.
    ''' </summary>
    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
        hlpevent.Handled = True
    End Sub
End Class
