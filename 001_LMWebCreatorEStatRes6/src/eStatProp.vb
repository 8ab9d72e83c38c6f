' Exposes a page element's settings to a property grid and keeps a list of account profiles in the
' per-user settings store that GetSetting and SaveSetting use. SetObject binds the element and
' loads the profiles. The SerialNumber getter reloads them and picks the profile whose serial
' matches the element's, and the login, password and email getters read that same match.
' SerialChoice offers the loaded serials as a drop-down. CCreateSerialEditor adds a new profile,
' saves the whole list, reloads it on every selected instance and assigns the new serial through
' the SerialNumber setter, which records an undo entry before changing the element.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports mshtml
Imports MellaRex
Imports LMHypEStatWRP6
<ComClass(NETComClass.ClassId, NETComClass.InterfaceId, NETComClass.EventsId)> _
Public Class NETComClass

    Inherits ClassBasePropertiesObject
    'local variable(s) to hold property value(s)
    Public m_EStatList As Collection

    ''' <summary>
    ''' Profile matching the element's serial, as set by FindEstatNode; Nothing when no profile
    ''' matches.
    ''' </summary>
    Public m_EstatNode As Estat
    Public Sub New()
        MyBase.New()
        ' The list stays empty until SetObject or LoadEstatListFromRegistry fills it.
        m_EStatList = New Collection

    End Sub

    ''' <summary>
    ''' Loads profiles after binding so the getters and the serial drop-down see stored data; always
    ''' returns True.
    ''' </summary>
    Public Function SetObject(ByRef obj As Object) As Boolean
        SetObjectBase(obj)
        LoadEstatListFromRegistry()
        SetObject = True
    End Function


    ''' <summary>
    ''' Shows the edit dialog for the given object and returns True only when the user confirms with
    ''' OK. The language string is split by position: for "fr-CA", characters 1-2 give lang "fr" and
    ''' characters 4-5 give slang "CA".
    ''' </summary>
    Public Function ModifyDialog(ByRef estatparam As Object, ByVal lang As String) As Boolean

        Dim objDialog As FormEStat

        objDialog = New FormEStat(lang)
        objDialog.m_estat = estatparam
        objDialog.lang = Mid(lang, 1, 2)
        objDialog.slang = Mid(lang, 4, 2)
        objDialog.m_estat.SetWindowOwner(objDialog.Handle)

        ModifyDialog = False
        If objDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ModifyDialog = True
        End If
        ' The dialog is disposed whether it was confirmed or cancelled.
        objDialog.Dispose()
        objDialog = Nothing

    End Function

    Public Sub LoadEstatListFromRegistry()
        Dim estatItem As Estat
        ' A missing count falls back to "0", so the loop below does not run; a non-numeric stored
        ' value makes CInt throw.
        Dim count As Integer = CInt(GetSetting("DALSATIX-Estat", "Profiles", "count", "0"))
        ' Collection indices start at 1, so removing item 1 until Count is zero empties it; a
        ' reload replaces the list rather than merging into it.
        Do While m_EStatList.Count <> 0
            m_EStatList.Remove(1)
        Loop

        ' Profiles sit under subkeys Profile1 to ProfileN, and any missing value reads back as an
        ' empty string.
        For i As Integer = 1 To count
            estatItem = New Estat
            estatItem.SerialNumber = GetSetting("DALSATIX-EStat", "Profiles\Profile" & i, "SerialNumber", "")
            estatItem.Login = GetSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Login", "")
            estatItem.Password = GetSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Password", "")
            estatItem.Email = GetSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Email", "")
            estatItem.WebSite = GetSetting("DALSATIX-EStat", "Profiles\Profile" & i, "WebSite", "")
            m_EStatList.Add(estatItem)
        Next

    End Sub

    ''' <summary>
    ''' Picks the first profile whose serial equals the element's serial; Nothing if none matches.
    ''' </summary>
    Public Sub FindEstatNode()
        Dim estatItem As Estat
        Dim e As CLMEStat

        ' Cleared first so a lookup that finds nothing leaves Nothing rather than an earlier
        ' match.
        m_EstatNode = Nothing
        For i As Integer = 1 To m_EStatList.Count
            estatItem = m_EStatList.Item(i)
            ' Requires the bound object to be a CLMEStat, otherwise this assignment fails.
            e = m_object
            ' The first match wins, so with duplicate serials later profiles are never selected;
            ' an element with an empty serial matches a profile with an empty serial.
            If e.SerialNumber = estatItem.SerialNumber Then
                m_EstatNode = estatItem
                Exit For
            End If
        Next
    End Sub

    Public Sub SaveEstatListToRegistry()
        On Error Resume Next
        ' Removes the old section so entries beyond the new count do not linger; if the section
        ' does not exist yet, the error is ignored and the save goes on.
        DeleteSetting("DALSATIX-EStat", "Profiles")
        On Error GoTo 0

        ' Count and profiles are written in list order, so a later load rebuilds the same order
        ' and indices.
        SaveSetting("DALSATIX-EStat", "Profiles", "count", CStr(m_EStatList.Count))
        Dim estatItem As Estat
        For i As Integer = 1 To m_EStatList.Count
            estatItem = m_EStatList.Item(i)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & i, "SerialNumber", estatItem.SerialNumber)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Login", estatItem.Login)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Password", estatItem.Password)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & i, "Email", estatItem.Email)
            SaveSetting("DALSATIX-EStat", "Profiles\Profile" & i, "WebSite", estatItem.WebSite)
        Next
    End Sub

    ''' <summary>
    ''' These Shadows read-only wrappers hide inherited options from the grid, or show them without
    ''' allowing edits, while still returning the base values.
    ''' </summary>
    <Browsable(False)> _
    Public Shadows ReadOnly Property Maximize() As Boolean
        Get
            Return MyBase.Maximize
        End Get
    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Shadows ReadOnly Property Width() As Integer
        Get
            ' Width and Height stay visible under the options category but cannot be changed from
            ' the grid.
            Return CInt(MyBase.Width)
        End Get
    End Property

    <GlobalizedCategory("CAT_OPTIONS")> _
    Public Shadows ReadOnly Property Height() As Integer
        Get
            Return CInt(MyBase.Height)
        End Get
    End Property

    <Browsable(False)> _
    Public Shadows ReadOnly Property Visible() As Boolean
        Get
            Return MyBase.Visible
        End Get
    End Property

    <Browsable(False)> _
    Public Shadows ReadOnly Property Delai_App() As String
        Get
            Return MyBase.Delai_App
        End Get
    End Property

    <Browsable(False)> _
    Public Shadows ReadOnly Property Delai_DisApp() As String
        Get
            Return MyBase.Delai_DisApp
        End Get
    End Property

    <Browsable(False)> _
    Public Shadows ReadOnly Property Effect() As String
        Get
            Return MyBase.Effect
        End Get
    End Property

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

    ''' <summary>
    ''' The getter reloads from the store on every read, so profiles added by the editor appear at
    ''' once. It returns "" when no profile matches, even if the element holds a serial. The setter
    ''' records the old value for undo and does not check the value against the list.
    ''' </summary>
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass)), _
     TypeConverter(GetType(SerialChoice))> _
    Public Property SerialNumber() As String
        Get
            LoadEstatListFromRegistry()
            FindEstatNode()
            If m_EstatNode Is Nothing Then
                Return ""
            End If
            Return m_EstatNode.SerialNumber
        End Get
        Set(ByVal Value As String)
            Dim objEstat As CLMEStat = m_object
            m_kernel.PushUndoPropertyBSTR(objEstat.ObjectName, "SerialNumber", objEstat.SerialNumber)
            objEstat.SerialNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' Uses the list as already loaded without reloading; it depends on SetObject or the
    ''' SerialNumber getter having filled it.
    ''' </summary>
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public ReadOnly Property eStatLogin() As String
        Get
            FindEstatNode()
            If m_EstatNode Is Nothing Then
                Return ""
            End If
            Return m_EstatNode.Login
        End Get
    End Property

    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public ReadOnly Property eStatPassword() As String
        Get
            FindEstatNode()
            If m_EstatNode Is Nothing Then
                Return ""
            End If
            Return m_EstatNode.Password
        End Get
    End Property

    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public ReadOnly Property eStatEmail() As String
        Get
            FindEstatNode()
            If m_EstatNode Is Nothing Then
                Return ""
            End If
            Return m_EstatNode.Email
        End Get
    End Property

    ''' <summary>
    ''' Passes straight through to the element, with an undo entry pushed before each change.
    ''' </summary>
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property PageName() As String
        Get
            Dim objEstat As CLMEStat = m_object
            Return objEstat.PageName
        End Get
        Set(ByVal Value As String)
            Dim objEstat As CLMEStat = m_object
            m_kernel.PushUndoPropertyBSTR(objEstat.ObjectName, "PageName", objEstat.PageName)
            objEstat.PageName = Value
        End Set
    End Property

    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass))> _
    Public Property SectionName() As String
        Get
            Dim objEstat As CLMEStat = m_object
            Return objEstat.SectionName
        End Get
        Set(ByVal Value As String)
            Dim objEstat As CLMEStat = m_object
            m_kernel.PushUndoPropertyBSTR(objEstat.ObjectName, "SectionName", objEstat.SectionName)
            objEstat.SectionName = Value
        End Set
    End Property

    ''' <summary>
    ''' Always reads "" and ignores assignments; the property only hosts the editor, whose side
    ''' effects add a profile and set SerialNumber.
    ''' </summary>
    <GlobalizedCategory("CAT_OWNPROP", GetType(NETComClass)), _
     Editor(GetType(CCreateSerialEditor), GetType(UITypeEditor)), _
     TypeConverter(GetType(FilenameNoEditableConverter))> _
    Public Property CreateSerial() As String
        Get
            Return ""
        End Get
        Set(ByVal Value As String)
        End Set
    End Property

    'id of the class
    Public Const ClassId As String = "F883C726-FE18-4B44-B798-D56F56641B0B"
    Public Const InterfaceId As String = "32A4BEB1-5FB8-4AD7-851F-DDCAC9A894C9"
    Public Const EventsId As String = "A8B0D264-E505-4A18-9FAA-6EF8EAECA7FE"

