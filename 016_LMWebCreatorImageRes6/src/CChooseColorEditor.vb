' Offers a drop-down property-grid editor that recolours the one or two colour masks of the images
' behind the selected components. GetEditStyle decides whether the editor is offered, and
' EditValue reads the current colours, shows a colour chooser and on OK rewrites each selected
' image's masks through SetMasks. Every selected item is cast to NETComClass, and its m_object is
' used as a CLMImage.
Imports System.Drawing.Design
Imports System.ComponentModel
Imports LMHypKernelWrp6


Public Class CChooseColorEditor
    Inherits UITypeEditor


    Public m_ResMan As System.Resources.ResourceManager
    Public Sub New()
        m_ResMan = New System.Resources.ResourceManager("LMWebCreatorImageRes6.strings", Me.GetType().Assembly)
    End Sub

	''' <summary>
	''' Offers the drop-down only when every selected image has the same mask count; a single
	''' selected object always gets DropDown.
	''' </summary>
	Public Overloads Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        Dim obj As Object
        Dim LMCompo As NETComClass
        Dim c As Array
        Dim puntest As LMHypImageWRP6.CLMImage
        Dim puntestNb As Integer

        If TypeOf context.Instance Is Array Then
            c = CType(context.Instance, Array)

            LMCompo = c(0)
            puntest = LMCompo.m_object
            puntest.GetNMasks(puntestNb)

            ' The loop variable ends at c.Length when no mismatch is found, and below it when Exit
            ' For fires; with one selected item the loop never runs and obj stays 1, which equals
            ' c.Length.
            For obj = 1 To c.Length - 1
                LMCompo = c(obj)
                Dim img As LMHypImageWRP6.CLMImage
                Dim NMasks As Integer

                img = LMCompo.m_object
                img.GetNMasks(NMasks)
                If NMasks <> puntestNb Then
                    Exit For ' different nb of masks.
                End If
            Next

            ' Example: three images with 2, 2 and 1 masks exit at obj = 2, and 2 < 3 gives None.
            If obj < c.Length Then
                ' array non uniform.
                Return UITypeEditorEditStyle.None
            End If
        End If

        Return UITypeEditorEditStyle.DropDown
    End Function


    ''' <summary>
    ''' Replaces mask colours by reading each kept mask's name, clearing all masks and re-adding
    ''' them in the same order with the new colours; with no masks the image is left untouched.
    ''' </summary>
    Private Sub SetMasks(ByVal img As LMHypImageWRP6.CLMImage, ByVal newcolor1 As String, ByVal newcolor2 As String)
        Dim oldcolor1 As String = ""
        Dim oldcolor2 As String = ""
        Dim NMasks As Integer
        Dim MName1 As String
        Dim MName2 As String

        img.GetNMasks(NMasks)

        If NMasks = 1 Then
            img.GetMask(0, MName1, oldcolor1)
            img.ClearMasks()
            img.AddMask(MName1, newcolor1)
        End If

        ' With three or more masks, only the first two are re-added after ClearMasks.
        If NMasks >= 2 Then
            img.GetMask(0, MName1, oldcolor1)
            img.GetMask(1, MName2, oldcolor2)
            img.ClearMasks()
            img.AddMask(MName1, newcolor1)
            img.AddMask(MName2, newcolor2)
        End If
    End Sub

	Public Overloads Overrides Function EditValue(ByVal context As ITypeDescriptorContext, ByVal provider As IServiceProvider, ByVal value As Object) As Object
        Dim NMasks As Integer
        Dim Color1 As String = ""
        Dim Color2 As String = ""
        Dim obj As NETComClass
        Dim img As LMHypImageWRP6.CLMImage
        Dim i As Object
        Dim MName1 As String, MName2 As String
        Dim c As Array
        Dim FirstMask As LMHypImageWRP6.CLMImage
        Dim currImg As LMHypImageWRP6.CLMImage


        ' For a multi-selection the first image supplies the colours shown in the dialog, and the
        ' other images are compared against it.
        If TypeOf context.Instance Is Array Then
            c = CType(context.Instance, Array)
            obj = c(0)
            img = obj.m_object
            img.GetNMasks(NMasks)

            If NMasks = 1 Then
                img.GetMask(0, MName1, Color1)
            End If

            If NMasks >= 2 Then
                img.GetMask(0, MName1, Color1)
                img.GetMask(1, MName2, Color2)
            End If

            ' Stops at the first image whose mask count or colours differ from the first one.
            For i = 1 To c.Length - 1
                Dim img2 As LMHypImageWRP6.CLMImage
                Dim NMasks2 As Integer
                Dim Col1_2 As String
                Dim Col2_2 As String

                obj = c(i)

                img2 = obj.m_object
                img2.GetNMasks(NMasks2)
                If NMasks2 <> NMasks Then
                    Exit For ' nb of masks different.
                End If

                Col1_2 = ""
                Col2_2 = ""

                If NMasks2 = 1 Then
                    img2.GetMask(0, MName1, Col1_2)
                    If Color1 <> Col1_2 Then
                        Exit For ' color1 different.
                    End If
                End If

                If NMasks2 >= 2 Then
                    img2.GetMask(0, MName1, Col1_2)
                    img2.GetMask(1, MName2, Col2_2)

                    If Color1 <> Col1_2 OrElse Color2 <> Col2_2 Then
                        Exit For ' color2 different.
                    End If
                End If
            Next

            ' Example: if the second of three images has a different second colour, i = 1 < 3, so
            ' the dialog receives "GlobalColor1" and, with two or more masks, "GlobalColor2"
            ' instead of real colours.
            If i < c.Length Then
                Color1 = "GlobalColor1"
                If NMasks >= 2 Then
                    Color2 = "GlobalColor2"
                End If
            End If
        Else ' single object.
            obj = context.Instance
            FirstMask = obj.m_object
            FirstMask.GetNMasks(NMasks)

            If NMasks = 1 Then
                FirstMask.GetMask(0, MName1, Color1)
            End If

            If NMasks >= 2 Then
                FirstMask.GetMask(0, MName1, Color1)
                FirstMask.GetMask(1, MName2, Color2)
            End If
        End If

        Dim Srvc As System.Windows.Forms.Design.IWindowsFormsEditorService
        Srvc = provider.GetService(GetType(System.Windows.Forms.Design.IWindowsFormsEditorService))
        Dim ptDlg As MellaRex.PositionDlgInPropertygrid
        ' obj is the single object, or in a multi-selection the last item the comparison loop
        ' read; its kernel and property grid serve the dialog.
        Dim DlgCtl As New MellaRex.UCClolorChooser(Srvc, obj.m_kernel, Color1, Color2)
        ptDlg = New MellaRex.PositionDlgInPropertygrid
        ptDlg.Position(obj.m_propertygrid, DlgCtl)

        Srvc.ShowDialog(DlgCtl)     ' a modal dialog to avoid the user to go elsewhere to leave the control.

        If DlgCtl.DialogResult = System.Windows.Forms.DialogResult.OK Then
            ' Each image is pushed to undo before its masks change, between the begin and end
            ' marks.
            obj.m_kernel.UndoPropertyMarkBegin()
            If TypeOf context.Instance Is Array Then
                c = CType(context.Instance, Array)

                For i = 0 To c.Length - 1
                    obj = c(i)
                    obj.m_kernel.PushUndoModifyObject(obj.m_object)

                    currImg = obj.m_object
                    ' Both combo colours are passed; SetMasks uses the second only for images with
                    ' at least two masks.
                    SetMasks(currImg, DlgCtl.UcLibColorCombo1.Couleur, DlgCtl.UcLibColorCombo2.Couleur)

                    ' Regenerate after the masks change, then report the property change for that
                    ' object.
                    currImg.ReGenerate()
                    obj.m_kernel.ReflectPropertyChange(obj.Name)
                Next
            Else
                obj.m_kernel.PushUndoModifyObject(obj.m_object)

                Dim FirstImage As LMHypImageWRP6.CLMImage
                FirstImage = obj.m_object
                SetMasks(FirstImage, DlgCtl.UcLibColorCombo1.Couleur, DlgCtl.UcLibColorCombo2.Couleur)

                FirstImage.ReGenerate()
                obj.m_kernel.ReflectPropertyChange(obj.Name)
            End If

            obj.m_kernel.UndoPropertyMarkEnd()
            obj.m_kernel.ForceEventObjectModified()
        End If

        DlgCtl.Dispose()
        DlgCtl = Nothing

        ' The edit is applied directly to the images, so the incoming value is returned unchanged.
        Return value
    End Function
End Class
