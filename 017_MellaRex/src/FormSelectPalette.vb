' Dialog that lists the palette files (*.LMPAL) found in the kernel's ScnPath and lets the user
' pick one, add one from the kernel's current mask colours, duplicate, import or delete one. The
' list holds full paths, and the add, duplicate, delete and drawing code all work on those paths.
' Each row is owner-drawn with a colour preview read from the file's first lines. Window bounds
' are kept in a registry key under the kernel's base key; m_loadingReg stops SizeChanged from
' saving bounds while they are still being restored. Closing without OK is refused if the kernel's
' current palette file no longer exists.
Imports System.ComponentModel
Imports Microsoft.Win32
Imports System.IO

Public Class FormSelectPalette

    Public Sub New(ByVal kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        m_kernel = kern
        ' LoadWindowState clears m_loadingReg when it finishes, so the flag is set again just
        ' after it.
        Call LoadWindowState()
        ' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
        ' until Load has restored them once more.
        m_loadingReg = True
    End Sub

    ''' <summary>
    ''' The list is filled on the first activation only, so later activations keep the current
    ''' selection.
    ''' </summary>
    Private m_blnInitDone As Boolean = False
    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private lmutil As New LMUtilCOM6.CLMUtil
    Private m_ResMan As New Resources.ResourceManager("MellaRex.strings", [GetType].Assembly)
    ''' <summary>
    ''' While True, SaveWindowState does nothing. It is set in the constructor and during
    ''' LoadWindowState, and cleared when LoadWindowState finishes in Load.
    ''' </summary>
    Private m_loadingReg As Boolean = False

    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
        If Not m_blnInitDone Then
            'init contents of the listBox
            UpdateListBox()
            m_blnInitDone = True
        End If
    End Sub

    ''' <summary>
    ''' Items are full file paths; DrawItem shows only the file name. An empty folder gives an empty
    ''' list.
    ''' </summary>
    Private Sub UpdateListBox()
        ListBoxPalettes.Items.Clear()
        ListBoxPalettes.BeginUpdate()
        Dim dirinfo As DirectoryInfo = New DirectoryInfo(m_kernel.ScnPath)

        Dim fic As FileInfo
        For Each fic In dirinfo.GetFiles("*.LMPAL")
            ListBoxPalettes.Items.Add(fic.FullName)
        Next
        ListBoxPalettes.EndUpdate()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Call SaveWindowState()
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Zero or several selected rows both fail here, and the dialog stays open.
        If ListBoxPalettes.SelectedIndices.Count <> 1 Then
            MsgBox(m_ResMan.GetString("RES_MUST_SINGLE_SEL"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If

        Call SaveWindowState()

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub
    Private Sub butDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelete.Click
        ' The Delete key calls this handler directly, even when the button is disabled because
        ' nothing is selected.
        If Not butDelete.Enabled Then
            Exit Sub
        End If
        Dim idx As Integer
        Dim rep As MsgBoxResult
        Dim fic As System.IO.FileInfo
        ' The selection is copied first because deleting files and refreshing the list would
        ' change SelectedItems. With nothing selected, the array is empty and the loop does not
        ' run.
        Dim selected(ListBoxPalettes.SelectedItems.Count - 1) As Object
        ListBoxPalettes.SelectedItems.CopyTo(selected, 0)
        ' Files are confirmed one at a time from the last selected to the first. The first No
        ' stops the loop, and files already deleted stay deleted. For example, with three files
        ' selected and answers Yes, Yes, No, the last two are removed and the first is kept.
        For idx = selected.Length - 1 To 0 Step -1
            rep = MsgBox(m_ResMan.GetString("RES_DELETE_PALETTE"), MsgBoxStyle.YesNo Or MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING"))
            If rep <> MsgBoxResult.Yes Then
                Exit For
            End If
            fic = New FileInfo(CStr(selected(idx)))
            fic.Delete()

        Next idx
        UpdateListBox()
    End Sub

    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAdd.Click
        Dim dlg As FormPaletteName
        dlg = New FormPaletteName(m_kernel.ScnPath)
        dlg.Text = m_ResMan.GetString("RES_ADD_PALETTE_TITLE")
        dlg.ShowDialog(Me)
        If dlg.DialogResult = DialogResult.OK Then
            Dim ifile As Integer
            ifile = FreeFile()
            ' Writes "MASKCOLOR {", ten lines "name opacity R G B" for kernel mask indices 0 to 9,
            ' then "}". Opacity is 100 minus the transparency, so 25% transparent is written as
            ' 75.
            FileOpen(ifile, dlg.Filename, OpenMode.Output)
            Dim iTile As Integer
            Dim nomCouleur As String
            Dim rougeRef As Byte
            Dim vertRef As Byte
            Dim bleuRef As Byte
            Dim pctTransp As Integer
            PrintLine(ifile, "MASKCOLOR {")
            For iTile = 0 To 9
                m_kernel.GetMaskColorAt(iTile, rougeRef, vertRef, bleuRef, pctTransp, nomCouleur)
                PrintLine(ifile, nomCouleur & " " & 100 - pctTransp & " " & rougeRef & " " & vertRef & " " & bleuRef)
            Next

            PrintLine(ifile, "}")
            FileClose(ifile)
            UpdateListBox()
        End If
    End Sub

    Private Sub butDuplicate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDuplicate.Click

        Dim dlg As FormPaletteName = New FormPaletteName(m_kernel.ScnPath)
        dlg.ShowDialog(Me)
        If dlg.DialogResult = DialogResult.OK Then
            Dim fic As FileInfo
            ' With several rows selected, SelectedItem is the first of them. CopyTo without an
            ' overwrite flag throws if the chosen name already exists.
            fic = New FileInfo(CStr(ListBoxPalettes.SelectedItem))
            fic.CopyTo(dlg.Filename)
            UpdateListBox()
        End If

    End Sub

    ''' <summary>
    ''' Duplicate and Delete are only usable while at least one row is selected.
    ''' </summary>
    Private Sub ListBoxPalettes_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBoxPalettes.SelectedIndexChanged
        If ListBoxPalettes.SelectedItems.Count = 0 Then
            butDuplicate.Enabled = False
            butDelete.Enabled = False
        Else
            butDuplicate.Enabled = True
            butDelete.Enabled = True
        End If
    End Sub


    Private Sub ListBoxPalettes_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxPalettes.DoubleClick
        Call butOK_Click(Nothing, Nothing)
    End Sub

    Private Sub ListBoxPalettes_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ListBoxPalettes.KeyDown
        Select Case e.KeyCode
            Case Keys.Delete
                butDelete_Click(Nothing, Nothing)
        End Select
    End Sub
    ''' <summary>
    ''' Enter and Escape go to OK and Cancel whichever control has focus. Returning True stops the
    ''' base class from handling the key as well.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape    '=> cancel
                Call butCancel_Click(Nothing, Nothing)
                Return True
            Case Keys.Enter
                butOK_Click(Nothing, Nothing)
                Return True
            Case Else
                Return MyBase.ProcessDialogKey(keyData)
        End Select
    End Function

    Public Function SaveWindowState()
        ' Skipped while bounds are being restored, because setting Width, Height or Location
        ' raises SizeChanged, which calls back here.
        If m_kernel Is Nothing OrElse m_loadingReg Then Exit Function

        Dim strBaseReg As String
        m_kernel.GetRegKeyBase(strBaseReg)
        strBaseReg = strBaseReg & "Environnement\LibSon"
        Dim lmregkey As RegistryKey = Registry.CurrentUser.OpenSubKey(strBaseReg, True)
        If lmregkey Is Nothing Then
            lmregkey = Registry.CurrentUser.CreateSubKey(strBaseReg)
            If lmregkey Is Nothing Then
                Exit Function
            End If
        End If

        lmregkey.SetValue("WindowState", CInt(Me.WindowState))
        ' Bounds are only stored in the Normal state, so a maximized or minimized size never
        ' replaces the restore bounds.
        If Me.WindowState = FormWindowState.Normal Then
            lmregkey.SetValue("Width", Me.Width)
            lmregkey.SetValue("Height", Me.Height)
            lmregkey.SetValue("X", Me.Location.X)
            lmregkey.SetValue("Y", Me.Location.Y)
        End If
        lmregkey.Close()
    End Function

    Public Function LoadWindowState()
        If m_kernel Is Nothing Then Exit Function

        ' Set before any bounds are assigned, so the SizeChanged events raised below do not write
        ' half-restored values.
        m_loadingReg = True
        'correct QXP00003908
        Dim strBaseReg As String
        m_kernel.GetRegKeyBase(strBaseReg)
        strBaseReg = strBaseReg & "Environnement\LibSon"
        Dim lmregkey As RegistryKey = Registry.CurrentUser.OpenSubKey(strBaseReg, True)

        ' With no saved key, the dialog is centred on its parent. Because the new key is empty,
        ' every GetValue below falls back to the current bounds.
        If lmregkey Is Nothing Then
            Me.StartPosition = FormStartPosition.CenterParent
            lmregkey = Registry.CurrentUser.CreateSubKey(strBaseReg)
            If lmregkey Is Nothing Then
                m_loadingReg = False
                Exit Function
            End If
        End If

        Me.Width = CInt(lmregkey.GetValue("Width", Me.Width))
        Me.Height = CInt(lmregkey.GetValue("Height", Me.Height))
        Me.Location = New Point(CInt(lmregkey.GetValue("X", Me.Location.X)), CInt(lmregkey.GetValue("Y", Me.Location.Y)))
        ' The stored integer is cast back to FormWindowState; a missing value gives Normal.
        Me.WindowState = CInt(lmregkey.GetValue("WindowState", FormWindowState.Normal))
        'end correct QXP00003908
        lmregkey.Close()
        m_loadingReg = False
    End Function


    Private Sub FormSelectPalette_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LoadWindowState()
    End Sub

    ''' <summary>
    ''' Fires on every resize, including the one from maximizing, so the registry tracks the last
    ''' size the user chose.
    ''' </summary>
    Private Sub FormSelectSound_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
        Call SaveWindowState()
    End Sub


    Private Sub ListBoxPalettes_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBoxPalettes.DrawItem
        Dim gr As Graphics = e.Graphics
        e.DrawBackground()
        ' Index is -1 when the list has no item to paint, so only the background is drawn.
        If e.Index = -1 Then
            Exit Sub
        End If
        Dim brush As SolidBrush
        Dim fic As FileInfo = New FileInfo(CStr(ListBoxPalettes.Items.Item(e.Index)))
        If fic.Exists Then
            Dim ifile As Integer
            ifile = FreeFile()
            FileOpen(ifile, fic.FullName, OpenMode.Input)
            Try
                Dim strLine As String = LineInput(ifile).Trim
                Dim parts() As String
                ' The preview needs the "MASKCOLOR {" header, then draws up to four colour lines.
                ' Parsing stops at the first line that does not split into exactly five
                ' space-separated fields, and fields 2 to 4 are read as R, G, B.
                If strLine = "MASKCOLOR {" Then
                    strLine = LineInput(ifile).Trim
                    parts = strLine.Split(" ".ToCharArray)
                    If parts.Length = 5 Then
                        brush = New SolidBrush(Color.FromArgb(CInt(parts(2)), CInt(parts(3)), CInt(parts(4))))
                        ' First colour: a 32x48 block at the left edge of the row.
                        gr.FillRectangle(brush, e.Bounds.X + 1, e.Bounds.Y + 1, 32, 48)
                        brush.Dispose()
                        strLine = LineInput(ifile).Trim
                        parts = strLine.Split(" ".ToCharArray)
                        If parts.Length = 5 Then
                            brush = New SolidBrush(Color.FromArgb(CInt(parts(2)), CInt(parts(3)), CInt(parts(4))))
                            ' Second colour: a 15x32 block just right of the first, starting 33
                            ' pixels in.
                            gr.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1, 15, 32)
                            brush.Dispose()
                            strLine = LineInput(ifile).Trim
                            parts = strLine.Split(" ".ToCharArray)
                            If parts.Length = 5 Then
                                brush = New SolidBrush(Color.FromArgb(CInt(parts(2)), CInt(parts(3)), CInt(parts(4))))
                                ' Third and fourth colours are 15x7 strips below the second block,
                                ' at offsets 33 and 41.
                                gr.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1 + 33, 15, 7)
                                brush.Dispose()
                                strLine = LineInput(ifile).Trim
                                parts = strLine.Split(" ".ToCharArray)
                                If parts.Length = 5 Then
                                    brush = New SolidBrush(Color.FromArgb(CInt(parts(2)), CInt(parts(3)), CInt(parts(4))))
                                    gr.FillRectangle(brush, e.Bounds.X + 1 + 33, e.Bounds.Y + 1 + 41, 15, 7)
                                    brush.Dispose()
                                End If
                            End If
                        End If
                    End If
                End If
            Catch
            Finally
                ' A value that is not a number or is out of the 0-255 range throws. The empty
                ' Catch drops that row's remaining preview, and Finally still closes the file.
                FileClose(ifile)
            End Try
        End If
        ' System brushes are shared, so only the gray brush created for a disabled form is
        ' disposed after drawing.
        If e.State And DrawItemState.Selected Then
            brush = CType(SystemBrushes.HighlightText, SolidBrush)
        Else
            brush = CType(SystemBrushes.WindowText, SolidBrush)
        End If
        If Not Me.Enabled Then
            brush = New SolidBrush(Color.FromArgb(255, 192, 192, 192))
        End If
        ' The file name is drawn 55 pixels in, to the right of the preview area.
        gr.DrawString(fic.Name, ListBoxPalettes.Font, brush, e.Bounds.X + 55, e.Bounds.Y + 18)
        If Not Me.Enabled Then
            brush.Dispose()
        End If

    End Sub

    Private Sub FormSelectPalette_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' OK always closes. Any other close is checked against the palette the kernel currently
        ' uses.
        If DialogResult = DialogResult.OK Then
            Exit Sub
        End If
        Dim fic As New FileInfo(m_kernel.PaletteFilename)
        If Not fic.Exists Then
            MsgBox(m_ResMan.GetString("RES_PALETTE_DELETED"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            ' Cancelling the close keeps the dialog open, so the user must choose another palette
            ' after deleting the active one.
            e.Cancel = True
        End If
    End Sub

    Private Sub butImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butImport.Click
        Dim ofd As OpenFileDialog = New OpenFileDialog
        ofd.Title = m_ResMan.GetString("RES_IMPORT_FILE")
        ofd.InitialDirectory = m_kernel.ScnPath
        ofd.RestoreDirectory = False
        ofd.FileName = ofd.FileName
        ofd.CheckFileExists = True
        ofd.CheckPathExists = True
        ofd.Filter = m_ResMan.GetString("RES_IMPORT_FILTER")
        ofd.FilterIndex = 1
        ofd.Multiselect = False
        ofd.ShowReadOnly = True
        ofd.ValidateNames = True
        If ofd.ShowDialog(Me) = DialogResult.Cancel Then
            Exit Sub
        End If
        Dim fic As FileInfo = New FileInfo(ofd.FileName)
        Dim strExt As String = ofd.FileName.ToUpper
        ' Only the destination name gains the .LMPAL extension; fic still points at the source
        ' file as picked.
        If strExt.EndsWith(".LMPAL") = False Then
            ofd.FileName = ofd.FileName & ".LMPAL"
        End If
        ' ScnPath is expected to end with a separator, which is dropped to match DirectoryName.
        ' Importing from the palette folder itself is refused.
        If fic.DirectoryName.ToUpper = Mid(m_kernel.ScnPath, 1, m_kernel.ScnPath.Length - 1).ToUpper Then
            MsgBox(m_ResMan.GetString("RES_IMPORT_SAME_DIR"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Exit Sub
        End If
        ' The destination is the picked file's name placed in ScnPath.
        ofd.FileName = m_kernel.ScnPath & Path.GetFileName(ofd.FileName)
        Dim fic2 As FileInfo = New FileInfo(ofd.FileName)
        If fic2.Exists Then
            Dim result As DialogResult = MsgBox(m_ResMan.GetString("RES_REPLACE_PALETTE"), MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo, m_ResMan.GetString("RES_WARNING"))
            If result <> DialogResult.Yes Then
                Exit Sub
            End If
        End If
        ' le fichier est deja present
        If File.Exists(fic2.FullName) Then
            File.Delete(fic2.FullName)
        End If
        fic.CopyTo(fic2.FullName)
        Call UpdateListBox()
    End Sub

    Private Sub HelpDlg()
        m_kernel.Help(110)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butHelp.Click
        Call HelpDlg()
    End Sub

    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Call HelpDlg()
        ' Marking the event handled stops F1 help from being passed on to the parent.
        hlpevent.Handled = True
    End Sub
End Class
