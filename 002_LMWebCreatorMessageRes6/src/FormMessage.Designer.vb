Option Strict Off
Option Explicit On
Partial Public Class FormMessage
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ButOk As System.Windows.Forms.Button
	Friend WithEvents ButCancel As System.Windows.Forms.Button
	Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
	Friend WithEvents ImageUtilList As System.Windows.Forms.ImageList
	Friend WithEvents TabMessage As System.Windows.Forms.TabPage
    Friend WithEvents ButHelp As System.Windows.Forms.Button
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents radMsgBox As System.Windows.Forms.RadioButton
	Friend WithEvents radTitleBar As System.Windows.Forms.RadioButton
	Friend WithEvents radStatusBar As System.Windows.Forms.RadioButton
	Friend WithEvents txtMessage As System.Windows.Forms.TextBox
	Friend WithEvents panType As System.Windows.Forms.Panel
	Friend WithEvents radLtrTypewritter As System.Windows.Forms.RadioButton
	Friend WithEvents radFlashing As System.Windows.Forms.RadioButton
	Friend WithEvents radPlainText As System.Windows.Forms.RadioButton
	Friend WithEvents radRtlSlide As System.Windows.Forms.RadioButton
    Friend WithEvents radBouncing As System.Windows.Forms.RadioButton
    Friend WithEvents radMarquee As System.Windows.Forms.RadioButton
	Friend WithEvents chkInitialyActive As System.Windows.Forms.CheckBox
	Friend WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents txtName As System.Windows.Forms.TextBox
	Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine1 As LMUtilRes6.LMShadowLine
	Friend WithEvents LabelInitialState As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine4 As LMUtilRes6.LMShadowLine
	Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine2 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine3 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine5 As LMUtilRes6.LMShadowLine
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents LmShadowLine6 As LMUtilRes6.LMShadowLine
    Friend WithEvents TrackBarSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents panSpeed As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
