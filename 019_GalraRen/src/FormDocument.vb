' Declares the controls and shared state of a document window form as one part of a partial class.
' The controls are menus, commands and links from the C1Command library, tab pages, panels,
' labels, combo and text boxes, an embedded web browser control, image lists and a timer.
' Alongside them sit a few constants and references to document, project, kernel and preference
' objects. Every control field is declared WithEvents, so handlers in other parts of the class can
' bind to them with Handles clauses, and such a handler only fires once its field holds an
' instance. No methods appear here; the fields only carry state shared by the class's other parts.
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6
Imports LMHypAppWRP6
Imports LMHypPageWRP6

Imports System.Drawing
Imports System.Windows.Forms

Imports System.Resources


Imports LMUtil

Imports C1.Win.C1Command

Partial Public Class FormDocument
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The numbered C1CommandLink fields carry no meaning in their names; which command and which
    ''' menu each one binds is decided where the field is assigned, so trace that assignment before
    ''' reusing or removing one.
    ''' </summary>
    Friend WithEvents C1CommandLink16 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink15 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink13 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' Friend access lets any code in the assembly reach this menu directly, and because it is
    ''' WithEvents, assigning a new instance moves the Handles-bound handlers from the old menu to
    ''' the new one.
    ''' </summary>
    Friend WithEvents C1MnuWindow As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink18 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink11 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink19 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink20 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink21 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink22 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink23 As C1.Win.C1Command.C1CommandLink

    Friend WithEvents C1CommandLink9 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink24 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1SubRecent As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink27 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink28 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink7 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink5 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1MnuEdit As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink3 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink2 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents C1MnuFile As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink1 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink55 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink56 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink57 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink58 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' C1Command fields hold the actions themselves, separate from the links that show them, so one
    ''' command can appear in several menus and a single handler on the command serves all of them.
    ''' </summary>
    Friend WithEvents C1CmdNewPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1SubEnlarge As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink59 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdUpdate As C1.Win.C1Command.C1Command
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents C1CommandLink60 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdWC3Online As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink61 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink62 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdTileHorz As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdHowStats As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink63 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdHowHostSite As C1.Win.C1Command.C1Command
    Friend WithEvents C1SubArrange As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CommandLink64 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdHowUploadSite As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink65 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink66 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdHowHTML As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink67 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink68 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdHowForm As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' Unlike the C1CommandMenu fields around it, this submenu is a C1CommandMdiList, a different
    ''' library type, so code that walks menus by type must allow for it.
    ''' </summary>
    Friend WithEvents C1SubMdi As C1.Win.C1Command.C1CommandMdiList
    Friend WithEvents C1CmdHowTemplates As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdDidact As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink12 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdAbout As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdFAQ As C1.Win.C1Command.C1Command
    Friend WithEvents tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents C1CmdHelp As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdIcons As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdCascade As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink17 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' ImageList and ImageIcons are two separate lists; an image index on a control refers to
    ''' whichever list that control uses, so the same index can show different images in different
    ''' places.
    ''' </summary>
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents C1CmdTileVert As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler may touch these controls
    ''' without marshalling, and it ticks only while Enabled is True.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C1CmdEnlargeRight As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdEnlargeLeft As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink14 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdEnlargeBottom As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink79 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents C1CommandLink70 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdEnlargeTop As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink71 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdAlignRight As C1.Win.C1Command.C1Command
    Friend WithEvents tabEdit As System.Windows.Forms.TabPage
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents C1CmdAlignLeft As C1.Win.C1Command.C1Command
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents C1CommandLink72 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdAlignBottom As C1.Win.C1Command.C1Command
    Friend WithEvents panelPlay As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents C1CommandLink73 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdAlignTop As C1.Win.C1Command.C1Command
    ''' <summary>
    ''' ActiveX browser host wrapped by the AxSHDocVw interop assembly; like any ActiveX host on a
    ''' form, it needs the UI thread to be a single-threaded apartment.
    ''' </summary>
    Friend WithEvents AxWebBrowser As AxSHDocVw.AxWebBrowser
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents C1CommandLink74 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents HideIE As System.Windows.Forms.Panel
    Friend WithEvents C1CommandLink75 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents tabIE As System.Windows.Forms.TabPage
    Friend WithEvents C1CommandLink77 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TabJavascript As System.Windows.Forms.TabPage
    Friend WithEvents C1CommandLink78 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TextLMDOM As System.Windows.Forms.TextBox
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents C1MnuHelp As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents ComboEvent As System.Windows.Forms.ComboBox
    Friend WithEvents ComboName As System.Windows.Forms.ComboBox
    Friend WithEvents TextW3CDOM As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The library's context menu is kept apart from the standard ContextMenu1 declared below; the
    ''' two are different types with their own item collections, so items added to one never show in
    ''' the other.
    ''' </summary>
    Friend WithEvents C1ContextMenuDoc As C1.Win.C1Command.C1ContextMenu
    Friend WithEvents C1CommandLink136 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink137 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdExit As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink138 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdLibManager As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPreferences As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdPrint As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNoop As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink140 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1LinkRecent As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink143 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdDistributeProject As C1.Win.C1Command.C1Command
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents C1CmdProjectProp As C1.Win.C1Command.C1Command
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents C1CmdNewProject As C1.Win.C1Command.C1Command
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents C1CmdSaveAs As C1.Win.C1Command.C1Command
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents C1CmdMenu As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdSave As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink144 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdClose As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdOpen As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink141 As C1.Win.C1Command.C1CommandLink
    ''' <summary>
    ''' Library container for the commands on this form; new C1Command objects belong in it beside
    ''' the existing ones.
    ''' </summary>
    Friend WithEvents C1CmdHolder As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ImageIcons As System.Windows.Forms.ImageList
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents C1CommandLink145 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink146 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CommandLink151 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdMessage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdMetaProject As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink76 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1SubAddGroup As C1.Win.C1Command.C1CommandMenu
    Friend WithEvents C1CmdGroup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdMetaPage As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdNewGroup As C1.Win.C1Command.C1Command
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents C1CmdRemoveFromGroup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdRemoveGroup As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdGroupSelectAll As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdProperties As C1.Win.C1Command.C1Command
    Friend WithEvents C1CmdRefreshObjects As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink25 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdFollowLink As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink34 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents C1CmdUpgrade As C1.Win.C1Command.C1Command
    Friend WithEvents C1CommandLink69 As C1.Win.C1Command.C1CommandLink
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Standard Windows Forms context menu, independent of C1ContextMenuDoc above.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents Label19 As System.Windows.Forms.Label

    ''' <summary>
    ''' Container for components that are not controls; disposing it disposes each component added
    ''' to it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

