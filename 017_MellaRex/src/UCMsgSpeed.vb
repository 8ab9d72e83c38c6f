''' <summary>
''' Sets a message's speed (0 to 100) with TrackBarSpeed; shown by the message's speed editor
''' through m_service.ShowDialog. Enter or OK keeps the value, Escape cancels.
''' </summary>
Public Class UCMsgSpeed
    Inherits System.Windows.Forms.Form

    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService

    ''' <summary>
    ''' The range is 0 to 100 with a tick every 10, as set in InitializeComponent. It is public so
    ''' code outside the form can set and read Value.
    ''' </summary>
    Public WithEvents TrackBarSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TrackBarSpeed = New System.Windows.Forms.TrackBar
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        Me.TrackBarSpeed.Location = New System.Drawing.Point(4, 4)
        Me.TrackBarSpeed.Maximum = 100
        Me.TrackBarSpeed.Minimum = 0
        Me.TrackBarSpeed.Name = "TrackBarSpeed"
        Me.TrackBarSpeed.Size = New System.Drawing.Size(200, 45)
        Me.TrackBarSpeed.TabIndex = 0
        Me.TrackBarSpeed.TickFrequency = 10
        Me.butOK.Location = New System.Drawing.Point(48, 52)
        Me.butOK.Name = "butOK"
        Me.butOK.Size = New System.Drawing.Size(75, 23)
        Me.butOK.TabIndex = 1
        Me.butOK.Text = "OK"
        Me.butCancel.Location = New System.Drawing.Point(129, 52)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.Size = New System.Drawing.Size(75, 23)
        Me.butCancel.TabIndex = 2
        Me.butCancel.Text = "Cancel"
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TrackBarSpeed)
        Me.Panel1.Controls.Add(Me.butOK)
        Me.Panel1.Controls.Add(Me.butCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Name = "Panel1"
        Me.AcceptButton = Me.butOK
        Me.CancelButton = Me.butCancel
        Me.ClientSize = New System.Drawing.Size(210, 82)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "UCMsgSpeed"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Assigning DialogResult closes the modal form and makes ShowDialog return OK, and the
        ' track bar keeps its Value.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub
End Class
