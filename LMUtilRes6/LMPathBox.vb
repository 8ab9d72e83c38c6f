''' <summary>A text box for a file path: a UserControl holding one TextBox that fills it.</summary>
<System.ComponentModel.DefaultEvent("TextChanged")> _
Public Class LMPathBox
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' WithEvents lets Box_TextChanged handle this box. Because the box is docked to fill, it
    ''' covers the whole control.
    ''' </summary>
    Private WithEvents Box As New TextBox()

    Public Sub New()
        Box.Dock = DockStyle.Fill
        Controls.Add(Box)
        ' The starting height is the inner box's preferred height, so the control begins one text
        ' line tall.
        Size = New Size(200, Box.PreferredHeight)
    End Sub

    ''' <summary>
    ''' UserControl hides Text from the property grid and from designer code. These attributes bring
    ''' it back, so a path typed in the designer is saved.
    ''' </summary>
    <System.ComponentModel.Browsable(True), System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property Text() As String
        Get
            ' The text lives only in the inner box; the UserControl's own Text storage is not
            ' used.
            Return Box.Text
        End Get
        Set(ByVal value As String)
            Box.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Re-raises each change of the inner box as this control's TextChanged, its default event.
    ''' Handlers attached to LMPathBox therefore see every edit.
    ''' </summary>
    Private Sub Box_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Box.TextChanged
        OnTextChanged(e)
    End Sub

    ''' <summary>
    ''' This property and the ones below pass straight through to the inner TextBox and store
    ''' nothing here.
    ''' </summary>
    Public Property Multiline() As Boolean
        Get
            Return Box.Multiline
        End Get
        Set(ByVal value As Boolean)
            Box.Multiline = value
        End Set
    End Property
    Public Property MaxLength() As Integer
        Get
            Return Box.MaxLength
        End Get
        Set(ByVal value As Integer)
            Box.MaxLength = value
        End Set
    End Property
    Public Property PasswordChar() As Char
        Get
            Return Box.PasswordChar
        End Get
        Set(ByVal value As Char)
            Box.PasswordChar = value
        End Set
    End Property
    Public Property ScrollBars() As ScrollBars
        Get
            Return Box.ScrollBars
        End Get
        Set(ByVal value As ScrollBars)
            Box.ScrollBars = value
        End Set
    End Property
    Public Property TextAlign() As HorizontalAlignment
        Get
            Return Box.TextAlign
        End Get
        Set(ByVal value As HorizontalAlignment)
            Box.TextAlign = value
        End Set
    End Property
    Public Property WordWrap() As Boolean
        Get
            Return Box.WordWrap
        End Get
        Set(ByVal value As Boolean)
            Box.WordWrap = value
        End Set
    End Property
    ''' <summary>
    ''' Reads and writes the inner box's AutoSize, not the base property, so the outer control's own
    ''' AutoSize setting stays unchanged.
    ''' </summary>
    Public Overrides Property AutoSize() As Boolean
        Get
            Return Box.AutoSize
        End Get
        Set(ByVal value As Boolean)
            Box.AutoSize = value
        End Set
    End Property
End Class
