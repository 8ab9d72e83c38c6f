Option Explicit On

Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.IO
Imports System.Windows.Forms

Imports LMHypKernelWrp6
Imports MellaRex
Imports LMHypAppWRP6
Imports System.Resources

''' <project>
''' <name>VALNORO WebCreator Project Resource Library</name>
''' <description>Contains the datas of the project shown in the PropertyGrid.</description>
''' </project>
''' <class>
''' <name>NetComClass</name>
''' <description>It contains every properties need by the PropertyGrid and some methods. There is properties in the different cathegory (property nothing to do with the xml)</description>
''' </class>
Public Class NETComClass : Inherits MellaRex.GlobalizedObject
    ''' <summary>
    ''' Thumbnail shown for the project, taken from the first image of the FormProject icon list
    ''' in Init.
    ''' </summary>
    Public m_imagethumbnail As Image
    Public m_object As CLMProject 'The CLMProject object to modify as the .xml
    Public m_kernel As CLMKernel
    Public m_propertygrid As PropertyGrid 'To act on the propertygrid

    ''' <property>
    ''' <name>m_HTMLPageChoice,m_StretchChoice,m_ResMan</name>
    ''' <description>Resources management</description>
    ''' </property>
    Public m_HTMLPageChoice(4) As String
    ''' <summary>
    ''' Two entries: index 0 is the no-stretch label, index 1 the fill label. HTMLStretch
    ''' compares against index 0, so the order must stay.
    ''' </summary>
    Public m_StretchChoice(1) As String
    Public m_ResMan As ResourceManager = New ResourceManager("GalraRen.strings", Me.GetType().Assembly)

    ''' <method>
    ''' <name>Init</name>
    ''' <description>Initialisation of the class'properties.</description>
    ''' <parameters>_kernel : CLMKernel, _project: CLMProject, _propertygrid: propertyGrid</parameters>
    ''' </method>
    Public Sub Init(ByVal _kernel As CLMKernel, ByVal _project As CLMProject, ByVal _propertygrid As PropertyGrid)
        Dim resources As ResourceManager
        Dim ImglstIcone As ImageList
        Dim f As FileInfo
        m_kernel = _kernel
        m_object = _project
        m_propertygrid = _propertygrid
        'Initialisation of HTML Page Choice
        m_HTMLPageChoice(0) = "index.htm"
        m_HTMLPageChoice(1) = "index.html"
        m_HTMLPageChoice(2) = "default.htm"
        m_HTMLPageChoice(3) = "default.html"
        ' The fifth page name comes from the project file name. For example "C:\site\shop.xml"
        ' gives Name "shop.xml" and Extension ".xml", so Mid(Name, 1, 8 - 4) is "shop" and the
        ' choice is "shop.html". A name with no extension is kept whole.
        Dim name As String = m_object.filename
        f = New FileInfo(name)
        m_HTMLPageChoice(4) = Mid(f.Name, 1, Len(f.Name) - Len(f.Extension)) & ".html"

        'Initialisation of HTML Stretch Choice
        resources = New ResourceManager(GetType(FormProject))
        m_StretchChoice(0) = resources.GetString("radNone.Text")
        m_StretchChoice(1) = resources.GetString("radFill.Text")

        'Initialisation of the project's image
        ImglstIcone = New ImageList()
        ImglstIcone.ImageSize = CType(resources.GetObject("ImageIcon.ImageSize"), System.Drawing.Size)
        ImglstIcone.ImageStream = CType(resources.GetObject("ImageIcon.ImageStream"), System.Windows.Forms.ImageListStreamer)
        ' Magenta pixels of the icon are drawn transparent.
        ImglstIcone.TransparentColor = System.Drawing.Color.Magenta
        m_imagethumbnail = ImglstIcone.Images(0)
    End Sub

#Region " DerivedClass Overridable"

    ''' <method>
    ''' <name>DerivedClassGetPropertiesParam</name>
    ''' <description>Call the GlobalizedPropertyDescriptor (for the internationalization)</description>
    ''' <parameters>attributes : attribut[myattibut]</parameters>
    ''' </method>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As Attribute) As PropertyDescriptorCollection
        Dim baseProps As PropertyDescriptorCollection
        Dim oProp As PropertyDescriptor
        ' The descriptor collection is built once and cached. Later calls return it unchanged,
        ' even with other attributes. Init must run first, because each wrapper is bound to
        ' m_object and calls into it.
        If globalizedProps Is Nothing Then
            baseProps = TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each oProp In baseProps
                ' Wrapping each descriptor lets ProjectPropertyDescriptor make rows read-only
                ' from the current project state.
                globalizedProps.Add(New ProjectPropertyDescriptor(oProp, m_object))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <method>
    ''' <name>DerivedClassGetProperties</name>
    ''' <description>Call the GlobalizedPropertyDescriptor (for the internationalization)</description>
    ''' </method>
    Public Overrides Function DerivedClassGetProperties() As PropertyDescriptorCollection
        Dim baseProps As PropertyDescriptorCollection
        Dim oProp As PropertyDescriptor
        If globalizedProps Is Nothing Then
            baseProps = TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For Each oProp In baseProps
                globalizedProps.Add(New ProjectPropertyDescriptor(oProp, m_object))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <method>
    ''' <name>FirstPageFilename</name>
    ''' <description>Access to the START_PAGE</description>
    ''' </method>
    ''' <method>
    ''' <name>SoundLibrary</name>
    ''' <description>Nothing to do !</description>
    ''' </method>
    ''' <method>
    ''' <name>SoundFilename</name>
    ''' <description>Access to the SOUND_URL</description>
    ''' </method>
    ''' <method>
    ''' <name>LoopSound</name>
    ''' <description>Access to the LOOP_SOUND</description>
    ''' </method>
    ''' <method>
    ''' <name>HTMLPage</name>
    ''' <description>Access to the HTML_PAGE</description>
    ''' </method>
    ''' <method>
    ''' <name>HTMLStretch</name>
    ''' <description>Access to the FILL_pct</description>
    ''' </method>
    ''' <method>
    ''' <name>HTMLStretchValue</name>
    ''' <description>Access to the FILL_pct</description>
    ''' </method>
    ''' <method>
    ''' <name>HTMlPagePosition</name>
    ''' <description>Access to the HTML_POS and the PROJECT_SCREEN_POS</description>
    ''' </method>
    ''' <method>
    ''' <name>Metatags</name>
    ''' <description>Access to the METATAGS</description>
    ''' </method>
    ''' <method>
    ''' <name>MetatagsGenerator</name>
    ''' <description>Nothing to do !</description>
    ''' </method>
