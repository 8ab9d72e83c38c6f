' Loads a preferences object into the dialog's controls the first time the form is activated, lets
' the user pick a grid color and browser executables, and writes the controls back into that same
' object on OK or Enter. m_prefs and m_kernel are shared by every handler, and m_kernel must
' already be set before the first activation because it is passed on to OpenFile. Numeric text is
' parsed with CInt and then clamped, so bad input is replaced rather than rejected.
#Region "Import"

Imports MellaRex
Imports LMUtilRes6
Imports LMHypKernelWrp6
Imports LMHypAppWRP6

#End Region

Partial Public Class FormPreference
    Inherits System.Windows.Forms.Form

#Region "Variables"
    ' Open file
    ' Init Flag

#End Region

#Region "Controls"
#End Region

#Region "Form Event"

    ''' <summary>
    ''' Activation fires again each time the dialog regains focus, so m_blnInitDone limits loading
    ''' to the first time and keeps unsaved edits from being reset by the stored values.
    ''' </summary>
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        If Not m_blnInitDone Then

            ' OpenFile Object
            OpenFile.m_kernel = m_kernel

            ' Recently used file
            CheckRecentlyUsedFile.Checked = Me.m_prefs.HistoryActive
            ' Number of recently used file
            txtRecentFiles.Text = CStr(Me.m_prefs.HistoryElement)
            ' Automatic save
            CheckAutomticSave.Checked = Me.m_prefs.AutoSave
            ' Grid visibility
            CheckGridVisible.Checked = Me.m_prefs.GridVisible
            ' Grid activation
            CheckGridActive.Checked = Me.m_prefs.GridActive
            ' Grid width
            TextGridW.Text = CStr(Me.m_prefs.GridW)
            ' Grid height
            TextGridH.Text = CStr(Me.m_prefs.GridH)
            ' Grid color
            Dim GridColor As Color = New Color
            ' The three-argument FromArgb always yields an opaque color; only red, green and blue
            ' are stored in the preferences.
            GridColor = Color.FromArgb(m_prefs.GridColorR, m_prefs.GridColorG, m_prefs.GridColorB)
            PanelGridColor.BackColor = GridColor
            ' navigator
            TextIE.Text = m_prefs.InternetExplorer
            TextNetscape4.Text = m_prefs.Netscape
            TextNetscape6.Text = m_prefs.Netscape6andMore
            TextFireFox.Text = m_prefs.FireFox
            ' zip compression level
            txtCompression.Text = CStr(Me.m_prefs.Compression)
            ' Init Flag
            m_blnInitDone = True
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim InitialColor As Color = New Color
        ' The alpha channel is dropped here too. The same variable is the picker's starting color
        ' and its result, and on a False return the panel keeps its current color.
        InitialColor = Color.FromArgb(PanelGridColor.BackColor.R, PanelGridColor.BackColor.G, PanelGridColor.BackColor.B)
        If Not KernelUtil.ChooseColor(Me.m_kernel, Me, InitialColor, InitialColor) Then Exit Sub
        PanelGridColor.BackColor = InitialColor
    End Sub

#End Region

