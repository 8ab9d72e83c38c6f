''' <summary>
''' The wait form that FormApp's constructor shows while the engine, the licence and the preferences load.
''' </summary>
Public Class FormLoad
    Inherits System.Windows.Forms.Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.FixedSingle
        ControlBox = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(300, 60)
        Dim label As New Label
        label.Dock = DockStyle.Fill
        label.TextAlign = ContentAlignment.MiddleCenter
        label.Text = "Loading, please wait..."
        Controls.Add(label)
    End Sub
End Class
