' Edits how one menu item looks in its normal and mouse-over states by hosting paired child
' editors for label, text and image properties. Init gives each pair the normal or mouse-over
' property object and the kernel, and binds the two "same as normal" checkboxes to the menu's
' flags. SetMenuStyle then picks whether the text pair or the image pair is shown.
Imports LMUtilRes6
Imports LMHypMenuWRP6
Imports LMHypKernelWrp6
Imports MellaRex
Imports System.Resources
Imports System.Reflection
Imports System.ComponentModel

Public Class UCItemProps
    Inherits System.Windows.Forms.UserControl
    Public lang As String, slang As String
    ''' <summary>
    ''' Stays Nothing until Init runs, so checkbox changes before then only toggle the editors.
    ''' </summary>
    Private m_menu As CLMMenu
    Private ResMan As System.Resources.ResourceManager
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        ResMan = New System.Resources.ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)
        InitializeComponent()
    End Sub

#End Region

    ''' <summary>
    ''' The tab control fills this control, and each shadow line is 24 pixels narrower than it; a
    ''' width of 400 gives lines of 376.
    ''' </summary>
    Protected Overrides Sub OnSizeChanged(ByVal e As System.EventArgs)
        TabControl2.Width = Me.Width
        TabControl2.Height = Me.Height
        LmShadowLine5.Width = TabControl2.Width - 24
        LmShadowLine6.Width = TabControl2.Width - 24
        LmShadowLine9.Width = TabControl2.Width - 24
        LmShadowLine10.Width = TabControl2.Width - 24
        MyBase.OnSizeChanged(e)
    End Sub

    Public Sub Init(ByRef menu As LMHypMenuWRP6.CLMMenu, ByRef propsNormal As LMHypMenuWRP6.CLMMenuProps, ByRef propsMouseOver As LMHypMenuWRP6.CLMMenuProps, ByRef kern As LMHypKernelWrp6.CLMKernel, ByVal lng As String, ByVal slng As String, ByVal isOverride As Boolean)
        lang = lng
        slang = slng
        ' The menu is stored before the checkboxes are set, so a change there fires the handlers
        ' with m_menu already assigned.
        m_menu = menu
        chkSameLook.Checked = menu.UseNormalLook
        chkSameStyle.Checked = menu.UseNormalStyle
        UCLabelPropsNormal.Init(propsNormal, kern, False, lang, slng)
        UCLabelPropsMouseOver.Init(propsMouseOver, kern, True, lang, slng)
        UCTextPropsNormal.Init(propsNormal, kern, lang, slang, isOverride)
        UCTextPropsMouseOver.Init(propsMouseOver, kern, lang, slng, isOverride)
        UCImagePropsNormal.Init(propsNormal, kern, lang, slng, False)
        UCImagePropsMouseOver.Init(propsMouseOver, kern, lang, slng, True)
    End Sub

    Public Sub SetMenuStyle(ByVal style As Integer)
        ' Only 0 selects the text editors; any other value, such as 2, shows the image editors.
        If (style = 0) Then
            UCTextPropsNormal.Visible = True
            UCTextPropsMouseOver.Visible = True
            UCImagePropsNormal.Visible = False
            UCImagePropsMouseOver.Visible = False
        Else
            UCTextPropsNormal.Visible = False
            UCTextPropsMouseOver.Visible = False
            UCImagePropsNormal.Visible = True
            UCImagePropsMouseOver.Visible = True
        End If
    End Sub

    Private Sub chkSameLook_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSameLook.CheckedChanged
        ' A checked box means mouse-over reuses the normal look, so the mouse-over editors are
        ' disabled.
        UCTextPropsMouseOver.Enabled = Not chkSameLook.Checked
        UCImagePropsMouseOver.Enabled = Not chkSameLook.Checked
        If Not m_menu Is Nothing Then
            m_menu.UseNormalLook = chkSameLook.Checked
        End If

    End Sub

    Private Sub chkSameStyle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSameStyle.CheckedChanged
        UCLabelPropsMouseOver.Enabled = Not chkSameStyle.Checked
        If Not m_menu Is Nothing Then
            m_menu.UseNormalStyle = chkSameStyle.Checked
        End If

    End Sub
End Class