#End Region

#Region " CAT_PROJECT "

    <GlobalizedCategory("CAT_PROJECT", GetType(NETComClass)), TypeConverterAttribute(GetType(FilenameNoEditableConverter)), EditorAttribute(GetType(COpenStartPageEditor), GetType(UITypeEditor))> _
    Public Property FirstPageFilename() As String
        Get
            Dim f As LMUtilCOM6.CLMUtil
            f = New LMUtilCOM6.CLMUtil
            ' Shown relative to the kernel's ScnPath. The stored value stays as set, and the
            ' setter compares against it.
            Return f.FileToRelatifPath(DirectCast(m_kernel, LMHypKernelWrp6.ILMKernel).ScnPath, m_object.FirstPageFilename)
        End Get
        Set(ByVal Value As String)
            ' An unchanged value adds no undo step and no save.
            If StrComp(Value, m_object.FirstPageFilename) <> 0 Then
                m_object.PushUndo()
                m_object.FirstPageFilename = Value
                m_object.Save()
            End If
        End Set
    End Property

    <GlobalizedCategory("CAT_PROJECT", GetType(NETComClass)), TypeConverterAttribute(GetType(FilenameNoEditableConverter)), EditorAttribute(GetType(COpenLibrairieEditor), GetType(UITypeEditor))> _
    Public Property SoundLibrary() As String
        Get
            ' Always empty and the setter ignores input. The row exists only to host
            ' COpenLibrairieEditor, which writes SoundFilename.
            Return ""
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

    <GlobalizedCategory("CAT_PROJECT", GetType(NETComClass)), TypeConverterAttribute(GetType(FilenameNoEditableConverter)), EditorAttribute(GetType(COpenSoundFilenameEditor), GetType(UITypeEditor))> _
    Public Property SoundFilename() As String
        Get
            Return DirectCast(m_kernel, LMHypKernelWrp6.ILMKernel).FileToRelatifPath(m_object.SoundFilename)
        End Get
        Set(ByVal Value As String)
            m_object.PushUndo()
            m_object.SoundFilename = Value
            m_object.Save()
            ' Clearing the sound forces LoopSound off. That assignment pushes its own undo
            ' step and saves again. The refresh then redraws LoopSound as read-only.
            If StrComp(Value, "") = 0 Then
                LoopSound = False
                m_propertygrid.Refresh()
            End If
        End Set
    End Property

    <GlobalizedCategory("CAT_PROJECT", GetType(NETComClass)), TypeConverterAttribute(GetType(TrueFalseConverter))> _
    Public Property LoopSound() As Boolean
        Get
            ' Stored as an integer; any non-zero value reads as True.
            Return (m_object.LoopSound <> 0)
        End Get
        Set(ByVal Value As Boolean)
            m_object.PushUndo()
            ' CInt(True) is -1 in VB, so looping is stored as -1 and off as 0.
            m_object.LoopSound = CInt(Value)
            m_object.Save()
        End Set
    End Property