End Class


''' <summary>
''' Turns the profile list into an exclusive drop-down, so only stored serials can be picked.
''' </summary>
Public Class SerialChoice
    Inherits System.ComponentModel.StringConverter

    Public Overrides Function GetStandardValuesSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True   ' Return True if your class has a GetStandardValues.
    End Function 'GetStandardValuesSupported

    Public Overrides Function GetStandardValuesExclusive(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True ' Return True if the values returned 
        ' are exclusive to the list. 
    End Function 'GetStandardValuesExclusive

    Public Overloads Overrides Function GetStandardValues(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.ComponentModel.TypeConverter.StandardValuesCollection

        Dim SerialArray() As String
        Dim objectsArray As System.Array
        Dim l As NETComClass
        Dim estatItem As Estat
        Dim i As Object
        ' With several objects selected, Instance is an array and the first object's list feeds
        ' the drop-down.
        If TypeOf context.Instance Is System.Array Then
            objectsArray = context.Instance
            l = objectsArray(0)
        Else
            l = context.Instance
        End If
        ' With zero profiles this becomes ReDim(-1), an empty array, so the drop-down is empty.
        ReDim SerialArray(l.m_EStatList.Count - 1)
        ' The 1-based Collection fills a 0-based array, hence i - 1.
        For i = 1 To l.m_EStatList.Count
            estatItem = l.m_EStatList.Item(i)
            SerialArray(i - 1) = estatItem.SerialNumber
        Next i

        Return New StandardValuesCollection(SerialArray)
    End Function 'GetStandardValues
End Class


''' <summary>
''' Modal editor behind CreateSerial that registers a new profile and applies its serial.
''' </summary>
Public Class CCreateSerialEditor

    Inherits System.Drawing.Design.UITypeEditor

    Public Overrides Function GetEditStyle( _
    ByVal context As System.ComponentModel.ITypeDescriptorContext _
    ) As System.Drawing.Design.UITypeEditorEditStyle
        ' Indicates that this editor can display a Form-based interface. 
        Return UITypeEditorEditStyle.Modal
    End Function

    ' Displays the UI for value selection.
    Public Overrides Function EditValue( _
            ByVal context As System.ComponentModel.ITypeDescriptorContext, _
            ByVal provider As System.IServiceProvider, _
            ByVal value As Object) As Object

        Dim objectsArray As System.Array
        Dim estatItem As Estat
        Dim objEstat As CLMEStat

        Dim l As NETComClass
        If TypeOf context.Instance Is System.Array Then
            objectsArray = context.Instance
            l = objectsArray(0)
        Else
            l = context.Instance
        End If
        objEstat = l.m_object

        Dim objDialog As FormGetSerialNumber
        objDialog = New FormGetSerialNumber
        ' Kernel and language are given to the dialog before it is shown.
        objDialog.m_kernel = l.m_kernel
        l.m_kernel.GetAppliactionLanguage(objDialog.m_lang)

        objDialog.ShowDialog()

        ' On cancel, the original value is returned and nothing is added or saved.
        If objDialog.DialogResult <> Windows.Forms.DialogResult.OK Then
            EditValue = value
            Exit Function

        End If

        ' The new profile is appended without a duplicate check; if its serial already exists,
        ' FindEstatNode keeps returning the earlier profile.
        estatItem = New Estat
        estatItem.SerialNumber = objDialog.TextSerialNumber.Text
        estatItem.Login = objDialog.TextLogin.Text
        estatItem.Password = objDialog.TextPassword.Text
        estatItem.Email = objDialog.TextEmail.Text
        estatItem.WebSite = objDialog.TextWebSite.Text
        l.m_EStatList.Add(estatItem)
        ' Saved through the first instance only; the other instances pick the profile up by
        ' reloading from the store below.
        l.SaveEstatListToRegistry()
        objDialog.Dispose()

        If TypeOf context.Instance Is System.Array Then
            Dim objectsArr As System.Array = context.Instance
            Dim ii As Object
            For ii = 0 To objectsArr.Length - 1
                Dim ll As NETComClass = objectsArr(ii)
                ll.LoadEstatListFromRegistry()
                ' Each assignment goes through the setter, so every selected element gets its own
                ' undo entry.
                ll.SerialNumber = estatItem.SerialNumber
            Next
        Else
            l.LoadEstatListFromRegistry()
            l.SerialNumber = estatItem.SerialNumber
        End If
        ' Marks the end of the undo entries pushed by the setters above.
        l.m_kernel.UndoPropertyMarkEnd()

        l.m_kernel.ForceEventObjectModified()

        ' Returns the unchanged value, since CreateSerial holds nothing; the real change is made
        ' through SerialNumber.
        EditValue = value

    End Function

End Class
