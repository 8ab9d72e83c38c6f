' Relays events from its child controls (two color combos, the file, delete and mask buttons, and
' the path text box) to the host as its own parameterless events, doing no work of its own. The
' host should call SetKernel before using the combos, because that is the only place they receive
' the kernel. The mask button stays hidden unless a marker text file sits in the executable's
' folder.
Option Strict Off
Option Explicit On

Imports LMHypButtonWrp6
Imports LMHypKernelWrp6
Imports MellaRex
Imports LMUtilRes6

Public Class UCImage

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim ExeDir As System.IO.FileInfo

        ExeDir = New System.IO.FileInfo(Application.ExecutablePath)

        ' The folder comes from the full executable path. The button is shown only when the file
        ' exists there. Otherwise it keeps the Visible value set in the designer.
        If System.IO.File.Exists(ExeDir.Directory.FullName & "\jsmith.txt") Then
            butMask.Visible = True
        End If

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Gives the same kernel object to both color combos.
    ''' </summary>
    Public Sub SetKernel(ByVal kernel As CLMKernel)

        UcLibColorCombo1.Init(kernel)
        UcLibColorCombo2.Init(kernel)

    End Sub

#Region "Valeurs"

#Region "Setting 1"

    Public Event Setting1Changed()

    Private Sub UcLibColorCombo1_SettingChanged() Handles UcLibColorCombo1.SettingChanged

        RaiseEvent Setting1Changed()

    End Sub

#End Region

#Region "Setting 2"

    Public Event Setting2Changed()

    ''' <summary>
    ''' Events from the second combo are kept separate from the first, so the host can tell which
    ''' setting changed.
    ''' </summary>
    Private Sub UcLibColorCombo2_SettingChanged() Handles UcLibColorCombo2.SettingChanged

        RaiseEvent Setting2Changed()

    End Sub

#End Region

#End Region

#Region "Boutons fichiers"

#Region "Fichier de l'image"

    Public Event FNClick()

#Region " Boutons "

    Private Sub butFNSelUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butFNSel.Click

        RaiseEvent FNClick()

    End Sub

#End Region

#Region " Effacément "

    Public Event DelClick()

    Private Sub butDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDel.Click

        RaiseEvent DelClick()

    End Sub

#End Region

#End Region

#Region "Fichier du masque"

#Region " Dialogue "

    Public Event MaskClick()

#End Region

#Region " Boutons "

    ''' <summary>
    ''' This can fire only when the constructor found the marker file and made the button visible.
    ''' </summary>
    Private Sub butMask_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butMask.Click

        RaiseEvent MaskClick()

    End Sub

#End Region

#End Region

#Region " Chemin "

    Public Event FNTextChanged()

    Private Sub txtFN_TextChanged() Handles txtFN.TextChanged

        RaiseEvent FNTextChanged()

    End Sub

#End Region

#End Region

#Region "Combos"

#Region "Palettes"

#Region "Palette 1"

    Public Event BeginPalette1Changed()

    Private Sub UcLibColorCombo1_BeginPaletteChanged() Handles UcLibColorCombo1.BeginPaletteChanged

        RaiseEvent BeginPalette1Changed()

    End Sub

    Public Event EndPalette1Changed()

    Private Sub UcLibColorCombo1_EndPaletteChanged() Handles UcLibColorCombo1.EndPaletteChanged

        RaiseEvent EndPalette1Changed()

    End Sub

#End Region

#Region "Palette 2"

    Public Event BeginPalette2Changed()

    Private Sub UcLibColorCombo2_BeginPaletteChanged() Handles UcLibColorCombo2.BeginPaletteChanged

        RaiseEvent BeginPalette2Changed()

    End Sub

    Public Event EndPalette2Changed()

    ''' <summary>
    ''' Despite its name, this handler is wired to EndPaletteChanged of the second combo. It matches
    ''' the first combo's begin/end pair.
    ''' </summary>
    Private Sub UcLibColorCombo2_PaletteChanged() Handles UcLibColorCombo2.EndPaletteChanged

        RaiseEvent EndPalette2Changed()

    End Sub

#End Region

#End Region

#End Region

End Class
