Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypImageWRP6
Imports LMWebCreatorImageRes6
Imports Xunit

' The image object (016): its personality in the grid and FormImage, opened by the engine (ElementsModifyClick).
Public Class ImageTests
    Private Shared Function Prop(ByVal o As Object, ByVal name As String) As PropertyDescriptor
        ' The collection's indexer yields Nothing for an unknown name, which the Assert.Null
        ' checks rely on.
        Return TypeDescriptor.GetProperties(o)(name)
    End Function

    ' The personality the grid gets for the object (a new one each time the object is selected).
    Private Shared Function Edited(ByVal k As CLMKernel, ByVal name As String) As NETComClass
        ' p is late bound, so Init resolves at run time, and the return converts it to
        ' NETComClass.
        Dim p As Object = Nothing
        k.GetObjectPropertiesFromName(name, p)
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    Private Shared Sub Edit(ByVal inst As Object, ByVal p As NETComClass, ByVal name As String, ByVal ParamArray steps As Object())
        ' Inst may differ from p, so a multi-selection can be edited with p's editor. EditValue is
        ' started with "", and the steps are handed to Drive with it.
        Dim host As New GridHost With {.Inst = inst}
        Dim ed As UITypeEditor = Prop(p, name).GetEditor(GetType(UITypeEditor))
        Drive(Sub() ed.EditValue(host, host, ""), steps)
    End Sub

    Private Shared Function Bmp(ByVal name As String, ByVal w As Integer, ByVal h As Integer, ByVal c As Color) As String
        ' Fixed names in an imagetests folder under the temp path mean later runs overwrite the
        ' same files. CreateDirectory does nothing if the folder exists.
        Dim f As String = Path.Combine(Path.GetTempPath(), "imagetests", name)
        Directory.CreateDirectory(Path.GetDirectoryName(f))
        Using b As New Bitmap(w, h)
            Using g As Graphics = Graphics.FromImage(b) : g.Clear(c) : End Using
            ' The format follows the name: .gif saves a GIF, anything else a BMP.
            b.Save(f, If(name.EndsWith(".gif"), Imaging.ImageFormat.Gif, Imaging.ImageFormat.Bmp))
        End Using
        Return f
    End Function

    ' The library picker, given one entry (a file and its masks) in place of the Lib folder's, picks it.
    Private Shared Function PickImage(ByVal file As String, ByVal ParamArray masks As String()) As Object()
        Return [Step]("FormSelectImage", Sub(f)
                                             Dim e As New MellaRex.FormSelectImage.LibImage With {.Filename = file, .Description = "entry"}
                                             ' masks is read as pairs, a mask entry and then its
                                             ' colour, so its length must be even.
                                             For i As Integer = 0 To masks.Length - 1 Step 2
                                                 e.Masks.Add(New MellaRex.FormSelectImage.Mask With {.Filename = masks(i), .Color = masks(i + 1)})
                                             Next
                                             Dim lv As ListView = Ctl(Of ListView)(f, "ListView")
                                             ' The entry rides in the item's Tag, and the item
                                             ' just added is selected before OK.
                                             lv.Items.Add("entry").Tag = e
                                             lv.Items(lv.Items.Count - 1).Selected = True
                                             Ctl(Of Button)(f, "butOK").PerformClick()
                                         End Sub)
    End Function

    Private Shared Function Masks(ByVal img As CLMImage) As String()
        Dim n As Integer, l As New List(Of String)
        img.GetNMasks(n)
        For i As Integer = 0 To n - 1
            Dim f As String = "", c As String = ""
            img.GetMask(i, f, c)
            ' Only the file name part is kept, joined to the colour by "=", as in
            ' "m1.bmp=GlobalColor1".
            l.Add(Path.GetFileName(f) & "=" & c)
        Next
        Return l.ToArray()
    End Function

    ' ---- the grid ----
    <Fact>
    Public Sub Grid_FileShownRelative_AspectRatioAndCompression_WithUndo()
        Dim k As New CLMKernel()
        Dim name As String = k.AddObject("LMIMG")
        Dim p As NETComClass = Edited(k, name)
        ' m_object is the image object behind the personality, so its fields can be checked
        ' directly.
        Dim img As CLMImage = p.m_object
        Dim pic As String = Bmp("pic.bmp", 30, 20, Color.Red)
        ' With the scene path set to the picture's folder, the grid shows the name relative to it,
        ' "pic.bmp", while Filename keeps the full path.
        k.ScnPath = Path.GetDirectoryName(pic)
        k.SetOpenFileInitialDirectory("Path_Images", pic)
        Assert.Equal("Image", Prop(p, "ImageFilename").Category)
        ' An image without masks has no Color row.
        Assert.Null(Prop(p, "Color"))
        Edit(p, p, "ImageFilename", [Step]("DialogForm", Sub(f) PickInDialog(f, pic)))
        Assert.Equal(pic, img.Filename)
        Assert.Equal("pic.bmp", Prop(p, "ImageFilename").GetValue(p))
        Assert.True(img.IsAspectRatio)
        Prop(p, "AspectRatio").SetValue(p, False)
        Assert.False(img.IsAspectRatio)
        Dim comp As PropertyDescriptor = Prop(p, "Compression")
        ' The standard values are asked for with a host whose Inst is p, giving exactly the two
        ' choices.
        Dim choices As String() = comp.Converter.GetStandardValues(New GridHost With {.Inst = p}).Cast(Of String)().ToArray()
        Assert.Equal({"Global preference", "Defined"}, choices)
        Assert.True(Prop(p, "CompressionLevel").IsReadOnly)
        ' Choosing Defined stores the default level 75 and makes the level row writable. Global
        ' preference corresponds to a stored 0.
        comp.SetValue(p, "Defined")
        Assert.Equal(75, img.Compression)
        Assert.False(Prop(p, "CompressionLevel").IsReadOnly)
        Prop(p, "CompressionLevel").SetValue(p, 40)
        Assert.Equal("Defined", comp.GetValue(p))
        ' The four grid changes are undone newest first: level 40 back to 75, Defined back to 0,
        ' aspect ratio back on, and the file back to "".
        k.UndoClick()
        Assert.Equal(75, img.Compression)
        k.UndoClick()
        Assert.Equal(0, img.Compression)
        Assert.Equal("Global preference", comp.GetValue(p))
        k.UndoClick()
        Assert.True(img.IsAspectRatio)
        k.UndoClick()
        Assert.Equal("", img.Filename)
    End Sub

    <Fact>
    Public Sub Grid_LibraryMaskedImageSizedFromItsPicture_MaskColoursFromTheChooser_WithUndo()
        Dim k As New CLMKernel()
        Dim name As String = k.AddObject("LMIMG")
        Dim p As NETComClass = Edited(k, name)
        Dim img As CLMImage = p.m_object
        Dim src As String = Bmp("src.bmp", 30, 20, Color.Black), m1 As String = Bmp("m1.bmp", 30, 20, Color.White)
        ' Two masks: the file m1.bmp coloured GlobalColor1, and the entry "Value:128" coloured
        ' GlobalColor2.
        Edit(p, p, "ImageLibrary", PickImage(src, m1, "GlobalColor1", "Value:128", "GlobalColor2"))
        Assert.Equal({"m1.bmp=GlobalColor1", "Value:128=GlobalColor2"}, Masks(img))
        ' The size comes from the 30 x 20 library picture, and Filename points at a file that
        ' exists on disk.
        Assert.Equal({30, 20}, {img.w, img.h})
        Assert.True(File.Exists(img.Filename))
        ' Aspect ratio cannot be changed for a library image.
        Assert.True(Prop(p, "AspectRatio").IsReadOnly)
        ' selected again, the object shows its mask colours in the grid
        p = Edited(k, name)
        Dim shown As String() = Nothing
        Dim host As New GridHost With {.Inst = p}
        ' The callback gets the colour chooser. It records the two colours the chooser opened
        ' with, sets new ones and runs its OK handler.
        host.OnShow = Function(f)
                          Dim d As MellaRex.UCClolorChooser = CType(f, MellaRex.UCClolorChooser)
                          shown = {d.UcLibColorCombo1.Couleur, d.UcLibColorCombo2.Couleur}
                          d.UcLibColorCombo1.Couleur = "GlobalSelect"
                          d.UcLibColorCombo2.Couleur = "ARGB:FF00FF00"
                          Run(d, "butOK_Click", Nothing, EventArgs.Empty)
                          Return d.DialogResult
                      End Function
        Dim before As String = img.Filename
        ' The Color row's editor is driven through the host, whose OnShow handles the chooser.
        Prop(p, "Color").GetEditor(GetType(UITypeEditor)).EditValue(host, host, "")
        Assert.Equal({"GlobalColor1", "GlobalColor2"}, shown)
        Assert.Equal({"m1.bmp=GlobalSelect", "Value:128=ARGB:FF00FF00"}, Masks(img))
        ' New mask colours give a new image file, so Filename changes; one undo restores both
        ' colours.
        Assert.NotEqual(before, img.Filename)
        k.UndoClick()
        Assert.Equal({"m1.bmp=GlobalColor1", "Value:128=GlobalColor2"}, Masks(img))
        ' a selection whose images have different numbers of masks gets no colour editor
        Dim other As NETComClass = Edited(k, k.AddObject("LMIMG"))
        Dim ed As UITypeEditor = Prop(p, "Color").GetEditor(GetType(UITypeEditor))
        Assert.Equal(UITypeEditorEditStyle.None, ed.GetEditStyle(New GridHost With {.Inst = New Object() {p, other}}))
        Assert.Equal(UITypeEditorEditStyle.DropDown, ed.GetEditStyle(New GridHost With {.Inst = p}))
    End Sub

    ' ---- FormImage ----
    Private Shared Function NewImage(ByVal k As CLMKernel, ByVal file As String) As CLMImage
        ' "" may be given to start with no file.
        Dim img As CLMImage = k.GetObjectFromName(k.AddObject("LMIMG"))
        img.Filename = file
        Return img
    End Function

    <Fact>
    Public Sub Dialog_FileFromDisk_InformationLabels_CompressionClampedAndOffForGif_KeepAspect()
        Dim k As New CLMKernel()
        Dim img As CLMImage = NewImage(k, "")
        Dim pic As String = Bmp("dpic.bmp", 64, 32, Color.Blue), gif As String = Bmp("dpic.gif", 8, 8, Color.Blue)
        k.SetOpenFileInitialDirectory("Path_Images", pic)
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      Assert.True(Ctl(Of RadioButton)(f, "radPreference").Checked)
                                      ' A new image starts on the global preference with 75 shown.
                                      Assert.Equal("75", Ctl(Of TextBox)(f, "txtCompression").Text)
                                      ' BeginInvoke lets the step return before the click opens
                                      ' the file dialog; clicking directly would block in this
                                      ' step until that dialog closed.
                                      f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butFNSelUp").PerformClick()))
                                  End Sub),
              [Step]("DialogForm", Sub(f) PickInDialog(f, pic)),
              [Step]("FormImage", Sub(f)
                                      Assert.Equal(pic, img.Filename)
                                      ' Width, height, colour count, size and download time are
                                      ' filled in from the picked file.
                                      Assert.Equal({"64", "32"}, {Ctl(Of Label)(f, "lblWidth").Text, Ctl(Of Label)(f, "lblHeight").Text})
                                      Assert.Equal("16777216", Ctl(Of Label)(f, "lblNcolors").Text)
                                      ' The size label is the file length in KB, rounded by CInt
                                      ' from length / 1024 + 0.5.
                                      Assert.Equal(CInt(New FileInfo(pic).Length / 1024 + 0.5) & " KB", Ctl(Of Label)(f, "lblSize").Text)
                                      Assert.EndsWith(" sec", Ctl(Of Label)(f, "lblDownloadTime").Text)
                                      Assert.Equal({64, 32}, {img.w, img.h})
                                      Assert.True(Ctl(Of Panel)(f, "PanelCompression").Enabled)
                                      Ctl(Of RadioButton)(f, "radDefineComp").Checked = True
                                      Dim t As TextBox = Ctl(Of TextBox)(f, "txtCompression")
                                      Assert.True(t.Enabled)
                                      ' Typed values apply at once and are kept within 2..255: 300
                                      ' gives 255 and 1 gives 2.
                                      t.Text = "300"
                                      Assert.Equal(255, img.Compression)
                                      t.Text = "1"
                                      Assert.Equal(2, img.Compression)
                                      t.Text = "40"
                                      Ctl(Of CheckBox)(f, "chkKeepAspect").Checked = True
                                      ' A GIF name turns the compression panel off.
                                      Ctl(Of Control)(f, "txtFilename").Text = gif
                                      Assert.False(Ctl(Of Panel)(f, "PanelCompression").Enabled)
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        ' The 40 typed before the GIF switch is what OK stores, with keep-aspect on.
        Assert.Equal(40, img.Compression)
        Assert.True(img.IsAspectRatio)
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      Assert.True(Ctl(Of RadioButton)(f, "radDefineComp").Checked)
                                      Assert.Equal("40", Ctl(Of TextBox)(f, "txtCompression").Text)
                                      ' Going back to the preference disables the box and stores 0
                                      ' on OK.
                                      Ctl(Of RadioButton)(f, "radPreference").Checked = True
                                      Assert.False(Ctl(Of TextBox)(f, "txtCompression").Enabled)
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Assert.Equal(0, img.Compression)
    End Sub

    <Fact>
    Public Sub Dialog_Configure_WritesRotationAndFlipBack_AndTheObjectTakesTheNewSize()
        Dim k As New CLMKernel()
        Dim img As CLMImage = NewImage(k, Bmp("cfg.bmp", 40, 20, Color.Green))
        ' The size is set to match the 40 x 20 picture, so the swap after a quarter turn can be
        ' seen.
        img.w = 40 : img.h = 20
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      Assert.True(Ctl(Of Button)(f, "butConfigure").Enabled)
                                      ' The click is posted for the same reason as the file
                                      ' button: the setup dialog opens modally from this click.
                                      f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "butConfigure").PerformClick()))
                                  End Sub),
              [Step]("FormImageSetup", Sub(f)
                                           Assert.Equal("Image", Ctl(Of TabControl)(f, "TabControlImage").TabPages(0).Text)
                                           Ctl(Of Button)(f, "butRotate").PerformClick()
                                           Ctl(Of CheckBox)(f, "chkHorizontalFlip").Checked = True
                                           Ctl(Of Button)(f, "butOK").PerformClick()
                                       End Sub),
              [Step]("FormImage", Sub(f) Ctl(Of Button)(f, "ButOk").PerformClick()))
        Assert.Equal(90, img.Rotation)
        Assert.True(img.FlipHorz)
        ' Rotation and flip are written back, and the quarter turn swaps the size to 20 x 40.
        Assert.Equal({20, 40}, {img.w, img.h})
    End Sub

    <Fact>
    Public Sub Dialog_LibraryWithMasks_ColourComboRegenerates_ConfigureOff_GeneralTabAndHelp()
        Dim k As New CLMKernel()
        Dim img As CLMImage = NewImage(k, "")
        Dim src As String = Bmp("lsrc.bmp", 24, 12, Color.Gray), m1 As String = Bmp("lm1.bmp", 24, 12, Color.White)
        Dim title As String = Nothing
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormImage", Sub(f)
                                      ' The first colour combo stays hidden until a library image
                                      ' with masks is chosen.
                                      Assert.False(Ctl(Of Control)(f, "UcLibColorCombo1").Visible)
                                      f.BeginInvoke(New Action(Sub() Ctl(Of Button)(f, "btnSelFromLib").PerformClick()))
                                  End Sub),
              PickImage(src, m1, "GlobalColor1"),
              [Step]("FormImage", Sub(f)
                                      Dim gen As String = img.Filename
                                      Assert.Equal(gen, Ctl(Of Control)(f, "txtFilename").Text)
                                      ' After the pick, Filename is the generated image, also
                                      ' shown in the text box, and it is sized from the 24 x 12
                                      ' picture.
                                      Assert.Equal({24, 12}, {img.w, img.h})
                                      ' Configure is unavailable for a library image, and with one
                                      ' mask only the first combo shows.
                                      Assert.False(Ctl(Of Button)(f, "butConfigure").Enabled)
                                      Dim c1 As MellaRex.UCLibColorCombo = Ctl(Of MellaRex.UCLibColorCombo)(f, "UcLibColorCombo1")
                                      Assert.True(c1.Visible)
                                      Assert.False(Ctl(Of Control)(f, "UcLibColorCombo2").Visible)
                                      Assert.Equal("GlobalColor1", c1.Couleur)
                                      c1.Couleur = "ARGB:FFFF0000"
                                      ' The colour is applied by the combo's lost-focus handler.
                                      ' It regenerates the image under a new name, whose pixel at
                                      ' (2,2) is expected to be strongly red.
                                      Run(c1, "TextBoxTrans_LostFocus", Nothing, EventArgs.Empty)
                                      Assert.Equal({"lm1.bmp=ARGB:FFFF0000"}, Masks(img))
                                      Assert.NotEqual(gen, img.Filename)
                                      Using b As New Bitmap(img.Filename)
                                          Dim px As Color = b.GetPixel(2, 2)
                                          Assert.True(px.R > 200 AndAlso px.G < 20, px.ToString())
                                      End Using
                                      ' Help is pressed three times, on the starting tab, the
                                      ' General tab and the Link tab; only the absence of an error
                                      ' is checked.
                                      Ctl(Of Button)(f, "ButHelp").PerformClick()
                                      Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabGeneral")
                                      Ctl(Of Button)(f, "ButHelp").PerformClick()
                                      Dim g As Object = Ctl(Of Object)(f, "LmTabGeneral1")
                                      ' The general tab starts with the object's current name.
                                      Assert.Equal(img.ObjectName, Ctl(Of TextBox)(g, "txtName").Text)
                                      Ctl(Of TextBox)(g, "txtName").Text = "Logo"
                                      ' The rename goes through the general tab's validation
                                      ' handler, and the caption read just after must end with "
                                      ' (Logo)".
                                      Run(g, "txtName_Validating", Nothing, New CancelEventArgs())
                                      title = f.Text
                                      ' Visiting the Action and Link tabs before OK must keep the
                                      ' new name.
                                      Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabAction")
                                      Ctl(Of TabControl)(f, "TabControl1").SelectedTab = Ctl(Of TabPage)(f, "TabLink")
                                      Ctl(Of Button)(f, "ButHelp").PerformClick()
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        Assert.Equal("Logo", img.ObjectName)
        Assert.EndsWith(" (Logo)", title)
    End Sub
End Class