#End Region

#Region " CAT_DISTRIBUTION "

    <GlobalizedCategory("CAT_DISTRIBUTION", GetType(NETComClass)), TypeConverterAttribute(GetType(HTMLPageChoice))> _
    Public Property HTMLPage() As String
        Get
            ' Values are limited to m_HTMLPageChoice by the HTMLPageChoice converter.
            Return m_object.startPage
        End Get
        Set(ByVal Value As String)
            m_object.PushUndo()
            m_object.startPage = Value
            m_object.Save()
        End Set
    End Property

    <GlobalizedCategory("CAT_DISTRIBUTION", GetType(NETComClass)), TypeConverterAttribute(GetType(HTMLStretchChoice))> _
    Public Property HTMLStretch() As String
        Get
            ' A fill of 0 shows the no-stretch label. Any other value (1 to 100) shows the
            ' fill label.
            If m_object.fillPct = (0) Then
                Return m_StretchChoice(0)
            Else
                Return m_StretchChoice(1)
            End If
        End Get
        Set(ByVal Value As String)
            ' The fill is stored directly and the position is applied once below from the
            ' new fillPct.
            m_object.PushUndo()

            If (StrComp(Value, m_StretchChoice(0)) = 0) Then
                m_object.fillPct = 0
            Else
                m_object.fillPct = 100
            End If

            Dim zoom, fill As Double
            Dim mode As Integer
            ' Non-zero fillPct stretches with fill and zoom of fillPct / 100 in mode 0, e.g.
            ' 75 gives 0.75. Zero uses 1.0 for both in mode 2.
            If m_object.fillPct Then
                fill = m_object.fillPct / 100.0 'screen filling ratio default
                zoom = m_object.fillPct / 100.0
                mode = 0
            Else
                fill = (1.0) 'screen filling ratio default
                zoom = 1.0
                mode = 2
            End If

            DirectCast(m_kernel, ILMKernel).SetDHTMLProjectPosition(mode, m_object.projectAlignment, fill, zoom)

            m_object.Save()
            ' The refresh updates HTMLStretchValue's text and its read-only state.
            m_propertygrid.Refresh()
        End Set
    End Property

    ''' <summary>
    ''' Read-only while fillPct is 0, see ProjectPropertyDescriptor.
    ''' </summary>
    <GlobalizedCategory("CAT_DISTRIBUTION", GetType(NETComClass))> _
    Public Property HTMLStretchValue() As String

        Get
            Return CStr(m_object.fillPct)
        End Get
        Set(ByVal Value As String)
            Dim zoom, fill As Double
            Dim mode As Integer
            Dim idx As Integer
            Dim oldFill As Integer = m_object.fillPct

            Try
                ' CInt rounds ("50.5" gives 50) and throws on non-numeric text. Such text is
                ' ignored: no undo step is pushed, nothing is changed and nothing is saved.
                idx = CInt(Value)
            Catch
                Exit Property
            End Try

            m_object.PushUndo()

            Try
                ' Clamped to 0 to 100, e.g. -5 becomes 0 and 150 becomes 100. Entering 0
                ' switches the stretch to none and locks this row.
                If idx < 0 Then
                    idx = 0
                End If
                If idx > 100 Then
                    idx = 100
                End If
                m_object.fillPct = idx

                If m_object.fillPct Then
                    fill = m_object.fillPct / 100.0 'screen filling ratio default
                    zoom = m_object.fillPct / 100.0
                    mode = 0
                Else
                    fill = (1.0) 'screen filling ratio default
                    zoom = 1.0
                    mode = 2
                End If

                DirectCast(m_kernel, ILMKernel).SetDHTMLProjectPosition(mode, m_object.projectAlignment, fill, zoom)
            Catch
                ' If the kernel call fails, the fill goes back to the one the position matches.
                m_object.fillPct = oldFill
            End Try

            m_object.Save()
        End Set

    End Property

    <GlobalizedCategory("CAT_DISTRIBUTION", GetType(NETComClass)), TypeConverterAttribute(GetType(MellaRex.CPositionConverter)), EditorAttribute(GetType(LMWebCreatorProjectRes6.CPositionHTMLPageEditor), GetType(UITypeEditor))> _
    Public Overridable Property HTMLPagePosition() As Integer
        Get
            ' The alignment value is passed as is to SetDHTMLProjectPosition.
            Return m_object.projectAlignment
        End Get

        Set(ByVal Value As Integer)
            Dim zoom, fill As Double
            Dim mode As Integer

            m_object.PushUndo()
            m_object.projectAlignment = Value
            ' The current fill is reapplied with the new alignment so the kernel matches the
            ' project.
            If m_object.fillPct Then
                fill = m_object.fillPct / 100.0 'screen filling ratio default
                zoom = m_object.fillPct / 100.0
                mode = 0
            Else
                fill = (1.0) 'screen filling ratio default
                zoom = 1.0
                mode = 2
            End If
            DirectCast(m_kernel, ILMKernel).SetDHTMLProjectPosition(mode, m_object.projectAlignment, fill, zoom)
            m_object.Save()
        End Set
    End Property

#End Region

#Region " CAT_METATAGS "

    <GlobalizedCategory("CAT_METATAGS", GetType(NETComClass)), EditorAttribute(GetType(CMetatagsEditor), GetType(UITypeEditor))> _
    Public Property Metatags() As String
        Get
            Return m_object.MetaTags
        End Get
        Set(ByVal Value As String)

            m_object.PushUndo()
            m_object.MetaTags = Value
            ' The kernel's global meta tags are updated before the project is saved.
            m_kernel.SetGlobalMetaTags(Value)
            m_object.Save()
        End Set
    End Property

    <GlobalizedCategory("CAT_METATAGS", GetType(NETComClass)), TypeConverterAttribute(GetType(FilenameNoEditableConverter)), EditorAttribute(GetType(CMetatagsGeneratorEditor), GetType(UITypeEditor))> _
    Public Property MetatagsGenerator() As String
        Get
            ' Always empty. The row only hosts CMetatagsGeneratorEditor, which writes
            ' Metatags.
            Return ""
        End Get
        Set(ByVal Value As String)

        End Set
    End Property

#End Region

End Class
