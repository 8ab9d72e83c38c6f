' A header strip that switches an attached PropertyGrid between alphabetical and categorized
' sorting through two picture boxes, swapping ImageListPG images so the active mode is shown.
' SetPropGrid must be called before either box is clicked, since both click handlers read
' propGrid.
Imports System.ComponentModel
Public Class PropGridHeader

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        PBCat.Image = ImageListPG.Images(1)
        PCAlpha.Image = ImageListPG.Images(2)
    End Sub

    Dim propGrid As PropertyGrid

    Public Sub SetPropGrid(ByRef grid As PropertyGrid)
        propGrid = grid
        If propGrid.PropertySort = PropertySort.Alphabetical Then
            PBCat.Image = ImageListPG.Images(1)
            PCAlpha.Image = ImageListPG.Images(2)
        Else
            PBCat.Image = ImageListPG.Images(0)
            PCAlpha.Image = ImageListPG.Images(3)
        End If
    End Sub
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Light top and left edges with dark right and bottom edges give a raised border.
        e.Graphics.FillRectangle(SystemBrushes.Control, 0, 0, Width - 1, Height - 1)
        e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 0, Width - 1, 0)
        e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 0, 0, Height - 1)
        e.Graphics.DrawLine(SystemPens.ControlDark, Width - 1, 0, Width - 1, Height - 1)
        e.Graphics.DrawLine(SystemPens.ControlDark, 0, Height - 1, Width - 1, Height - 1)

    End Sub

    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        Invalidate()
        ' Height is pinned at 26; only the width follows the resize.
        Height = 26
    End Sub

    Private Sub PBCat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PBCat.Click
        ' Clicking the already active mode changes nothing.
        If propGrid.PropertySort = PropertySort.Alphabetical Then
            propGrid.PropertySort = PropertySort.CategorizedAlphabetical
            PBCat.Image = ImageListPG.Images(0)
            PCAlpha.Image = ImageListPG.Images(3)
        End If

    End Sub

    Private Sub PCAlpha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PCAlpha.Click
        If propGrid.PropertySort <> PropertySort.Alphabetical Then
            propGrid.PropertySort = PropertySort.Alphabetical
            PBCat.Image = ImageListPG.Images(1)
            PCAlpha.Image = ImageListPG.Images(2)
        End If

    End Sub

End Class
