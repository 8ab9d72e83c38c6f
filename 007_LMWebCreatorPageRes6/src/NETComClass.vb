' Exposes one page's settings to a Windows Forms PropertyGrid through COM, reading and writing the
' wrapped object held in m_object and recording each change with the kernel's undo stack.
' SetObject binds the object and Init passes the kernel and grid to the base class. The grid then
' gets a cached descriptor list from DerivedClassGetProperties or DerivedClassGetPropertiesParam.
' Shadowed read-only members mask base properties, mostly hiding them with Browsable(False).
' Several setters call other property setters: IsPassword fills PageLogin and PagePassword,
' BGColor and TuileFile clear each other, and UseProjectMetatag reloads Metatags.
Imports MellaRex
Imports LMHypKernelWrp6
Imports LMHypPageWRP6
Imports LMUtilCOM6
Imports System.Resources
Imports System.ComponentModel

<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits ClassBasePropertiesObject

    ''' <summary>
    ''' Gives the localized texts for the message boxes the setters show on rejected input.
    ''' </summary>
    Public m_ResMan As ResourceManager

    Public Sub New()
        ' The base name must match the embedded resource name in this assembly, or
        ' ResourceManager.GetString throws MissingManifestResourceException when a message is
        ' needed.
        m_ResMan = New ResourceManager("LMWebCreatorPageRes6.strings", Me.GetType().Assembly)
    End Sub

#Region " COM GUIDs "
    'Les COM GUIDs
    Public Const ClassId As String = "990DD7BA-E3E2-4BF1-8313-32227EFF30CB"
    ''' <summary>
    ''' COM clients find the class and its interfaces by these GUIDs, so changing them breaks
    ''' clients already registered against them.
    ''' </summary>
    Public Const InterfaceId As String = "2417F993-60C1-45BB-99AF-EF155FBCC485"
    Public Const EventsId As String = "5C85F723-1CD1-4F75-B9D4-9D2D3E340569"
#End Region

    ''' <summary>
    ''' Hides the base SetObject and hands the object to SetObjectBase, then returns True without
    ''' checking the result.
    ''' </summary>
    Public Shadows Function SetObject(ByRef obj As Object) As Boolean
        Call SetObjectBase(obj)
        SetObject = True
    End Function

    Public Overrides Sub Init(ByVal _kernel As CLMKernel, ByVal _propertygrid As System.Windows.Forms.PropertyGrid)
        MyBase.Init(_kernel, _propertygrid)
    End Sub

    ''' <summary>
    ''' Builds the descriptor list only on the first call and caches it in globalizedProps; later
    ''' calls return the cache and ignore the attributes passed. This cache is shared with
    ''' DerivedClassGetProperties, so whichever runs first decides the contents. Each descriptor
    ''' wraps m_object as it was at that first call.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As Attribute) As PropertyDescriptorCollection
        Dim orig As PropertyDescriptorCollection, prop As PropertyDescriptor
        If globalizedProps Is Nothing Then
            orig = TypeDescriptor.GetProperties(Me, attributes, True)

            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each prop In orig
                globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
            Next
        End If

        Return globalizedProps
    End Function

    Public Overrides Function DerivedClassGetProperties() As PropertyDescriptorCollection
        Dim orig As PropertyDescriptorCollection, prop As PropertyDescriptor

        If globalizedProps Is Nothing Then
            ' The True argument skips any custom type descriptor this object provides, so the
            ' reflected properties of this class are read directly.
            orig = TypeDescriptor.GetProperties(Me, True)

            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each prop In orig
                globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
            Next
        End If

        Return globalizedProps
    End Function

    ''' <summary>
    ''' Splits a culture-style code: "en-US" gives lang "en" and slang "US"; with fewer than four
    ''' characters slang is "". Returns True only when the dialog closes with OK, and the form is
    ''' disposed in either case.
    ''' </summary>
    Public Function ModifyDialog(ByRef pageparam As Object, ByVal lang As String, ByVal param As String) As Boolean
        Dim modifyform As New FormPage(lang)

        modifyform.page = pageparam
        modifyform.lang = Mid(lang, 1, 2)
        modifyform.slang = Mid(lang, 4, 2)
        modifyform.param = param

        ModifyDialog = False
        If modifyform.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModifyDialog = True
        End If
        modifyform.Dispose()
        modifyform = Nothing
    End Function

#Region " Properties "
    ''' <summary>
    ''' Has no Browsable attribute, so the grid still shows the name, but as read-only.
    ''' </summary>
    Public Shadows ReadOnly Property Name() As String
        Get
            Name = MyBase.Name
        End Get
    End Property
    <Browsable(False)> Public Shadows ReadOnly Property Visible() As Boolean
        Get
            Visible = MyBase.Visible
        End Get
    End Property

    <Browsable(False)> Public Shadows ReadOnly Property PublishOnInternet() As Boolean
        Get
            PublishOnInternet = MyBase.PublishOnInternet
        End Get
    End Property

    'Shadow Propriétés
    <Browsable(False)> Public Shadows ReadOnly Property Delai_App() As String
        Get
            Delai_App = MyBase.Delai_App
        End Get
    End Property

    <Browsable(False)> Public Shadows ReadOnly Property Delai_DisApp() As String
        Get
            Delai_DisApp = MyBase.Delai_DisApp
        End Get
    End Property

    ''' <summary>
    ''' Reads the maximize state from m_object itself rather than from the base class.
    ''' </summary>
    <Browsable(False)> Public Shadows ReadOnly Property Maximize() As Boolean
        Get
            Maximize = m_object.IsMaximize
        End Get
    End Property

    <Browsable(False)> Public Shadows Property Effect() As String
        Get
            Effect = MyBase.Effect
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    <Browsable(False)> Public Shadows ReadOnly Property ToolTip() As String
        Get
            ToolTip = MyBase.ToolTip
        End Get
    End Property

    'Properties
    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public ReadOnly Property PageFilename() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            ' Keeps the text after the last backslash: "C:\site\index.htm" splits into three parts
            ' and UBound 2 yields "index.htm". A name without a backslash is returned whole.
            Dim parts() As String = Split(cmspage.Filename, "\", -1, CompareMethod.Text)
            PageFilename = parts(UBound(parts, 1))
        End Get
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property Title() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            Title = cmspage.CaptionTitle
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            cmspage = m_object
            ' The old title is pushed before the write, so the undo entry holds the prior value.
            m_kernel.PushUndoPropertyBSTR(cmspage.ObjectName, "CaptionTitle", cmspage.CaptionTitle)
            cmspage.CaptionTitle = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
     TypeConverter(GetType(TrueFalseConverter))> _
    Public Property BlockRightClick() As Boolean
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            BlockRightClick = cmspage.BlockRightClick
        End Get
        Set(ByVal Value As Boolean)
            Dim cmspage As CLMPage
            cmspage = m_object
            ' The name and old value come from m_object, which is the same object as cmspage.
            m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "BlockRightClick", m_object.BlockRightClick)
            cmspage.BlockRightClick = Value
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_PASSWORD", GetType(NETComClass)), _
     TypeConverter(GetType(TrueFalseConverter))> _
    Public Property IsPassword() As Boolean
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            IsPassword = cmspage.IsPassword
        End Get
        Set(ByVal Value As Boolean)
            Dim cmspage As CLMPage
            cmspage = m_object
            m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "IsPassword", m_object.IsPassword)
            cmspage.IsPassword = Value
            ' When protection is turned on with an empty login or password, the literal default is
            ' assigned through the PageLogin and PagePassword setters. Those setters validate it
            ' and push their own undo entries.
            If cmspage.IsPassword = True Then
                If cmspage.Login = "" Then PageLogin = "p123"
                If cmspage.Password = "" Then PagePassword = "p123"
            End If
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_PASSWORD", GetType(NETComClass))> _
    Public Property PageLogin() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            PageLogin = cmspage.Login
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            ' An empty or invalid value shows a message and leaves the login unchanged with no
            ' undo entry. It uses the same validity check that applies to object names.
            If Value = "" Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Else
                Dim vbh As New VBHelpers

                If vbh.IsObjectNameValid(m_kernel, Value) = False Then
                    MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Else
                    cmspage = m_object
                    m_kernel.PushUndoPropertyBSTR(cmspage.ObjectName, "Login", cmspage.Login)
                    cmspage.Login = Value
                End If
            End If
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_PASSWORD", GetType(NETComClass))> _
    Public Property PagePassword() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            PagePassword = cmspage.Password
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            ' Applies the same empty and validity rules as PageLogin, so a rejected password
            ' leaves the stored one unchanged.
            If Value = "" Then
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            Else
                Dim vbh As New VBHelpers

                If vbh.IsObjectNameValid(m_kernel, Value) = False Then
                    MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_JAVASCRIPT_NAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                Else
                    cmspage = m_object
                    m_kernel.PushUndoPropertyBSTR(cmspage.ObjectName, "Password", cmspage.Password)
                    cmspage.Password = Value
                End If
            End If
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_PASSWORD", GetType(NETComClass))> _
    Public Property TimeSession() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            ' The page stores seconds and the grid shows minutes: 1800 shows as "30", and 90 shows
            ' as "1.5" because "/" yields a Double.
            TimeSession = CDbl(cmspage.TimeSession / 60)
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            cmspage = m_object
            Try
                m_kernel.PushUndoPropertyLong(cmspage.ObjectName, "TimeSession", cmspage.TimeSession)
                ' Input is in minutes: "20" stores 1200. CInt rounds, so "2.5" becomes 2.
                ' Non-numeric text, or a product beyond the Integer range, throws and lands in the
                ' Catch.
                cmspage.TimeSession = CInt(Value) * 60
            Catch
                MsgBox(m_ResMan.GetString("RES_GENERAL_BAD_SESSIONTIME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_PASSWORD", GetType(NETComClass)), _
    Editor(GetType(COpenPasswordPageErrorEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    TypeConverter(GetType(FilenameNoEditableConverter))> _
    Public Property PasswordPageError() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            ' Shows the error page as a path relative to the kernel's base.
            PasswordPageError = m_kernel.FileToRelatifPath(cmspage.PageError)
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            cmspage = m_object
            ' Only a different value is written, so choosing the same file adds no undo entry.
            If Value <> cmspage.PageError Then
                m_kernel.PushUndoPropertyBSTR(cmspage.ObjectName, "PageError", cmspage.PageError)
                cmspage.PageError = Value
            End If
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    Editor(GetType(BGColorEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property BGColor() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            ' A background file takes precedence: while one is set, the color reads as Nothing.
            If cmspage.BackgroundFile <> "" Then
                BGColor = Nothing
            Else
                BGColor = cmspage.BgGColorStr
            End If
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            Dim str As String

            cmspage = m_object

            str = m_object.ObjectName

            ' Efface le nom de la page tuile si une couleur est déjà spécifiée
            If Value <> "" Then
                ' Clearing the tile goes through the TuileFile setter, which pushes its own undo
                ' entry and resets the file flag. Because it gets an empty value, it does not call
                ' back into BGColor.
                TuileFile = ""
            End If

            ' The undo entry is pushed even for an empty value, but then the color and background
            ' fields stay as they were.
            m_kernel.PushUndoPropertyBSTR(str, "BgGColorStr", m_object.BgGColorStr)
            If Value <> "" Then
                m_object.BgGColorStr = Value
                cmspage.BackgroundFile = ""
                cmspage.BackgroundFileFlag = False
            End If
            ' Tells the kernel the object changed after the new values are in place.
            m_kernel.ReflectPropertyChange(str)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    Editor(GetType(COpenFileEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    TypeConverter(GetType(FilenameNoEditableConverter))> _
    Public Property TuileFile() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            TuileFile = m_kernel.FileToRelatifPath(cmspage.BackgroundFile)
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            Dim str As String

            cmspage = m_object

            str = m_object.ObjectName

            m_kernel.PushUndoPropertyBSTR(str, "BackgroundFile", cmspage.BackgroundFile)
            cmspage.BackgroundFile = Value

            ' The flag mirrors whether a file name is stored: empty gives False, anything else
            ' gives True.
            If cmspage.BackgroundFile = "" Then
                cmspage.BackgroundFileFlag = False
            Else
                cmspage.BackgroundFileFlag = True
            End If

            m_kernel.ReflectPropertyChange(str)

            If Value <> "" Then
                ' Assigning Nothing reaches the BGColor setter as an empty value, so it only
                ' records undo and notifies the kernel without clearing the tile. This ends the
                ' mutual calls between the two setters.
                BGColor = Nothing
            End If
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    TypeConverter(GetType(FilenameNoEditableConverter)), _
    Editor(GetType(COpenLibrairieEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property PageTuileLibrary() As String
        Get
            PageTuileLibrary = ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    TypeConverter(GetType(TrueFalseConverter))> _
    Public Property UseProjectMetatag() As Boolean
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            UseProjectMetatag = cmspage.UseProjectMeta
        End Get
        Set(ByVal Value As Boolean)
            Dim cmspage As CLMPage
            cmspage = m_object
            m_kernel.PushUndoPropertyBoolean(m_object.ObjectName, "UseProjectMeta", m_object.UseProjectMeta)
            cmspage.UseProjectMeta = Value
            ' After the toggle, the project's global meta tags are written through the Metatags
            ' setter with its own undo entry. This happens whether the flag was turned on or off.
            Metatags = m_kernel.GetGlobalMetaTags()
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    Editor(GetType(CMetatagsEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Property Metatags() As String
        Get
            Dim cmspage As CLMPage
            cmspage = m_object
            ' While project tags are in use, each read overwrites the page's own tags with the
            ' global ones, so the page follows later project changes.
            If cmspage.UseProjectMeta Then
                cmspage.Metatags = m_kernel.GetGlobalMetaTags
            End If
            Metatags = cmspage.Metatags
        End Get
        Set(ByVal Value As String)
            Dim cmspage As CLMPage
            cmspage = m_object
            ' The previous tags are pushed before the write, so the undo entry can restore them.
            m_kernel.PushUndoPropertyBSTR(m_object.ObjectName, "Metatags", m_object.Metatags)
            cmspage.Metatags = Value
        End Set
    End Property

#End Region

End Class
