Public Class FormTrace

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Appends as given, with no line break added.
    ''' </summary>
    Public Sub Log(ByVal str As String)
        TextBox1.Text = TextBox1.Text & str
    End Sub


End Class
