''' <summary>
''' Util groups helpers that show modal pickers and return a Boolean for whether the user made a
''' choice, with the choice passed back through a ByRef argument. The color chooser reads the
''' kernel's custom colors before it opens and writes them back only after OK. The four library
''' pickers share one pattern: open a selection form built on the kernel, reject anything other than
''' OK or an empty selection, then copy out the picked item. StartAddress launches an address with
''' the system handler and falls back to xdg-open.
''' </summary>
Public Class Util
    ''' <summary>
    ''' colout is assigned only when the user confirms, so after a cancel the caller's variable
    ''' keeps its earlier value. Custom colors edited during a cancelled session are not saved back
    ''' to the kernel.
    ''' </summary>
    Public Function ChooseColor(ByVal kernel As LMHypKernelWrp6.CLMKernel, _
                                 ByVal parent As System.Windows.Forms.Form, _
                                                  ByVal colin As System.Drawing.Color, _
                                                  ByRef colout As System.Drawing.Color) As Boolean

        Dim Ccd As New LMColorPicker
        ' Starts as Nothing and is passed to GetCustomColors before being given to the picker.
        Dim custom As System.Array

        Ccd.FullOpen = True

        Ccd.AllowFullOpen = True
        Ccd.AnyColor = True
        Ccd.Color = colin
        Ccd.m_kernel = kernel
        kernel.GetCustomColors(custom)
        Ccd.CustomColors = custom

        If Ccd.ShowDialog(parent) = System.Windows.Forms.DialogResult.OK Then
            kernel.SetCustomColors(Ccd.CustomColors)
            colout = Ccd.Color

            ChooseColor = True
        Else
            ChooseColor = False
        End If

        ' A form shown with ShowDialog is not disposed when it closes, so it is released here
        ' explicitly on both the OK and the cancel paths.
        Ccd.Dispose()

    End Function

    ''' <summary>
    ''' The Using block disposes the selection form on every return path, including the two early
    ''' False returns, which leave pagename unchanged.
    ''' </summary>
    Public Function GetNewPageFromLibrairie(ByVal kernel As LMHypKernelWrp6.CLMKernel, _
                                            ByRef pagename As String) As Boolean

        Using frmSp As New FormSelectPage(kernel)
            Dim ret As Object

            ret = frmSp.ShowDialog
            If ret <> System.Windows.Forms.DialogResult.OK Then Return False
            ' Pressing OK with nothing selected still counts as no choice.
            If frmSp.PageSelect Is Nothing Then Return False

            pagename = frmSp.PageSelect.Filename
            Return True
        End Using

    End Function

    ''' <summary>
    ''' Despite its name, pagename receives the chosen project's file name. lang and slang are only
    ''' forwarded to the selection form's constructor.
    ''' </summary>
    Public Function GetNewProjectFromLibrairie(ByVal kernel As LMHypKernelWrp6.CLMKernel, _
                                          ByRef pagename As String, _
                                          ByVal lang As String, _
                                          ByVal slang As String) As Boolean

        Using frmSp As New FormSelectProject(kernel, lang, slang)
            Dim ret As Object

            ret = frmSp.ShowDialog
            If ret <> System.Windows.Forms.DialogResult.OK Then Return False
            If frmSp.ProjectSelect Is Nothing Then Return False

            pagename = frmSp.ProjectSelect.Filename
            Return True
        End Using

    End Function

    Public Function GetSoundFromLibrairie(ByVal kernel As LMHypKernelWrp6.CLMKernel, _
                                         ByRef soundname As String) As Boolean

        Using frmsn As New FormSelectSound(kernel)
            Dim ret As Object

            ret = frmsn.ShowDialog
            If ret <> System.Windows.Forms.DialogResult.OK Then Return False
            If frmsn.SoundSelect Is Nothing Then Return False

            soundname = frmsn.SoundSelect.Filename
            Return True
        End Using
    End Function

    ''' <summary>
    ''' Unlike the other pickers, this one hands back the whole selected LibImage rather than just
    ''' its file name.
    ''' </summary>
    Public Function GetImageFromLibrairie(ByVal kernel As LMHypKernelWrp6.CLMKernel, _
                                       ByRef libimage As FormSelectImage.LibImage) As Boolean

        Using frmSp As New FormSelectImage(kernel)
            Dim ret As Object

            ret = frmSp.ShowDialog
            If ret <> System.Windows.Forms.DialogResult.OK Then Return False
            If frmSp.ImageSelect Is Nothing Then Return False

            libimage = frmSp.ImageSelect
            Return True
        End Using

    End Function

    ''' <summary>
    ''' Starts a web or mailto address with the system's handler; where the system cannot (Mono), hands it to
    ''' xdg-open.
    ''' </summary>
    Public Shared Sub StartAddress(ByVal address As String)
        Try
            System.Diagnostics.Process.Start(address)
        Catch ex As System.ComponentModel.Win32Exception
            ' Only a Win32Exception leads to the fallback. Any other exception, or a failure of
            ' xdg-open itself, propagates to the caller.
            System.Diagnostics.Process.Start("xdg-open", address)
        End Try
    End Sub

End Class