#Region "Ajout de code défini par l'utilisateur"
    'Constant
    Public Const PLAY = 0
    ''' <summary>
    ''' PLAY is 0 and CREATE is 2, leaving 1 unnamed here; an untyped Const takes its literal's
    ''' type, Integer in both cases. Test a mode against these names, because a range check such as
    ''' less than 2 would also let 1 through.
    ''' </summary>
    Public Const CREATE = 2

    '
    Public m_lastTab As TabPage
    '
    Private Const VK_LEFT As Int32 = &H25
    ''' <summary>
    ''' With VK_LEFT &amp;H25 (37), VK_UP &amp;H26 (38), VK_RIGHT &amp;H27 (39) and VK_DOWN &amp;H28
    ''' (40), these are the Windows virtual-key codes for the arrow keys. They are consecutive, so a
    ''' key code k is an arrow exactly when 37 &lt;= k &lt;= 40, and they equal the numeric values
    ''' of the arrow members of Keys.
    ''' </summary>
    Private Const VK_UP As Int32 = &H26
    Private Const VK_RIGHT As Int32 = &H27
    Private Const VK_DOWN As Int32 = &H28

    'member
    Public m_ResMan As System.Resources.ResourceManager
    ''' <summary>
    ''' Neither resource manager is assigned here, so both stay Nothing until set, and a GetString
    ''' call on either before then throws NullReferenceException.
    ''' </summary>
    Public m_ResMan2 As System.Resources.ResourceManager
    ''' <summary>
    ''' Starts False, as every Boolean field does; being Private, it can only be changed from this
    ''' class's own parts.
    ''' </summary>
    Private m_initialise As Boolean
    ''' <summary>
    ''' Public references to the document, project and kernel objects start as Nothing, so any code
    ''' that reads them, including other forms, must run after they have been assigned.
    ''' </summary>
    Public m_document As CLMDocument
    Public m_project As CLMProject
    Public m_kernel As CLMKernel
    ''' <summary>
    ''' Private, unlike the document, project and kernel references, so other classes cannot reach
    ''' the preference object through this form.
    ''' </summary>
    Private m_preference As CLMPreference
    ''' <summary>
    ''' Holds a FormApp instance once assigned and is Nothing until then, so calls through it need
    ''' that assignment to have happened first.
    ''' </summary>
    Private m_formapp As FormApp
    '
    Public m_isdemo As Integer

    'Link
    Private WebPage As String
    Private menuright_link As String

#End Region

End Class
