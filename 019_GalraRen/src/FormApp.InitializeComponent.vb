#Region " Imports "
Imports System.Text
Imports System.Xml.XPath
Imports System.Xml.Xsl

Imports LMWebCreatorProjectRes6

Imports MellaRex
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6
Imports LMHypPageWRP6
Imports LMHypAppWRP6
Imports LMUtilCOM6

Imports C1.Win.C1Command
#End Region

Partial Public Class FormApp
    Inherits System.Windows.Forms.Form

#Region " Contrller Controls "

#End Region

#Region " Command Controls "
#End Region

#Region " InitializeComponent"
    ' NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    ' Può essere modificata in Progettazione Windows Form.  
    ' Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim configurationAppSettings As System.Configuration.AppSettingsReader
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormApp))
        configurationAppSettings = New System.Configuration.AppSettingsReader()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuApp = New System.Windows.Forms.ContextMenu()
        Me.MenuItemNew = New System.Windows.Forms.MenuItem()
        Me.MenuItemNewProjects = New System.Windows.Forms.MenuItem()
        Me.MenuItemNewPages = New System.Windows.Forms.MenuItem()
        Me.MenuItemOpen = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItemProjectProperties = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItemPreferences = New System.Windows.Forms.MenuItem()
        Me.MenuItemLibraryManager = New System.Windows.Forms.MenuItem()
        Me.ImageIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.C1MainMenu = New C1.Win.C1Command.C1MainMenu()
        Me.C1CmdHolder = New C1.Win.C1Command.C1CommandHolder()
        Me.C1MnuFile = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink2 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubNew = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink15 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNewProject = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink28 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNewPage = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink16 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdOpen = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink17 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdClose = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink18 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdSave = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink19 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdSaveAs = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink20 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdProjectProp = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink132 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdCheckTime = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink21 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdDistributeProject = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink22 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdPrint = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink23 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdPreferences = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink24 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdLibManager = New C1.Win.C1Command.C1Command()
        Me.C1LinkRecent = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubRecent = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink27 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdExit = New C1.Win.C1Command.C1Command()
        Me.C1MnuEdit = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink4 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdUndo = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink26 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdCut = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink29 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdCopy = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink30 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdPaste = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink31 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdDelete = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink32 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdSelectAll = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink160 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubAddGroup = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink155 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNewGroup = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink165 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdRemoveGroup = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink159 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdRemoveFromGroup = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink166 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdGroupSelectAll = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink33 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdLink = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink34 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdFollowLink = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink35 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdProperties = New C1.Win.C1Command.C1Command()
        Me.C1MnuView = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink6 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdIE = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink36 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNetscape6 = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink37 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNetscape4 = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink96 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdFireFox = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink38 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdOutline = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink39 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdShowGrid = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink40 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdActivateGrid = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink168 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdViewRegen = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink25 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdRefreshObjects = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink41 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdRefresh = New C1.Win.C1Command.C1Command()
        Me.C1MnuInsert = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink43 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdText = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink42 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdImage = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink8 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdButton = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink46 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdFlash = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink152 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdMenu = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink44 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdAnim = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink45 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdSound = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink76 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdStatus = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink50 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdPassword = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink48 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdForm = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink49 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdFormField = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink157 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdMetaPage = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink158 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdMetaProj = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink47 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdCounter = New C1.Win.C1Command.C1Command()
        Me.C1CommandLinkEstat1 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdEstat = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink156 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdGroup = New C1.Win.C1Command.C1Command()
        Me.C1MnuFormat = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink10 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdToFront = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink52 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdToBack = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink53 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubAlign = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink54 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdAlignTop = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink55 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdAlignBottom = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink56 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdAlignLeft = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink57 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdAlignRight = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink58 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubEnlarge = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink59 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdEnlargeTop = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink60 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdEnlargeBottom = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink61 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdEnlargeLeft = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink62 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdEnlargeRight = New C1.Win.C1Command.C1Command()
        Me.C1MnuWindow = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink63 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubArrange = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink64 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdTileHorz = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink65 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdTileVert = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink66 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdCascade = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink67 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdIcons = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink68 = New C1.Win.C1Command.C1CommandLink()
        Me.C1SubMdi = New C1.Win.C1Command.C1CommandMdiList()
        Me.C1CmdHelp = New C1.Win.C1Command.C1Command()
        Me.C1CmdDidact = New C1.Win.C1Command.C1Command()
        Me.C1CmdFAQ = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowTemplates = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowForm = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowHTML = New C1.Win.C1Command.C1Command()
        Me.C1CmdUpdate = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowUploadSite = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowHostSite = New C1.Win.C1Command.C1Command()
        Me.C1CmdHowStats = New C1.Win.C1Command.C1Command()
        Me.C1CmdWC3Online = New C1.Win.C1Command.C1Command()
        Me.C1CmdAbout = New C1.Win.C1Command.C1Command()
        Me.C1MnuHelp = New C1.Win.C1Command.C1CommandMenu()
        Me.C1CommandLink14 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink79 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink70 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink71 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink72 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink73 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink74 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink75 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink51 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink69 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdUpgrade = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink77 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink78 = New C1.Win.C1Command.C1CommandLink()
        Me.C1ContextMenuApp = New C1.Win.C1Command.C1ContextMenu()
        Me.C1CommandLink109 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink110 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink111 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink112 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink113 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink114 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CmdNoop = New C1.Win.C1Command.C1Command()
        Me.C1CmdViewPageColor = New C1.Win.C1Command.C1Command()
        Me.C1CmdProjectManager = New C1.Win.C1Command.C1Command()
        Me.C1CommandLink1 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink3 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink5 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink7 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink9 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink11 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink13 = New C1.Win.C1Command.C1CommandLink()
        Me.C1ToolBar1 = New C1.Win.C1Command.C1ToolBar()
        Me.C1CommandLink12 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink80 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink81 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink82 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink83 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink84 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink85 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink86 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink87 = New C1.Win.C1Command.C1CommandLink()
        Me.C1ToolBar2 = New C1.Win.C1Command.C1ToolBar()
        Me.C1CommandLink90 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink89 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink88 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink93 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink91 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink92 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink135 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink94 = New C1.Win.C1Command.C1CommandLink()
        Me.C1ToolBar3 = New C1.Win.C1Command.C1ToolBar()
        Me.C1CommandLink98 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink99 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink100 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandDock1 = New C1.Win.C1Command.C1CommandDock()
        Me.C1CommandLink101 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink102 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink103 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink104 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink105 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink106 = New C1.Win.C1Command.C1CommandLink()
        Me.C1CommandLink107 = New C1.Win.C1Command.C1CommandLink()
        Me.StatusBar1 = New System.Windows.Forms.StatusBar()
        Me.StatusBarPanelMousePos = New System.Windows.Forms.StatusBarPanel()
        Me.StatusBarPanelObjSize = New System.Windows.Forms.StatusBarPanel()
        Me.C1CommandDock2 = New C1.Win.C1Command.C1CommandDock()
        CType(Me.C1CmdHolder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1CommandDock1.SuspendLayout()
        CType(Me.StatusBarPanelMousePos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanelObjSize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandDock2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1CommandDock2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageSize = CType(resources.GetObject("ImageList.ImageSize"), System.Drawing.Size)
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        '
        'ContextMenuApp
        '
        Me.ContextMenuApp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemNew, Me.MenuItemOpen, Me.MenuItemSave, Me.MenuItem7, Me.MenuItemProjectProperties, Me.MenuItem8, Me.MenuItemPreferences, Me.MenuItemLibraryManager})
        Me.ContextMenuApp.RightToLeft = CType(resources.GetObject("ContextMenuApp.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItemNew
        '
        Me.MenuItemNew.Enabled = CType(resources.GetObject("MenuItemNew.Enabled"), Boolean)
        Me.MenuItemNew.Index = 0
        Me.MenuItemNew.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemNewProjects, Me.MenuItemNewPages})
        Me.MenuItemNew.Shortcut = CType(resources.GetObject("MenuItemNew.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNew.ShowShortcut = CType(resources.GetObject("MenuItemNew.ShowShortcut"), Boolean)
        Me.MenuItemNew.Text = resources.GetString("MenuItemNew.Text")
        Me.MenuItemNew.Visible = CType(resources.GetObject("MenuItemNew.Visible"), Boolean)
        '
        'MenuItemNewProjects
        '
        Me.MenuItemNewProjects.Enabled = CType(resources.GetObject("MenuItemNewProjects.Enabled"), Boolean)
        Me.MenuItemNewProjects.Index = 0
        Me.MenuItemNewProjects.Shortcut = CType(resources.GetObject("MenuItemNewProjects.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNewProjects.ShowShortcut = CType(resources.GetObject("MenuItemNewProjects.ShowShortcut"), Boolean)
        Me.MenuItemNewProjects.Text = resources.GetString("MenuItemNewProjects.Text")
        Me.MenuItemNewProjects.Visible = CType(resources.GetObject("MenuItemNewProjects.Visible"), Boolean)
        '
        'MenuItemNewPages
        '
        Me.MenuItemNewPages.Enabled = CType(resources.GetObject("MenuItemNewPages.Enabled"), Boolean)
        Me.MenuItemNewPages.Index = 1
        Me.MenuItemNewPages.Shortcut = CType(resources.GetObject("MenuItemNewPages.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemNewPages.ShowShortcut = CType(resources.GetObject("MenuItemNewPages.ShowShortcut"), Boolean)
        Me.MenuItemNewPages.Text = resources.GetString("MenuItemNewPages.Text")
        Me.MenuItemNewPages.Visible = CType(resources.GetObject("MenuItemNewPages.Visible"), Boolean)
        '
        'MenuItemOpen
        '
        Me.MenuItemOpen.Enabled = CType(resources.GetObject("MenuItemOpen.Enabled"), Boolean)
        Me.MenuItemOpen.Index = 1
        Me.MenuItemOpen.Shortcut = CType(resources.GetObject("MenuItemOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemOpen.ShowShortcut = CType(resources.GetObject("MenuItemOpen.ShowShortcut"), Boolean)
        Me.MenuItemOpen.Text = resources.GetString("MenuItemOpen.Text")
        Me.MenuItemOpen.Visible = CType(resources.GetObject("MenuItemOpen.Visible"), Boolean)
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Enabled = CType(resources.GetObject("MenuItemSave.Enabled"), Boolean)
        Me.MenuItemSave.Index = 2
        Me.MenuItemSave.Shortcut = CType(resources.GetObject("MenuItemSave.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemSave.ShowShortcut = CType(resources.GetObject("MenuItemSave.ShowShortcut"), Boolean)
        Me.MenuItemSave.Text = resources.GetString("MenuItemSave.Text")
        Me.MenuItemSave.Visible = CType(resources.GetObject("MenuItemSave.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 3
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'MenuItemProjectProperties
        '
        Me.MenuItemProjectProperties.Enabled = CType(resources.GetObject("MenuItemProjectProperties.Enabled"), Boolean)
        Me.MenuItemProjectProperties.Index = 4
        Me.MenuItemProjectProperties.Shortcut = CType(resources.GetObject("MenuItemProjectProperties.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemProjectProperties.ShowShortcut = CType(resources.GetObject("MenuItemProjectProperties.ShowShortcut"), Boolean)
        Me.MenuItemProjectProperties.Text = resources.GetString("MenuItemProjectProperties.Text")
        Me.MenuItemProjectProperties.Visible = CType(resources.GetObject("MenuItemProjectProperties.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 5
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'MenuItemPreferences
        '
        Me.MenuItemPreferences.Enabled = CType(resources.GetObject("MenuItemPreferences.Enabled"), Boolean)
        Me.MenuItemPreferences.Index = 6
        Me.MenuItemPreferences.Shortcut = CType(resources.GetObject("MenuItemPreferences.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemPreferences.ShowShortcut = CType(resources.GetObject("MenuItemPreferences.ShowShortcut"), Boolean)
        Me.MenuItemPreferences.Text = resources.GetString("MenuItemPreferences.Text")
        Me.MenuItemPreferences.Visible = CType(resources.GetObject("MenuItemPreferences.Visible"), Boolean)
        '
        'MenuItemLibraryManager
        '
        Me.MenuItemLibraryManager.Enabled = CType(resources.GetObject("MenuItemLibraryManager.Enabled"), Boolean)
        Me.MenuItemLibraryManager.Index = 7
        Me.MenuItemLibraryManager.Shortcut = CType(resources.GetObject("MenuItemLibraryManager.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItemLibraryManager.ShowShortcut = CType(resources.GetObject("MenuItemLibraryManager.ShowShortcut"), Boolean)
        Me.MenuItemLibraryManager.Text = resources.GetString("MenuItemLibraryManager.Text")
        Me.MenuItemLibraryManager.Visible = CType(resources.GetObject("MenuItemLibraryManager.Visible"), Boolean)
        '
        'ImageIcons
        '
        Me.ImageIcons.ImageSize = CType(resources.GetObject("ImageIcons.ImageSize"), System.Drawing.Size)
        Me.ImageIcons.ImageStream = CType(resources.GetObject("ImageIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageIcons.TransparentColor = System.Drawing.Color.Magenta
        '
        'C1MainMenu
        '
        Me.C1MainMenu.AccessibleDescription = resources.GetString("C1MainMenu.AccessibleDescription")
        Me.C1MainMenu.AccessibleName = resources.GetString("C1MainMenu.AccessibleName")
        Me.C1MainMenu.Anchor = CType(resources.GetObject("C1MainMenu.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1MainMenu.BackColor = System.Drawing.SystemColors.Control
        Me.C1MainMenu.BackgroundImage = CType(resources.GetObject("C1MainMenu.BackgroundImage"), System.Drawing.Image)
        Me.C1MainMenu.CommandHolder = Me.C1CmdHolder
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink1)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink3)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink5)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink7)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink9)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink11)
        Me.C1MainMenu.CommandLinks.Add(Me.C1CommandLink13)
        Me.C1MainMenu.Dock = CType(resources.GetObject("C1MainMenu.Dock"), System.Windows.Forms.DockStyle)
        Me.C1MainMenu.Enabled = CType(resources.GetObject("C1MainMenu.Enabled"), Boolean)
        Me.C1MainMenu.Font = CType(resources.GetObject("C1MainMenu.Font"), System.Drawing.Font)
        Me.C1MainMenu.ForeHiColor = System.Drawing.SystemColors.HighlightText
        Me.C1MainMenu.ImeMode = CType(resources.GetObject("C1MainMenu.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1MainMenu.Location = CType(resources.GetObject("C1MainMenu.Location"), System.Drawing.Point)
        Me.C1MainMenu.Name = "C1MainMenu"
        Me.C1MainMenu.RightToLeft = CType(resources.GetObject("C1MainMenu.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1MainMenu.Size = CType(resources.GetObject("C1MainMenu.Size"), System.Drawing.Size)
        Me.C1MainMenu.TabIndex = CType(resources.GetObject("C1MainMenu.TabIndex"), Integer)
        Me.C1MainMenu.Text = resources.GetString("C1MainMenu.Text")
        Me.C1MainMenu.Visible = CType(resources.GetObject("C1MainMenu.Visible"), Boolean)
        '
        'C1CmdHolder
        '
        Me.C1CmdHolder.Commands.Add(Me.C1MnuFile)
        Me.C1CmdHolder.Commands.Add(Me.C1SubNew)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNewProject)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNewPage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdOpen)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdClose)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdSave)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdSaveAs)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdProjectProp)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdDistributeProject)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdPrint)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdPreferences)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdLibManager)
        Me.C1CmdHolder.Commands.Add(Me.C1SubRecent)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdExit)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuEdit)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdUndo)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCut)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCopy)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdPaste)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdDelete)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdSelectAll)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdLink)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdProperties)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuView)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdIE)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNetscape6)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNetscape4)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdFireFox)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdOutline)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdShowGrid)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdActivateGrid)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdRefresh)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuInsert)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdButton)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdImage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdText)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAnim)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdSound)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdFlash)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdMenu)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCounter)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdStatus)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdForm)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdFormField)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdPassword)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdEstat)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuFormat)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdToFront)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdToBack)
        Me.C1CmdHolder.Commands.Add(Me.C1SubAlign)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignTop)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignBottom)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignLeft)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAlignRight)
        Me.C1CmdHolder.Commands.Add(Me.C1SubEnlarge)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeTop)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeBottom)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeLeft)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdEnlargeRight)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuWindow)
        Me.C1CmdHolder.Commands.Add(Me.C1SubArrange)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdTileHorz)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdTileVert)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCascade)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdIcons)
        Me.C1CmdHolder.Commands.Add(Me.C1SubMdi)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHelp)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdDidact)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdFAQ)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowTemplates)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowForm)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowHTML)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdUpdate)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowUploadSite)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowHostSite)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdHowStats)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdWC3Online)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdAbout)
        Me.C1CmdHolder.Commands.Add(Me.C1MnuHelp)
        Me.C1CmdHolder.Commands.Add(Me.C1ContextMenuApp)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNoop)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdCheckTime)
        Me.C1CmdHolder.Commands.Add(Me.C1SubAddGroup)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdRemoveFromGroup)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdGroup)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdNewGroup)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdMetaProj)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdMetaPage)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdRemoveGroup)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdGroupSelectAll)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdViewRegen)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdViewPageColor)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdRefreshObjects)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdFollowLink)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdProjectManager)
        Me.C1CmdHolder.Commands.Add(Me.C1CmdUpgrade)
        Me.C1CmdHolder.ImageList = Me.ImageIcons
        Me.C1CmdHolder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.C1CmdHolder.Layout = CType(configurationAppSettings.GetValue("C1CmdHolder.Layout", GetType(System.String)), String)
        Me.C1CmdHolder.LayoutKeyName = "C1CmdHolder.Layout"
        Me.C1CmdHolder.Owner = Me
        Me.C1CmdHolder.SmoothImages = False
        Me.C1CmdHolder.UIStrings.Content = CType(resources.GetObject("C1CmdHolder.UIStrings.Content"), String())
        '
        'C1MnuFile
        '
        Me.C1MnuFile.Category = resources.GetString("C1MnuFile.Category")
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink2)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink16)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink17)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink18)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink19)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink20)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink132)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink21)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink22)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink23)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink24)
        Me.C1MnuFile.CommandLinks.Add(Me.C1LinkRecent)
        Me.C1MnuFile.CommandLinks.Add(Me.C1CommandLink27)
        Me.C1MnuFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuFile.ImageIndex = 10
        Me.C1MnuFile.Name = "C1MnuFile"
        Me.C1MnuFile.Shortcut = CType(resources.GetObject("C1MnuFile.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuFile.Text = resources.GetString("C1MnuFile.Text")
        Me.C1MnuFile.ToolTipText = resources.GetString("C1MnuFile.ToolTipText")
        '
        'C1CommandLink2
        '
        Me.C1CommandLink2.Command = Me.C1SubNew
        Me.C1CommandLink2.Text = resources.GetString("C1CommandLink2.Text")
        '
        'C1SubNew
        '
        Me.C1SubNew.Category = resources.GetString("C1SubNew.Category")
        Me.C1SubNew.CommandLinks.Add(Me.C1CommandLink15)
        Me.C1SubNew.CommandLinks.Add(Me.C1CommandLink28)
        Me.C1SubNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubNew.Name = "C1SubNew"
        Me.C1SubNew.Shortcut = CType(resources.GetObject("C1SubNew.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubNew.Text = resources.GetString("C1SubNew.Text")
        Me.C1SubNew.ToolTipText = resources.GetString("C1SubNew.ToolTipText")
        '
        'C1CommandLink15
        '
        Me.C1CommandLink15.Command = Me.C1CmdNewProject
        Me.C1CommandLink15.Text = resources.GetString("C1CommandLink15.Text")
        '
        'C1CmdNewProject
        '
        Me.C1CmdNewProject.Category = resources.GetString("C1CmdNewProject.Category")
        Me.C1CmdNewProject.Name = "C1CmdNewProject"
        Me.C1CmdNewProject.Shortcut = CType(resources.GetObject("C1CmdNewProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNewProject.Text = resources.GetString("C1CmdNewProject.Text")
        Me.C1CmdNewProject.ToolTipText = resources.GetString("C1CmdNewProject.ToolTipText")
        '
        'C1CommandLink28
        '
        Me.C1CommandLink28.Command = Me.C1CmdNewPage
        Me.C1CommandLink28.Text = resources.GetString("C1CommandLink28.Text")
        '
        'C1CmdNewPage
        '
        Me.C1CmdNewPage.Category = resources.GetString("C1CmdNewPage.Category")
        Me.C1CmdNewPage.Name = "C1CmdNewPage"
        Me.C1CmdNewPage.Shortcut = CType(resources.GetObject("C1CmdNewPage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNewPage.Text = resources.GetString("C1CmdNewPage.Text")
        Me.C1CmdNewPage.ToolTipText = resources.GetString("C1CmdNewPage.ToolTipText")
        '
        'C1CommandLink16
        '
        Me.C1CommandLink16.Command = Me.C1CmdOpen
        Me.C1CommandLink16.Text = resources.GetString("C1CommandLink16.Text")
        '
        'C1CmdOpen
        '
        Me.C1CmdOpen.Category = resources.GetString("C1CmdOpen.Category")
        Me.C1CmdOpen.ImageIndex = 11
        Me.C1CmdOpen.Name = "C1CmdOpen"
        Me.C1CmdOpen.Shortcut = CType(resources.GetObject("C1CmdOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdOpen.Text = resources.GetString("C1CmdOpen.Text")
        Me.C1CmdOpen.ToolTipText = resources.GetString("C1CmdOpen.ToolTipText")
        '
        'C1CommandLink17
        '
        Me.C1CommandLink17.Command = Me.C1CmdClose
        Me.C1CommandLink17.Text = resources.GetString("C1CommandLink17.Text")
        '
        'C1CmdClose
        '
        Me.C1CmdClose.Category = resources.GetString("C1CmdClose.Category")
        Me.C1CmdClose.Name = "C1CmdClose"
        Me.C1CmdClose.Shortcut = CType(resources.GetObject("C1CmdClose.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdClose.Text = resources.GetString("C1CmdClose.Text")
        Me.C1CmdClose.ToolTipText = resources.GetString("C1CmdClose.ToolTipText")
        '
        'C1CommandLink18
        '
        Me.C1CommandLink18.Command = Me.C1CmdSave
        Me.C1CommandLink18.Delimiter = True
        Me.C1CommandLink18.Text = resources.GetString("C1CommandLink18.Text")
        '
        'C1CmdSave
        '
        Me.C1CmdSave.Category = resources.GetString("C1CmdSave.Category")
        Me.C1CmdSave.ImageIndex = 12
        Me.C1CmdSave.Name = "C1CmdSave"
        Me.C1CmdSave.Shortcut = CType(resources.GetObject("C1CmdSave.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdSave.Text = resources.GetString("C1CmdSave.Text")
        Me.C1CmdSave.ToolTipText = resources.GetString("C1CmdSave.ToolTipText")
        '
        'C1CommandLink19
        '
        Me.C1CommandLink19.Command = Me.C1CmdSaveAs
        Me.C1CommandLink19.Text = resources.GetString("C1CommandLink19.Text")
        '
        'C1CmdSaveAs
        '
        Me.C1CmdSaveAs.Category = resources.GetString("C1CmdSaveAs.Category")
        Me.C1CmdSaveAs.Name = "C1CmdSaveAs"
        Me.C1CmdSaveAs.Shortcut = CType(resources.GetObject("C1CmdSaveAs.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdSaveAs.Text = resources.GetString("C1CmdSaveAs.Text")
        Me.C1CmdSaveAs.ToolTipText = resources.GetString("C1CmdSaveAs.ToolTipText")
        '
        'C1CommandLink20
        '
        Me.C1CommandLink20.Command = Me.C1CmdProjectProp
        Me.C1CommandLink20.Delimiter = True
        Me.C1CommandLink20.Text = resources.GetString("C1CommandLink20.Text")
        '
        'C1CmdProjectProp
        '
        Me.C1CmdProjectProp.Category = resources.GetString("C1CmdProjectProp.Category")
        Me.C1CmdProjectProp.Name = "C1CmdProjectProp"
        Me.C1CmdProjectProp.Shortcut = CType(resources.GetObject("C1CmdProjectProp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdProjectProp.Text = resources.GetString("C1CmdProjectProp.Text")
        Me.C1CmdProjectProp.ToolTipText = resources.GetString("C1CmdProjectProp.ToolTipText")
        '
        'C1CommandLink132
        '
        Me.C1CommandLink132.Command = Me.C1CmdCheckTime
        Me.C1CommandLink132.Text = resources.GetString("C1CommandLink132.Text")
        '
        'C1CmdCheckTime
        '
        Me.C1CmdCheckTime.Category = resources.GetString("C1CmdCheckTime.Category")
        Me.C1CmdCheckTime.ImageIndex = 28
        Me.C1CmdCheckTime.Name = "C1CmdCheckTime"
        Me.C1CmdCheckTime.Shortcut = CType(resources.GetObject("C1CmdCheckTime.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCheckTime.Text = resources.GetString("C1CmdCheckTime.Text")
        Me.C1CmdCheckTime.ToolTipText = resources.GetString("C1CmdCheckTime.ToolTipText")
        '
        'C1CommandLink21
        '
        Me.C1CommandLink21.Command = Me.C1CmdDistributeProject
        Me.C1CommandLink21.Text = resources.GetString("C1CommandLink21.Text")
        '
        'C1CmdDistributeProject
        '
        Me.C1CmdDistributeProject.Category = resources.GetString("C1CmdDistributeProject.Category")
        Me.C1CmdDistributeProject.ImageIndex = 23
        Me.C1CmdDistributeProject.Name = "C1CmdDistributeProject"
        Me.C1CmdDistributeProject.Shortcut = CType(resources.GetObject("C1CmdDistributeProject.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdDistributeProject.Text = resources.GetString("C1CmdDistributeProject.Text")
        Me.C1CmdDistributeProject.ToolTipText = resources.GetString("C1CmdDistributeProject.ToolTipText")
        '
        'C1CommandLink22
        '
        Me.C1CommandLink22.Command = Me.C1CmdPrint
        Me.C1CommandLink22.Delimiter = True
        Me.C1CommandLink22.Text = resources.GetString("C1CommandLink22.Text")
        '
        'C1CmdPrint
        '
        Me.C1CmdPrint.Category = resources.GetString("C1CmdPrint.Category")
        Me.C1CmdPrint.ImageIndex = 9
        Me.C1CmdPrint.Name = "C1CmdPrint"
        Me.C1CmdPrint.Shortcut = CType(resources.GetObject("C1CmdPrint.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdPrint.Text = resources.GetString("C1CmdPrint.Text")
        Me.C1CmdPrint.ToolTipText = resources.GetString("C1CmdPrint.ToolTipText")
        '
        'C1CommandLink23
        '
        Me.C1CommandLink23.Command = Me.C1CmdPreferences
        Me.C1CommandLink23.Delimiter = True
        Me.C1CommandLink23.Text = resources.GetString("C1CommandLink23.Text")
        '
        'C1CmdPreferences
        '
        Me.C1CmdPreferences.Category = resources.GetString("C1CmdPreferences.Category")
        Me.C1CmdPreferences.Name = "C1CmdPreferences"
        Me.C1CmdPreferences.Shortcut = CType(resources.GetObject("C1CmdPreferences.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdPreferences.Text = resources.GetString("C1CmdPreferences.Text")
        Me.C1CmdPreferences.ToolTipText = resources.GetString("C1CmdPreferences.ToolTipText")
        '
        'C1CommandLink24
        '
        Me.C1CommandLink24.Command = Me.C1CmdLibManager
        Me.C1CommandLink24.Text = resources.GetString("C1CommandLink24.Text")
        '
        'C1CmdLibManager
        '
        Me.C1CmdLibManager.Category = resources.GetString("C1CmdLibManager.Category")
        Me.C1CmdLibManager.Name = "C1CmdLibManager"
        Me.C1CmdLibManager.Shortcut = CType(resources.GetObject("C1CmdLibManager.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdLibManager.Text = resources.GetString("C1CmdLibManager.Text")
        Me.C1CmdLibManager.ToolTipText = resources.GetString("C1CmdLibManager.ToolTipText")
        '
        'C1LinkRecent
        '
        Me.C1LinkRecent.Command = Me.C1SubRecent
        Me.C1LinkRecent.Delimiter = True
        Me.C1LinkRecent.Text = resources.GetString("C1LinkRecent.Text")
        '
        'C1SubRecent
        '
        Me.C1SubRecent.Category = resources.GetString("C1SubRecent.Category")
        Me.C1SubRecent.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubRecent.Name = "C1SubRecent"
        Me.C1SubRecent.Shortcut = CType(resources.GetObject("C1SubRecent.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubRecent.Text = resources.GetString("C1SubRecent.Text")
        Me.C1SubRecent.ToolTipText = resources.GetString("C1SubRecent.ToolTipText")
        '
        'C1CommandLink27
        '
        Me.C1CommandLink27.Command = Me.C1CmdExit
        Me.C1CommandLink27.Delimiter = True
        Me.C1CommandLink27.Text = resources.GetString("C1CommandLink27.Text")
        '
        'C1CmdExit
        '
        Me.C1CmdExit.Category = resources.GetString("C1CmdExit.Category")
        Me.C1CmdExit.Name = "C1CmdExit"
        Me.C1CmdExit.Shortcut = CType(resources.GetObject("C1CmdExit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdExit.Text = resources.GetString("C1CmdExit.Text")
        Me.C1CmdExit.ToolTipText = resources.GetString("C1CmdExit.ToolTipText")
        '
        'C1MnuEdit
        '
        Me.C1MnuEdit.Category = resources.GetString("C1MnuEdit.Category")
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink4)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink26)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink29)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink30)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink31)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink32)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink160)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink165)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink159)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink166)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink33)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink34)
        Me.C1MnuEdit.CommandLinks.Add(Me.C1CommandLink35)
        Me.C1MnuEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuEdit.Name = "C1MnuEdit"
        Me.C1MnuEdit.Shortcut = CType(resources.GetObject("C1MnuEdit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuEdit.Text = resources.GetString("C1MnuEdit.Text")
        Me.C1MnuEdit.ToolTipText = resources.GetString("C1MnuEdit.ToolTipText")
        '
        'C1CommandLink4
        '
        Me.C1CommandLink4.Command = Me.C1CmdUndo
        Me.C1CommandLink4.Text = resources.GetString("C1CommandLink4.Text")
        '
        'C1CmdUndo
        '
        Me.C1CmdUndo.Category = resources.GetString("C1CmdUndo.Category")
        Me.C1CmdUndo.ImageIndex = 3
        Me.C1CmdUndo.Name = "C1CmdUndo"
        Me.C1CmdUndo.Shortcut = CType(resources.GetObject("C1CmdUndo.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdUndo.Text = resources.GetString("C1CmdUndo.Text")
        Me.C1CmdUndo.ToolTipText = resources.GetString("C1CmdUndo.ToolTipText")
        '
        'C1CommandLink26
        '
        Me.C1CommandLink26.Command = Me.C1CmdCut
        Me.C1CommandLink26.Delimiter = True
        Me.C1CommandLink26.Text = resources.GetString("C1CommandLink26.Text")
        '
        'C1CmdCut
        '
        Me.C1CmdCut.Category = resources.GetString("C1CmdCut.Category")
        Me.C1CmdCut.ImageIndex = 4
        Me.C1CmdCut.Name = "C1CmdCut"
        Me.C1CmdCut.Shortcut = CType(resources.GetObject("C1CmdCut.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCut.Text = resources.GetString("C1CmdCut.Text")
        Me.C1CmdCut.ToolTipText = resources.GetString("C1CmdCut.ToolTipText")
        '
        'C1CommandLink29
        '
        Me.C1CommandLink29.Command = Me.C1CmdCopy
        Me.C1CommandLink29.Text = resources.GetString("C1CommandLink29.Text")
        '
        'C1CmdCopy
        '
        Me.C1CmdCopy.Category = resources.GetString("C1CmdCopy.Category")
        Me.C1CmdCopy.ImageIndex = 5
        Me.C1CmdCopy.Name = "C1CmdCopy"
        Me.C1CmdCopy.Shortcut = CType(resources.GetObject("C1CmdCopy.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCopy.Text = resources.GetString("C1CmdCopy.Text")
        Me.C1CmdCopy.ToolTipText = resources.GetString("C1CmdCopy.ToolTipText")
        '
        'C1CommandLink30
        '
        Me.C1CommandLink30.Command = Me.C1CmdPaste
        Me.C1CommandLink30.Text = resources.GetString("C1CommandLink30.Text")
        '
        'C1CmdPaste
        '
        Me.C1CmdPaste.Category = resources.GetString("C1CmdPaste.Category")
        Me.C1CmdPaste.ImageIndex = 6
        Me.C1CmdPaste.Name = "C1CmdPaste"
        Me.C1CmdPaste.Shortcut = CType(resources.GetObject("C1CmdPaste.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdPaste.Text = resources.GetString("C1CmdPaste.Text")
        Me.C1CmdPaste.ToolTipText = resources.GetString("C1CmdPaste.ToolTipText")
        '
        'C1CommandLink31
        '
        Me.C1CommandLink31.Command = Me.C1CmdDelete
        Me.C1CommandLink31.Text = resources.GetString("C1CommandLink31.Text")
        '
        'C1CmdDelete
        '
        Me.C1CmdDelete.Category = resources.GetString("C1CmdDelete.Category")
        Me.C1CmdDelete.ImageIndex = 7
        Me.C1CmdDelete.Name = "C1CmdDelete"
        Me.C1CmdDelete.Shortcut = CType(resources.GetObject("C1CmdDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdDelete.Text = resources.GetString("C1CmdDelete.Text")
        Me.C1CmdDelete.ToolTipText = resources.GetString("C1CmdDelete.ToolTipText")
        '
        'C1CommandLink32
        '
        Me.C1CommandLink32.Command = Me.C1CmdSelectAll
        Me.C1CommandLink32.Delimiter = True
        Me.C1CommandLink32.Text = resources.GetString("C1CommandLink32.Text")
        '
        'C1CmdSelectAll
        '
        Me.C1CmdSelectAll.Category = resources.GetString("C1CmdSelectAll.Category")
        Me.C1CmdSelectAll.Name = "C1CmdSelectAll"
        Me.C1CmdSelectAll.Shortcut = CType(resources.GetObject("C1CmdSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdSelectAll.Text = resources.GetString("C1CmdSelectAll.Text")
        Me.C1CmdSelectAll.ToolTipText = resources.GetString("C1CmdSelectAll.ToolTipText")
        '
        'C1CommandLink160
        '
        Me.C1CommandLink160.Command = Me.C1SubAddGroup
        Me.C1CommandLink160.Delimiter = True
        Me.C1CommandLink160.Text = resources.GetString("C1CommandLink160.Text")
        '
        'C1SubAddGroup
        '
        Me.C1SubAddGroup.Category = resources.GetString("C1SubAddGroup.Category")
        Me.C1SubAddGroup.CommandLinks.Add(Me.C1CommandLink155)
        Me.C1SubAddGroup.Font = New System.Drawing.Font("Tahoma", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World)
        Me.C1SubAddGroup.ImageIndex = 31
        Me.C1SubAddGroup.Name = "C1SubAddGroup"
        Me.C1SubAddGroup.Shortcut = CType(resources.GetObject("C1SubAddGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubAddGroup.Text = resources.GetString("C1SubAddGroup.Text")
        Me.C1SubAddGroup.ToolTipText = resources.GetString("C1SubAddGroup.ToolTipText")
        '
        'C1CommandLink155
        '
        Me.C1CommandLink155.Command = Me.C1CmdNewGroup
        Me.C1CommandLink155.Text = resources.GetString("C1CommandLink155.Text")
        '
        'C1CmdNewGroup
        '
        Me.C1CmdNewGroup.Category = resources.GetString("C1CmdNewGroup.Category")
        Me.C1CmdNewGroup.Name = "C1CmdNewGroup"
        Me.C1CmdNewGroup.Shortcut = CType(resources.GetObject("C1CmdNewGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNewGroup.Text = resources.GetString("C1CmdNewGroup.Text")
        Me.C1CmdNewGroup.ToolTipText = resources.GetString("C1CmdNewGroup.ToolTipText")
        '
        'C1CommandLink165
        '
        Me.C1CommandLink165.Command = Me.C1CmdRemoveGroup
        Me.C1CommandLink165.Text = resources.GetString("C1CommandLink165.Text")
        '
        'C1CmdRemoveGroup
        '
        Me.C1CmdRemoveGroup.Category = resources.GetString("C1CmdRemoveGroup.Category")
        Me.C1CmdRemoveGroup.ImageIndex = 32
        Me.C1CmdRemoveGroup.Name = "C1CmdRemoveGroup"
        Me.C1CmdRemoveGroup.Shortcut = CType(resources.GetObject("C1CmdRemoveGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRemoveGroup.Text = resources.GetString("C1CmdRemoveGroup.Text")
        Me.C1CmdRemoveGroup.ToolTipText = resources.GetString("C1CmdRemoveGroup.ToolTipText")
        '
        'C1CommandLink159
        '
        Me.C1CommandLink159.Command = Me.C1CmdRemoveFromGroup
        Me.C1CommandLink159.Text = resources.GetString("C1CommandLink159.Text")
        '
        'C1CmdRemoveFromGroup
        '
        Me.C1CmdRemoveFromGroup.Category = resources.GetString("C1CmdRemoveFromGroup.Category")
        Me.C1CmdRemoveFromGroup.ImageIndex = 32
        Me.C1CmdRemoveFromGroup.Name = "C1CmdRemoveFromGroup"
        Me.C1CmdRemoveFromGroup.Shortcut = CType(resources.GetObject("C1CmdRemoveFromGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRemoveFromGroup.Text = resources.GetString("C1CmdRemoveFromGroup.Text")
        Me.C1CmdRemoveFromGroup.ToolTipText = resources.GetString("C1CmdRemoveFromGroup.ToolTipText")
        '
        'C1CommandLink166
        '
        Me.C1CommandLink166.Command = Me.C1CmdGroupSelectAll
        Me.C1CommandLink166.Text = resources.GetString("C1CommandLink166.Text")
        '
        'C1CmdGroupSelectAll
        '
        Me.C1CmdGroupSelectAll.Category = resources.GetString("C1CmdGroupSelectAll.Category")
        Me.C1CmdGroupSelectAll.Name = "C1CmdGroupSelectAll"
        Me.C1CmdGroupSelectAll.Shortcut = CType(resources.GetObject("C1CmdGroupSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdGroupSelectAll.Text = resources.GetString("C1CmdGroupSelectAll.Text")
        Me.C1CmdGroupSelectAll.ToolTipText = resources.GetString("C1CmdGroupSelectAll.ToolTipText")
        '
        'C1CommandLink33
        '
        Me.C1CommandLink33.Command = Me.C1CmdLink
        Me.C1CommandLink33.Delimiter = True
        Me.C1CommandLink33.Text = resources.GetString("C1CommandLink33.Text")
        '
        'C1CmdLink
        '
        Me.C1CmdLink.Category = resources.GetString("C1CmdLink.Category")
        Me.C1CmdLink.ImageIndex = 8
        Me.C1CmdLink.Name = "C1CmdLink"
        Me.C1CmdLink.Shortcut = CType(resources.GetObject("C1CmdLink.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdLink.Text = resources.GetString("C1CmdLink.Text")
        Me.C1CmdLink.ToolTipText = resources.GetString("C1CmdLink.ToolTipText")
        '
        'C1CommandLink34
        '
        Me.C1CommandLink34.Command = Me.C1CmdFollowLink
        '
        'C1CmdFollowLink
        '
        Me.C1CmdFollowLink.Category = resources.GetString("C1CmdFollowLink.Category")
        Me.C1CmdFollowLink.Name = "C1CmdFollowLink"
        Me.C1CmdFollowLink.Shortcut = CType(resources.GetObject("C1CmdFollowLink.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFollowLink.Text = resources.GetString("C1CmdFollowLink.Text")
        Me.C1CmdFollowLink.ToolTipText = resources.GetString("C1CmdFollowLink.ToolTipText")
        '
        'C1CommandLink35
        '
        Me.C1CommandLink35.Command = Me.C1CmdProperties
        Me.C1CommandLink35.Text = resources.GetString("C1CommandLink35.Text")
        '
        'C1CmdProperties
        '
        Me.C1CmdProperties.Category = resources.GetString("C1CmdProperties.Category")
        Me.C1CmdProperties.ImageIndex = 2
        Me.C1CmdProperties.Name = "C1CmdProperties"
        Me.C1CmdProperties.Shortcut = CType(resources.GetObject("C1CmdProperties.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdProperties.Text = resources.GetString("C1CmdProperties.Text")
        Me.C1CmdProperties.ToolTipText = resources.GetString("C1CmdProperties.ToolTipText")
        '
        'C1MnuView
        '
        Me.C1MnuView.Category = resources.GetString("C1MnuView.Category")
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink6)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink36)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink37)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink96)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink38)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink39)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink40)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink168)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink25)
        Me.C1MnuView.CommandLinks.Add(Me.C1CommandLink41)
        Me.C1MnuView.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuView.Name = "C1MnuView"
        Me.C1MnuView.Shortcut = CType(resources.GetObject("C1MnuView.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuView.Text = resources.GetString("C1MnuView.Text")
        Me.C1MnuView.ToolTipText = resources.GetString("C1MnuView.ToolTipText")
        '
        'C1CommandLink6
        '
        Me.C1CommandLink6.Command = Me.C1CmdIE
        Me.C1CommandLink6.Text = resources.GetString("C1CommandLink6.Text")
        '
        'C1CmdIE
        '
        Me.C1CmdIE.Category = resources.GetString("C1CmdIE.Category")
        Me.C1CmdIE.Name = "C1CmdIE"
        Me.C1CmdIE.Shortcut = CType(resources.GetObject("C1CmdIE.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdIE.Text = resources.GetString("C1CmdIE.Text")
        Me.C1CmdIE.ToolTipText = resources.GetString("C1CmdIE.ToolTipText")
        '
        'C1CommandLink36
        '
        Me.C1CommandLink36.Command = Me.C1CmdNetscape6
        Me.C1CommandLink36.Text = resources.GetString("C1CommandLink36.Text")
        '
        'C1CmdNetscape6
        '
        Me.C1CmdNetscape6.Category = resources.GetString("C1CmdNetscape6.Category")
        Me.C1CmdNetscape6.Name = "C1CmdNetscape6"
        Me.C1CmdNetscape6.Shortcut = CType(resources.GetObject("C1CmdNetscape6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNetscape6.Text = resources.GetString("C1CmdNetscape6.Text")
        Me.C1CmdNetscape6.ToolTipText = resources.GetString("C1CmdNetscape6.ToolTipText")
        '
        'C1CommandLink37
        '
        Me.C1CommandLink37.Command = Me.C1CmdNetscape4
        Me.C1CommandLink37.Text = resources.GetString("C1CommandLink37.Text")
        '
        'C1CmdNetscape4
        '
        Me.C1CmdNetscape4.Category = resources.GetString("C1CmdNetscape4.Category")
        Me.C1CmdNetscape4.Name = "C1CmdNetscape4"
        Me.C1CmdNetscape4.Shortcut = CType(resources.GetObject("C1CmdNetscape4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNetscape4.Text = resources.GetString("C1CmdNetscape4.Text")
        Me.C1CmdNetscape4.ToolTipText = resources.GetString("C1CmdNetscape4.ToolTipText")
        '
        'C1CommandLink96
        '
        Me.C1CommandLink96.Command = Me.C1CmdFireFox
        Me.C1CommandLink96.Text = resources.GetString("C1CommandLink96.Text")
        '
        'C1CmdFireFox
        '
        Me.C1CmdFireFox.Category = resources.GetString("C1CmdFireFox.Category")
        Me.C1CmdFireFox.Name = "C1CmdFireFox"
        Me.C1CmdFireFox.Shortcut = CType(resources.GetObject("C1CmdFireFox.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFireFox.Text = resources.GetString("C1CmdFireFox.Text")
        Me.C1CmdFireFox.ToolTipText = resources.GetString("C1CmdFireFox.ToolTipText")
        '
        'C1CommandLink38
        '
        Me.C1CommandLink38.Command = Me.C1CmdOutline
        Me.C1CommandLink38.Delimiter = True
        Me.C1CommandLink38.Text = resources.GetString("C1CommandLink38.Text")
        '
        'C1CmdOutline
        '
        Me.C1CmdOutline.Category = resources.GetString("C1CmdOutline.Category")
        Me.C1CmdOutline.CheckAutoToggle = True
        Me.C1CmdOutline.Name = "C1CmdOutline"
        Me.C1CmdOutline.Shortcut = CType(resources.GetObject("C1CmdOutline.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdOutline.Text = resources.GetString("C1CmdOutline.Text")
        Me.C1CmdOutline.ToolTipText = resources.GetString("C1CmdOutline.ToolTipText")
        '
        'C1CommandLink39
        '
        Me.C1CommandLink39.Command = Me.C1CmdShowGrid
        Me.C1CommandLink39.Delimiter = True
        Me.C1CommandLink39.Text = resources.GetString("C1CommandLink39.Text")
        '
        'C1CmdShowGrid
        '
        Me.C1CmdShowGrid.Category = resources.GetString("C1CmdShowGrid.Category")
        Me.C1CmdShowGrid.CheckAutoToggle = True
        Me.C1CmdShowGrid.Name = "C1CmdShowGrid"
        Me.C1CmdShowGrid.Shortcut = CType(resources.GetObject("C1CmdShowGrid.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdShowGrid.Text = resources.GetString("C1CmdShowGrid.Text")
        Me.C1CmdShowGrid.ToolTipText = resources.GetString("C1CmdShowGrid.ToolTipText")
        '
        'C1CommandLink40
        '
        Me.C1CommandLink40.Command = Me.C1CmdActivateGrid
        Me.C1CommandLink40.Text = resources.GetString("C1CommandLink40.Text")
        '
        'C1CmdActivateGrid
        '
        Me.C1CmdActivateGrid.Category = resources.GetString("C1CmdActivateGrid.Category")
        Me.C1CmdActivateGrid.CheckAutoToggle = True
        Me.C1CmdActivateGrid.Name = "C1CmdActivateGrid"
        Me.C1CmdActivateGrid.Shortcut = CType(resources.GetObject("C1CmdActivateGrid.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdActivateGrid.Text = resources.GetString("C1CmdActivateGrid.Text")
        Me.C1CmdActivateGrid.ToolTipText = resources.GetString("C1CmdActivateGrid.ToolTipText")
        '
        'C1CommandLink168
        '
        Me.C1CommandLink168.Command = Me.C1CmdViewRegen
        Me.C1CommandLink168.Delimiter = True
        Me.C1CommandLink168.Text = resources.GetString("C1CommandLink168.Text")
        '
        'C1CmdViewRegen
        '
        Me.C1CmdViewRegen.Category = resources.GetString("C1CmdViewRegen.Category")
        Me.C1CmdViewRegen.ImageIndex = 10
        Me.C1CmdViewRegen.Name = "C1CmdViewRegen"
        Me.C1CmdViewRegen.Shortcut = CType(resources.GetObject("C1CmdViewRegen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdViewRegen.Text = resources.GetString("C1CmdViewRegen.Text")
        Me.C1CmdViewRegen.ToolTipText = resources.GetString("C1CmdViewRegen.ToolTipText")
        '
        'C1CommandLink25
        '
        Me.C1CommandLink25.Command = Me.C1CmdRefreshObjects
        '
        'C1CmdRefreshObjects
        '
        Me.C1CmdRefreshObjects.Category = resources.GetString("C1CmdRefreshObjects.Category")
        Me.C1CmdRefreshObjects.ImageIndex = 10
        Me.C1CmdRefreshObjects.Name = "C1CmdRefreshObjects"
        Me.C1CmdRefreshObjects.Shortcut = CType(resources.GetObject("C1CmdRefreshObjects.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRefreshObjects.Text = resources.GetString("C1CmdRefreshObjects.Text")
        Me.C1CmdRefreshObjects.ToolTipText = resources.GetString("C1CmdRefreshObjects.ToolTipText")
        '
        'C1CommandLink41
        '
        Me.C1CommandLink41.Command = Me.C1CmdRefresh
        Me.C1CommandLink41.Text = resources.GetString("C1CommandLink41.Text")
        '
        'C1CmdRefresh
        '
        Me.C1CmdRefresh.Category = resources.GetString("C1CmdRefresh.Category")
        Me.C1CmdRefresh.Name = "C1CmdRefresh"
        Me.C1CmdRefresh.Shortcut = CType(resources.GetObject("C1CmdRefresh.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdRefresh.Text = resources.GetString("C1CmdRefresh.Text")
        Me.C1CmdRefresh.ToolTipText = resources.GetString("C1CmdRefresh.ToolTipText")
        '
        'C1MnuInsert
        '
        Me.C1MnuInsert.Category = resources.GetString("C1MnuInsert.Category")
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink43)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink42)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink8)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink46)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink152)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink44)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink45)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink76)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink50)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink48)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink49)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink157)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink158)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink47)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLinkEstat1)
        Me.C1MnuInsert.CommandLinks.Add(Me.C1CommandLink156)
        Me.C1MnuInsert.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuInsert.Name = "C1MnuInsert"
        Me.C1MnuInsert.Shortcut = CType(resources.GetObject("C1MnuInsert.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuInsert.Text = resources.GetString("C1MnuInsert.Text")
        Me.C1MnuInsert.ToolTipText = resources.GetString("C1MnuInsert.ToolTipText")
        '
        'C1CommandLink43
        '
        Me.C1CommandLink43.Command = Me.C1CmdText
        Me.C1CommandLink43.Text = resources.GetString("C1CommandLink43.Text")
        '
        'C1CmdText
        '
        Me.C1CmdText.Category = resources.GetString("C1CmdText.Category")
        Me.C1CmdText.ImageIndex = 15
        Me.C1CmdText.Name = "C1CmdText"
        Me.C1CmdText.Shortcut = CType(resources.GetObject("C1CmdText.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdText.Text = resources.GetString("C1CmdText.Text")
        Me.C1CmdText.ToolTipText = resources.GetString("C1CmdText.ToolTipText")
        '
        'C1CommandLink42
        '
        Me.C1CommandLink42.Command = Me.C1CmdImage
        Me.C1CommandLink42.Text = resources.GetString("C1CommandLink42.Text")
        '
        'C1CmdImage
        '
        Me.C1CmdImage.Category = resources.GetString("C1CmdImage.Category")
        Me.C1CmdImage.ImageIndex = 14
        Me.C1CmdImage.Name = "C1CmdImage"
        Me.C1CmdImage.Shortcut = CType(resources.GetObject("C1CmdImage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdImage.Text = resources.GetString("C1CmdImage.Text")
        Me.C1CmdImage.ToolTipText = resources.GetString("C1CmdImage.ToolTipText")
        '
        'C1CommandLink8
        '
        Me.C1CommandLink8.Command = Me.C1CmdButton
        Me.C1CommandLink8.Text = resources.GetString("C1CommandLink8.Text")
        '
        'C1CmdButton
        '
        Me.C1CmdButton.Category = resources.GetString("C1CmdButton.Category")
        Me.C1CmdButton.ImageIndex = 13
        Me.C1CmdButton.Name = "C1CmdButton"
        Me.C1CmdButton.Shortcut = CType(resources.GetObject("C1CmdButton.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdButton.Text = resources.GetString("C1CmdButton.Text")
        Me.C1CmdButton.ToolTipText = resources.GetString("C1CmdButton.ToolTipText")
        '
        'C1CommandLink46
        '
        Me.C1CommandLink46.Command = Me.C1CmdFlash
        Me.C1CommandLink46.Text = resources.GetString("C1CommandLink46.Text")
        '
        'C1CmdFlash
        '
        Me.C1CmdFlash.Category = resources.GetString("C1CmdFlash.Category")
        Me.C1CmdFlash.ImageIndex = 24
        Me.C1CmdFlash.Name = "C1CmdFlash"
        Me.C1CmdFlash.Shortcut = CType(resources.GetObject("C1CmdFlash.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFlash.Text = resources.GetString("C1CmdFlash.Text")
        Me.C1CmdFlash.ToolTipText = resources.GetString("C1CmdFlash.ToolTipText")
        '
        'C1CommandLink152
        '
        Me.C1CommandLink152.Command = Me.C1CmdMenu
        Me.C1CommandLink152.Text = resources.GetString("C1CommandLink152.Text")
        '
        'C1CmdMenu
        '
        Me.C1CmdMenu.Category = resources.GetString("C1CmdMenu.Category")
        Me.C1CmdMenu.ImageIndex = 27
        Me.C1CmdMenu.Name = "C1CmdMenu"
        Me.C1CmdMenu.Shortcut = CType(resources.GetObject("C1CmdMenu.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdMenu.Text = resources.GetString("C1CmdMenu.Text")
        Me.C1CmdMenu.ToolTipText = resources.GetString("C1CmdMenu.ToolTipText")
        '
        'C1CommandLink44
        '
        Me.C1CommandLink44.Command = Me.C1CmdAnim
        Me.C1CommandLink44.Text = resources.GetString("C1CommandLink44.Text")
        '
        'C1CmdAnim
        '
        Me.C1CmdAnim.Category = resources.GetString("C1CmdAnim.Category")
        Me.C1CmdAnim.ImageIndex = 16
        Me.C1CmdAnim.Name = "C1CmdAnim"
        Me.C1CmdAnim.Shortcut = CType(resources.GetObject("C1CmdAnim.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAnim.Text = resources.GetString("C1CmdAnim.Text")
        Me.C1CmdAnim.ToolTipText = resources.GetString("C1CmdAnim.ToolTipText")
        '
        'C1CommandLink45
        '
        Me.C1CommandLink45.Command = Me.C1CmdSound
        Me.C1CommandLink45.Text = resources.GetString("C1CommandLink45.Text")
        '
        'C1CmdSound
        '
        Me.C1CmdSound.Category = resources.GetString("C1CmdSound.Category")
        Me.C1CmdSound.ImageIndex = 17
        Me.C1CmdSound.Name = "C1CmdSound"
        Me.C1CmdSound.Shortcut = CType(resources.GetObject("C1CmdSound.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdSound.Text = resources.GetString("C1CmdSound.Text")
        Me.C1CmdSound.ToolTipText = resources.GetString("C1CmdSound.ToolTipText")
        '
        'C1CommandLink76
        '
        Me.C1CommandLink76.Command = Me.C1CmdStatus
        Me.C1CommandLink76.Text = resources.GetString("C1CommandLink76.Text")
        '
        'C1CmdStatus
        '
        Me.C1CmdStatus.Category = resources.GetString("C1CmdStatus.Category")
        Me.C1CmdStatus.ImageIndex = 33
        Me.C1CmdStatus.Name = "C1CmdStatus"
        Me.C1CmdStatus.Shortcut = CType(resources.GetObject("C1CmdStatus.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdStatus.Text = resources.GetString("C1CmdStatus.Text")
        Me.C1CmdStatus.ToolTipText = resources.GetString("C1CmdStatus.ToolTipText")
        '
        'C1CommandLink50
        '
        Me.C1CommandLink50.Command = Me.C1CmdPassword
        Me.C1CommandLink50.Delimiter = True
        Me.C1CommandLink50.Text = resources.GetString("C1CommandLink50.Text")
        '
        'C1CmdPassword
        '
        Me.C1CmdPassword.Category = resources.GetString("C1CmdPassword.Category")
        Me.C1CmdPassword.ImageIndex = 26
        Me.C1CmdPassword.Name = "C1CmdPassword"
        Me.C1CmdPassword.Shortcut = CType(resources.GetObject("C1CmdPassword.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdPassword.Text = resources.GetString("C1CmdPassword.Text")
        Me.C1CmdPassword.ToolTipText = resources.GetString("C1CmdPassword.ToolTipText")
        '
        'C1CommandLink48
        '
        Me.C1CommandLink48.Command = Me.C1CmdForm
        Me.C1CommandLink48.Text = resources.GetString("C1CommandLink48.Text")
        '
        'C1CmdForm
        '
        Me.C1CmdForm.Category = resources.GetString("C1CmdForm.Category")
        Me.C1CmdForm.ImageIndex = 21
        Me.C1CmdForm.Name = "C1CmdForm"
        Me.C1CmdForm.Shortcut = CType(resources.GetObject("C1CmdForm.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdForm.Text = resources.GetString("C1CmdForm.Text")
        Me.C1CmdForm.ToolTipText = resources.GetString("C1CmdForm.ToolTipText")
        '
        'C1CommandLink49
        '
        Me.C1CommandLink49.Command = Me.C1CmdFormField
        Me.C1CommandLink49.Text = resources.GetString("C1CommandLink49.Text")
        '
        'C1CmdFormField
        '
        Me.C1CmdFormField.Category = resources.GetString("C1CmdFormField.Category")
        Me.C1CmdFormField.ImageIndex = 22
        Me.C1CmdFormField.Name = "C1CmdFormField"
        Me.C1CmdFormField.Shortcut = CType(resources.GetObject("C1CmdFormField.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFormField.Text = resources.GetString("C1CmdFormField.Text")
        Me.C1CmdFormField.ToolTipText = resources.GetString("C1CmdFormField.ToolTipText")
        '
        'C1CommandLink157
        '
        Me.C1CommandLink157.Command = Me.C1CmdMetaPage
        Me.C1CommandLink157.Delimiter = True
        Me.C1CommandLink157.Text = resources.GetString("C1CommandLink157.Text")
        '
        'C1CmdMetaPage
        '
        Me.C1CmdMetaPage.Category = resources.GetString("C1CmdMetaPage.Category")
        Me.C1CmdMetaPage.ImageIndex = 29
        Me.C1CmdMetaPage.Name = "C1CmdMetaPage"
        Me.C1CmdMetaPage.Shortcut = CType(resources.GetObject("C1CmdMetaPage.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdMetaPage.Text = resources.GetString("C1CmdMetaPage.Text")
        Me.C1CmdMetaPage.ToolTipText = resources.GetString("C1CmdMetaPage.ToolTipText")
        '
        'C1CommandLink158
        '
        Me.C1CommandLink158.Command = Me.C1CmdMetaProj
        Me.C1CommandLink158.Text = resources.GetString("C1CommandLink158.Text")
        '
        'C1CmdMetaProj
        '
        Me.C1CmdMetaProj.Category = resources.GetString("C1CmdMetaProj.Category")
        Me.C1CmdMetaProj.ImageIndex = 29
        Me.C1CmdMetaProj.Name = "C1CmdMetaProj"
        Me.C1CmdMetaProj.Shortcut = CType(resources.GetObject("C1CmdMetaProj.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdMetaProj.Text = resources.GetString("C1CmdMetaProj.Text")
        Me.C1CmdMetaProj.ToolTipText = resources.GetString("C1CmdMetaProj.ToolTipText")
        '
        'C1CommandLink47
        '
        Me.C1CommandLink47.Command = Me.C1CmdCounter
        Me.C1CommandLink47.Text = resources.GetString("C1CommandLink47.Text")
        '
        'C1CmdCounter
        '
        Me.C1CmdCounter.Category = resources.GetString("C1CmdCounter.Category")
        Me.C1CmdCounter.ImageIndex = 20
        Me.C1CmdCounter.Name = "C1CmdCounter"
        Me.C1CmdCounter.Shortcut = CType(resources.GetObject("C1CmdCounter.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCounter.Text = resources.GetString("C1CmdCounter.Text")
        Me.C1CmdCounter.ToolTipText = resources.GetString("C1CmdCounter.ToolTipText")
        '
        'C1CommandLinkEstat1
        '
        Me.C1CommandLinkEstat1.Command = Me.C1CmdEstat
        Me.C1CommandLinkEstat1.Text = resources.GetString("C1CommandLinkEstat1.Text")
        '
        'C1CmdEstat
        '
        Me.C1CmdEstat.Category = resources.GetString("C1CmdEstat.Category")
        Me.C1CmdEstat.ImageIndex = 25
        Me.C1CmdEstat.Name = "C1CmdEstat"
        Me.C1CmdEstat.Shortcut = CType(resources.GetObject("C1CmdEstat.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEstat.Text = resources.GetString("C1CmdEstat.Text")
        Me.C1CmdEstat.ToolTipText = resources.GetString("C1CmdEstat.ToolTipText")
        '
        'C1CommandLink156
        '
        Me.C1CommandLink156.Command = Me.C1CmdGroup
        Me.C1CommandLink156.Delimiter = True
        Me.C1CommandLink156.Text = resources.GetString("C1CommandLink156.Text")
        '
        'C1CmdGroup
        '
        Me.C1CmdGroup.Category = resources.GetString("C1CmdGroup.Category")
        Me.C1CmdGroup.ImageIndex = 30
        Me.C1CmdGroup.Name = "C1CmdGroup"
        Me.C1CmdGroup.Shortcut = CType(resources.GetObject("C1CmdGroup.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdGroup.Text = resources.GetString("C1CmdGroup.Text")
        Me.C1CmdGroup.ToolTipText = resources.GetString("C1CmdGroup.ToolTipText")
        '
        'C1MnuFormat
        '
        Me.C1MnuFormat.Category = resources.GetString("C1MnuFormat.Category")
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink10)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink52)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink53)
        Me.C1MnuFormat.CommandLinks.Add(Me.C1CommandLink58)
        Me.C1MnuFormat.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuFormat.Name = "C1MnuFormat"
        Me.C1MnuFormat.Shortcut = CType(resources.GetObject("C1MnuFormat.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuFormat.Text = resources.GetString("C1MnuFormat.Text")
        Me.C1MnuFormat.ToolTipText = resources.GetString("C1MnuFormat.ToolTipText")
        '
        'C1CommandLink10
        '
        Me.C1CommandLink10.Command = Me.C1CmdToFront
        Me.C1CommandLink10.Text = resources.GetString("C1CommandLink10.Text")
        '
        'C1CmdToFront
        '
        Me.C1CmdToFront.Category = resources.GetString("C1CmdToFront.Category")
        Me.C1CmdToFront.Name = "C1CmdToFront"
        Me.C1CmdToFront.Shortcut = CType(resources.GetObject("C1CmdToFront.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdToFront.Text = resources.GetString("C1CmdToFront.Text")
        Me.C1CmdToFront.ToolTipText = resources.GetString("C1CmdToFront.ToolTipText")
        '
        'C1CommandLink52
        '
        Me.C1CommandLink52.Command = Me.C1CmdToBack
        Me.C1CommandLink52.Text = resources.GetString("C1CommandLink52.Text")
        '
        'C1CmdToBack
        '
        Me.C1CmdToBack.Category = resources.GetString("C1CmdToBack.Category")
        Me.C1CmdToBack.Name = "C1CmdToBack"
        Me.C1CmdToBack.Shortcut = CType(resources.GetObject("C1CmdToBack.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdToBack.Text = resources.GetString("C1CmdToBack.Text")
        Me.C1CmdToBack.ToolTipText = resources.GetString("C1CmdToBack.ToolTipText")
        '
        'C1CommandLink53
        '
        Me.C1CommandLink53.Command = Me.C1SubAlign
        Me.C1CommandLink53.Delimiter = True
        Me.C1CommandLink53.Text = resources.GetString("C1CommandLink53.Text")
        '
        'C1SubAlign
        '
        Me.C1SubAlign.Category = resources.GetString("C1SubAlign.Category")
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink54)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink55)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink56)
        Me.C1SubAlign.CommandLinks.Add(Me.C1CommandLink57)
        Me.C1SubAlign.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubAlign.Name = "C1SubAlign"
        Me.C1SubAlign.Shortcut = CType(resources.GetObject("C1SubAlign.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubAlign.Text = resources.GetString("C1SubAlign.Text")
        Me.C1SubAlign.ToolTipText = resources.GetString("C1SubAlign.ToolTipText")
        '
        'C1CommandLink54
        '
        Me.C1CommandLink54.Command = Me.C1CmdAlignTop
        Me.C1CommandLink54.Text = resources.GetString("C1CommandLink54.Text")
        '
        'C1CmdAlignTop
        '
        Me.C1CmdAlignTop.Category = resources.GetString("C1CmdAlignTop.Category")
        Me.C1CmdAlignTop.Name = "C1CmdAlignTop"
        Me.C1CmdAlignTop.Shortcut = CType(resources.GetObject("C1CmdAlignTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignTop.Text = resources.GetString("C1CmdAlignTop.Text")
        Me.C1CmdAlignTop.ToolTipText = resources.GetString("C1CmdAlignTop.ToolTipText")
        '
        'C1CommandLink55
        '
        Me.C1CommandLink55.Command = Me.C1CmdAlignBottom
        Me.C1CommandLink55.Text = resources.GetString("C1CommandLink55.Text")
        '
        'C1CmdAlignBottom
        '
        Me.C1CmdAlignBottom.Category = resources.GetString("C1CmdAlignBottom.Category")
        Me.C1CmdAlignBottom.Name = "C1CmdAlignBottom"
        Me.C1CmdAlignBottom.Shortcut = CType(resources.GetObject("C1CmdAlignBottom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignBottom.Text = resources.GetString("C1CmdAlignBottom.Text")
        Me.C1CmdAlignBottom.ToolTipText = resources.GetString("C1CmdAlignBottom.ToolTipText")
        '
        'C1CommandLink56
        '
        Me.C1CommandLink56.Command = Me.C1CmdAlignLeft
        Me.C1CommandLink56.Text = resources.GetString("C1CommandLink56.Text")
        '
        'C1CmdAlignLeft
        '
        Me.C1CmdAlignLeft.Category = resources.GetString("C1CmdAlignLeft.Category")
        Me.C1CmdAlignLeft.Name = "C1CmdAlignLeft"
        Me.C1CmdAlignLeft.Shortcut = CType(resources.GetObject("C1CmdAlignLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignLeft.Text = resources.GetString("C1CmdAlignLeft.Text")
        Me.C1CmdAlignLeft.ToolTipText = resources.GetString("C1CmdAlignLeft.ToolTipText")
        '
        'C1CommandLink57
        '
        Me.C1CommandLink57.Command = Me.C1CmdAlignRight
        Me.C1CommandLink57.Text = resources.GetString("C1CommandLink57.Text")
        '
        'C1CmdAlignRight
        '
        Me.C1CmdAlignRight.Category = resources.GetString("C1CmdAlignRight.Category")
        Me.C1CmdAlignRight.Name = "C1CmdAlignRight"
        Me.C1CmdAlignRight.Shortcut = CType(resources.GetObject("C1CmdAlignRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAlignRight.Text = resources.GetString("C1CmdAlignRight.Text")
        Me.C1CmdAlignRight.ToolTipText = resources.GetString("C1CmdAlignRight.ToolTipText")
        '
        'C1CommandLink58
        '
        Me.C1CommandLink58.Command = Me.C1SubEnlarge
        Me.C1CommandLink58.Text = resources.GetString("C1CommandLink58.Text")
        '
        'C1SubEnlarge
        '
        Me.C1SubEnlarge.Category = resources.GetString("C1SubEnlarge.Category")
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink59)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink60)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink61)
        Me.C1SubEnlarge.CommandLinks.Add(Me.C1CommandLink62)
        Me.C1SubEnlarge.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubEnlarge.Name = "C1SubEnlarge"
        Me.C1SubEnlarge.Shortcut = CType(resources.GetObject("C1SubEnlarge.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubEnlarge.Text = resources.GetString("C1SubEnlarge.Text")
        Me.C1SubEnlarge.ToolTipText = resources.GetString("C1SubEnlarge.ToolTipText")
        '
        'C1CommandLink59
        '
        Me.C1CommandLink59.Command = Me.C1CmdEnlargeTop
        Me.C1CommandLink59.Text = resources.GetString("C1CommandLink59.Text")
        '
        'C1CmdEnlargeTop
        '
        Me.C1CmdEnlargeTop.Category = resources.GetString("C1CmdEnlargeTop.Category")
        Me.C1CmdEnlargeTop.Name = "C1CmdEnlargeTop"
        Me.C1CmdEnlargeTop.Shortcut = CType(resources.GetObject("C1CmdEnlargeTop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeTop.Text = resources.GetString("C1CmdEnlargeTop.Text")
        Me.C1CmdEnlargeTop.ToolTipText = resources.GetString("C1CmdEnlargeTop.ToolTipText")
        '
        'C1CommandLink60
        '
        Me.C1CommandLink60.Command = Me.C1CmdEnlargeBottom
        Me.C1CommandLink60.Text = resources.GetString("C1CommandLink60.Text")
        '
        'C1CmdEnlargeBottom
        '
        Me.C1CmdEnlargeBottom.Category = resources.GetString("C1CmdEnlargeBottom.Category")
        Me.C1CmdEnlargeBottom.Name = "C1CmdEnlargeBottom"
        Me.C1CmdEnlargeBottom.Shortcut = CType(resources.GetObject("C1CmdEnlargeBottom.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeBottom.Text = resources.GetString("C1CmdEnlargeBottom.Text")
        Me.C1CmdEnlargeBottom.ToolTipText = resources.GetString("C1CmdEnlargeBottom.ToolTipText")
        '
        'C1CommandLink61
        '
        Me.C1CommandLink61.Command = Me.C1CmdEnlargeLeft
        Me.C1CommandLink61.Text = resources.GetString("C1CommandLink61.Text")
        '
        'C1CmdEnlargeLeft
        '
        Me.C1CmdEnlargeLeft.Category = resources.GetString("C1CmdEnlargeLeft.Category")
        Me.C1CmdEnlargeLeft.Name = "C1CmdEnlargeLeft"
        Me.C1CmdEnlargeLeft.Shortcut = CType(resources.GetObject("C1CmdEnlargeLeft.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeLeft.Text = resources.GetString("C1CmdEnlargeLeft.Text")
        Me.C1CmdEnlargeLeft.ToolTipText = resources.GetString("C1CmdEnlargeLeft.ToolTipText")
        '
        'C1CommandLink62
        '
        Me.C1CommandLink62.Command = Me.C1CmdEnlargeRight
        Me.C1CommandLink62.Text = resources.GetString("C1CommandLink62.Text")
        '
        'C1CmdEnlargeRight
        '
        Me.C1CmdEnlargeRight.Category = resources.GetString("C1CmdEnlargeRight.Category")
        Me.C1CmdEnlargeRight.Name = "C1CmdEnlargeRight"
        Me.C1CmdEnlargeRight.Shortcut = CType(resources.GetObject("C1CmdEnlargeRight.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdEnlargeRight.Text = resources.GetString("C1CmdEnlargeRight.Text")
        Me.C1CmdEnlargeRight.ToolTipText = resources.GetString("C1CmdEnlargeRight.ToolTipText")
        '
        'C1MnuWindow
        '
        Me.C1MnuWindow.Category = resources.GetString("C1MnuWindow.Category")
        Me.C1MnuWindow.CommandLinks.Add(Me.C1CommandLink63)
        Me.C1MnuWindow.CommandLinks.Add(Me.C1CommandLink68)
        Me.C1MnuWindow.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1MnuWindow.Name = "C1MnuWindow"
        Me.C1MnuWindow.Shortcut = CType(resources.GetObject("C1MnuWindow.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuWindow.Text = resources.GetString("C1MnuWindow.Text")
        Me.C1MnuWindow.ToolTipText = resources.GetString("C1MnuWindow.ToolTipText")
        '
        'C1CommandLink63
        '
        Me.C1CommandLink63.Command = Me.C1SubArrange
        Me.C1CommandLink63.Text = resources.GetString("C1CommandLink63.Text")
        '
        'C1SubArrange
        '
        Me.C1SubArrange.Category = resources.GetString("C1SubArrange.Category")
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink64)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink65)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink66)
        Me.C1SubArrange.CommandLinks.Add(Me.C1CommandLink67)
        Me.C1SubArrange.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1SubArrange.Name = "C1SubArrange"
        Me.C1SubArrange.Shortcut = CType(resources.GetObject("C1SubArrange.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubArrange.Text = resources.GetString("C1SubArrange.Text")
        Me.C1SubArrange.ToolTipText = resources.GetString("C1SubArrange.ToolTipText")
        '
        'C1CommandLink64
        '
        Me.C1CommandLink64.Command = Me.C1CmdTileHorz
        Me.C1CommandLink64.Text = resources.GetString("C1CommandLink64.Text")
        '
        'C1CmdTileHorz
        '
        Me.C1CmdTileHorz.Category = resources.GetString("C1CmdTileHorz.Category")
        Me.C1CmdTileHorz.Name = "C1CmdTileHorz"
        Me.C1CmdTileHorz.Shortcut = CType(resources.GetObject("C1CmdTileHorz.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdTileHorz.Text = resources.GetString("C1CmdTileHorz.Text")
        Me.C1CmdTileHorz.ToolTipText = resources.GetString("C1CmdTileHorz.ToolTipText")
        '
        'C1CommandLink65
        '
        Me.C1CommandLink65.Command = Me.C1CmdTileVert
        Me.C1CommandLink65.Text = resources.GetString("C1CommandLink65.Text")
        '
        'C1CmdTileVert
        '
        Me.C1CmdTileVert.Category = resources.GetString("C1CmdTileVert.Category")
        Me.C1CmdTileVert.Name = "C1CmdTileVert"
        Me.C1CmdTileVert.Shortcut = CType(resources.GetObject("C1CmdTileVert.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdTileVert.Text = resources.GetString("C1CmdTileVert.Text")
        Me.C1CmdTileVert.ToolTipText = resources.GetString("C1CmdTileVert.ToolTipText")
        '
        'C1CommandLink66
        '
        Me.C1CommandLink66.Command = Me.C1CmdCascade
        Me.C1CommandLink66.Text = resources.GetString("C1CommandLink66.Text")
        '
        'C1CmdCascade
        '
        Me.C1CmdCascade.Category = resources.GetString("C1CmdCascade.Category")
        Me.C1CmdCascade.Name = "C1CmdCascade"
        Me.C1CmdCascade.Shortcut = CType(resources.GetObject("C1CmdCascade.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdCascade.Text = resources.GetString("C1CmdCascade.Text")
        Me.C1CmdCascade.ToolTipText = resources.GetString("C1CmdCascade.ToolTipText")
        '
        'C1CommandLink67
        '
        Me.C1CommandLink67.Command = Me.C1CmdIcons
        Me.C1CommandLink67.Text = resources.GetString("C1CommandLink67.Text")
        '
        'C1CmdIcons
        '
        Me.C1CmdIcons.Category = resources.GetString("C1CmdIcons.Category")
        Me.C1CmdIcons.Name = "C1CmdIcons"
        Me.C1CmdIcons.Shortcut = CType(resources.GetObject("C1CmdIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdIcons.Text = resources.GetString("C1CmdIcons.Text")
        Me.C1CmdIcons.ToolTipText = resources.GetString("C1CmdIcons.ToolTipText")
        '
        'C1CommandLink68
        '
        Me.C1CommandLink68.Command = Me.C1SubMdi
        Me.C1CommandLink68.Delimiter = True
        Me.C1CommandLink68.Text = resources.GetString("C1CommandLink68.Text")
        '
        'C1SubMdi
        '
        Me.C1SubMdi.Category = resources.GetString("C1SubMdi.Category")
        Me.C1SubMdi.Name = "C1SubMdi"
        Me.C1SubMdi.Shortcut = CType(resources.GetObject("C1SubMdi.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1SubMdi.ToolTipText = resources.GetString("C1SubMdi.ToolTipText")
        '
        'C1CmdHelp
        '
        Me.C1CmdHelp.Category = resources.GetString("C1CmdHelp.Category")
        Me.C1CmdHelp.ImageIndex = 18
        Me.C1CmdHelp.Name = "C1CmdHelp"
        Me.C1CmdHelp.Shortcut = CType(resources.GetObject("C1CmdHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHelp.Text = resources.GetString("C1CmdHelp.Text")
        Me.C1CmdHelp.ToolTipText = resources.GetString("C1CmdHelp.ToolTipText")
        '
        'C1CmdDidact
        '
        Me.C1CmdDidact.Category = resources.GetString("C1CmdDidact.Category")
        Me.C1CmdDidact.Name = "C1CmdDidact"
        Me.C1CmdDidact.Shortcut = CType(resources.GetObject("C1CmdDidact.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdDidact.Text = resources.GetString("C1CmdDidact.Text")
        Me.C1CmdDidact.ToolTipText = resources.GetString("C1CmdDidact.ToolTipText")
        '
        'C1CmdFAQ
        '
        Me.C1CmdFAQ.Category = resources.GetString("C1CmdFAQ.Category")
        Me.C1CmdFAQ.Name = "C1CmdFAQ"
        Me.C1CmdFAQ.Shortcut = CType(resources.GetObject("C1CmdFAQ.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdFAQ.Text = resources.GetString("C1CmdFAQ.Text")
        Me.C1CmdFAQ.ToolTipText = resources.GetString("C1CmdFAQ.ToolTipText")
        '
        'C1CmdHowTemplates
        '
        Me.C1CmdHowTemplates.Category = resources.GetString("C1CmdHowTemplates.Category")
        Me.C1CmdHowTemplates.Name = "C1CmdHowTemplates"
        Me.C1CmdHowTemplates.Shortcut = CType(resources.GetObject("C1CmdHowTemplates.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowTemplates.Text = resources.GetString("C1CmdHowTemplates.Text")
        Me.C1CmdHowTemplates.ToolTipText = resources.GetString("C1CmdHowTemplates.ToolTipText")
        '
        'C1CmdHowForm
        '
        Me.C1CmdHowForm.Category = resources.GetString("C1CmdHowForm.Category")
        Me.C1CmdHowForm.Name = "C1CmdHowForm"
        Me.C1CmdHowForm.Shortcut = CType(resources.GetObject("C1CmdHowForm.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowForm.Text = resources.GetString("C1CmdHowForm.Text")
        Me.C1CmdHowForm.ToolTipText = resources.GetString("C1CmdHowForm.ToolTipText")
        '
        'C1CmdHowHTML
        '
        Me.C1CmdHowHTML.Category = resources.GetString("C1CmdHowHTML.Category")
        Me.C1CmdHowHTML.Name = "C1CmdHowHTML"
        Me.C1CmdHowHTML.Shortcut = CType(resources.GetObject("C1CmdHowHTML.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowHTML.Text = resources.GetString("C1CmdHowHTML.Text")
        Me.C1CmdHowHTML.ToolTipText = resources.GetString("C1CmdHowHTML.ToolTipText")
        '
        'C1CmdUpdate
        '
        Me.C1CmdUpdate.Category = resources.GetString("C1CmdUpdate.Category")
        Me.C1CmdUpdate.Name = "C1CmdUpdate"
        Me.C1CmdUpdate.Shortcut = CType(resources.GetObject("C1CmdUpdate.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdUpdate.Text = resources.GetString("C1CmdUpdate.Text")
        Me.C1CmdUpdate.ToolTipText = resources.GetString("C1CmdUpdate.ToolTipText")
        '
        'C1CmdHowUploadSite
        '
        Me.C1CmdHowUploadSite.Category = resources.GetString("C1CmdHowUploadSite.Category")
        Me.C1CmdHowUploadSite.Name = "C1CmdHowUploadSite"
        Me.C1CmdHowUploadSite.Shortcut = CType(resources.GetObject("C1CmdHowUploadSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowUploadSite.Text = resources.GetString("C1CmdHowUploadSite.Text")
        Me.C1CmdHowUploadSite.ToolTipText = resources.GetString("C1CmdHowUploadSite.ToolTipText")
        '
        'C1CmdHowHostSite
        '
        Me.C1CmdHowHostSite.Category = resources.GetString("C1CmdHowHostSite.Category")
        Me.C1CmdHowHostSite.Name = "C1CmdHowHostSite"
        Me.C1CmdHowHostSite.Shortcut = CType(resources.GetObject("C1CmdHowHostSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowHostSite.Text = resources.GetString("C1CmdHowHostSite.Text")
        Me.C1CmdHowHostSite.ToolTipText = resources.GetString("C1CmdHowHostSite.ToolTipText")
        '
        'C1CmdHowStats
        '
        Me.C1CmdHowStats.Category = resources.GetString("C1CmdHowStats.Category")
        Me.C1CmdHowStats.Name = "C1CmdHowStats"
        Me.C1CmdHowStats.Shortcut = CType(resources.GetObject("C1CmdHowStats.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdHowStats.Text = resources.GetString("C1CmdHowStats.Text")
        Me.C1CmdHowStats.ToolTipText = resources.GetString("C1CmdHowStats.ToolTipText")
        '
        'C1CmdWC3Online
        '
        Me.C1CmdWC3Online.Category = resources.GetString("C1CmdWC3Online.Category")
        Me.C1CmdWC3Online.Name = "C1CmdWC3Online"
        Me.C1CmdWC3Online.Shortcut = CType(resources.GetObject("C1CmdWC3Online.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdWC3Online.Text = resources.GetString("C1CmdWC3Online.Text")
        Me.C1CmdWC3Online.ToolTipText = resources.GetString("C1CmdWC3Online.ToolTipText")
        '
        'C1CmdAbout
        '
        Me.C1CmdAbout.Category = resources.GetString("C1CmdAbout.Category")
        Me.C1CmdAbout.Name = "C1CmdAbout"
        Me.C1CmdAbout.Shortcut = CType(resources.GetObject("C1CmdAbout.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdAbout.Text = resources.GetString("C1CmdAbout.Text")
        Me.C1CmdAbout.ToolTipText = resources.GetString("C1CmdAbout.ToolTipText")
        '
        'C1MnuHelp
        '
        Me.C1MnuHelp.Category = resources.GetString("C1MnuHelp.Category")
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink14)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink79)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink70)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink71)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink72)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink73)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink74)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink75)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink51)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink69)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink77)
        Me.C1MnuHelp.CommandLinks.Add(Me.C1CommandLink78)
        Me.C1MnuHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1MnuHelp.Name = "C1MnuHelp"
        Me.C1MnuHelp.Shortcut = CType(resources.GetObject("C1MnuHelp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1MnuHelp.Text = resources.GetString("C1MnuHelp.Text")
        Me.C1MnuHelp.ToolTipText = resources.GetString("C1MnuHelp.ToolTipText")
        '
        'C1CommandLink14
        '
        Me.C1CommandLink14.Command = Me.C1CmdHelp
        Me.C1CommandLink14.Text = resources.GetString("C1CommandLink14.Text")
        '
        'C1CommandLink79
        '
        Me.C1CommandLink79.Command = Me.C1CmdDidact
        Me.C1CommandLink79.Delimiter = True
        Me.C1CommandLink79.Text = resources.GetString("C1CommandLink79.Text")
        '
        'C1CommandLink70
        '
        Me.C1CommandLink70.Command = Me.C1CmdFAQ
        Me.C1CommandLink70.Text = resources.GetString("C1CommandLink70.Text")
        '
        'C1CommandLink71
        '
        Me.C1CommandLink71.Command = Me.C1CmdHowForm
        Me.C1CommandLink71.Text = resources.GetString("C1CommandLink71.Text")
        '
        'C1CommandLink72
        '
        Me.C1CommandLink72.Command = Me.C1CmdHowHTML
        Me.C1CommandLink72.Text = resources.GetString("C1CommandLink72.Text")
        '
        'C1CommandLink73
        '
        Me.C1CommandLink73.Command = Me.C1CmdUpdate
        Me.C1CommandLink73.Delimiter = True
        Me.C1CommandLink73.Text = resources.GetString("C1CommandLink73.Text")
        '
        'C1CommandLink74
        '
        Me.C1CommandLink74.Command = Me.C1CmdHowUploadSite
        Me.C1CommandLink74.Text = resources.GetString("C1CommandLink74.Text")
        '
        'C1CommandLink75
        '
        Me.C1CommandLink75.Command = Me.C1CmdHowHostSite
        Me.C1CommandLink75.Text = resources.GetString("C1CommandLink75.Text")
        '
        'C1CommandLink51
        '
        Me.C1CommandLink51.Command = Me.C1CmdHowStats
        Me.C1CommandLink51.Text = resources.GetString("C1CommandLink51.Text")
        '
        'C1CommandLink69
        '
        Me.C1CommandLink69.Command = Me.C1CmdUpgrade
        Me.C1CommandLink69.Text = resources.GetString("C1CommandLink69.Text")
        '
        'C1CmdUpgrade
        '
        Me.C1CmdUpgrade.Category = resources.GetString("C1CmdUpgrade.Category")
        Me.C1CmdUpgrade.Name = "C1CmdUpgrade"
        Me.C1CmdUpgrade.Shortcut = CType(resources.GetObject("C1CmdUpgrade.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdUpgrade.Text = resources.GetString("C1CmdUpgrade.Text")
        Me.C1CmdUpgrade.ToolTipText = resources.GetString("C1CmdUpgrade.ToolTipText")
        '
        'C1CommandLink77
        '
        Me.C1CommandLink77.Command = Me.C1CmdWC3Online
        Me.C1CommandLink77.Delimiter = True
        Me.C1CommandLink77.Text = resources.GetString("C1CommandLink77.Text")
        '
        'C1CommandLink78
        '
        Me.C1CommandLink78.Command = Me.C1CmdAbout
        Me.C1CommandLink78.Delimiter = True
        Me.C1CommandLink78.Text = resources.GetString("C1CommandLink78.Text")
        '
        'C1ContextMenuApp
        '
        Me.C1ContextMenuApp.Category = resources.GetString("C1ContextMenuApp.Category")
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink109)
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink110)
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink111)
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink112)
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink113)
        Me.C1ContextMenuApp.CommandLinks.Add(Me.C1CommandLink114)
        Me.C1ContextMenuApp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.World, CType(0, Byte))
        Me.C1ContextMenuApp.Name = "C1ContextMenuApp"
        Me.C1ContextMenuApp.Shortcut = CType(resources.GetObject("C1ContextMenuApp.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1ContextMenuApp.Text = resources.GetString("C1ContextMenuApp.Text")
        Me.C1ContextMenuApp.ToolTipText = resources.GetString("C1ContextMenuApp.ToolTipText")
        '
        'C1CommandLink109
        '
        Me.C1CommandLink109.Command = Me.C1SubNew
        Me.C1CommandLink109.Text = resources.GetString("C1CommandLink109.Text")
        '
        'C1CommandLink110
        '
        Me.C1CommandLink110.Command = Me.C1CmdOpen
        Me.C1CommandLink110.Text = resources.GetString("C1CommandLink110.Text")
        '
        'C1CommandLink111
        '
        Me.C1CommandLink111.Command = Me.C1CmdSave
        Me.C1CommandLink111.Text = resources.GetString("C1CommandLink111.Text")
        '
        'C1CommandLink112
        '
        Me.C1CommandLink112.Command = Me.C1CmdProjectProp
        Me.C1CommandLink112.Delimiter = True
        Me.C1CommandLink112.Text = resources.GetString("C1CommandLink112.Text")
        '
        'C1CommandLink113
        '
        Me.C1CommandLink113.Command = Me.C1CmdPreferences
        Me.C1CommandLink113.Delimiter = True
        Me.C1CommandLink113.Text = resources.GetString("C1CommandLink113.Text")
        '
        'C1CommandLink114
        '
        Me.C1CommandLink114.Command = Me.C1CmdLibManager
        Me.C1CommandLink114.Text = resources.GetString("C1CommandLink114.Text")
        '
        'C1CmdNoop
        '
        Me.C1CmdNoop.Category = resources.GetString("C1CmdNoop.Category")
        Me.C1CmdNoop.Enabled = False
        Me.C1CmdNoop.Name = "C1CmdNoop"
        Me.C1CmdNoop.Shortcut = CType(resources.GetObject("C1CmdNoop.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdNoop.Text = resources.GetString("C1CmdNoop.Text")
        Me.C1CmdNoop.ToolTipText = resources.GetString("C1CmdNoop.ToolTipText")
        '
        'C1CmdViewPageColor
        '
        Me.C1CmdViewPageColor.Category = resources.GetString("C1CmdViewPageColor.Category")
        Me.C1CmdViewPageColor.ImageIndex = 34
        Me.C1CmdViewPageColor.Name = "C1CmdViewPageColor"
        Me.C1CmdViewPageColor.Shortcut = CType(resources.GetObject("C1CmdViewPageColor.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdViewPageColor.Text = resources.GetString("C1CmdViewPageColor.Text")
        Me.C1CmdViewPageColor.ToolTipText = resources.GetString("C1CmdViewPageColor.ToolTipText")
        '
        'C1CmdProjectManager
        '
        Me.C1CmdProjectManager.Category = resources.GetString("C1CmdProjectManager.Category")
        Me.C1CmdProjectManager.Name = "C1CmdProjectManager"
        Me.C1CmdProjectManager.Shortcut = CType(resources.GetObject("C1CmdProjectManager.Shortcut"), System.Windows.Forms.Shortcut)
        Me.C1CmdProjectManager.Text = resources.GetString("C1CmdProjectManager.Text")
        Me.C1CmdProjectManager.ToolTipText = resources.GetString("C1CmdProjectManager.ToolTipText")
        '
        'C1CommandLink1
        '
        Me.C1CommandLink1.Command = Me.C1MnuFile
        Me.C1CommandLink1.Text = resources.GetString("C1CommandLink1.Text")
        '
        'C1CommandLink3
        '
        Me.C1CommandLink3.Command = Me.C1MnuEdit
        Me.C1CommandLink3.Text = resources.GetString("C1CommandLink3.Text")
        '
        'C1CommandLink5
        '
        Me.C1CommandLink5.Command = Me.C1MnuView
        Me.C1CommandLink5.Text = resources.GetString("C1CommandLink5.Text")
        '
        'C1CommandLink7
        '
        Me.C1CommandLink7.Command = Me.C1MnuInsert
        Me.C1CommandLink7.Text = resources.GetString("C1CommandLink7.Text")
        '
        'C1CommandLink9
        '
        Me.C1CommandLink9.Command = Me.C1MnuFormat
        Me.C1CommandLink9.Text = resources.GetString("C1CommandLink9.Text")
        '
        'C1CommandLink11
        '
        Me.C1CommandLink11.Command = Me.C1MnuWindow
        Me.C1CommandLink11.Text = resources.GetString("C1CommandLink11.Text")
        '
        'C1CommandLink13
        '
        Me.C1CommandLink13.Command = Me.C1MnuHelp
        Me.C1CommandLink13.Text = resources.GetString("C1CommandLink13.Text")
        '
        'C1ToolBar1
        '
        Me.C1ToolBar1.AccessibleDescription = resources.GetString("C1ToolBar1.AccessibleDescription")
        Me.C1ToolBar1.AccessibleName = resources.GetString("C1ToolBar1.AccessibleName")
        Me.C1ToolBar1.Anchor = CType(resources.GetObject("C1ToolBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1ToolBar1.BackColor = System.Drawing.SystemColors.Control
        Me.C1ToolBar1.BackgroundImage = CType(resources.GetObject("C1ToolBar1.BackgroundImage"), System.Drawing.Image)
        Me.C1ToolBar1.Border.DarkColor = System.Drawing.SystemColors.ControlDark
        Me.C1ToolBar1.CommandHolder = Me.C1CmdHolder
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink12)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink80)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink81)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink82)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink83)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink84)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink85)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink86)
        Me.C1ToolBar1.CommandLinks.Add(Me.C1CommandLink87)
        Me.C1ToolBar1.CustomizeOptions = CType(resources.GetObject("C1ToolBar1.CustomizeOptions"), C1.Win.C1Command.CustomizeOptionsFlags)
        Me.C1ToolBar1.Dock = CType(resources.GetObject("C1ToolBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.C1ToolBar1.Enabled = CType(resources.GetObject("C1ToolBar1.Enabled"), Boolean)
        Me.C1ToolBar1.Font = CType(resources.GetObject("C1ToolBar1.Font"), System.Drawing.Font)
        Me.C1ToolBar1.ImeMode = CType(resources.GetObject("C1ToolBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1ToolBar1.Location = CType(resources.GetObject("C1ToolBar1.Location"), System.Drawing.Point)
        Me.C1ToolBar1.Name = "C1ToolBar1"
        Me.C1ToolBar1.RightToLeft = CType(resources.GetObject("C1ToolBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1ToolBar1.Size = CType(resources.GetObject("C1ToolBar1.Size"), System.Drawing.Size)
        Me.C1ToolBar1.TabIndex = CType(resources.GetObject("C1ToolBar1.TabIndex"), Integer)
        Me.C1ToolBar1.Text = resources.GetString("C1ToolBar1.Text")
        Me.C1ToolBar1.Visible = CType(resources.GetObject("C1ToolBar1.Visible"), Boolean)
        '
        'C1CommandLink12
        '
        Me.C1CommandLink12.Command = Me.C1CmdOpen
        Me.C1CommandLink12.Text = resources.GetString("C1CommandLink12.Text")
        '
        'C1CommandLink80
        '
        Me.C1CommandLink80.Command = Me.C1CmdSave
        Me.C1CommandLink80.Text = resources.GetString("C1CommandLink80.Text")
        '
        'C1CommandLink81
        '
        Me.C1CommandLink81.Command = Me.C1CmdProperties
        Me.C1CommandLink81.Text = resources.GetString("C1CommandLink81.Text")
        '
        'C1CommandLink82
        '
        Me.C1CommandLink82.Command = Me.C1CmdLink
        Me.C1CommandLink82.Text = resources.GetString("C1CommandLink82.Text")
        '
        'C1CommandLink83
        '
        Me.C1CommandLink83.Command = Me.C1CmdUndo
        Me.C1CommandLink83.Text = resources.GetString("C1CommandLink83.Text")
        '
        'C1CommandLink84
        '
        Me.C1CommandLink84.Command = Me.C1CmdCut
        Me.C1CommandLink84.Text = resources.GetString("C1CommandLink84.Text")
        '
        'C1CommandLink85
        '
        Me.C1CommandLink85.Command = Me.C1CmdCopy
        Me.C1CommandLink85.Text = resources.GetString("C1CommandLink85.Text")
        '
        'C1CommandLink86
        '
        Me.C1CommandLink86.Command = Me.C1CmdPaste
        Me.C1CommandLink86.Text = resources.GetString("C1CommandLink86.Text")
        '
        'C1CommandLink87
        '
        Me.C1CommandLink87.Command = Me.C1CmdDelete
        Me.C1CommandLink87.Text = resources.GetString("C1CommandLink87.Text")
        '
        'C1ToolBar2
        '
        Me.C1ToolBar2.AccessibleDescription = resources.GetString("C1ToolBar2.AccessibleDescription")
        Me.C1ToolBar2.AccessibleName = resources.GetString("C1ToolBar2.AccessibleName")
        Me.C1ToolBar2.Anchor = CType(resources.GetObject("C1ToolBar2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1ToolBar2.BackColor = System.Drawing.SystemColors.Control
        Me.C1ToolBar2.BackgroundImage = CType(resources.GetObject("C1ToolBar2.BackgroundImage"), System.Drawing.Image)
        Me.C1ToolBar2.Border.DarkColor = System.Drawing.SystemColors.ControlDark
        Me.C1ToolBar2.CommandHolder = Me.C1CmdHolder
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink90)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink89)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink88)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink93)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink91)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink92)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink135)
        Me.C1ToolBar2.CommandLinks.Add(Me.C1CommandLink94)
        Me.C1ToolBar2.CustomizeOptions = CType(resources.GetObject("C1ToolBar2.CustomizeOptions"), C1.Win.C1Command.CustomizeOptionsFlags)
        Me.C1ToolBar2.Dock = CType(resources.GetObject("C1ToolBar2.Dock"), System.Windows.Forms.DockStyle)
        Me.C1ToolBar2.Enabled = CType(resources.GetObject("C1ToolBar2.Enabled"), Boolean)
        Me.C1ToolBar2.Font = CType(resources.GetObject("C1ToolBar2.Font"), System.Drawing.Font)
        Me.C1ToolBar2.Horizontal = False
        Me.C1ToolBar2.ImeMode = CType(resources.GetObject("C1ToolBar2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1ToolBar2.Location = CType(resources.GetObject("C1ToolBar2.Location"), System.Drawing.Point)
        Me.C1ToolBar2.Name = "C1ToolBar2"
        Me.C1ToolBar2.RightToLeft = CType(resources.GetObject("C1ToolBar2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1ToolBar2.Size = CType(resources.GetObject("C1ToolBar2.Size"), System.Drawing.Size)
        Me.C1ToolBar2.TabIndex = CType(resources.GetObject("C1ToolBar2.TabIndex"), Integer)
        Me.C1ToolBar2.Text = resources.GetString("C1ToolBar2.Text")
        Me.C1ToolBar2.Visible = CType(resources.GetObject("C1ToolBar2.Visible"), Boolean)
        '
        'C1CommandLink90
        '
        Me.C1CommandLink90.Command = Me.C1CmdText
        Me.C1CommandLink90.Text = resources.GetString("C1CommandLink90.Text")
        '
        'C1CommandLink89
        '
        Me.C1CommandLink89.Command = Me.C1CmdImage
        Me.C1CommandLink89.Text = resources.GetString("C1CommandLink89.Text")
        '
        'C1CommandLink88
        '
        Me.C1CommandLink88.Command = Me.C1CmdButton
        Me.C1CommandLink88.Text = resources.GetString("C1CommandLink88.Text")
        '
        'C1CommandLink93
        '
        Me.C1CommandLink93.Command = Me.C1CmdFlash
        Me.C1CommandLink93.Text = resources.GetString("C1CommandLink93.Text")
        '
        'C1CommandLink91
        '
        Me.C1CommandLink91.Command = Me.C1CmdAnim
        Me.C1CommandLink91.Text = resources.GetString("C1CommandLink91.Text")
        '
        'C1CommandLink92
        '
        Me.C1CommandLink92.Command = Me.C1CmdSound
        Me.C1CommandLink92.Text = resources.GetString("C1CommandLink92.Text")
        '
        'C1CommandLink135
        '
        Me.C1CommandLink135.Command = Me.C1CmdStatus
        '
        'C1CommandLink94
        '
        Me.C1CommandLink94.Command = Me.C1CmdCounter
        Me.C1CommandLink94.Text = resources.GetString("C1CommandLink94.Text")
        '
        'C1ToolBar3
        '
        Me.C1ToolBar3.AccessibleDescription = resources.GetString("C1ToolBar3.AccessibleDescription")
        Me.C1ToolBar3.AccessibleName = resources.GetString("C1ToolBar3.AccessibleName")
        Me.C1ToolBar3.Anchor = CType(resources.GetObject("C1ToolBar3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1ToolBar3.BackColor = System.Drawing.SystemColors.Control
        Me.C1ToolBar3.BackgroundImage = CType(resources.GetObject("C1ToolBar3.BackgroundImage"), System.Drawing.Image)
        Me.C1ToolBar3.CommandHolder = Me.C1CmdHolder
        Me.C1ToolBar3.CommandLinks.Add(Me.C1CommandLink98)
        Me.C1ToolBar3.CommandLinks.Add(Me.C1CommandLink99)
        Me.C1ToolBar3.CommandLinks.Add(Me.C1CommandLink100)
        Me.C1ToolBar3.CustomizeOptions = CType(resources.GetObject("C1ToolBar3.CustomizeOptions"), C1.Win.C1Command.CustomizeOptionsFlags)
        Me.C1ToolBar3.Dock = CType(resources.GetObject("C1ToolBar3.Dock"), System.Windows.Forms.DockStyle)
        Me.C1ToolBar3.Enabled = CType(resources.GetObject("C1ToolBar3.Enabled"), Boolean)
        Me.C1ToolBar3.Font = CType(resources.GetObject("C1ToolBar3.Font"), System.Drawing.Font)
        Me.C1ToolBar3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.C1ToolBar3.ForeHiColor = System.Drawing.SystemColors.ControlText
        Me.C1ToolBar3.ImeMode = CType(resources.GetObject("C1ToolBar3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1ToolBar3.Location = CType(resources.GetObject("C1ToolBar3.Location"), System.Drawing.Point)
        Me.C1ToolBar3.Name = "C1ToolBar3"
        Me.C1ToolBar3.RightToLeft = CType(resources.GetObject("C1ToolBar3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1ToolBar3.Size = CType(resources.GetObject("C1ToolBar3.Size"), System.Drawing.Size)
        Me.C1ToolBar3.TabIndex = CType(resources.GetObject("C1ToolBar3.TabIndex"), Integer)
        Me.C1ToolBar3.Text = resources.GetString("C1ToolBar3.Text")
        Me.C1ToolBar3.Visible = CType(resources.GetObject("C1ToolBar3.Visible"), Boolean)
        '
        'C1CommandLink98
        '
        Me.C1CommandLink98.Command = Me.C1CmdViewRegen
        Me.C1CommandLink98.Text = resources.GetString("C1CommandLink98.Text")
        '
        'C1CommandLink99
        '
        Me.C1CommandLink99.Command = Me.C1CmdPrint
        Me.C1CommandLink99.Text = resources.GetString("C1CommandLink99.Text")
        '
        'C1CommandLink100
        '
        Me.C1CommandLink100.Command = Me.C1CmdDistributeProject
        Me.C1CommandLink100.Text = resources.GetString("C1CommandLink100.Text")
        '
        'C1CommandDock1
        '
        Me.C1CommandDock1.AccessibleDescription = resources.GetString("C1CommandDock1.AccessibleDescription")
        Me.C1CommandDock1.AccessibleName = resources.GetString("C1CommandDock1.AccessibleName")
        Me.C1CommandDock1.Anchor = CType(resources.GetObject("C1CommandDock1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1CommandDock1.BackColor = System.Drawing.SystemColors.Control
        Me.C1CommandDock1.BackgroundImage = CType(resources.GetObject("C1CommandDock1.BackgroundImage"), System.Drawing.Image)
        Me.C1CommandDock1.Controls.Add(Me.C1ToolBar1)
        Me.C1CommandDock1.Controls.Add(Me.C1ToolBar3)
        Me.C1CommandDock1.Dock = CType(resources.GetObject("C1CommandDock1.Dock"), System.Windows.Forms.DockStyle)
        Me.C1CommandDock1.Enabled = CType(resources.GetObject("C1CommandDock1.Enabled"), Boolean)
        Me.C1CommandDock1.Font = CType(resources.GetObject("C1CommandDock1.Font"), System.Drawing.Font)
        Me.C1CommandDock1.Id = 1
        Me.C1CommandDock1.ImeMode = CType(resources.GetObject("C1CommandDock1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1CommandDock1.Location = CType(resources.GetObject("C1CommandDock1.Location"), System.Drawing.Point)
        Me.C1CommandDock1.Name = "C1CommandDock1"
        Me.C1CommandDock1.RightToLeft = CType(resources.GetObject("C1CommandDock1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1CommandDock1.Size = CType(resources.GetObject("C1CommandDock1.Size"), System.Drawing.Size)
        Me.C1CommandDock1.TabIndex = CType(resources.GetObject("C1CommandDock1.TabIndex"), Integer)
        Me.C1CommandDock1.Text = resources.GetString("C1CommandDock1.Text")
        Me.C1CommandDock1.Visible = CType(resources.GetObject("C1CommandDock1.Visible"), Boolean)
        '
        'C1CommandLink101
        '
        Me.C1CommandLink101.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink101.Command = Me.C1MnuFile
        Me.C1CommandLink101.Text = resources.GetString("C1CommandLink101.Text")
        '
        'C1CommandLink102
        '
        Me.C1CommandLink102.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink102.Command = Me.C1MnuEdit
        Me.C1CommandLink102.Text = resources.GetString("C1CommandLink102.Text")
        '
        'C1CommandLink103
        '
        Me.C1CommandLink103.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink103.Command = Me.C1MnuView
        Me.C1CommandLink103.Text = resources.GetString("C1CommandLink103.Text")
        '
        'C1CommandLink104
        '
        Me.C1CommandLink104.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink104.Command = Me.C1MnuInsert
        Me.C1CommandLink104.Text = resources.GetString("C1CommandLink104.Text")
        '
        'C1CommandLink105
        '
        Me.C1CommandLink105.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink105.Command = Me.C1MnuFormat
        Me.C1CommandLink105.Text = resources.GetString("C1CommandLink105.Text")
        '
        'C1CommandLink106
        '
        Me.C1CommandLink106.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink106.Command = Me.C1MnuWindow
        Me.C1CommandLink106.Text = resources.GetString("C1CommandLink106.Text")
        '
        'C1CommandLink107
        '
        Me.C1CommandLink107.ButtonLook = C1.Win.C1Command.ButtonLookFlags.Text
        Me.C1CommandLink107.Command = Me.C1MnuHelp
        Me.C1CommandLink107.Text = resources.GetString("C1CommandLink107.Text")
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = resources.GetString("StatusBar1.AccessibleDescription")
        Me.StatusBar1.AccessibleName = resources.GetString("StatusBar1.AccessibleName")
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanelMousePos, Me.StatusBarPanelObjSize})
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
        '
        'StatusBarPanelMousePos
        '
        Me.StatusBarPanelMousePos.Alignment = CType(resources.GetObject("StatusBarPanelMousePos.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanelMousePos.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanelMousePos.Icon = CType(resources.GetObject("StatusBarPanelMousePos.Icon"), System.Drawing.Icon)
        Me.StatusBarPanelMousePos.MinWidth = CType(resources.GetObject("StatusBarPanelMousePos.MinWidth"), Integer)
        Me.StatusBarPanelMousePos.Text = resources.GetString("StatusBarPanelMousePos.Text")
        Me.StatusBarPanelMousePos.ToolTipText = resources.GetString("StatusBarPanelMousePos.ToolTipText")
        Me.StatusBarPanelMousePos.Width = CType(resources.GetObject("StatusBarPanelMousePos.Width"), Integer)
        '
        'StatusBarPanelObjSize
        '
        Me.StatusBarPanelObjSize.Alignment = CType(resources.GetObject("StatusBarPanelObjSize.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanelObjSize.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBarPanelObjSize.Icon = CType(resources.GetObject("StatusBarPanelObjSize.Icon"), System.Drawing.Icon)
        Me.StatusBarPanelObjSize.MinWidth = CType(resources.GetObject("StatusBarPanelObjSize.MinWidth"), Integer)
        Me.StatusBarPanelObjSize.Text = resources.GetString("StatusBarPanelObjSize.Text")
        Me.StatusBarPanelObjSize.ToolTipText = resources.GetString("StatusBarPanelObjSize.ToolTipText")
        Me.StatusBarPanelObjSize.Width = CType(resources.GetObject("StatusBarPanelObjSize.Width"), Integer)
        '
        'C1CommandDock2
        '
        Me.C1CommandDock2.AccessibleDescription = resources.GetString("C1CommandDock2.AccessibleDescription")
        Me.C1CommandDock2.AccessibleName = resources.GetString("C1CommandDock2.AccessibleName")
        Me.C1CommandDock2.Anchor = CType(resources.GetObject("C1CommandDock2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.C1CommandDock2.BackgroundImage = CType(resources.GetObject("C1CommandDock2.BackgroundImage"), System.Drawing.Image)
        Me.C1CommandDock2.Controls.Add(Me.C1ToolBar2)
        Me.C1CommandDock2.Dock = CType(resources.GetObject("C1CommandDock2.Dock"), System.Windows.Forms.DockStyle)
        Me.C1CommandDock2.Enabled = CType(resources.GetObject("C1CommandDock2.Enabled"), Boolean)
        Me.C1CommandDock2.Font = CType(resources.GetObject("C1CommandDock2.Font"), System.Drawing.Font)
        Me.C1CommandDock2.Id = 2
        Me.C1CommandDock2.ImeMode = CType(resources.GetObject("C1CommandDock2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.C1CommandDock2.Location = CType(resources.GetObject("C1CommandDock2.Location"), System.Drawing.Point)
        Me.C1CommandDock2.Name = "C1CommandDock2"
        Me.C1CommandDock2.RightToLeft = CType(resources.GetObject("C1CommandDock2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.C1CommandDock2.Size = CType(resources.GetObject("C1CommandDock2.Size"), System.Drawing.Size)
        Me.C1CommandDock2.TabIndex = CType(resources.GetObject("C1CommandDock2.TabIndex"), Integer)
        Me.C1CommandDock2.Text = resources.GetString("C1CommandDock2.Text")
        Me.C1CommandDock2.Visible = CType(resources.GetObject("C1CommandDock2.Visible"), Boolean)
        '
        'FormApp
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AllowDrop = True
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.ContextMenu = Me.ContextMenuApp
        Me.Controls.Add(Me.C1CommandDock2)
        Me.Controls.Add(Me.StatusBar1)
        Me.Controls.Add(Me.C1CommandDock1)
        Me.Controls.Add(Me.C1MainMenu)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.IsMdiContainer = True
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormApp"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        CType(Me.C1CmdHolder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandDock1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1CommandDock1.ResumeLayout(False)
        CType(Me.StatusBarPanelMousePos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanelObjSize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandDock2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1CommandDock2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
