Imports System.Configuration
Imports System.Threading

''' <summary>
''' The program's shared pieces: the edition flag, the lock and repair of the C1 command layout kept in the
''' program's .config file.
''' </summary>
Public Module VBHelpers
    ' True for the Pro edition (set by FormApp's constructor from the executable's name).
    Public g_isPro As Boolean

    Private ReadOnly m_c1ConfigLock As New Mutex(False, "GalraRen.C1Config")

    ' Only one running copy reads or writes the command layout of the .config file at a time.
    Public Sub LockC1Config()
        Try
            m_c1ConfigLock.WaitOne()
        Catch ex As AbandonedMutexException
            ' A copy that ended while holding the lock hands it on here.
        End Try
    End Sub

    Public Sub UnlockC1Config()
        m_c1ConfigLock.ReleaseMutex()
    End Sub

    ' InitializeComponent reads the key C1CmdHolder.Layout from the .config file: it is added, empty, when missing.
    Public Sub FixMenuConfig()
        Dim cfg As Configuration = ConfigurationManager.OpenExeConfiguration(ConfigurationUserLevel.None)
        If cfg.AppSettings.Settings("C1CmdHolder.Layout") Is Nothing Then
            cfg.AppSettings.Settings.Add("C1CmdHolder.Layout", "")
            cfg.Save(ConfigurationSaveMode.Modified)
            ConfigurationManager.RefreshSection("appSettings")
        End If
    End Sub
End Module
