' Exposes one entry of a kernel-held mask-color palette as an expandable property-grid object,
' with a modal color picker and a painted swatch. CPaletteColor reads and writes the entry's RGB,
' transparency and name through the kernel by its index on every access, so it keeps no copy of
' the color. CPaletteColorEditor parses the "R, G, B" text that ColorStr produces, opens a
' chooser, and writes the result back through an overridable SetValue hook. PaletteColorEditor
' fills that hook and the kernel and owner-form hooks from the CPaletteColor being edited. In
' real-time mode, each change pushes a palette undo step before writing and asks the kernel to
' regenerate objects afterwards.
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.ComponentModel.Design
Imports System.Drawing.Drawing2D
Imports System.Resources
Imports LMUtilRes6
Imports LMHypKernelWrp6

''' <summary>
''' ExpandableObjectConverter lets the grid open this object to show Transparence and ColorName,
''' while the editor supplies the swatch and the picker for the collapsed row.
''' </summary>
<TypeConverter(GetType(ExpandableObjectConverter)), Editor(GetType(PaletteColorEditor), GetType(UITypeEditor))> _
Public Class CPaletteColor
    Inherits GlobalizedObject
#Region "Declarations obsoletes"
    Private m_ResMan As New ResourceManager(GetType(CPaletteColor))
    ''' <summary>
    ''' Set to True around the self-assignments in the ColorName setter so that restoring the old
    ''' name skips the user-color confirmation prompt.
    ''' </summary>
    Private m_skipWarn As Boolean = False

    ''' <summary>
    ''' Public because PaletteColorEditor reads the kernel and the grid from outside this class to
    ''' drive the color chooser.
    ''' </summary>
    Public m_kernel As CLMKernel
    Public m_propertygrid As System.Windows.Forms.PropertyGrid
    Private m_colorIndex As Integer
    Private m_control As Control
    ''' <summary>
    ''' When True, edits are bracketed by PushUndoPalette before the write and RegenerateObjects
    ''' after it, and duplicate color names are not rejected.
    ''' </summary>
    Private m_realtime As Boolean

    Private m_cpal As CPalette

    Public Sub New(ByRef kernel As CLMKernel, ByRef propGrid As PropertyGrid, ByVal colorIndex As Integer, ByRef ctrl As Control, ByVal realtime As Boolean, ByRef cpal As CPalette)
        m_kernel = kernel
        m_propertygrid = propGrid
        m_colorIndex = colorIndex
        m_control = ctrl
        m_realtime = realtime
        m_cpal = cpal
    End Sub
#End Region
#Region "Gestion des Events"
    ''' <summary>
    ''' Reports no events by setting the array to Nothing; the Overridable modifier leaves room for
    ''' derived classes to supply names.
    ''' </summary>
    Public Overridable Sub GetEventsName(ByRef EventsName() As String)
        EventsName = Nothing
    End Sub
    Public Overridable Sub GetEventsDescription(ByRef EventsName() As String)
        EventsName = Nothing
    End Sub
