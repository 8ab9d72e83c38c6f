''' <summary>
''' A user control for editing the bitmap filename and image settings of a menu properties object.
''' Call Init first: it stores the props and kernel, gives the kernel to the file-open helper and
''' shows the current filename. The open and delete buttons write the filename straight back to
''' props. The configure button copies rotation, transparency, crop and flip into a one-tab setup
''' dialog and, on OK, writes them back and re-renders. The text-change handler enables the delete
''' and configure buttons only when the box has text.
''' </summary>
Public Class UCImageProps

    Private m_kernel As LMHypKernelWrp6.CLMKernel
    Private m_props As LMHypMenuWRP6.CLMMenuProps
    Private OpenFile As New MellaRex.ClassOpenFile
    ''' <summary>
    ''' Chooses the dialog tab caption: the rollover resource string when True, the normal one
    ''' otherwise.
    ''' </summary>
    Private m_isMouseOver As Boolean = False

    Public lang As String	' "de", "it" or "en"
    Public slang As String  ' two letters language string, e.g. "DE", "EN", ...
    Private ResMan As New System.Resources.ResourceManager("LMWebCreatorMenuRes6.strings", Me.GetType().Assembly)

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub Init(ByRef props As LMHypMenuWRP6.CLMMenuProps, ByRef kernel As LMHypKernelWrp6.CLMKernel, ByVal lng As String, _
                    ByVal slng As String, ByVal isMouseOver As Boolean)
        m_props = props
        m_kernel = kernel
        ' The helper needs the kernel before the open button calls GetImageFile.
        OpenFile.m_kernel = m_kernel
        Me.txtBmpFilename.Text = props.BmpFilename
        lang = lng
        slang = slng
        m_isMouseOver = isMouseOver
    End Sub


    Private Sub butDelBmpFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDelBmpFilename.Click
        Me.txtBmpFilename.Text = ""
        m_props.BmpFilename = ""
    End Sub


    Private Sub butOpenBmpFilename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOpenBmpFilename.Click
        ' The current text is passed as the starting file, and the returned name becomes both the
        ' text and the props filename.
        txtBmpFilename.Text = OpenFile.GetImageFile(Me, txtBmpFilename.Text, True)
        m_props.BmpFilename = txtBmpFilename.Text
    End Sub

    Private Sub butConfigure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butConfigure.Click

        'Img Configure
        Using ImgSetup As New LMImageSetup.FormImageSetup(m_kernel)
            ' Leaving inside Using still disposes the dialog.
            If m_props.BmpFilename = "" Then
                Exit Sub
            End If

            Dim imginfo As New LMImageSetup.ImageInfo
            imginfo.Filename = m_props.BmpFilename
            imginfo.Proportional = False
            imginfo.Rotation = m_props.GetRotation()

            m_props.GetTransColor(imginfo.R, imginfo.G, imginfo.B, imginfo.Invisible)
            m_props.GetCropRgn(imginfo.cropLeft, imginfo.cropTop, imginfo.cropRight, imginfo.cropBottom)
            imginfo.FlipHorz = m_props.GetFlipHorz()
            imginfo.FlipVert = m_props.GetFlipVert()

            ' Resizing to upper bound 0 leaves one entry, so the dialog gets one tab, and any
            ' extra entries are dropped.
            ReDim Preserve ImgSetup.imgInfo(0)
            ReDim Preserve ImgSetup.tabNames(0)
            ImgSetup.imgInfo(0) = imginfo
            If m_isMouseOver Then
                ImgSetup.tabNames(0) = ResMan.GetString("RES_TABROLLOVER")
            Else
                ImgSetup.tabNames(0) = ResMan.GetString("RES_TABNORMAL")
            End If
            ' On Cancel, props stay unchanged.
            If ImgSetup.ShowDialog(Me) <> DialogResult.OK Then
                Exit Sub
            End If

            imginfo = ImgSetup.imgInfo(0)

            m_props.SetRotation(imginfo.Rotation)
            m_props.SetTransColor(imginfo.R, imginfo.G, imginfo.B, imginfo.Invisible)
            m_props.SetCropRgn(imginfo.cropLeft, imginfo.cropTop, imginfo.cropRight, imginfo.cropBottom)
            m_props.SetFlipHorz(imginfo.FlipHorz)
            m_props.SetFlipVert(imginfo.FlipVert)
            ' Called after all setters so the new settings are used.
            m_props.RenderBitmap()
        End Using

    End Sub

    Private Sub txtBmpFilename_TextChanged() Handles txtBmpFilename.TextChanged
        If txtBmpFilename.Text = "" Then
            butDelBmpFilename.Enabled = False
            butConfigure.Enabled = False
        Else
            butDelBmpFilename.Enabled = True
            butConfigure.Enabled = True
        End If
    End Sub

End Class
