' Lets the user pick a page in a selection control fed by the kernel, and keeps the dialog's size,
' position and window state in the current user's registry. The constructor stores the kernel,
' restores the saved bounds and initializes the control and the app utility. Load restores the
' bounds again, and each resize saves them; the m_loadingReg flag keeps restores from writing
' back. OK, Cancel, Enter, Escape and a double-click all save the state and set DialogResult,
' while New adds a page from the library and selects it.
Imports LMHypAppWRP6
Public Class FormPageChooser

	Public Sub New(ByVal kern As LMHypKernelWrp6.CLMKernel)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        ' The kernel must be stored before LoadWindowState, which does nothing while m_kernel is
        ' Nothing.
        m_kernel = kern

		LoadWindowState()
		' Mono scales the form again as it is shown (AutoScaleBaseSize), after these bounds: nothing is saved
		' until Load has restored them once more.
		m_loadingReg = True
		' Add any initialization after the InitializeComponent() call
		Me.UcPageSelection1.Init(m_kernel)
        m_apputil.ValidQuicktimeAndOS()
        m_apputil.Init(System.Windows.Forms.Application.ExecutablePath)
    End Sub

    Dim m_kernel As LMHypKernelWrp6.CLMKernel

    Public m_apputil As New LMHypAppWRP6.CLMAppUtil

    '****************************************************************************
    'Function Name: PageName
    '
    '
    ' Parameters:		[in] Value
    '                       Name of page
    '
    ' Returns:		Name of the page selected
    '
    ' Purpose:		Page selected
    '               
    '
    '****************************************************************************
    Public Property PageName() As String
        Get
            Return Me.UcPageSelection1.PageName
        End Get
        Set(ByVal Value As String)
            ' Any exception from the control is swallowed, so the caller gets no signal, and the
            ' getter keeps returning the control's current selection.
            Try
                Me.UcPageSelection1.PageName = Value
            Catch ex As System.Exception
                ' error setting this page - page must not exist
            End Try
        End Set
    End Property

    '********************************************************
    '* butOK_Click Method Name:
    '*
    '* Parameters :
    '*
    '* Returns :void
    '*
    '********************************************************
    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' State is saved before DialogResult is set, because setting DialogResult closes the modal
        ' dialog.
        Me.SaveWindowState()
        DialogResult = DialogResult.OK
    End Sub

    '********************************************************
    '* ButCancel_Click Method Name:
    '*
    '* Parameters :
    '*
    '* Returns :void
    '*
    '********************************************************
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.SaveWindowState()
        DialogResult = DialogResult.Cancel
    End Sub

	Private Sub butNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNew.Click
		' Add page to presentation
		Dim sPageName As String
		Dim o As Util = New Util()

        ' Only on a True return is the control re-initialized, so that its list is rebuilt before
        ' the new name is selected.
        If o.GetNewPageFromLibrairie(Me.m_kernel, sPageName) Then
			' init
			Me.UcPageSelection1.Init(Me.m_kernel)
			Me.UcPageSelection1.PageName = sPageName
		End If

		o = Nothing

	End Sub

	''' <summary>
	''' A double-click in the list acts as OK.
	''' </summary>
	Private Sub UcPageSelection1_DoubleClick() Handles UcPageSelection1.DoubleClick
		Me.butOK_Click(Nothing, Nothing)
	End Sub

	''' <summary>
	''' While True, SaveWindowState writes nothing. Setting Width, Height or Location during a
	''' restore raises SizeChanged, which would otherwise save half-restored values.
	''' </summary>
	Dim m_loadingReg As Boolean = False
#Region "update states dialog in registry"
   
	''' <summary>
	''' Writes to the kernel's key base plus "Environnement\PageChooser" under HKEY_CURRENT_USER and
	''' creates the key if it is missing.
	''' </summary>
	Function SaveWindowState()


		If Not (Me.m_kernel Is Nothing) Then

			If Me.m_loadingReg = True Then Exit Function
			Dim strRegKey As String
			Me.m_kernel.GetRegKeyBase(strRegKey)
			strRegKey += "Environnement\PageChooser"

			Dim regKey As Microsoft.Win32.RegistryKey
			regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strRegKey, True)

			If regKey Is Nothing Then
				regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(strRegKey)
				If regKey Is Nothing Then
					Exit Function
				End If
			End If

			regKey.SetValue("WindowState", CInt(Me.WindowState))
			' Bounds are written only in the Normal state. Closing while maximized stores
			' WindowState 2 and keeps the last normal Width, Height, X and Y.
			If Me.WindowState = FormWindowState.Normal Then
				regKey.SetValue("Width", Me.Width)
				regKey.SetValue("Height", Me.Height)
				regKey.SetValue("X", Me.Location.X)
				regKey.SetValue("Y", Me.Location.Y)
			End If
			regKey.Close()
		End If



    End Function

	Function LoadWindowState()

		' With no kernel nothing is restored, and m_loadingReg stays as it was.
		If Not (Me.m_kernel Is Nothing) Then

			Me.m_loadingReg = True


			Dim strRegKey As String
			Me.m_kernel.GetRegKeyBase(strRegKey)
			strRegKey += "Environnement\PageChooser"

			Dim regKey As Microsoft.Win32.RegistryKey
			regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(strRegKey, True)

			' When no key exists yet, the dialog is centred on its parent and the empty key is
			' created. Every GetValue below then falls back to the form's current value.
			If regKey Is Nothing Then
				Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
				regKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(strRegKey)
				If regKey Is Nothing Then
					Me.m_loadingReg = False
					Exit Function
				End If
			End If

			Me.Width = CType(regKey.GetValue("Width", Me.Width), Integer)
			Me.Height = CType(regKey.GetValue("Height", Me.Height), Integer)
			Me.Location = New Point(CType(regKey.GetValue("X", Me.Location.X), Integer), CType(regKey.GetValue("Y", Me.Location.Y), Integer))
			Me.WindowState = CType(regKey.GetValue("WindowState", FormWindowState.Normal), FormWindowState)
			regKey.Close()

			' Clearing the flag here ends the write suppression begun in the constructor.
			Me.m_loadingReg = False
		End If



    End Function
	Private Sub FormPageChooser_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		LoadWindowState()
	End Sub

	''' <summary>
	''' This also fires during restores, where m_loadingReg blocks the save.
	''' </summary>
	Private Sub FormSelectPage_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged
		SaveWindowState()
    End Sub

#End Region

    ''' <summary>
    ''' Enter and Escape map to OK and Cancel whichever control has focus, so both paths save state.
    ''' Other keys get the default handling.
    ''' </summary>
    Overrides Protected Function ProcessDialogKey(ByVal keyData As Keys) As Boolean

        If keyData = Keys.Escape Then
            Me.butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter Then
            Me.butOK_Click(Nothing, Nothing)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If

    End Function

    Private Sub HelpDlg()
        ' Needs a non-null m_kernel; unlike the registry methods, this one has no check.
        Me.m_kernel.Help(126)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        Me.HelpDlg()
    End Sub

    Private Sub But_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        Me.HelpDlg()
        ' Marking the event handled stops the F1 request from going any further.
        hlpevent.Handled = True
    End Sub

End Class