#End Region
#Region "Gestion Des Proprietes"
    ''' <summary>
    ''' Builds the descriptor cache once and returns it on every later call, whatever attributes are
    ''' passed then. The loop runs from the last descriptor to the first, so the cached collection
    ''' holds them in reverse order. Each one is wrapped so that it knows this entry's color index.
    ''' </summary>
    Public Overrides Function DerivedClassGetPropertiesParam(ByVal attributes() As Attribute) As PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            ' Gather list of modified property descriptors using
            ' the default Properties collection
            Dim originalProps As PropertyDescriptorCollection = _
            TypeDescriptor.GetProperties(Me, attributes, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For i As Integer = originalProps.Count - 1 To 0 Step -1
                Dim basePropertyDescriptor As PropertyDescriptor = originalProps(i)
                globalizedProps.Add(New CPaletteColorPropertyDescriptor(basePropertyDescriptor, Me.m_colorIndex))
            Next i
        End If
        Return globalizedProps
    End Function
    ''' <summary>
    ''' Same cache as the attribute overload: whichever of the two runs first fills globalizedProps,
    ''' and both return it after that.
    ''' </summary>
    Public Overrides Function DerivedClassGetProperties() As System.ComponentModel.PropertyDescriptorCollection
        If globalizedProps Is Nothing Then
            ' Gather list of modified property descriptors using
            ' the default Properties collection
            Dim originalProps As PropertyDescriptorCollection = _
            TypeDescriptor.GetProperties(Me, True)
            globalizedProps = New PropertyDescriptorCollection(Nothing)
            For i As Integer = originalProps.Count - 1 To 0 Step -1
                Dim basePropertyDescriptor As PropertyDescriptor = originalProps(i)
                globalizedProps.Add(New CPaletteColorPropertyDescriptor(basePropertyDescriptor, Me.m_colorIndex))
            Next i
        End If
        Return globalizedProps
    End Function
#End Region
#Region "Proprietes cachees"
    <Editor(GetType(PaletteColorEditor), GetType(UITypeEditor)), Browsable(False)> _
    Public Property ColorStr() As String
        Get
            ' An index past the palette's end yields an empty string, which PaintValue treats as
            ' nothing to draw.
            If m_colorIndex >= m_kernel.GetNMaskColor() Then
                Return ""
            Else
                Dim sn As String
                Dim B As Byte
                Dim mtransp As Integer
                Dim G, R As Integer
                ' Fetches the channels, transparency and name of this entry from the kernel; only
                ' R, G and B are used to build the text.
                m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, mtransp, sn)
                Return R & ", " & G & ", " & B
            End If
        End Get
        Set(ByVal Value As String)
            Dim sn As String
            Dim B, G, R, pos1, pos2, pos3, transp As Integer
            m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, transp, sn)
            ' Parses "R, G, B" by comma positions. For "12, 34, 56", pos1 is 3 and R is 12. pos2
            ' is 7, so G is CInt(" 34"), which is 34. B is CInt(" 56") from position 8 to the end,
            ' which is 56.
            pos1 = InStr(Value, ",")
            R = CInt(Mid(Value, 1, pos1 - 1))
            pos2 = InStr(pos1 + 1, Value, ",")
            G = CInt(Mid(Value, pos1 + 1, pos2 - pos1 - 1))
            pos3 = InStr(pos2 + 1, Value, ",")
            B = CInt(Mid(Value, pos2 + 1))

            If m_realtime = True Then
                ' The undo snapshot is pushed before SetMaskColorAt so that it captures the
                ' palette as it was before the edit.
                m_kernel.PushUndoPalette()
            End If

            ' Writes the new RGB and keeps the transparency and name read earlier, so only the
            ' channels change.
            m_kernel.SetMaskColorAt(m_colorIndex, R, G, B, transp, sn)

            ' The control is repainted in both modes; only the object regeneration depends on
            ' m_realtime.
            m_control.Refresh()
            If m_realtime Then
                m_kernel.RegenerateObjects()
            End If

            ' Notifies the owning palette after the kernel holds the new value.
            m_cpal.RaiseColorChange()

        End Set
    End Property
    <Browsable(False)> _
    Public ReadOnly Property ColorIndex() As Integer
        Get
            Return m_colorIndex
        End Get
    End Property
#End Region
#Region "Proprietes visibles"
    ''' <summary>
    ''' Exposed as a String for the grid, although the kernel stores an Integer. The getter returns
    ''' that Integer converted to text.
    ''' </summary>
    Public Property Transparence() As String
        Get
            Dim sn As String
            Dim B As Byte
            Dim mtransp As Integer
            Dim G, R As Integer
            m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, mtransp, sn)
            Return mtransp
        End Get
        Set(ByVal Value As String)
            Dim sn As String
            Dim B, G, R, transp As Integer
            m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, transp, sn)
            Dim newTransp As Integer = 0
            Try
                ' Text that CInt cannot convert is answered by reassigning the current value, so
                ' the stored transparency stays as it was.
                newTransp = CInt(Value)
            Catch e As Exception
                Me.Transparence = Me.Transparence
                Return
            End Try

            ' The value is clamped to 0..100: "150" is stored as 100 and "-5" as 0.
            If newTransp < 0 Then newTransp = 0
            If newTransp > 100 Then newTransp = 100

            If m_realtime = True Then
                m_kernel.PushUndoPalette()
            End If

            ' Writes only the new transparency and keeps the RGB and name read at the start of the
            ' setter.
            m_kernel.SetMaskColorAt(m_colorIndex, R, G, B, newTransp, sn)

            If m_realtime Then
                m_kernel.RegenerateObjects()
            End If

        End Set
    End Property
    Public Property ColorName() As String
        Get
            If m_colorIndex > (m_kernel.GetNMaskColor - 1) Then Return "BUG"
            Dim sn As String
            Dim B As Byte
            Dim mtransp As Integer
            Dim G, R As Integer
            m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, mtransp, sn)
            ' Passes the stored name through VBHelpers.ConvertColorName before the grid shows it.
            Return VBHelpers.ConvertColorName(sn)
        End Get
        Set(ByVal Value As String)
            ' Any exception in the rename is passed on to the grid.
            Try
                ' An empty name is refused. The current name is written back with m_skipWarn set,
                ' so that the write-back does not show the user-color prompt.
                If Value = "" Then
                    MsgBox(m_ResMan.GetString("RES_EMPTY_COLORNAME"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                    m_skipWarn = True
                    Me.ColorName = Me.ColorName
                    m_skipWarn = False
                Else
                    Dim sn As String
                    Dim B, G, R, transp As Integer

                    ' Checks every other entry for the same name, ignoring case. A match stops the
                    ' rename only when m_realtime is False; in real-time mode the loop finds the
                    ' match and does nothing with it.
                    For i As Integer = 0 To m_kernel.GetNMaskColor() - 1
                        m_kernel.GetMaskColorAt(i, R, G, B, transp, sn)
                        If i <> m_colorIndex And sn.ToUpper = Value.ToUpper Then
                            If m_realtime = False Then
                                MsgBox(m_ResMan.GetString("RES_COLORNAME_EXISTS"), MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
                                m_skipWarn = True
                                Me.ColorName = Me.ColorName
                                m_skipWarn = False
                                Exit Property
                            End If
                        End If
                    Next
                    ' Entries at or above G_NB_FIXED_COLORS need a Yes before they are renamed,
                    ' unless m_skipWarn is set. Any other answer restores the current name.
                    If m_colorIndex >= VBHelpers.G_NB_FIXED_COLORS And Not m_skipWarn Then
                        Dim rep As Integer = MsgBox(m_ResMan.GetString("RES_USER_COLOR_CHANGE"), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_WARNING"))
                        If rep <> MsgBoxResult.Yes Then
                            m_skipWarn = True
                            Me.ColorName = Me.ColorName
                            m_skipWarn = False
                            Exit Property
                        End If
                    End If

                    If m_realtime Then
                        m_kernel.PushUndoPalette()
                    End If
                    ' Reads the entry again just before writing, so the RGB and transparency that
                    ' go into SetMaskColorAt are this entry's own and not the values left by the
                    ' last entry of the loop.
                    m_kernel.GetMaskColorAt(m_colorIndex, R, G, B, transp, sn)

                    m_kernel.SetMaskColorAt(m_colorIndex, R, G, B, transp, Value)

                    m_control.Refresh()
                End If
            Catch
                Throw
            End Try
        End Set
    End Property
#End Region
#Region "Accesseurs de Properties"

#End Region
    ''' <summary>
    ''' Makes the collapsed grid row read as the "R, G, B" text of the entry.
    ''' </summary>
    Public Overrides Function ToString() As String
        Return Me.ColorStr
    End Function
