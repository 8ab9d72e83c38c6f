' Part of the main application window: it declares Win32 entry points from user32, gdi32 and
' kernel32, the form's shared fields, and the controls created by the Windows Forms designer. The
' Win32 functions cover window z-order and activation, cursor position and shape, synthetic mouse
' input, reading screen pixels and changing the process directory. The fields hold wrapper objects
' from the LMHypAppWRP6 and LMHypKernelWrp6 libraries, a web request, and two resource managers,
' all Nothing until assigned. The designer fields hold the menus, the docking manager and the
' command objects that the form's event handlers are bound to.
Imports System
Imports System.Resources
Imports System.Runtime.InteropServices
Imports Crownwood.Magic.Docking
Imports Crownwood.Magic.Menus
Imports LMWebCreatorProjectRes6
Imports MellaRex

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

#Region "Win API"
    ''' <summary>
    ''' Window handles are passed as Integer. The call returns nonzero on success. With
    ''' HWND_NOTOPMOST and flags SWP_NOSIZE Or SWP_NOMOVE (&amp;H1 Or &amp;H2 = 3), the window
    ''' leaves the topmost band but keeps its position and size, because x, y, cx and cy are then
    ''' ignored.
    ''' </summary>
    Private Declare Function SetWindowPos Lib "user32" _
    (ByVal hwnd As Integer, _
         ByVal hWndInsertAfter As Integer, _
         ByVal x As Integer, _
         ByVal y As Integer, _
         ByVal cx As Integer, _
         ByVal cy As Integer, _
         ByVal wFlags As Integer) As Integer
    ''' <summary>
    ''' -2 is the Win32 value that places the window above all non-topmost windows and below every
    ''' topmost one.
    ''' </summary>
    Private Const HWND_NOTOPMOST = -2
    Private Const SWP_NOSIZE = &H1
    Private Const SWP_NOMOVE = &H2
    ''' <summary>
    ''' nCmdShow takes the Win32 SW_ values, none of which are declared here. The return value
    ''' reports whether the window was visible before the call, not whether the call succeeded.
    ''' </summary>
    Private Declare Function ShowWindow Lib "user32" _
             (ByVal hwnd As Integer, _
              ByVal nCmdShow As Integer) As Integer

    ''' <summary>
    ''' Windows may refuse to bring the window forward when the calling process is not in the
    ''' foreground; the call then returns zero.
    ''' </summary>
    Private Declare Function SetForegroundWindow Lib "user32" _
                (ByVal hwnd As Integer) As Integer

    ''' <summary>
    ''' Coordinates are screen pixels, not client coordinates, so a point on a control must be
    ''' converted with PointToScreen before it is passed here.
    ''' </summary>
    Public Declare Function SetCursorPos Lib "user32" _
        (ByVal x As Integer, ByVal y As Integer) As Integer

    ''' <summary>
    ''' cbSize must be the byte size of one usSendInputInfo_MouseEvent structure. Because only one
    ''' structure is passed ByRef, cInputs must be 1. The call returns how many events were queued,
    ''' and 0 if input was blocked.
    ''' </summary>
    Private Declare Function SendInput Lib "user32.dll" _
        (ByVal cInputs As Integer, _
         ByRef pInput As usSendInputInfo_MouseEvent, _
         ByVal cbSize As Integer) As Integer

    ''' <summary>
    ''' Virtual-key codes for the arrow keys run consecutively from &amp;H25 to &amp;H28 (37 to 40)
    ''' in the order left, up, right, down.
    ''' </summary>
    Private Const VK_LEFT = &H25
    Private Const VK_UP = &H26
    Private Const VK_RIGHT = &H27
    Private Const VK_DOWN = &H28

    ''' <summary>
    ''' This value goes in the type field of the input structure to mark it as a mouse event rather
    ''' than a keyboard or hardware event.
    ''' </summary>
    Const INPUT_MOUSE = 0
    ''' <summary>
    ''' This flag only presses the left button. A full click also needs a separate left-up event
    ''' (&amp;H4); without it, Windows treats the button as still held.
    ''' </summary>
    Const MOUSEEVENTF_LEFTDOWN = &H2

    'Win API colors
    Private Declare Function SetCursor Lib "user32.dll" (ByVal hCur As Integer) As Integer
    ''' <summary>
    ''' GetPixel returns a COLORREF laid out as &amp;H00BBGGRR, so pure red reads as &amp;HFF and
    ''' pure blue as &amp;HFF0000. A point outside the DC's clip region returns CLR_INVALID, which
    ''' is -1 as an Integer.
    ''' </summary>
    Public Declare Function GetPixel Lib "gdi32" _
    (ByVal hdc As Integer, _
    ByVal x As Integer, _
    ByVal y As Integer) As Integer

    ''' <summary>
    ''' An hwnd of 0 returns the DC for the whole screen. Every DC from GetDC must be handed back
    ''' through ReleaseDC with the same hwnd, or the DC is leaked.
    ''' </summary>
    Public Declare Function GetDC Lib "user32" _
    (ByVal hwnd As Integer) As Integer

    Public Declare Function ReleaseDC Lib "user32" _
    (ByVal hwnd As Integer, ByVal hdc As Integer) As Integer

    ''' <summary>
    ''' This returns the handle of the cursor currently shown, so it can be saved before SetCursor
    ''' and restored afterwards.
    ''' </summary>
    Declare Function GetCursor Lib "user32" () As Integer

    ''' <summary>
    ''' The A alias selects the ANSI entry point, so lpCursorName is marshalled as an ANSI string.
    ''' </summary>
    Public Declare Function LoadCursor Lib "user32" _
    Alias "LoadCursorA" _
    (ByVal hInstance As Integer, _
    ByVal lpCursorName As String) As Integer

    ''' <summary>
    ''' The A alias takes an ANSI path. The change applies to the whole process, so every later
    ''' relative path, including file dialogs and resource loads, resolves against the new
    ''' directory. The call returns zero on failure.
    ''' </summary>
    Declare Function SetCurrentDirectory Lib "kernel32" _
    Alias "SetCurrentDirectoryA" _
    (ByVal lpPathName As String) As Integer
