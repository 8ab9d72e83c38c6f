Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports MellaRex
Imports LMUtilCOM6
Imports LMHypKernelWrp6
Imports System.Drawing.Design
Imports LMHypFlashWRP6

''' <summary>
''' This converter is exclusive, so the grid allows only the strings in m_QualityChoice. Free text
''' cannot reach the Quality setter from the grid.
''' </summary>
Public Class QualityChoice
    Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim objet As NETComClass
        ' When the grid edits several objects at once, Instance is an array. Only the first
        ' object's choice list is used.
        If TypeOf context.Instance Is System.Array Then
            Dim tab As System.Array = context.Instance
            objet = tab(0)
        Else
            objet = context.Instance
        End If
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(objet.m_QualityChoice)
    End Function

End Class

Public Class ScaleChoice
    Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim objet As NETComClass
        If TypeOf context.Instance Is System.Array Then
            Dim tab As System.Array = context.Instance
            objet = tab(0)
        Else
            objet = context.Instance
        End If
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(objet.m_ScaleChoice)
    End Function
End Class

Public Class WModeChoice
    Inherits System.ComponentModel.StringConverter
    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function
    Public Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection
        Dim objet As NETComClass
        If TypeOf context.Instance Is System.Array Then
            Dim tab As System.Array = context.Instance
            objet = tab(0)
        Else
            objet = context.Instance
        End If
        Return New System.ComponentModel.TypeConverter.StandardValuesCollection(objet.m_WModeChoice)
    End Function
End Class

<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass
    Inherits ClassBasePropertiesObject
    ''' <summary>
    ''' VB array bounds are upper bounds, so (2) gives three slots and (3) gives four. Slot i must
    ''' describe the stored code i, because the getters and setters below index and match on that
    ''' position.
    ''' </summary>
    Public m_QualityChoice(2) As String
    Public m_ScaleChoice(3) As String
    Public m_WModeChoice(2) As String
    Public m_ResMan As New System.Resources.ResourceManager("LMWebCreatorFlashRes6.strings", Me.GetType().Assembly)

#Region "COM GUIDs"
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "3DC604B0-D39C-4CF2-B8C5-C7B24761551C"
    Public Const InterfaceId As String = "AB2AB0E2-4046-4F71-A879-6783E453AAA5"
    Public Const EventsId As String = "6FF9455A-78D5-49FB-93EB-75F9BF5469DD"
#End Region

    ' A creatable COM class must have a Public Sub New() 
    ' with no parameters, otherwise, the class will not be 
    ' registered in the COM registry and cannot be created 
    ' via CreateObject.
    Public Sub New()
        MyBase.New()
        ' These strings come from the FormFlash resources under the combo-box item keys, so the
        ' grid lists the same localized text as the dialog's combo boxes.
        Dim resources As New System.Resources.ResourceManager(GetType(FormFlash))
        m_QualityChoice(0) = resources.GetString("ComboQuality.Items")
        m_QualityChoice(1) = resources.GetString("ComboQuality.Items1")
        m_QualityChoice(2) = resources.GetString("ComboQuality.Items2")
        m_ScaleChoice(0) = resources.GetString("ComboScale.Items")
        m_ScaleChoice(1) = resources.GetString("ComboScale.Items1")
        m_ScaleChoice(2) = resources.GetString("ComboScale.Items2")
        m_ScaleChoice(3) = resources.GetString("ComboScale.Items3")
        m_WModeChoice(0) = resources.GetString("ComboWMode.Items")
        m_WModeChoice(1) = resources.GetString("ComboWMode.Items1")
        m_WModeChoice(2) = resources.GetString("ComboWMode.Items2")

    End Sub

    Public Overloads Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        Return True
    End Function


    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As System.Attribute) As System.ComponentModel.PropertyDescriptorCollection
        ' The descriptor collection is built once and then cached. The attributes passed on the
        ' first call decide its contents, and later calls return the cached set whatever they
        ' pass.
        If globalizedProps Is Nothing Then
            Dim originalProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            For Each prop As System.ComponentModel.PropertyDescriptor In originalProps
                ' The ObjectPropertyDescriptor is a subclass of GlobalizedBaseObjectPropertyDescriptor.

                globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
            Next
        End If
        Return globalizedProps
    End Function

    ''' <summary>
    ''' This shares the globalizedProps cache with the attribute-filtered overload, so whichever of
    ''' the two runs first fills it.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            Dim originalProps As System.ComponentModel.PropertyDescriptorCollection = System.ComponentModel.TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New System.ComponentModel.PropertyDescriptorCollection(Nothing)
            For Each prop As System.ComponentModel.PropertyDescriptor In originalProps
                ' The ObjectPropertyDescriptor is a subclass of GlobalizedBaseObjectPropertyDescriptor.

                globalizedProps.Add(New ObjectPropertyDescriptor(prop, m_object))
            Next
        End If
        Return globalizedProps
    End Function

    Public Function ModifyDialog(ByRef flashparam As Object, ByVal lang As String) As Boolean
        Dim frm As FormFlash = New FormFlash(lang)
        frm.m_flash = flashparam
        ' lang is expected in a form like "fr-FR". Characters 1-2 give lang = "fr" and characters
        ' 4-5 give slang = "FR". A shorter string gives shorter or empty parts.
        frm.lang = Mid(lang, 1, 2)
        frm.slang = Mid(lang, 4, 2)
        ' Reading Handle creates the form's window, so the flash object can be given the dialog as
        ' its owner before the form is shown.
        frm.m_flash.SetWindowOwner(frm.Handle)
        ModifyDialog = 0
        ' ShowDialog returning 1 is DialogResult.OK. Any other close result leaves the function
        ' returning False.
        If frm.ShowDialog() = 1 Then
            ModifyDialog = 1
        End If
        frm.Dispose()
        frm = Nothing
    End Function