#Region "ButOk_Click"

    ''' <summary>
    ''' This saves values but does not close the form; ProcessDialogKey calls it with Nothing
    ''' arguments, which the handler never reads.
    ''' </summary>
    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        m_prefs.HistoryActive = CheckRecentlyUsedFile.Checked
        Try
            ' Text CInt cannot convert, such as "abc", falls back to 4. Numeric text is rounded by
            ' CInt, so "3.6" becomes 4.
            m_prefs.HistoryElement = CInt(txtRecentFiles.Text)
        Catch
            m_prefs.HistoryElement = 4
        End Try
        ' The history count is kept within 1 to 10, so "0" becomes 1 and "25" becomes 10.
        If m_prefs.HistoryElement < 1 Then
            m_prefs.HistoryElement = 1
        End If
        If m_prefs.HistoryElement > 10 Then
            m_prefs.HistoryElement = 10
        End If

        ' Update data base with values of dialog box
        m_prefs.AutoSave = CheckAutomticSave.Checked
        m_prefs.GridVisible = CheckGridVisible.Checked
        m_prefs.GridActive = CheckGridActive.Checked
        ' A size CInt can't convert keeps the stored one.
        Try
            ' An empty catch leaves the previous width in place.
            m_prefs.GridW = CInt(TextGridW.Text)
        Catch
        End Try
        Try
            m_prefs.GridH = CInt(TextGridH.Text)
        Catch
        End Try
        ' Only a lower bound applies to grid sizes: "0" becomes 2, and there is no upper limit.
        If m_prefs.GridW < 2 Then m_prefs.GridW = 2
        If m_prefs.GridH < 2 Then m_prefs.GridH = 2
        m_prefs.GridColorR = PanelGridColor.BackColor.R
        m_prefs.GridColorG = PanelGridColor.BackColor.G
        m_prefs.GridColorB = PanelGridColor.BackColor.B
        m_prefs.InternetExplorer = TextIE.Text
        m_prefs.Netscape = TextNetscape4.Text
        m_prefs.Netscape6andMore = TextNetscape6.Text
        m_prefs.FireFox = TextFireFox.Text
        ' zip compression level
        Try
            ' Invalid text falls back to 2, the same value as the lower bound.
            m_prefs.Compression = CInt(txtCompression.Text)
        Catch
            m_prefs.Compression = 2
        End Try

        ' Compression is kept within 2 to 255, so "1" becomes 2 and "300" becomes 255.
        If m_prefs.Compression < 2 Then
            m_prefs.Compression = 2
        End If
        If m_prefs.Compression > 255 Then
            m_prefs.Compression = 255
        End If

    End Sub

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSelUp.Click
        Dim strFile As String
        ' The current path is passed in as the starting point, and an empty result keeps the
        ' existing text.
        strFile = OpenFile.GetExeFile(Me, TextIE.Text, False)
        If strFile.Length > 0 Then
            TextIE.Text = strFile
        End If
    End Sub

    Private Sub ButNetscape4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNetscape4.Click
        Dim strFile As String
        strFile = OpenFile.GetExeFile(Me, TextNetscape4.Text, False)
        If strFile.Length > 0 Then
            Me.TextNetscape4.Text = strFile
        End If
    End Sub

    Private Sub ButNetscape6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButNetscape6.Click
        Dim strFile As String
        strFile = OpenFile.GetExeFile(Me, TextNetscape6.Text, False)
        If strFile.Length > 0 Then
            TextNetscape6.Text = strFile
        End If
    End Sub

    Private Sub TabControlPreference_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlPreference.SelectedIndexChanged
        ' The form is raised only when the selected page is the browser tab.
        If Me.TabControlPreference.TabPages(Me.TabControlPreference.SelectedIndex) Is Me.TabBrowser Then Me.BringToFront()
    End Sub


#End Region


#Region "Help"
    ''' <summary>
    ''' The Help button and F1 both route through here, so they show the same topic.
    ''' </summary>
    Private Sub HelpDlg()
        m_kernel.Help(LMHelpTopic.WCPro_Window_ChangePreference)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormPreference_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
        ' Marking the event handled keeps it from bubbling up to the parent form.
        hlpevent.Handled = True
    End Sub
#End Region

#Region "Key Strokes"

    ''' <summary>
    ''' Form-level handling means Escape and Enter act wherever focus is: Escape discards changes,
    ''' and Enter saves through ButOk_Click before closing with OK. Any other key goes to the base
    ''' class.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            DialogResult = DialogResult.Cancel
            Close()
            Return True
        End If
        If keyData = Keys.Enter Then
            DialogResult = DialogResult.OK
            ButOk_Click(Nothing, Nothing)
            Close()
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
#End Region

    Private Sub ButFireFox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButFireFox.Click
        Dim strFile As String
        ' The same pattern is used as for the other browser paths.
        strFile = OpenFile.GetExeFile(Me, TextFireFox.Text, False)
        If strFile.Length > 0 Then
            TextFireFox.Text = strFile
        End If
    End Sub
End Class