#End Region

#Region "Local variables"
    Private globalmax As Int64
    Public m_lang As String
    ''' <summary>
    ''' The library objects below start as Nothing, so each must be assigned before any member
    ''' touches it. m_apputil and m_bidonkernel are public, and the others are visible only within
    ''' FormApp.
    ''' </summary>
    Public m_apputil As LMHypAppWRP6.CLMAppUtil
    Private m_preference As LMHypAppWRP6.CLMPreference 'Preference object
    Private m_diffusion As LMHypAppWRP6.CLMDiffusion
    Private m_licence As LMHypAppWRP6.CLMLicence
    Private m_bidondocument As LMHypAppWRP6.CLMDocument
    Public m_bidonkernel As LMHypKernelWrp6.CLMKernel
    Public m_FormToolbarElements As FormToolObjects
    ''' <summary>
    ''' This is Nothing until a request is created; being public, it can be replaced from outside
    ''' the form.
    ''' </summary>
    Public myRequest As System.Net.WebRequest
    Private m_id_distribute As Integer
    'Resources
    Public m_ResMan As ResourceManager
    ''' <summary>
    ''' Two managers let strings and images be looked up in two separate resource sets. Neither is
    ''' constructed by its declaration.
    ''' </summary>
    Public m_ResMan2 As ResourceManager

#End Region

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring the designer controls WithEvents lets Handles clauses bind to them, and the
    ''' handlers follow automatically if a field is later assigned a new instance.
    ''' </summary>
    Friend WithEvents C1CmdOutline As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A C1CommandLink places a C1Command into a menu or toolbar, so one command can appear in
    ''' several places through several links while sharing a single click handler.
    ''' </summary>
    Friend WithEvents C1CommandLink25 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1MnuEdit As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CmdFollowLink As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink34 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdProjectManager As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink3 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1MnuFile As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CmdUpgrade As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink69 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink135 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink96 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdFireFox As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandDock2 As C1.Win.C1Command.C1CommandDock
    Friend WithEvents C1CmdProperties As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdViewPageColor As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink168 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdViewRegen As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNewPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink166 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink165 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink155 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdUpdate As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink160 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdWC3Online As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowStats As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowHostSite As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowUploadSite As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowHTML As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink159 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdHowForm As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNewGroup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowTemplates As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAbout As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdFAQ As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHelp As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdIcons As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCascade As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdTileVert As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEnlargeRight As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEnlargeLeft As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEnlargeBottom As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEnlargeTop As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAlignRight As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAlignLeft As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAlignBottom As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAlignTop As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdToBack As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdToFront As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPassword As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdFormField As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdForm As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEstat As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCounter As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdButton As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdFlash As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdSound As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdText As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdAnim As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdImage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdRefreshObjects As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdRefresh As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdShowGrid As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdActivateGrid As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNetscape4 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNetscape6 As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdIE As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' ImageList supplies images by index, so reordering its images changes the picture on every
    ''' control that refers to them by index.
    ''' </summary>
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents C1CmdLink As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdSelectAll As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdDelete As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPaste As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCopy As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCut As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdUndo As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdExit As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdLibManager As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPreferences As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPrint As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdDistributeProject As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdProjectProp As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNewProject As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdSaveAs As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdSave As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdClose As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' The docking manager owns the dockable panels. It must be created before any content is added
    ''' to it.
    ''' </summary>
    Friend WithEvents m_manager As Crownwood.Magic.Docking.DockingManager
    Friend WithEvents C1CmdOpen As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' The command holder owns the C1Command objects that the C1 menus and docks display.
    ''' </summary>
    Friend WithEvents C1CmdHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1MainMenu As C1.Win.C1Command.C1MainMenu
    Friend WithEvents MenuItemLibraryManager As System.Windows.Forms.MenuItem
    Friend WithEvents ImageIcons As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The context menu uses standard Windows Forms MenuItem objects, not C1 commands, so its items
    ''' need their own handlers, separate from the C1 menu bar.
    ''' </summary>
    Friend WithEvents ContextMenuApp As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNewPages As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNewProjects As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPreferences As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemProjectProperties As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemOpen As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemNew As System.Windows.Forms.MenuItem

#End Region

End Class