#Region "Propriétés personnalisées"

    ''' <summary>
    ''' These Shadows declarations hide the inherited properties from the property grid. The base
    ''' values stay readable from code.
    ''' </summary>
    <Browsable(False)> _
    Public Shadows ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link
        End Get
    End Property
    <Browsable(False)> _
    Public Shadows ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property
    
    <Browsable(False)> _
    Public Shadows ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <Browsable(False)> _
    Public Shadows ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property

    <TypeConverter(GetType(FilenameNoEditableConverter)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    Editor(GetType(COpenFileEditor), GetType(System.Drawing.Design.UITypeEditor))> _
    Public Overloads Property FlashFilename() As String
        Get
            Dim flash As CLMFlash = m_object
            ' The grid shows the path relative to the site through the kernel, while the setter
            ' stores the value it receives unchanged.
            FlashFilename = m_kernel.FileToRelatifPath(flash.Filename)
        End Get
        Set(ByVal value As String)
            Dim flash As CLMFlash = m_object
            Dim objname As String = m_object.ObjectName
            ' Undo records the stored Filename, not the relative form shown in the grid.
            m_kernel.PushUndoPropertyBSTR(objname, "Filename", flash.Filename)
            flash.Filename = value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property AutoStart() As Boolean
        Get
            Dim flash As CLMFlash = m_object
            AutoStart = flash.AutoStart
        End Get
        Set(ByVal value As Boolean)
            Dim objname As String = m_object.ObjectName
            m_kernel.PushUndoPropertyBoolean(objname, "AutoStart", m_object.AutoStart)
            m_object.AutoStart = value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property PLoop() As Boolean
        Get
            Dim Flash As CLMFlash = m_object
            PLoop = Flash.Loop
        End Get
        Set(ByVal value As Boolean)
            Dim objname As String = m_object.ObjectName
            m_kernel.PushUndoPropertyBoolean(objname, "Loop", m_object.Loop)
            m_object.Loop = value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property ControlBar() As Boolean
        Get
            Dim Flash As CLMFlash = m_object
            ControlBar = Flash.ControlBar
        End Get
        Set(ByVal value As Boolean)
            Dim objname As String = m_object.ObjectName
            m_kernel.PushUndoPropertyBoolean(objname, "ControlBar", m_object.ControlBar)
            m_object.ControlBar = value
        End Set
    End Property

    <TypeConverter(GetType(TrueFalseConverter)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property OverwriteBgGColor() As Boolean
        Get
            Dim flash As CLMFlash = m_object
            OverwriteBgGColor = flash.OverwriteBgGColor
        End Get
        Set(ByVal value As Boolean)
            Dim objname As String = m_object.ObjectName
            m_kernel.PushUndoPropertyBoolean(objname, "OverwriteBgGColor", m_object.OverwriteBgGColor)
            m_object.OverwriteBgGColor = value
        End Set
    End Property

    <Editor(GetType(BGColorEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property BGColor() As String
        Get
            Dim flash As CLMFlash = m_object
            BGColor = flash.BgGColorStr
        End Get
        Set(ByVal value As String)
            Dim objname As String = m_object.ObjectName
            m_kernel.PushUndoPropertyBSTR(objname, "BgGColorStr", m_object.BgGColorStr)
            m_object.BgGColorStr = value
        End Set
    End Property

    <TypeConverter(GetType(QualityChoice)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property Quality() As String
        Get
            Dim flash As CLMFlash = m_object
            ' Quality is stored as an index into m_QualityChoice, so it must stay within 0 to 2.
            ' Any other stored value makes this getter throw IndexOutOfRangeException instead of
            ' returning text.
            Quality = m_QualityChoice(flash.Quality)
        End Get
        Set(ByVal value As String)
            Dim flash As CLMFlash = m_object
            Dim objname As String = flash.ObjectName
            ' The undo entry is pushed before the assignment so that it holds the old index.
            m_kernel.PushUndoPropertyLong(objname, "Quality", flash.Quality)
            ' The shown text is mapped back to its index by string comparison. If two resource
            ' strings were equal, the first Case would always win. A value that matches no entry
            ' leaves Quality unchanged.
            Select Case value
                Case m_QualityChoice(0)
                    flash.Quality = 0
                Case m_QualityChoice(1)
                    flash.Quality = 1
                Case m_QualityChoice(2)
                    flash.Quality = 2
            End Select
        End Set
    End Property

    <TypeConverter(GetType(ScaleChoice)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property Scale() As String
        Get
            Dim flash As CLMFlash = m_object
            ' Scale uses the same index rule, but with four entries, so its range is 0 to 3.
            Scale = m_ScaleChoice(flash.Scale)
        End Get
        Set(ByVal value As String)
            Dim flash As CLMFlash = m_object
            Dim objname As String = flash.ObjectName
            m_kernel.PushUndoPropertyLong(objname, "Scale", flash.Scale)
            Select Case value
                Case m_ScaleChoice(0)
                    flash.Scale = 0
                Case m_ScaleChoice(1)
                    flash.Scale = 1
                Case m_ScaleChoice(2)
                    flash.Scale = 2
                Case m_ScaleChoice(3)
                    flash.Scale = 3
            End Select
        End Set
    End Property

    <TypeConverter(GetType(WModeChoice)), _
    GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass))> _
    Public Overloads Property WMode() As String
        Get
            Dim flash As CLMFlash = m_object
            ' WMode uses the same index rule, with a range of 0 to 2.
            WMode = m_WModeChoice(flash.WMode)
        End Get
        Set(ByVal value As String)
            Dim flash As CLMFlash = m_object
            Dim objname As String = flash.ObjectName
            m_kernel.PushUndoPropertyLong(objname, "WMode", flash.WMode)
            Select Case value
                Case m_WModeChoice(0)
                    flash.WMode = 0
                Case m_WModeChoice(1)
                    flash.WMode = 1
                Case m_WModeChoice(2)
                    flash.WMode = 2
            End Select
        End Set
    End Property

    <GlobalizedCategoryAttribute("CAT_OWNPROP", GetType(NETComClass)), _
    Editor(GetType(COpenLibrairieEditor), GetType(System.Drawing.Design.UITypeEditor)), _
    TypeConverterAttribute(GetType(FilenameNoEditableConverter))> _
    Public Overloads Property FlashLibrary() As String
        Get
            Return ""
        End Get
        Set(ByVal value As String)
        End Set
    End Property

#End Region

End Class

Public Class ObjectPropertyDescriptor
    Inherits MellaRex.GlobalizedBaseObjectPropertyDescriptor
    Private m_kernel As CLMKernel
    Private m_object As CLMObject
    Public Sub New(ByRef basePropertyDescriptor As System.ComponentModel.PropertyDescriptor, ByVal _object As CLMObject)
        MyBase.New(basePropertyDescriptor, _object)
        m_object = _object
        ' GetKernel fills m_kernel through its argument, so it must run after m_object is
        ' assigned.
        m_object.GetKernel(m_kernel)
    End Sub
    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Return MyBase.IsReadOnly
        End Get
    End Property
End Class


''' <summary>
''' This editor assumes the edited object is a NETComClass, and any other type fails the conversion.
''' </summary>
Public Class BGColorEditor
    Inherits MellaRex.CColorEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As LMHypKernelWrp6.CLMKernel
        Dim netObject As NETComClass = objet
        Return netObject.m_kernel
    End Function
    Public Overrides Function GetFormOwner(ByVal objet As Object) As System.Windows.Forms.Form
        Dim netObject As NETComClass = objet
        ' The colour dialog is owned by the form that hosts the property grid.
        Return netObject.m_propertygrid.ParentForm
    End Function
    ''' <summary>
    ''' Assigning through the BGColor property, not BgGColorStr directly, makes a colour picked in
    ''' the editor push an undo entry like a grid edit.
    ''' </summary>
    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        objet.BGColor = str
    End Sub
End Class