End Class

''' <summary>
''' Wraps each property descriptor of a CPaletteColor so that read-only status can depend on which
''' palette entry is shown.
''' </summary>
Public Class CPaletteColorPropertyDescriptor
    Inherits GlobalizedPropertyDescriptor
    Private m_colorIndex As Integer
    Public Sub New(ByRef basePropertyDescriptor As PropertyDescriptor, ByRef colorIndex As Integer)
        MyBase.New(basePropertyDescriptor)
        Me.m_colorIndex = colorIndex
    End Sub
    Public Overrides ReadOnly Property IsReadOnly() As Boolean
        Get
            Dim pname As String = Me.basePropertyDescriptor.Name
            ' ColorName is editable only for entries at or above G_NB_FIXED_COLORS, which matches
            ' the range where the setter asks for confirmation. Every other property keeps the
            ' read-only status of the wrapped descriptor.
            If pname = "ColorName" Then
                If Me.m_colorIndex >= VBHelpers.G_NB_FIXED_COLORS Then
                    Return False
                Else
                    Return True
                End If
            Else
                Return MyBase.IsReadOnly
            End If
        End Get
    End Property
End Class

''' <summary>
''' Handles two cases by the grid's context. When the palette itself is being edited, value is the
''' CPaletteColor. When a CPaletteColor is being edited, value is its ColorStr text and
''' context.Instance is the object.
''' </summary>
Public Class CPaletteColorEditor
    Inherits UITypeEditor

    Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Return UITypeEditorEditStyle.Modal
    End Function

    ''' <summary>
    ''' Hook for the kernel that ChooseColor receives. This base returns Nothing, and
    ''' PaletteColorEditor overrides it.
    ''' </summary>
    Public Overridable Function GetKernel(ByVal objet As Object) As CLMKernel
        Return Nothing
    End Function

    Public Overridable Function GetFormOwner(ByVal objet As Object) As Form
        Return Nothing
    End Function

    Public Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim objet As Object
        Dim initialcolor, str As String
        ' In either case objet ends up as the CPaletteColor to update and initialcolor as its "R,
        ' G, B" text.
        If TypeOf (context.Instance) Is CPalette Then
            Dim bc As CPaletteColor = CType(value, CPaletteColor)
            objet = value
            initialcolor = bc.ColorStr
        ElseIf TypeOf (context.Instance) Is CPaletteColor Then
            objet = context.Instance
            initialcolor = CStr(value)
        End If

        Dim R As Integer = 0
        Dim G As Integer = 0
        Dim B As Integer = 0
        ' Without an initial color the chooser opens on 0, 0, 0. Split on "," leaves leading
        ' spaces, which CInt accepts, so " 34" parses as 34.
        If Not initialcolor Is Nothing Then
            Dim astr() As String
            astr = Split(initialcolor, ",")
            R = CInt(astr(0))
            G = CInt(astr(1))
            B = CInt(astr(2))
        End If

        Dim myutil As New Util
        Dim temp As Color
        ' A False result means the chooser was cancelled, so the value comes back unchanged.
        If Not myutil.ChooseColor(GetKernel(objet), GetFormOwner(objet), Color.FromArgb(R, G, B), temp) Then
            Return value 'on quitte
        Else
            R = temp.R
            G = temp.G
            B = temp.B
            ' Rebuilds the text in the same "R, G, B" form that the ColorStr setter parses.
            str = CStr(R) & ", " & CStr(G) & ", " & CStr(B)
            If TypeOf (context.Instance) Is CPalette Then
                Dim bc As CPaletteColor = CType(value, CPaletteColor)
                objet = value
                SetValue(objet, str)
            ElseIf TypeOf (context.Instance) Is CPaletteColor Then
                objet = context.Instance
                SetValue(objet, str)
            End If

            ' The original value is returned because the change has already been applied through
            ' SetValue on the CPaletteColor.
            Return value
        End If
    End Function

    Public Overrides Function GetPaintValueSupported(ByVal context As ITypeDescriptorContext) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Fills the swatch with the entry's color. A nonzero transparency is drawn on top as its
    ''' number, in the inverted color, so that it stands out against any fill.
    ''' </summary>
    Public Overrides Sub PaintValue(ByVal e As PaintValueEventArgs)
        Dim initialcolor As String
        Dim R As Integer = 255
        Dim G As Integer = 255
        Dim B As Integer = 255
        Dim atemp() As String
        Dim transparence As Integer = 0
        If TypeOf (e.Value) Is CPaletteColor Then
            Dim bc As CPaletteColor = CType(e.Value, CPaletteColor)
            initialcolor = bc.ColorStr
            transparence = CInt(bc.Transparence)
        Else
            initialcolor = CStr(e.Value)
        End If
        ' An empty ColorStr, which occurs when the index is past the palette's end, leaves the
        ' swatch unpainted.
        If Not initialcolor Is Nothing AndAlso initialcolor <> "" Then
            atemp = Split(initialcolor, ",")
            R = CInt(atemp(0))
            G = CInt(atemp(1))
            B = CInt(atemp(2))

            Dim br As Brush = New SolidBrush(Color.FromArgb(R, G, B))
            e.Graphics.FillRectangle(br, e.Bounds)

            If transparence <> 0 Then 'make text
                Dim s As String = transparence
                ' Each channel is inverted: a fill of 200, 30, 0 gets text colored 55, 225, 255.
                R = 255 - R
                G = 255 - G
                B = 255 - B
                br.Dispose()
                br = New SolidBrush(Color.FromArgb(R, G, B))
                Dim fo As New Font(Control.DefaultFont.FontFamily, 7, FontStyle.Regular, GraphicsUnit.Pixel)
                Dim size As SizeF
                size = e.Graphics.MeasureString(s, fo, New SizeF(CType(e.Bounds.Width, Single), CType(e.Bounds.Height, Single)), StringFormat.GenericDefault, Len(s), 1)
                ' Centers the text in the bounds by subtracting the measured size and halving the
                ' remainder, then shifts it one pixel to the right.
                e.Graphics.DrawString(s, fo, br, CType(e.Bounds.X + ((e.Bounds.Width - size.Width) / 2) + 1, Single), CType(e.Bounds.Y + ((e.Bounds.Height - size.Height) / 2), Single))
                fo.Dispose()
            End If
            br.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Hook that applies the chosen "R, G, B" text. This base does nothing, so EditValue changes
    ''' nothing unless a subclass overrides it.
    ''' </summary>
    Public Overridable Sub SetValue(ByVal objet As Object, ByVal str As String)

    End Sub
End Class

''' <summary>
''' The editor named on CPaletteColor. It fills the base hooks from the edited object's public
''' kernel and property grid, and writes through its ColorStr setter.
''' </summary>
Public Class PaletteColorEditor
    Inherits CPaletteColorEditor
    Public Overrides Function GetKernel(ByVal objet As Object) As CLMKernel
        Dim bc As CPaletteColor = CType(objet, CPaletteColor)
        Return bc.m_kernel
    End Function

    Public Overrides Function GetFormOwner(ByVal objet As Object) As Form
        Dim bc As CPaletteColor = CType(objet, CPaletteColor)
        ' The grid's parent form becomes the owner of the color chooser.
        Return bc.m_propertygrid.ParentForm
    End Function

    Public Overrides Sub SetValue(ByVal objet As Object, ByVal str As String)
        Dim bc As CPaletteColor = CType(objet, CPaletteColor)
        ' Going through the ColorStr setter brings its undo, refresh, regeneration and change
        ' notification with the new color.
        bc.ColorStr = str
    End Sub
End Class