#End Region
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMessage))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ButHelp = New System.Windows.Forms.Button
        Me.ButOk = New System.Windows.Forms.Button
        Me.ButCancel = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabMessage = New System.Windows.Forms.TabPage
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LmShadowLine5 = New LMUtilRes6.LMShadowLine
        Me.Label4 = New System.Windows.Forms.Label
        Me.LmShadowLine3 = New LMUtilRes6.LMShadowLine
        Me.Label3 = New System.Windows.Forms.Label
        Me.LmShadowLine2 = New LMUtilRes6.LMShadowLine
        Me.LabelInitialState = New System.Windows.Forms.Label
        Me.LmShadowLine4 = New LMUtilRes6.LMShadowLine
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.LmShadowLine1 = New LMUtilRes6.LMShadowLine
        Me.chkInitialyActive = New System.Windows.Forms.CheckBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.radTitleBar = New System.Windows.Forms.RadioButton
        Me.radMsgBox = New System.Windows.Forms.RadioButton
        Me.radStatusBar = New System.Windows.Forms.RadioButton
        Me.panType = New System.Windows.Forms.Panel
        Me.radLtrTypewritter = New System.Windows.Forms.RadioButton
        Me.radFlashing = New System.Windows.Forms.RadioButton
        Me.radPlainText = New System.Windows.Forms.RadioButton
        Me.radRtlSlide = New System.Windows.Forms.RadioButton
        Me.radBouncing = New System.Windows.Forms.RadioButton
        Me.radMarquee = New System.Windows.Forms.RadioButton
        Me.LmShadowLine6 = New LMUtilRes6.LMShadowLine
        Me.panSpeed = New System.Windows.Forms.Panel
        Me.TrackBarSpeed = New System.Windows.Forms.TrackBar
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.ImageUtilList = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabMessage.SuspendLayout()
        Me.panType.SuspendLayout()
        Me.panSpeed.SuspendLayout()
        CType(Me.TrackBarSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.AccessibleDescription = resources.GetString("Panel1.AccessibleDescription")
        Me.Panel1.AccessibleName = resources.GetString("Panel1.AccessibleName")
        Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
        Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
        Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.Controls.Add(Me.ButHelp)
        Me.Panel1.Controls.Add(Me.ButOk)
        Me.Panel1.Controls.Add(Me.ButCancel)
        Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
        Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
        Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
        Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
        Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
        Me.Panel1.Text = resources.GetString("Panel1.Text")
        Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = resources.GetString("ButHelp.AccessibleDescription")
        Me.ButHelp.AccessibleName = resources.GetString("ButHelp.AccessibleName")
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CType(resources.GetObject("ButHelp.Enabled"), Boolean)
        Me.ButHelp.FlatStyle = CType(resources.GetObject("ButHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButHelp.Font = CType(resources.GetObject("ButHelp.Font"), System.Drawing.Font)
        Me.ButHelp.Image = CType(resources.GetObject("ButHelp.Image"), System.Drawing.Image)
        Me.ButHelp.ImageAlign = CType(resources.GetObject("ButHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.ImageIndex = CType(resources.GetObject("ButHelp.ImageIndex"), Integer)
        Me.ButHelp.ImeMode = CType(resources.GetObject("ButHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButHelp.Location = CType(resources.GetObject("ButHelp.Location"), System.Drawing.Point)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.RightToLeft = CType(resources.GetObject("ButHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButHelp.Size = CType(resources.GetObject("ButHelp.Size"), System.Drawing.Size)
        Me.ButHelp.TabIndex = CType(resources.GetObject("ButHelp.TabIndex"), Integer)
        Me.ButHelp.Text = resources.GetString("ButHelp.Text")
        Me.ButHelp.TextAlign = CType(resources.GetObject("ButHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'ButOk
        '
        Me.ButOk.AccessibleDescription = resources.GetString("ButOk.AccessibleDescription")
        Me.ButOk.AccessibleName = resources.GetString("ButOk.AccessibleName")
        Me.ButOk.Anchor = CType(resources.GetObject("ButOk.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOk.BackgroundImage = CType(resources.GetObject("ButOk.BackgroundImage"), System.Drawing.Image)
        Me.ButOk.Dock = CType(resources.GetObject("ButOk.Dock"), System.Windows.Forms.DockStyle)
        Me.ButOk.Enabled = CType(resources.GetObject("ButOk.Enabled"), Boolean)
        Me.ButOk.FlatStyle = CType(resources.GetObject("ButOk.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButOk.Font = CType(resources.GetObject("ButOk.Font"), System.Drawing.Font)
        Me.ButOk.Image = CType(resources.GetObject("ButOk.Image"), System.Drawing.Image)
        Me.ButOk.ImageAlign = CType(resources.GetObject("ButOk.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButOk.ImageIndex = CType(resources.GetObject("ButOk.ImageIndex"), Integer)
        Me.ButOk.ImeMode = CType(resources.GetObject("ButOk.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButOk.Location = CType(resources.GetObject("ButOk.Location"), System.Drawing.Point)
        Me.ButOk.Name = "ButOk"
        Me.ButOk.RightToLeft = CType(resources.GetObject("ButOk.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButOk.Size = CType(resources.GetObject("ButOk.Size"), System.Drawing.Size)
        Me.ButOk.TabIndex = CType(resources.GetObject("ButOk.TabIndex"), Integer)
        Me.ButOk.Text = resources.GetString("ButOk.Text")
        Me.ButOk.TextAlign = CType(resources.GetObject("ButOk.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButOk.Visible = CType(resources.GetObject("ButOk.Visible"), Boolean)
        '
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = resources.GetString("ButCancel.AccessibleDescription")
        Me.ButCancel.AccessibleName = resources.GetString("ButCancel.AccessibleName")
        Me.ButCancel.Anchor = CType(resources.GetObject("ButCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButCancel.BackgroundImage = CType(resources.GetObject("ButCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Dock = CType(resources.GetObject("ButCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.ButCancel.Enabled = CType(resources.GetObject("ButCancel.Enabled"), Boolean)
        Me.ButCancel.FlatStyle = CType(resources.GetObject("ButCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButCancel.Font = CType(resources.GetObject("ButCancel.Font"), System.Drawing.Font)
        Me.ButCancel.Image = CType(resources.GetObject("ButCancel.Image"), System.Drawing.Image)
        Me.ButCancel.ImageAlign = CType(resources.GetObject("ButCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.ImageIndex = CType(resources.GetObject("ButCancel.ImageIndex"), Integer)
        Me.ButCancel.ImeMode = CType(resources.GetObject("ButCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButCancel.Location = CType(resources.GetObject("ButCancel.Location"), System.Drawing.Point)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.RightToLeft = CType(resources.GetObject("ButCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButCancel.Size = CType(resources.GetObject("ButCancel.Size"), System.Drawing.Size)
        Me.ButCancel.TabIndex = CType(resources.GetObject("ButCancel.TabIndex"), Integer)
        Me.ButCancel.Text = resources.GetString("ButCancel.Text")
        Me.ButCancel.TextAlign = CType(resources.GetObject("ButCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.Visible = CType(resources.GetObject("ButCancel.Visible"), Boolean)
        '
        'TabControl1
        '
        Me.TabControl1.AccessibleDescription = resources.GetString("TabControl1.AccessibleDescription")
        Me.TabControl1.AccessibleName = resources.GetString("TabControl1.AccessibleName")
        Me.TabControl1.Alignment = CType(resources.GetObject("TabControl1.Alignment"), System.Windows.Forms.TabAlignment)
        Me.TabControl1.Anchor = CType(resources.GetObject("TabControl1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Appearance = CType(resources.GetObject("TabControl1.Appearance"), System.Windows.Forms.TabAppearance)
        Me.TabControl1.BackgroundImage = CType(resources.GetObject("TabControl1.BackgroundImage"), System.Drawing.Image)
        Me.TabControl1.Controls.Add(Me.TabMessage)
        Me.TabControl1.Dock = CType(resources.GetObject("TabControl1.Dock"), System.Windows.Forms.DockStyle)
        Me.TabControl1.Enabled = CType(resources.GetObject("TabControl1.Enabled"), Boolean)
        Me.TabControl1.Font = CType(resources.GetObject("TabControl1.Font"), System.Drawing.Font)
        Me.TabControl1.ImeMode = CType(resources.GetObject("TabControl1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabControl1.ItemSize = CType(resources.GetObject("TabControl1.ItemSize"), System.Drawing.Size)
        Me.TabControl1.Location = CType(resources.GetObject("TabControl1.Location"), System.Drawing.Point)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = CType(resources.GetObject("TabControl1.Padding"), System.Drawing.Point)
        Me.TabControl1.RightToLeft = CType(resources.GetObject("TabControl1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = CType(resources.GetObject("TabControl1.ShowToolTips"), Boolean)
        Me.TabControl1.Size = CType(resources.GetObject("TabControl1.Size"), System.Drawing.Size)
        Me.TabControl1.TabIndex = CType(resources.GetObject("TabControl1.TabIndex"), Integer)
        Me.TabControl1.Text = resources.GetString("TabControl1.Text")
        Me.TabControl1.Visible = CType(resources.GetObject("TabControl1.Visible"), Boolean)
        '
        'TabMessage
        '
        Me.TabMessage.AccessibleDescription = resources.GetString("TabMessage.AccessibleDescription")
        Me.TabMessage.AccessibleName = resources.GetString("TabMessage.AccessibleName")
        Me.TabMessage.Anchor = CType(resources.GetObject("TabMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TabMessage.AutoScroll = CType(resources.GetObject("TabMessage.AutoScroll"), Boolean)
        Me.TabMessage.AutoScrollMargin = CType(resources.GetObject("TabMessage.AutoScrollMargin"), System.Drawing.Size)
        Me.TabMessage.AutoScrollMinSize = CType(resources.GetObject("TabMessage.AutoScrollMinSize"), System.Drawing.Size)
        Me.TabMessage.BackgroundImage = CType(resources.GetObject("TabMessage.BackgroundImage"), System.Drawing.Image)
        Me.TabMessage.Controls.Add(Me.Label10)
        Me.TabMessage.Controls.Add(Me.Label9)
        Me.TabMessage.Controls.Add(Me.Label5)
        Me.TabMessage.Controls.Add(Me.LmShadowLine5)
        Me.TabMessage.Controls.Add(Me.Label4)
        Me.TabMessage.Controls.Add(Me.LmShadowLine3)
        Me.TabMessage.Controls.Add(Me.Label3)
        Me.TabMessage.Controls.Add(Me.LmShadowLine2)
        Me.TabMessage.Controls.Add(Me.LabelInitialState)
        Me.TabMessage.Controls.Add(Me.LmShadowLine4)
        Me.TabMessage.Controls.Add(Me.Label8)
        Me.TabMessage.Controls.Add(Me.txtName)
        Me.TabMessage.Controls.Add(Me.Label27)
        Me.TabMessage.Controls.Add(Me.LmShadowLine1)
        Me.TabMessage.Controls.Add(Me.chkInitialyActive)
        Me.TabMessage.Controls.Add(Me.txtMessage)
        Me.TabMessage.Controls.Add(Me.Label2)
        Me.TabMessage.Controls.Add(Me.Label1)
        Me.TabMessage.Controls.Add(Me.radTitleBar)
        Me.TabMessage.Controls.Add(Me.radMsgBox)
        Me.TabMessage.Controls.Add(Me.radStatusBar)
        Me.TabMessage.Controls.Add(Me.panType)
        Me.TabMessage.Controls.Add(Me.LmShadowLine6)
        Me.TabMessage.Controls.Add(Me.panSpeed)
        Me.TabMessage.Dock = CType(resources.GetObject("TabMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.TabMessage.Enabled = CType(resources.GetObject("TabMessage.Enabled"), Boolean)
        Me.TabMessage.Font = CType(resources.GetObject("TabMessage.Font"), System.Drawing.Font)
        Me.TabMessage.ImageIndex = CType(resources.GetObject("TabMessage.ImageIndex"), Integer)
        Me.TabMessage.ImeMode = CType(resources.GetObject("TabMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TabMessage.Location = CType(resources.GetObject("TabMessage.Location"), System.Drawing.Point)
        Me.TabMessage.Name = "TabMessage"
        Me.TabMessage.RightToLeft = CType(resources.GetObject("TabMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TabMessage.Size = CType(resources.GetObject("TabMessage.Size"), System.Drawing.Size)
        Me.TabMessage.TabIndex = CType(resources.GetObject("TabMessage.TabIndex"), Integer)
        Me.TabMessage.Text = resources.GetString("TabMessage.Text")
        Me.TabMessage.ToolTipText = resources.GetString("TabMessage.ToolTipText")
        Me.TabMessage.Visible = CType(resources.GetObject("TabMessage.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = resources.GetString("Label10.AccessibleDescription")
        Me.Label10.AccessibleName = resources.GetString("Label10.AccessibleName")
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = resources.GetString("Label9.AccessibleDescription")
        Me.Label9.AccessibleName = resources.GetString("Label9.AccessibleName")
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = resources.GetString("Label5.AccessibleDescription")
        Me.Label5.AccessibleName = resources.GetString("Label5.AccessibleName")
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'LmShadowLine5
        '
        Me.LmShadowLine5.AccessibleDescription = resources.GetString("LmShadowLine5.AccessibleDescription")
        Me.LmShadowLine5.AccessibleName = resources.GetString("LmShadowLine5.AccessibleName")
        Me.LmShadowLine5.Anchor = CType(resources.GetObject("LmShadowLine5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine5.AutoScroll = CType(resources.GetObject("LmShadowLine5.AutoScroll"), Boolean)
        Me.LmShadowLine5.AutoScrollMargin = CType(resources.GetObject("LmShadowLine5.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine5.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine5.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine5.BackgroundImage = CType(resources.GetObject("LmShadowLine5.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine5.Dock = CType(resources.GetObject("LmShadowLine5.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine5.Enabled = CType(resources.GetObject("LmShadowLine5.Enabled"), Boolean)
        Me.LmShadowLine5.Font = CType(resources.GetObject("LmShadowLine5.Font"), System.Drawing.Font)
        Me.LmShadowLine5.ImeMode = CType(resources.GetObject("LmShadowLine5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine5.Location = CType(resources.GetObject("LmShadowLine5.Location"), System.Drawing.Point)
        Me.LmShadowLine5.Name = "LmShadowLine5"
        Me.LmShadowLine5.RightToLeft = CType(resources.GetObject("LmShadowLine5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine5.Size = CType(resources.GetObject("LmShadowLine5.Size"), System.Drawing.Size)
        Me.LmShadowLine5.TabIndex = CType(resources.GetObject("LmShadowLine5.TabIndex"), Integer)
        Me.LmShadowLine5.TabStop = False
        Me.LmShadowLine5.Visible = CType(resources.GetObject("LmShadowLine5.Visible"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = resources.GetString("Label4.AccessibleDescription")
        Me.Label4.AccessibleName = resources.GetString("Label4.AccessibleName")
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'LmShadowLine3
        '
        Me.LmShadowLine3.AccessibleDescription = resources.GetString("LmShadowLine3.AccessibleDescription")
        Me.LmShadowLine3.AccessibleName = resources.GetString("LmShadowLine3.AccessibleName")
        Me.LmShadowLine3.Anchor = CType(resources.GetObject("LmShadowLine3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine3.AutoScroll = CType(resources.GetObject("LmShadowLine3.AutoScroll"), Boolean)
        Me.LmShadowLine3.AutoScrollMargin = CType(resources.GetObject("LmShadowLine3.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine3.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine3.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine3.BackgroundImage = CType(resources.GetObject("LmShadowLine3.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine3.Dock = CType(resources.GetObject("LmShadowLine3.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine3.Enabled = CType(resources.GetObject("LmShadowLine3.Enabled"), Boolean)
        Me.LmShadowLine3.Font = CType(resources.GetObject("LmShadowLine3.Font"), System.Drawing.Font)
        Me.LmShadowLine3.ImeMode = CType(resources.GetObject("LmShadowLine3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine3.Location = CType(resources.GetObject("LmShadowLine3.Location"), System.Drawing.Point)
        Me.LmShadowLine3.Name = "LmShadowLine3"
        Me.LmShadowLine3.RightToLeft = CType(resources.GetObject("LmShadowLine3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine3.Size = CType(resources.GetObject("LmShadowLine3.Size"), System.Drawing.Size)
        Me.LmShadowLine3.TabIndex = CType(resources.GetObject("LmShadowLine3.TabIndex"), Integer)
        Me.LmShadowLine3.TabStop = False
        Me.LmShadowLine3.Visible = CType(resources.GetObject("LmShadowLine3.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = resources.GetString("Label3.AccessibleDescription")
        Me.Label3.AccessibleName = resources.GetString("Label3.AccessibleName")
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'LmShadowLine2
        '
        Me.LmShadowLine2.AccessibleDescription = resources.GetString("LmShadowLine2.AccessibleDescription")
        Me.LmShadowLine2.AccessibleName = resources.GetString("LmShadowLine2.AccessibleName")
        Me.LmShadowLine2.Anchor = CType(resources.GetObject("LmShadowLine2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine2.AutoScroll = CType(resources.GetObject("LmShadowLine2.AutoScroll"), Boolean)
        Me.LmShadowLine2.AutoScrollMargin = CType(resources.GetObject("LmShadowLine2.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine2.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine2.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine2.BackgroundImage = CType(resources.GetObject("LmShadowLine2.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine2.Dock = CType(resources.GetObject("LmShadowLine2.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine2.Enabled = CType(resources.GetObject("LmShadowLine2.Enabled"), Boolean)
        Me.LmShadowLine2.Font = CType(resources.GetObject("LmShadowLine2.Font"), System.Drawing.Font)
        Me.LmShadowLine2.ImeMode = CType(resources.GetObject("LmShadowLine2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine2.Location = CType(resources.GetObject("LmShadowLine2.Location"), System.Drawing.Point)
        Me.LmShadowLine2.Name = "LmShadowLine2"
        Me.LmShadowLine2.RightToLeft = CType(resources.GetObject("LmShadowLine2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine2.Size = CType(resources.GetObject("LmShadowLine2.Size"), System.Drawing.Size)
        Me.LmShadowLine2.TabIndex = CType(resources.GetObject("LmShadowLine2.TabIndex"), Integer)
        Me.LmShadowLine2.TabStop = False
        Me.LmShadowLine2.Visible = CType(resources.GetObject("LmShadowLine2.Visible"), Boolean)
        '
        'LabelInitialState
        '
        Me.LabelInitialState.AccessibleDescription = resources.GetString("LabelInitialState.AccessibleDescription")
        Me.LabelInitialState.AccessibleName = resources.GetString("LabelInitialState.AccessibleName")
        Me.LabelInitialState.Anchor = CType(resources.GetObject("LabelInitialState.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LabelInitialState.AutoSize = CType(resources.GetObject("LabelInitialState.AutoSize"), Boolean)
        Me.LabelInitialState.Dock = CType(resources.GetObject("LabelInitialState.Dock"), System.Windows.Forms.DockStyle)
        Me.LabelInitialState.Enabled = CType(resources.GetObject("LabelInitialState.Enabled"), Boolean)
        Me.LabelInitialState.Font = CType(resources.GetObject("LabelInitialState.Font"), System.Drawing.Font)
        Me.LabelInitialState.Image = CType(resources.GetObject("LabelInitialState.Image"), System.Drawing.Image)
        Me.LabelInitialState.ImageAlign = CType(resources.GetObject("LabelInitialState.ImageAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.ImageIndex = CType(resources.GetObject("LabelInitialState.ImageIndex"), Integer)
        Me.LabelInitialState.ImeMode = CType(resources.GetObject("LabelInitialState.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LabelInitialState.Location = CType(resources.GetObject("LabelInitialState.Location"), System.Drawing.Point)
        Me.LabelInitialState.Name = "LabelInitialState"
        Me.LabelInitialState.RightToLeft = CType(resources.GetObject("LabelInitialState.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LabelInitialState.Size = CType(resources.GetObject("LabelInitialState.Size"), System.Drawing.Size)
        Me.LabelInitialState.TabIndex = CType(resources.GetObject("LabelInitialState.TabIndex"), Integer)
        Me.LabelInitialState.Text = resources.GetString("LabelInitialState.Text")
        Me.LabelInitialState.TextAlign = CType(resources.GetObject("LabelInitialState.TextAlign"), System.Drawing.ContentAlignment)
        Me.LabelInitialState.Visible = CType(resources.GetObject("LabelInitialState.Visible"), Boolean)
        '
        'LmShadowLine4
        '
        Me.LmShadowLine4.AccessibleDescription = resources.GetString("LmShadowLine4.AccessibleDescription")
        Me.LmShadowLine4.AccessibleName = resources.GetString("LmShadowLine4.AccessibleName")
        Me.LmShadowLine4.Anchor = CType(resources.GetObject("LmShadowLine4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine4.AutoScroll = CType(resources.GetObject("LmShadowLine4.AutoScroll"), Boolean)
        Me.LmShadowLine4.AutoScrollMargin = CType(resources.GetObject("LmShadowLine4.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine4.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine4.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine4.BackgroundImage = CType(resources.GetObject("LmShadowLine4.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine4.Dock = CType(resources.GetObject("LmShadowLine4.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine4.Enabled = CType(resources.GetObject("LmShadowLine4.Enabled"), Boolean)
        Me.LmShadowLine4.Font = CType(resources.GetObject("LmShadowLine4.Font"), System.Drawing.Font)
        Me.LmShadowLine4.ImeMode = CType(resources.GetObject("LmShadowLine4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine4.Location = CType(resources.GetObject("LmShadowLine4.Location"), System.Drawing.Point)
        Me.LmShadowLine4.Name = "LmShadowLine4"
        Me.LmShadowLine4.RightToLeft = CType(resources.GetObject("LmShadowLine4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine4.Size = CType(resources.GetObject("LmShadowLine4.Size"), System.Drawing.Size)
        Me.LmShadowLine4.TabIndex = CType(resources.GetObject("LmShadowLine4.TabIndex"), Integer)
        Me.LmShadowLine4.TabStop = False
        Me.LmShadowLine4.Visible = CType(resources.GetObject("LmShadowLine4.Visible"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = resources.GetString("Label8.AccessibleDescription")
        Me.Label8.AccessibleName = resources.GetString("Label8.AccessibleName")
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'txtName
        '
        Me.txtName.AccessibleDescription = resources.GetString("txtName.AccessibleDescription")
        Me.txtName.AccessibleName = resources.GetString("txtName.AccessibleName")
        Me.txtName.Anchor = CType(resources.GetObject("txtName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtName.AutoSize = CType(resources.GetObject("txtName.AutoSize"), Boolean)
        Me.txtName.BackgroundImage = CType(resources.GetObject("txtName.BackgroundImage"), System.Drawing.Image)
        Me.txtName.Dock = CType(resources.GetObject("txtName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtName.Enabled = CType(resources.GetObject("txtName.Enabled"), Boolean)
        Me.txtName.Font = CType(resources.GetObject("txtName.Font"), System.Drawing.Font)
        Me.txtName.ImeMode = CType(resources.GetObject("txtName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtName.Location = CType(resources.GetObject("txtName.Location"), System.Drawing.Point)
        Me.txtName.MaxLength = CType(resources.GetObject("txtName.MaxLength"), Integer)
        Me.txtName.Multiline = CType(resources.GetObject("txtName.Multiline"), Boolean)
        Me.txtName.Name = "txtName"
        Me.txtName.PasswordChar = CType(resources.GetObject("txtName.PasswordChar"), Char)
        Me.txtName.RightToLeft = CType(resources.GetObject("txtName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtName.ScrollBars = CType(resources.GetObject("txtName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtName.Size = CType(resources.GetObject("txtName.Size"), System.Drawing.Size)
        Me.txtName.TabIndex = CType(resources.GetObject("txtName.TabIndex"), Integer)
        Me.txtName.Text = resources.GetString("txtName.Text")
        Me.txtName.TextAlign = CType(resources.GetObject("txtName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtName.Visible = CType(resources.GetObject("txtName.Visible"), Boolean)
        Me.txtName.WordWrap = CType(resources.GetObject("txtName.WordWrap"), Boolean)
        '
        'Label27
        '
        Me.Label27.AccessibleDescription = resources.GetString("Label27.AccessibleDescription")
        Me.Label27.AccessibleName = resources.GetString("Label27.AccessibleName")
        Me.Label27.Anchor = CType(resources.GetObject("Label27.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label27.AutoSize = CType(resources.GetObject("Label27.AutoSize"), Boolean)
        Me.Label27.Dock = CType(resources.GetObject("Label27.Dock"), System.Windows.Forms.DockStyle)
        Me.Label27.Enabled = CType(resources.GetObject("Label27.Enabled"), Boolean)
        Me.Label27.Font = CType(resources.GetObject("Label27.Font"), System.Drawing.Font)
        Me.Label27.Image = CType(resources.GetObject("Label27.Image"), System.Drawing.Image)
        Me.Label27.ImageAlign = CType(resources.GetObject("Label27.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label27.ImageIndex = CType(resources.GetObject("Label27.ImageIndex"), Integer)
        Me.Label27.ImeMode = CType(resources.GetObject("Label27.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label27.Location = CType(resources.GetObject("Label27.Location"), System.Drawing.Point)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = CType(resources.GetObject("Label27.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label27.Size = CType(resources.GetObject("Label27.Size"), System.Drawing.Size)
        Me.Label27.TabIndex = CType(resources.GetObject("Label27.TabIndex"), Integer)
        Me.Label27.Text = resources.GetString("Label27.Text")
        Me.Label27.TextAlign = CType(resources.GetObject("Label27.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label27.Visible = CType(resources.GetObject("Label27.Visible"), Boolean)
        '
        'LmShadowLine1
        '
        Me.LmShadowLine1.AccessibleDescription = resources.GetString("LmShadowLine1.AccessibleDescription")
        Me.LmShadowLine1.AccessibleName = resources.GetString("LmShadowLine1.AccessibleName")
        Me.LmShadowLine1.Anchor = CType(resources.GetObject("LmShadowLine1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine1.AutoScroll = CType(resources.GetObject("LmShadowLine1.AutoScroll"), Boolean)
        Me.LmShadowLine1.AutoScrollMargin = CType(resources.GetObject("LmShadowLine1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine1.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine1.BackgroundImage = CType(resources.GetObject("LmShadowLine1.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine1.Dock = CType(resources.GetObject("LmShadowLine1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine1.Enabled = CType(resources.GetObject("LmShadowLine1.Enabled"), Boolean)
        Me.LmShadowLine1.Font = CType(resources.GetObject("LmShadowLine1.Font"), System.Drawing.Font)
        Me.LmShadowLine1.ImeMode = CType(resources.GetObject("LmShadowLine1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine1.Location = CType(resources.GetObject("LmShadowLine1.Location"), System.Drawing.Point)
        Me.LmShadowLine1.Name = "LmShadowLine1"
        Me.LmShadowLine1.RightToLeft = CType(resources.GetObject("LmShadowLine1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine1.Size = CType(resources.GetObject("LmShadowLine1.Size"), System.Drawing.Size)
        Me.LmShadowLine1.TabIndex = CType(resources.GetObject("LmShadowLine1.TabIndex"), Integer)
        Me.LmShadowLine1.TabStop = False
        Me.LmShadowLine1.Visible = CType(resources.GetObject("LmShadowLine1.Visible"), Boolean)
        '
        'chkInitialyActive
        '
        Me.chkInitialyActive.AccessibleDescription = resources.GetString("chkInitialyActive.AccessibleDescription")
        Me.chkInitialyActive.AccessibleName = resources.GetString("chkInitialyActive.AccessibleName")
        Me.chkInitialyActive.Anchor = CType(resources.GetObject("chkInitialyActive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkInitialyActive.Appearance = CType(resources.GetObject("chkInitialyActive.Appearance"), System.Windows.Forms.Appearance)
        Me.chkInitialyActive.BackgroundImage = CType(resources.GetObject("chkInitialyActive.BackgroundImage"), System.Drawing.Image)
        Me.chkInitialyActive.CheckAlign = CType(resources.GetObject("chkInitialyActive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkInitialyActive.Dock = CType(resources.GetObject("chkInitialyActive.Dock"), System.Windows.Forms.DockStyle)
        Me.chkInitialyActive.Enabled = CType(resources.GetObject("chkInitialyActive.Enabled"), Boolean)
        Me.chkInitialyActive.FlatStyle = CType(resources.GetObject("chkInitialyActive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkInitialyActive.Font = CType(resources.GetObject("chkInitialyActive.Font"), System.Drawing.Font)
        Me.chkInitialyActive.Image = CType(resources.GetObject("chkInitialyActive.Image"), System.Drawing.Image)
        Me.chkInitialyActive.ImageAlign = CType(resources.GetObject("chkInitialyActive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkInitialyActive.ImageIndex = CType(resources.GetObject("chkInitialyActive.ImageIndex"), Integer)
        Me.chkInitialyActive.ImeMode = CType(resources.GetObject("chkInitialyActive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkInitialyActive.Location = CType(resources.GetObject("chkInitialyActive.Location"), System.Drawing.Point)
        Me.chkInitialyActive.Name = "chkInitialyActive"
        Me.chkInitialyActive.RightToLeft = CType(resources.GetObject("chkInitialyActive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkInitialyActive.Size = CType(resources.GetObject("chkInitialyActive.Size"), System.Drawing.Size)
        Me.chkInitialyActive.TabIndex = CType(resources.GetObject("chkInitialyActive.TabIndex"), Integer)
        Me.chkInitialyActive.Text = resources.GetString("chkInitialyActive.Text")
        Me.chkInitialyActive.TextAlign = CType(resources.GetObject("chkInitialyActive.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkInitialyActive.Visible = CType(resources.GetObject("chkInitialyActive.Visible"), Boolean)
        '
        'txtMessage
        '
        Me.txtMessage.AccessibleDescription = resources.GetString("txtMessage.AccessibleDescription")
        Me.txtMessage.AccessibleName = resources.GetString("txtMessage.AccessibleName")
        Me.txtMessage.Anchor = CType(resources.GetObject("txtMessage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMessage.AutoSize = CType(resources.GetObject("txtMessage.AutoSize"), Boolean)
        Me.txtMessage.BackgroundImage = CType(resources.GetObject("txtMessage.BackgroundImage"), System.Drawing.Image)
        Me.txtMessage.Dock = CType(resources.GetObject("txtMessage.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMessage.Enabled = CType(resources.GetObject("txtMessage.Enabled"), Boolean)
        Me.txtMessage.Font = CType(resources.GetObject("txtMessage.Font"), System.Drawing.Font)
        Me.txtMessage.ImeMode = CType(resources.GetObject("txtMessage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMessage.Location = CType(resources.GetObject("txtMessage.Location"), System.Drawing.Point)
        Me.txtMessage.MaxLength = CType(resources.GetObject("txtMessage.MaxLength"), Integer)
        Me.txtMessage.Multiline = CType(resources.GetObject("txtMessage.Multiline"), Boolean)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.PasswordChar = CType(resources.GetObject("txtMessage.PasswordChar"), Char)
        Me.txtMessage.RightToLeft = CType(resources.GetObject("txtMessage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMessage.ScrollBars = CType(resources.GetObject("txtMessage.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMessage.Size = CType(resources.GetObject("txtMessage.Size"), System.Drawing.Size)
        Me.txtMessage.TabIndex = CType(resources.GetObject("txtMessage.TabIndex"), Integer)
        Me.txtMessage.Text = resources.GetString("txtMessage.Text")
        Me.txtMessage.TextAlign = CType(resources.GetObject("txtMessage.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMessage.Visible = CType(resources.GetObject("txtMessage.Visible"), Boolean)
        Me.txtMessage.WordWrap = CType(resources.GetObject("txtMessage.WordWrap"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = resources.GetString("Label2.AccessibleDescription")
        Me.Label2.AccessibleName = resources.GetString("Label2.AccessibleName")
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = resources.GetString("Label1.AccessibleDescription")
        Me.Label1.AccessibleName = resources.GetString("Label1.AccessibleName")
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'radTitleBar
        '
        Me.radTitleBar.AccessibleDescription = resources.GetString("radTitleBar.AccessibleDescription")
        Me.radTitleBar.AccessibleName = resources.GetString("radTitleBar.AccessibleName")
        Me.radTitleBar.Anchor = CType(resources.GetObject("radTitleBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radTitleBar.Appearance = CType(resources.GetObject("radTitleBar.Appearance"), System.Windows.Forms.Appearance)
        Me.radTitleBar.BackgroundImage = CType(resources.GetObject("radTitleBar.BackgroundImage"), System.Drawing.Image)
        Me.radTitleBar.CheckAlign = CType(resources.GetObject("radTitleBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radTitleBar.Dock = CType(resources.GetObject("radTitleBar.Dock"), System.Windows.Forms.DockStyle)
        Me.radTitleBar.Enabled = CType(resources.GetObject("radTitleBar.Enabled"), Boolean)
        Me.radTitleBar.FlatStyle = CType(resources.GetObject("radTitleBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radTitleBar.Font = CType(resources.GetObject("radTitleBar.Font"), System.Drawing.Font)
        Me.radTitleBar.Image = CType(resources.GetObject("radTitleBar.Image"), System.Drawing.Image)
        Me.radTitleBar.ImageAlign = CType(resources.GetObject("radTitleBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radTitleBar.ImageIndex = CType(resources.GetObject("radTitleBar.ImageIndex"), Integer)
        Me.radTitleBar.ImeMode = CType(resources.GetObject("radTitleBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radTitleBar.Location = CType(resources.GetObject("radTitleBar.Location"), System.Drawing.Point)
        Me.radTitleBar.Name = "radTitleBar"
        Me.radTitleBar.RightToLeft = CType(resources.GetObject("radTitleBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radTitleBar.Size = CType(resources.GetObject("radTitleBar.Size"), System.Drawing.Size)
        Me.radTitleBar.TabIndex = CType(resources.GetObject("radTitleBar.TabIndex"), Integer)
        Me.radTitleBar.Text = resources.GetString("radTitleBar.Text")
        Me.radTitleBar.TextAlign = CType(resources.GetObject("radTitleBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.radTitleBar.Visible = CType(resources.GetObject("radTitleBar.Visible"), Boolean)
        '
        'radMsgBox
        '
        Me.radMsgBox.AccessibleDescription = resources.GetString("radMsgBox.AccessibleDescription")
        Me.radMsgBox.AccessibleName = resources.GetString("radMsgBox.AccessibleName")
        Me.radMsgBox.Anchor = CType(resources.GetObject("radMsgBox.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radMsgBox.Appearance = CType(resources.GetObject("radMsgBox.Appearance"), System.Windows.Forms.Appearance)
        Me.radMsgBox.BackgroundImage = CType(resources.GetObject("radMsgBox.BackgroundImage"), System.Drawing.Image)
        Me.radMsgBox.CheckAlign = CType(resources.GetObject("radMsgBox.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radMsgBox.Dock = CType(resources.GetObject("radMsgBox.Dock"), System.Windows.Forms.DockStyle)
        Me.radMsgBox.Enabled = CType(resources.GetObject("radMsgBox.Enabled"), Boolean)
        Me.radMsgBox.FlatStyle = CType(resources.GetObject("radMsgBox.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radMsgBox.Font = CType(resources.GetObject("radMsgBox.Font"), System.Drawing.Font)
        Me.radMsgBox.Image = CType(resources.GetObject("radMsgBox.Image"), System.Drawing.Image)
        Me.radMsgBox.ImageAlign = CType(resources.GetObject("radMsgBox.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radMsgBox.ImageIndex = CType(resources.GetObject("radMsgBox.ImageIndex"), Integer)
        Me.radMsgBox.ImeMode = CType(resources.GetObject("radMsgBox.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radMsgBox.Location = CType(resources.GetObject("radMsgBox.Location"), System.Drawing.Point)
        Me.radMsgBox.Name = "radMsgBox"
        Me.radMsgBox.RightToLeft = CType(resources.GetObject("radMsgBox.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radMsgBox.Size = CType(resources.GetObject("radMsgBox.Size"), System.Drawing.Size)
        Me.radMsgBox.TabIndex = CType(resources.GetObject("radMsgBox.TabIndex"), Integer)
        Me.radMsgBox.Text = resources.GetString("radMsgBox.Text")
        Me.radMsgBox.TextAlign = CType(resources.GetObject("radMsgBox.TextAlign"), System.Drawing.ContentAlignment)
        Me.radMsgBox.Visible = CType(resources.GetObject("radMsgBox.Visible"), Boolean)
        '
        'radStatusBar
        '
        Me.radStatusBar.AccessibleDescription = resources.GetString("radStatusBar.AccessibleDescription")
        Me.radStatusBar.AccessibleName = resources.GetString("radStatusBar.AccessibleName")
        Me.radStatusBar.Anchor = CType(resources.GetObject("radStatusBar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radStatusBar.Appearance = CType(resources.GetObject("radStatusBar.Appearance"), System.Windows.Forms.Appearance)
        Me.radStatusBar.BackgroundImage = CType(resources.GetObject("radStatusBar.BackgroundImage"), System.Drawing.Image)
        Me.radStatusBar.CheckAlign = CType(resources.GetObject("radStatusBar.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radStatusBar.Dock = CType(resources.GetObject("radStatusBar.Dock"), System.Windows.Forms.DockStyle)
        Me.radStatusBar.Enabled = CType(resources.GetObject("radStatusBar.Enabled"), Boolean)
        Me.radStatusBar.FlatStyle = CType(resources.GetObject("radStatusBar.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radStatusBar.Font = CType(resources.GetObject("radStatusBar.Font"), System.Drawing.Font)
        Me.radStatusBar.Image = CType(resources.GetObject("radStatusBar.Image"), System.Drawing.Image)
        Me.radStatusBar.ImageAlign = CType(resources.GetObject("radStatusBar.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radStatusBar.ImageIndex = CType(resources.GetObject("radStatusBar.ImageIndex"), Integer)
        Me.radStatusBar.ImeMode = CType(resources.GetObject("radStatusBar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radStatusBar.Location = CType(resources.GetObject("radStatusBar.Location"), System.Drawing.Point)
        Me.radStatusBar.Name = "radStatusBar"
        Me.radStatusBar.RightToLeft = CType(resources.GetObject("radStatusBar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radStatusBar.Size = CType(resources.GetObject("radStatusBar.Size"), System.Drawing.Size)
        Me.radStatusBar.TabIndex = CType(resources.GetObject("radStatusBar.TabIndex"), Integer)
        Me.radStatusBar.Text = resources.GetString("radStatusBar.Text")
        Me.radStatusBar.TextAlign = CType(resources.GetObject("radStatusBar.TextAlign"), System.Drawing.ContentAlignment)
        Me.radStatusBar.Visible = CType(resources.GetObject("radStatusBar.Visible"), Boolean)
        '
        'panType
        '
        Me.panType.AccessibleDescription = resources.GetString("panType.AccessibleDescription")
        Me.panType.AccessibleName = resources.GetString("panType.AccessibleName")
        Me.panType.Anchor = CType(resources.GetObject("panType.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panType.AutoScroll = CType(resources.GetObject("panType.AutoScroll"), Boolean)
        Me.panType.AutoScrollMargin = CType(resources.GetObject("panType.AutoScrollMargin"), System.Drawing.Size)
        Me.panType.AutoScrollMinSize = CType(resources.GetObject("panType.AutoScrollMinSize"), System.Drawing.Size)
        Me.panType.BackgroundImage = CType(resources.GetObject("panType.BackgroundImage"), System.Drawing.Image)
        Me.panType.Controls.Add(Me.radRtlSlide)
        Me.panType.Controls.Add(Me.radLtrTypewritter)
        Me.panType.Controls.Add(Me.radFlashing)
        Me.panType.Controls.Add(Me.radPlainText)
        Me.panType.Controls.Add(Me.radBouncing)
        Me.panType.Controls.Add(Me.radMarquee)
        Me.panType.Dock = CType(resources.GetObject("panType.Dock"), System.Windows.Forms.DockStyle)
        Me.panType.Enabled = CType(resources.GetObject("panType.Enabled"), Boolean)
        Me.panType.Font = CType(resources.GetObject("panType.Font"), System.Drawing.Font)
        Me.panType.ImeMode = CType(resources.GetObject("panType.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panType.Location = CType(resources.GetObject("panType.Location"), System.Drawing.Point)
        Me.panType.Name = "panType"
        Me.panType.RightToLeft = CType(resources.GetObject("panType.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panType.Size = CType(resources.GetObject("panType.Size"), System.Drawing.Size)
        Me.panType.TabIndex = CType(resources.GetObject("panType.TabIndex"), Integer)
        Me.panType.Text = resources.GetString("panType.Text")
        Me.panType.Visible = CType(resources.GetObject("panType.Visible"), Boolean)
        '
        'radLtrTypewritter
        '
        Me.radLtrTypewritter.AccessibleDescription = resources.GetString("radLtrTypewritter.AccessibleDescription")
        Me.radLtrTypewritter.AccessibleName = resources.GetString("radLtrTypewritter.AccessibleName")
        Me.radLtrTypewritter.Anchor = CType(resources.GetObject("radLtrTypewritter.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radLtrTypewritter.Appearance = CType(resources.GetObject("radLtrTypewritter.Appearance"), System.Windows.Forms.Appearance)
        Me.radLtrTypewritter.BackgroundImage = CType(resources.GetObject("radLtrTypewritter.BackgroundImage"), System.Drawing.Image)
        Me.radLtrTypewritter.CheckAlign = CType(resources.GetObject("radLtrTypewritter.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radLtrTypewritter.Dock = CType(resources.GetObject("radLtrTypewritter.Dock"), System.Windows.Forms.DockStyle)
        Me.radLtrTypewritter.Enabled = CType(resources.GetObject("radLtrTypewritter.Enabled"), Boolean)
        Me.radLtrTypewritter.FlatStyle = CType(resources.GetObject("radLtrTypewritter.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radLtrTypewritter.Font = CType(resources.GetObject("radLtrTypewritter.Font"), System.Drawing.Font)
        Me.radLtrTypewritter.Image = CType(resources.GetObject("radLtrTypewritter.Image"), System.Drawing.Image)
        Me.radLtrTypewritter.ImageAlign = CType(resources.GetObject("radLtrTypewritter.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radLtrTypewritter.ImageIndex = CType(resources.GetObject("radLtrTypewritter.ImageIndex"), Integer)
        Me.radLtrTypewritter.ImeMode = CType(resources.GetObject("radLtrTypewritter.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radLtrTypewritter.Location = CType(resources.GetObject("radLtrTypewritter.Location"), System.Drawing.Point)
        Me.radLtrTypewritter.Name = "radLtrTypewritter"
        Me.radLtrTypewritter.RightToLeft = CType(resources.GetObject("radLtrTypewritter.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radLtrTypewritter.Size = CType(resources.GetObject("radLtrTypewritter.Size"), System.Drawing.Size)
        Me.radLtrTypewritter.TabIndex = CType(resources.GetObject("radLtrTypewritter.TabIndex"), Integer)
        Me.radLtrTypewritter.Text = resources.GetString("radLtrTypewritter.Text")
        Me.radLtrTypewritter.TextAlign = CType(resources.GetObject("radLtrTypewritter.TextAlign"), System.Drawing.ContentAlignment)
        Me.radLtrTypewritter.Visible = CType(resources.GetObject("radLtrTypewritter.Visible"), Boolean)
        '
        'radFlashing
        '
        Me.radFlashing.AccessibleDescription = resources.GetString("radFlashing.AccessibleDescription")
        Me.radFlashing.AccessibleName = resources.GetString("radFlashing.AccessibleName")
        Me.radFlashing.Anchor = CType(resources.GetObject("radFlashing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radFlashing.Appearance = CType(resources.GetObject("radFlashing.Appearance"), System.Windows.Forms.Appearance)
        Me.radFlashing.BackgroundImage = CType(resources.GetObject("radFlashing.BackgroundImage"), System.Drawing.Image)
        Me.radFlashing.CheckAlign = CType(resources.GetObject("radFlashing.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radFlashing.Dock = CType(resources.GetObject("radFlashing.Dock"), System.Windows.Forms.DockStyle)
        Me.radFlashing.Enabled = CType(resources.GetObject("radFlashing.Enabled"), Boolean)
        Me.radFlashing.FlatStyle = CType(resources.GetObject("radFlashing.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radFlashing.Font = CType(resources.GetObject("radFlashing.Font"), System.Drawing.Font)
        Me.radFlashing.Image = CType(resources.GetObject("radFlashing.Image"), System.Drawing.Image)
        Me.radFlashing.ImageAlign = CType(resources.GetObject("radFlashing.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radFlashing.ImageIndex = CType(resources.GetObject("radFlashing.ImageIndex"), Integer)
        Me.radFlashing.ImeMode = CType(resources.GetObject("radFlashing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radFlashing.Location = CType(resources.GetObject("radFlashing.Location"), System.Drawing.Point)
        Me.radFlashing.Name = "radFlashing"
        Me.radFlashing.RightToLeft = CType(resources.GetObject("radFlashing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radFlashing.Size = CType(resources.GetObject("radFlashing.Size"), System.Drawing.Size)
        Me.radFlashing.TabIndex = CType(resources.GetObject("radFlashing.TabIndex"), Integer)
        Me.radFlashing.Text = resources.GetString("radFlashing.Text")
        Me.radFlashing.TextAlign = CType(resources.GetObject("radFlashing.TextAlign"), System.Drawing.ContentAlignment)
        Me.radFlashing.Visible = CType(resources.GetObject("radFlashing.Visible"), Boolean)
        '
        'radPlainText
        '
        Me.radPlainText.AccessibleDescription = resources.GetString("radPlainText.AccessibleDescription")
        Me.radPlainText.AccessibleName = resources.GetString("radPlainText.AccessibleName")
        Me.radPlainText.Anchor = CType(resources.GetObject("radPlainText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radPlainText.Appearance = CType(resources.GetObject("radPlainText.Appearance"), System.Windows.Forms.Appearance)
        Me.radPlainText.BackgroundImage = CType(resources.GetObject("radPlainText.BackgroundImage"), System.Drawing.Image)
        Me.radPlainText.CheckAlign = CType(resources.GetObject("radPlainText.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radPlainText.Dock = CType(resources.GetObject("radPlainText.Dock"), System.Windows.Forms.DockStyle)
        Me.radPlainText.Enabled = CType(resources.GetObject("radPlainText.Enabled"), Boolean)
        Me.radPlainText.FlatStyle = CType(resources.GetObject("radPlainText.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radPlainText.Font = CType(resources.GetObject("radPlainText.Font"), System.Drawing.Font)
        Me.radPlainText.Image = CType(resources.GetObject("radPlainText.Image"), System.Drawing.Image)
        Me.radPlainText.ImageAlign = CType(resources.GetObject("radPlainText.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radPlainText.ImageIndex = CType(resources.GetObject("radPlainText.ImageIndex"), Integer)
        Me.radPlainText.ImeMode = CType(resources.GetObject("radPlainText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radPlainText.Location = CType(resources.GetObject("radPlainText.Location"), System.Drawing.Point)
        Me.radPlainText.Name = "radPlainText"
        Me.radPlainText.RightToLeft = CType(resources.GetObject("radPlainText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radPlainText.Size = CType(resources.GetObject("radPlainText.Size"), System.Drawing.Size)
        Me.radPlainText.TabIndex = CType(resources.GetObject("radPlainText.TabIndex"), Integer)
        Me.radPlainText.Text = resources.GetString("radPlainText.Text")
        Me.radPlainText.TextAlign = CType(resources.GetObject("radPlainText.TextAlign"), System.Drawing.ContentAlignment)
        Me.radPlainText.Visible = CType(resources.GetObject("radPlainText.Visible"), Boolean)
        '
        'radRtlSlide
        '
        Me.radRtlSlide.AccessibleDescription = resources.GetString("radRtlSlide.AccessibleDescription")
        Me.radRtlSlide.AccessibleName = resources.GetString("radRtlSlide.AccessibleName")
        Me.radRtlSlide.Anchor = CType(resources.GetObject("radRtlSlide.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radRtlSlide.Appearance = CType(resources.GetObject("radRtlSlide.Appearance"), System.Windows.Forms.Appearance)
        Me.radRtlSlide.BackgroundImage = CType(resources.GetObject("radRtlSlide.BackgroundImage"), System.Drawing.Image)
        Me.radRtlSlide.CheckAlign = CType(resources.GetObject("radRtlSlide.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radRtlSlide.Dock = CType(resources.GetObject("radRtlSlide.Dock"), System.Windows.Forms.DockStyle)
        Me.radRtlSlide.Enabled = CType(resources.GetObject("radRtlSlide.Enabled"), Boolean)
        Me.radRtlSlide.FlatStyle = CType(resources.GetObject("radRtlSlide.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radRtlSlide.Font = CType(resources.GetObject("radRtlSlide.Font"), System.Drawing.Font)
        Me.radRtlSlide.Image = CType(resources.GetObject("radRtlSlide.Image"), System.Drawing.Image)
        Me.radRtlSlide.ImageAlign = CType(resources.GetObject("radRtlSlide.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radRtlSlide.ImageIndex = CType(resources.GetObject("radRtlSlide.ImageIndex"), Integer)
        Me.radRtlSlide.ImeMode = CType(resources.GetObject("radRtlSlide.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radRtlSlide.Location = CType(resources.GetObject("radRtlSlide.Location"), System.Drawing.Point)
        Me.radRtlSlide.Name = "radRtlSlide"
        Me.radRtlSlide.RightToLeft = CType(resources.GetObject("radRtlSlide.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radRtlSlide.Size = CType(resources.GetObject("radRtlSlide.Size"), System.Drawing.Size)
        Me.radRtlSlide.TabIndex = CType(resources.GetObject("radRtlSlide.TabIndex"), Integer)
        Me.radRtlSlide.Text = resources.GetString("radRtlSlide.Text")
        Me.radRtlSlide.TextAlign = CType(resources.GetObject("radRtlSlide.TextAlign"), System.Drawing.ContentAlignment)
        Me.radRtlSlide.Visible = CType(resources.GetObject("radRtlSlide.Visible"), Boolean)
        '
        'radBouncing
        '
        Me.radBouncing.AccessibleDescription = resources.GetString("radBouncing.AccessibleDescription")
        Me.radBouncing.AccessibleName = resources.GetString("radBouncing.AccessibleName")
        Me.radBouncing.Anchor = CType(resources.GetObject("radBouncing.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radBouncing.Appearance = CType(resources.GetObject("radBouncing.Appearance"), System.Windows.Forms.Appearance)
        Me.radBouncing.BackgroundImage = CType(resources.GetObject("radBouncing.BackgroundImage"), System.Drawing.Image)
        Me.radBouncing.CheckAlign = CType(resources.GetObject("radBouncing.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radBouncing.Dock = CType(resources.GetObject("radBouncing.Dock"), System.Windows.Forms.DockStyle)
        Me.radBouncing.Enabled = CType(resources.GetObject("radBouncing.Enabled"), Boolean)
        Me.radBouncing.FlatStyle = CType(resources.GetObject("radBouncing.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radBouncing.Font = CType(resources.GetObject("radBouncing.Font"), System.Drawing.Font)
        Me.radBouncing.Image = CType(resources.GetObject("radBouncing.Image"), System.Drawing.Image)
        Me.radBouncing.ImageAlign = CType(resources.GetObject("radBouncing.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radBouncing.ImageIndex = CType(resources.GetObject("radBouncing.ImageIndex"), Integer)
        Me.radBouncing.ImeMode = CType(resources.GetObject("radBouncing.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radBouncing.Location = CType(resources.GetObject("radBouncing.Location"), System.Drawing.Point)
        Me.radBouncing.Name = "radBouncing"
        Me.radBouncing.RightToLeft = CType(resources.GetObject("radBouncing.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radBouncing.Size = CType(resources.GetObject("radBouncing.Size"), System.Drawing.Size)
        Me.radBouncing.TabIndex = CType(resources.GetObject("radBouncing.TabIndex"), Integer)
        Me.radBouncing.Text = resources.GetString("radBouncing.Text")
        Me.radBouncing.TextAlign = CType(resources.GetObject("radBouncing.TextAlign"), System.Drawing.ContentAlignment)
        Me.radBouncing.Visible = CType(resources.GetObject("radBouncing.Visible"), Boolean)
        '
        'radMarquee
        '
        Me.radMarquee.AccessibleDescription = resources.GetString("radMarquee.AccessibleDescription")
        Me.radMarquee.AccessibleName = resources.GetString("radMarquee.AccessibleName")
        Me.radMarquee.Anchor = CType(resources.GetObject("radMarquee.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radMarquee.Appearance = CType(resources.GetObject("radMarquee.Appearance"), System.Windows.Forms.Appearance)
        Me.radMarquee.BackgroundImage = CType(resources.GetObject("radMarquee.BackgroundImage"), System.Drawing.Image)
        Me.radMarquee.CheckAlign = CType(resources.GetObject("radMarquee.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radMarquee.Dock = CType(resources.GetObject("radMarquee.Dock"), System.Windows.Forms.DockStyle)
        Me.radMarquee.Enabled = CType(resources.GetObject("radMarquee.Enabled"), Boolean)
        Me.radMarquee.FlatStyle = CType(resources.GetObject("radMarquee.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radMarquee.Font = CType(resources.GetObject("radMarquee.Font"), System.Drawing.Font)
        Me.radMarquee.Image = CType(resources.GetObject("radMarquee.Image"), System.Drawing.Image)
        Me.radMarquee.ImageAlign = CType(resources.GetObject("radMarquee.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radMarquee.ImageIndex = CType(resources.GetObject("radMarquee.ImageIndex"), Integer)
        Me.radMarquee.ImeMode = CType(resources.GetObject("radMarquee.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radMarquee.Location = CType(resources.GetObject("radMarquee.Location"), System.Drawing.Point)
        Me.radMarquee.Name = "radMarquee"
        Me.radMarquee.RightToLeft = CType(resources.GetObject("radMarquee.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radMarquee.Size = CType(resources.GetObject("radMarquee.Size"), System.Drawing.Size)
        Me.radMarquee.TabIndex = CType(resources.GetObject("radMarquee.TabIndex"), Integer)
        Me.radMarquee.Text = resources.GetString("radMarquee.Text")
        Me.radMarquee.TextAlign = CType(resources.GetObject("radMarquee.TextAlign"), System.Drawing.ContentAlignment)
        Me.radMarquee.Visible = CType(resources.GetObject("radMarquee.Visible"), Boolean)
        '
        'LmShadowLine6
        '
        Me.LmShadowLine6.AccessibleDescription = resources.GetString("LmShadowLine6.AccessibleDescription")
        Me.LmShadowLine6.AccessibleName = resources.GetString("LmShadowLine6.AccessibleName")
        Me.LmShadowLine6.Anchor = CType(resources.GetObject("LmShadowLine6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmShadowLine6.AutoScroll = CType(resources.GetObject("LmShadowLine6.AutoScroll"), Boolean)
        Me.LmShadowLine6.AutoScrollMargin = CType(resources.GetObject("LmShadowLine6.AutoScrollMargin"), System.Drawing.Size)
        Me.LmShadowLine6.AutoScrollMinSize = CType(resources.GetObject("LmShadowLine6.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmShadowLine6.BackgroundImage = CType(resources.GetObject("LmShadowLine6.BackgroundImage"), System.Drawing.Image)
        Me.LmShadowLine6.Dock = CType(resources.GetObject("LmShadowLine6.Dock"), System.Windows.Forms.DockStyle)
        Me.LmShadowLine6.Enabled = CType(resources.GetObject("LmShadowLine6.Enabled"), Boolean)
        Me.LmShadowLine6.Font = CType(resources.GetObject("LmShadowLine6.Font"), System.Drawing.Font)
        Me.LmShadowLine6.ImeMode = CType(resources.GetObject("LmShadowLine6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmShadowLine6.Location = CType(resources.GetObject("LmShadowLine6.Location"), System.Drawing.Point)
        Me.LmShadowLine6.Name = "LmShadowLine6"
        Me.LmShadowLine6.RightToLeft = CType(resources.GetObject("LmShadowLine6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmShadowLine6.Size = CType(resources.GetObject("LmShadowLine6.Size"), System.Drawing.Size)
        Me.LmShadowLine6.TabIndex = CType(resources.GetObject("LmShadowLine6.TabIndex"), Integer)
        Me.LmShadowLine6.TabStop = False
        Me.LmShadowLine6.Visible = CType(resources.GetObject("LmShadowLine6.Visible"), Boolean)
        '
        'panSpeed
        '
        Me.panSpeed.AccessibleDescription = resources.GetString("panSpeed.AccessibleDescription")
        Me.panSpeed.AccessibleName = resources.GetString("panSpeed.AccessibleName")
        Me.panSpeed.Anchor = CType(resources.GetObject("panSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panSpeed.AutoScroll = CType(resources.GetObject("panSpeed.AutoScroll"), Boolean)
        Me.panSpeed.AutoScrollMargin = CType(resources.GetObject("panSpeed.AutoScrollMargin"), System.Drawing.Size)
        Me.panSpeed.AutoScrollMinSize = CType(resources.GetObject("panSpeed.AutoScrollMinSize"), System.Drawing.Size)
        Me.panSpeed.BackgroundImage = CType(resources.GetObject("panSpeed.BackgroundImage"), System.Drawing.Image)
        Me.panSpeed.Controls.Add(Me.TrackBarSpeed)
        Me.panSpeed.Controls.Add(Me.Label7)
        Me.panSpeed.Controls.Add(Me.Label6)
        Me.panSpeed.Dock = CType(resources.GetObject("panSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.panSpeed.Enabled = CType(resources.GetObject("panSpeed.Enabled"), Boolean)
        Me.panSpeed.Font = CType(resources.GetObject("panSpeed.Font"), System.Drawing.Font)
        Me.panSpeed.ImeMode = CType(resources.GetObject("panSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panSpeed.Location = CType(resources.GetObject("panSpeed.Location"), System.Drawing.Point)
        Me.panSpeed.Name = "panSpeed"
        Me.panSpeed.RightToLeft = CType(resources.GetObject("panSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panSpeed.Size = CType(resources.GetObject("panSpeed.Size"), System.Drawing.Size)
        Me.panSpeed.TabIndex = CType(resources.GetObject("panSpeed.TabIndex"), Integer)
        Me.panSpeed.Text = resources.GetString("panSpeed.Text")
        Me.panSpeed.Visible = CType(resources.GetObject("panSpeed.Visible"), Boolean)
        '
        'TrackBarSpeed
        '
        Me.TrackBarSpeed.AccessibleDescription = resources.GetString("TrackBarSpeed.AccessibleDescription")
        Me.TrackBarSpeed.AccessibleName = resources.GetString("TrackBarSpeed.AccessibleName")
        Me.TrackBarSpeed.Anchor = CType(resources.GetObject("TrackBarSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TrackBarSpeed.AutoSize = False
        Me.TrackBarSpeed.BackgroundImage = CType(resources.GetObject("TrackBarSpeed.BackgroundImage"), System.Drawing.Image)
        Me.TrackBarSpeed.Dock = CType(resources.GetObject("TrackBarSpeed.Dock"), System.Windows.Forms.DockStyle)
        Me.TrackBarSpeed.Enabled = CType(resources.GetObject("TrackBarSpeed.Enabled"), Boolean)
        Me.TrackBarSpeed.Font = CType(resources.GetObject("TrackBarSpeed.Font"), System.Drawing.Font)
        Me.TrackBarSpeed.ImeMode = CType(resources.GetObject("TrackBarSpeed.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TrackBarSpeed.Location = CType(resources.GetObject("TrackBarSpeed.Location"), System.Drawing.Point)
        Me.TrackBarSpeed.Maximum = 100
        Me.TrackBarSpeed.Name = "TrackBarSpeed"
        Me.TrackBarSpeed.Orientation = CType(resources.GetObject("TrackBarSpeed.Orientation"), System.Windows.Forms.Orientation)
        Me.TrackBarSpeed.RightToLeft = CType(resources.GetObject("TrackBarSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TrackBarSpeed.Size = CType(resources.GetObject("TrackBarSpeed.Size"), System.Drawing.Size)
        Me.TrackBarSpeed.TabIndex = CType(resources.GetObject("TrackBarSpeed.TabIndex"), Integer)
        Me.TrackBarSpeed.Text = resources.GetString("TrackBarSpeed.Text")
        Me.TrackBarSpeed.TickFrequency = 5
        Me.TrackBarSpeed.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarSpeed.Value = 50
        Me.TrackBarSpeed.Visible = CType(resources.GetObject("TrackBarSpeed.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = resources.GetString("Label7.AccessibleDescription")
        Me.Label7.AccessibleName = resources.GetString("Label7.AccessibleName")
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = resources.GetString("Label6.AccessibleDescription")
        Me.Label6.AccessibleName = resources.GetString("Label6.AccessibleName")
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'ImageUtilList
        '
        Me.ImageUtilList.ImageSize = CType(resources.GetObject("ImageUtilList.ImageSize"), System.Drawing.Size)
        Me.ImageUtilList.ImageStream = CType(resources.GetObject("ImageUtilList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageUtilList.TransparentColor = System.Drawing.Color.Transparent
        '
        'FormMessage
        '
        Me.AccessibleDescription = resources.GetString("$this.AccessibleDescription")
        Me.AccessibleName = resources.GetString("$this.AccessibleName")
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormMessage"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Panel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabMessage.ResumeLayout(False)
        Me.panType.ResumeLayout(False)
        Me.panSpeed.ResumeLayout(False)
        CType(Me.TrackBarSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
