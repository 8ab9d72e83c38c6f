' Builds a tool window with an elements tab, a pages tab and property grids, and keeps one shared
' FormApp reference for all instances. The constructor runs InitializeComponent first, selects the
' elements tab and hands PropertyGrid to PropGridHeader2. It then passes Lib\Palettes.lml from the
' executable's folder to LoadStyles, calls RefreshStyles and builds the palette grid. Last, it
' wraps both list boxes' window handles in SubClass objects.
Option Strict Off
Option Explicit On

Imports System.Reflection

Partial Public Class FormToolObjects
    Inherits System.Windows.Forms.Form

    Dim fitmp As New System.IO.FileInfo(Application.ExecutablePath)

    ''' <summary>
    ''' The resources are looked up in the assembly of the object's runtime type, which is the
    ''' derived class's assembly if this form is subclassed.
    ''' </summary>
    Public m_ResMan As New System.Resources.ResourceManager("GalraRen.strings", Me.GetType().Assembly)

    Private m_blnInitDone As Boolean = False
    ''' <summary>
    ''' Shared, so every instance sees the same FormApp; each new form overwrites it with its own
    ''' constructor argument.
    ''' </summary>
    Public Shared m_app As FormApp
    Public ShowList As Boolean = True
    Public m_percentelems As Double = 0.5
    Private InProcess As Boolean = False
    Public formvisible As Boolean = True

    Private m_skipWarning As Boolean = False
    Private m_skipRegen As Boolean = False
    Private m_selectedColor As Integer = -1

    ''' <summary>
    ''' Passing 0 as lpRect is a null rectangle, which in Win32 validates the whole client area of
    ''' hwnd.
    ''' </summary>
    Public Declare Function ValidateRect Lib "user32" (ByVal hwnd As IntPtr, ByVal lpRect As Integer) As Integer

    Private lmutil As New LMUtilCOM6.CLMUtil
    Private apppath As String

    Private paletteStyles As Collection

    Public skipPaint As Boolean = False

    Public WithEvents m_progridpalette As System.Windows.Forms.PropertyGrid
    Dim g_downpos As New Point
    Private WithEvents m_netcomclass As MellaRex.CPalette
    Private WithEvents SC_ListBox As FormToolObjects.SubClass
    Private WithEvents SC_ListBox2 As FormToolObjects.SubClass
    Private colPageInfo As New Collection
    ''' <summary>
    ''' Can be called repeatedly: any previous grid is hidden, removed from the panel and disposed
    ''' before a fresh one replaces it. No value is ever returned, so callers get Nothing.
    ''' </summary>
    Public Function InitPropGridPalette() As Object
        If Not m_progridpalette Is Nothing Then
            m_progridpalette.SuspendLayout()
            m_progridpalette.Visible = False
            PanelPropGridPalette.Controls.Remove(m_progridpalette)
            m_progridpalette.Dispose()
            m_progridpalette = Nothing
        End If
        m_progridpalette = New System.Windows.Forms.PropertyGrid
        m_progridpalette.HelpVisible = False
        ' NoSort keeps properties in the order the selected object supplies them rather than
        ' alphabetical or categorized.
        m_progridpalette.PropertySort = PropertySort.NoSort
        m_progridpalette.ToolbarVisible = False
        PanelPropGridPalette.Controls.Add(m_progridpalette)
        ' Docking after the Add makes the grid fill PanelPropGridPalette.
        m_progridpalette.Dock = DockStyle.Fill
        m_progridpalette.Enabled = True
    End Function

    ''' <summary>
    ''' InitializeComponent must come first, because TabControl1, PropertyGrid and the list boxes
    ''' only exist after it runs.
    ''' </summary>
    Public Sub New(ByRef app As FormApp)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        m_app = app

        TabControl1.SelectedTab = TabElements

        PropGridHeader2.SetPropGrid(PropertyGrid)
        Dim fitmp As New System.IO.FileInfo(Application.ExecutablePath)
        ' The trailing backslash lets paths be appended directly, e.g. folder C:\Tools gives
        ' C:\Tools\Lib\Palettes.lml.
        apppath = fitmp.Directory.FullName & "\"

        LoadStyles(apppath & "Lib\Palettes.lml")
        RefreshStyles()
        InitPropGridPalette()
        ' Reading Handle creates the list box's window if it does not yet exist, so the subclass
        ' always gets a valid handle.
        SC_ListBox = New FormToolObjects.SubClass(ListBox1.Handle)
        SC_ListBox2 = New FormToolObjects.SubClass(ListBoxPages.Handle)
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Designer components are released only on an explicit Dispose; the base class is always
        ' called.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelBack As System.Windows.Forms.Panel
    Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
    Friend WithEvents PanelListbox As System.Windows.Forms.Panel
    Friend WithEvents TabElements As System.Windows.Forms.TabPage
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents ButUp As System.Windows.Forms.Button
    Friend WithEvents ButDown As System.Windows.Forms.Button
    Friend WithEvents TabPages As System.Windows.Forms.TabPage
    Friend WithEvents ListBoxPages As System.Windows.Forms.ListBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents PanelElements As System.Windows.Forms.Panel
    Public WithEvents PropertyGrid As System.Windows.Forms.PropertyGrid
    Friend WithEvents PanelPropertygrid As System.Windows.Forms.Panel
    Friend WithEvents ImageListPG As System.Windows.Forms.ImageList
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents TimerClickDown As System.Windows.Forms.Timer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents butCopyPage As System.Windows.Forms.Button
    Friend WithEvents butGotoPage As System.Windows.Forms.Button
    Friend WithEvents butNewPage As System.Windows.Forms.Button
    Friend WithEvents butDeletePage As System.Windows.Forms.Button
    Friend WithEvents ContextMenu2 As System.Windows.Forms.ContextMenu
End Class
