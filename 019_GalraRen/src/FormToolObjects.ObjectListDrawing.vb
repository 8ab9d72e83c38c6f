' Owner-draws the rows of ListBox1 and keeps the property grid and the kernel's selection in step
' with the rows the user picks. MeasureItem gives group header rows 18 px and all other rows 36
' px. DrawItem paints each row to fit that height: a header with an open or closed icon, a grouped
' object indented 20 px, or a 32-px bitmap with one or two lines of text. SelectedIndexChanged
' gathers the names of the selected kernel objects and passes them to the kernel and to
' PropertyGrid. The InProcess flag stops the handler from running again inside itself while it
' changes the selection.
Option Strict Off
Option Explicit On

Imports LMUtilCOM6
Imports LMUtilCOM6.LMUtilRes6
Imports LMHypKernelWrp6
Imports MellaRex

Partial Public Class FormToolObjects
	Inherits System.Windows.Forms.Form
	
	Private Sub ListBox1_DrawItem(ByVal sender As Object, ByVal e As System.Windows.Forms.DrawItemEventArgs) Handles ListBox1.DrawItem
		Dim bitmapSize As Integer
		Dim myImage As Bitmap
		Dim myBrush As Brush
		Dim myItemInfo As ListObjectInfo
		Dim myColor As Color
		Dim gImage As Integer
		Dim myObject As Object
		Dim gPointFTitle As Integer
		Dim gPointTTitle As Integer
		Dim gPointFInfo As Integer
		Dim gPointTInfo As Integer
		Dim myFont As Font
		Dim GetImage As Bitmap
		Dim ImageText As String
		Dim ImageRect As System.Drawing.Rectangle
		Dim myRect As System.Drawing.Rectangle
		Dim myItemChecked As Object
		
		' Any error inside painting moves on to the next statement, so a row can end up partly
		' drawn but the paint call does not throw.
		On Error Resume Next
		' An index of -1 arrives when there is no item to draw.
		If e.Index < 0 Or e.Index >= ListBox1.Items.Count Then
			Exit Sub
		End If
		myItemInfo = ListBox1.Items.Item(e.Index)
		' Holds the Selected bit of the state, which is zero when the row is not selected; Option
		' Strict Off lets the later If tests treat it as a Boolean.
		myItemChecked = e.State And DrawItemState.Selected
		bitmapSize = 32
		myObject = myItemInfo.GetObject()
		' Only kernel objects get the group layout, the separator line and the eye and lock icons;
		' any other item is drawn by the simpler branch at the bottom.
		If TypeOf myObject Is LMHypKernelWrp6.CLMObject Then
			If myObject.IsGroup Then
				If myItemChecked Then
					e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
					myColor = System.Drawing.SystemColors.HighlightText
				Else
					myBrush = New SolidBrush(Color.FromArgb(224, 224, 224))
					e.Graphics.FillRectangle(myBrush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
					myBrush.Dispose()
					myColor = System.Drawing.SystemColors.WindowText
				End If
				' An object that is not visible at start is drawn in grey, even over the highlight
				' text colour of a selected row.
				If myObject.IsInitialyVisible = False Then
					myColor = Color.FromArgb(150, 150, 150)
				End If
				' With Bounds.X = 0, the plus/minus icon sits at (6, Y+4), and the bold title
				' starts at 6 + icon width + 4, for example 26 for a 16-px icon.
				gPointFTitle = e.Bounds.X + 6
				gPointTTitle = e.Bounds.Y + 4
				If myObject.IsGroupOpen Then
					e.Graphics.DrawImage(ImageListPlusMoins.Images(0), New Point(gPointFTitle, gPointTTitle))
				Else
					e.Graphics.DrawImage(ImageListPlusMoins.Images(1), New Point(gPointFTitle, gPointTTitle))
				End If
				gPointFTitle = gPointFTitle + ImageListPlusMoins.ImageSize.Width + 4
				gPointTTitle = e.Bounds.Y + 1
				myFont = New Font("Verdana", 8, FontStyle.Bold)
				myBrush = New SolidBrush(myColor)
				e.Graphics.DrawString(myItemInfo.UserID, myFont, myBrush, gPointFTitle, gPointTTitle)
				myFont.Dispose()
				myBrush.Dispose()
			Else
				Dim offset As Integer
				' An object with a group name is indented 20 px and gets a lighter fill, so it
				' reads as a child of the header above it.
				If myObject.GroupName <> "" Then
					offset = 20
					If myItemChecked Then
						e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
						myColor = System.Drawing.SystemColors.HighlightText
					Else
						myBrush = New SolidBrush(Color.FromArgb(240, 240, 240))
						e.Graphics.FillRectangle(myBrush, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
						myBrush.Dispose()
						myColor = System.Drawing.SystemColors.WindowText
					End If
				Else
					offset = 0
					If myItemChecked Then
						e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
						myColor = System.Drawing.SystemColors.HighlightText
					Else
						e.DrawBackground()
						myColor = System.Drawing.SystemColors.WindowText
					End If
				End If
				If myObject.IsInitialyVisible = False Then
					myColor = Color.FromArgb(150, 150, 150)
				End If
				' For an indent of 20, the bitmap is scaled into a 32x32 box at X+25, and the text
				' starts at X+25+32+4 = X+61.
				gPointFInfo = e.Bounds.X + offset + 5
				gPointTInfo = e.Bounds.Y + 1
				myRect = New System.Drawing.Rectangle(gPointFInfo, gPointTInfo, bitmapSize, bitmapSize)
				myImage = myItemInfo.bmp
				e.Graphics.DrawImage(myImage, myRect, 0, 0, myImage.Width, myImage.Height, GraphicsUnit.Pixel)
				gPointFInfo = gPointFInfo + bitmapSize + 4
				gPointTInfo = e.Bounds.Y + 1
				myFont = New Font("Verdana", 8)
				Dim myFont2 As Font
				myFont2 = New Font("Verdana", 7, FontStyle.Italic)
				myBrush = New SolidBrush(myColor)
				' Extra info adds an italic second line at Y+18 under the name at Y+2; without it,
				' the single name line sits lower at Y+10, near the middle of the 36-px row.
				If myItemInfo.XtraInfo <> "" Then
					gPointTInfo = e.Bounds.Y + 2
					ImageText = myItemInfo.UserID
					e.Graphics.DrawString(ImageText, myFont, myBrush, gPointFInfo, gPointTInfo)
					gPointTInfo = e.Bounds.Y + 18
					ImageText = myItemInfo.XtraInfo
					e.Graphics.DrawString(ImageText, myFont2, myBrush, gPointFInfo, gPointTInfo)
				Else
					gPointTInfo = e.Bounds.Y + 10
					ImageText = myItemInfo.UserID
					e.Graphics.DrawString(ImageText, myFont, myBrush, gPointFInfo, gPointTInfo)
				End If
				myFont.Dispose()
				myFont2.Dispose()
				myBrush.Dispose()
			End If
			Dim myPen As Pen
			myPen = New Pen(Color.FromArgb(193, 193, 193), 1)
			' Draws a one-pixel separator along the bottom pixel row of the item, across the full
			' item width.
			e.Graphics.DrawLine(myPen, 0, e.Bounds.Y + e.Bounds.Height - 1, e.Bounds.Width, e.Bounds.Y + e.Bounds.Height - 1)
			myPen.Dispose()
			' The last two rows get no icons; with 10 items, only indices 0 to 7 show them. The
			' eye icon is placed 55 px and the lock icon 38 px to the left of the list's right
			' edge.
			If e.Index < ListBox1.Items.Count - 2 Then
				gPointFInfo = e.Bounds.X + ListBox1.Width - 55
				' Centres the icon vertically; a 16-px icon in a 36-px row gives (36-16)/2-1 = 9.
				' Because "/" divides as floating point, the result is rounded back into the
				' Integer.
				gPointTInfo = e.Bounds.Y + (e.Bounds.Height - ImageListOeilCadenas.ImageSize.Height) / 2 - 1
				If myItemInfo.Visible Then
					e.Graphics.DrawImage(ImageListOeilCadenas.Images(0), New Point(gPointFInfo, gPointTInfo))
				Else
					e.Graphics.DrawImage(ImageListOeilCadenas.Images(1), New Point(gPointFInfo, gPointTInfo))
				End If
			End If
			If e.Index < ListBox1.Items.Count - 2 Then
				gPointFInfo = e.Bounds.X + ListBox1.Width - 38
				gPointTInfo = e.Bounds.Y + (e.Bounds.Height - ImageListOeilCadenas.ImageSize.Height) / 2 - 1
				' Images 0 and 1 are the visible and hidden eye; images 2 and 3 are the unlocked
				' and locked padlock.
				If myItemInfo.Locked Then
					e.Graphics.DrawImage(ImageListOeilCadenas.Images(3), New Point(gPointFInfo, gPointTInfo))
				Else
					e.Graphics.DrawImage(ImageListOeilCadenas.Images(2), New Point(gPointFInfo, gPointTInfo))
				End If
			End If
		Else
			' Items that are not kernel objects have no indent, and their bitmap is drawn only
			' when one is present.
			If myItemChecked Then
				e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Highlight, e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height)
				myColor = System.Drawing.SystemColors.HighlightText
			Else
				e.DrawBackground()
				myColor = System.Drawing.SystemColors.WindowText
			End If
			
			gPointFInfo = e.Bounds.X + 5
			gPointTInfo = e.Bounds.Y + 1
			GetImage = myItemInfo.bmp
			If Not GetImage Is Nothing Then
				myRect = New System.Drawing.Rectangle(gPointFInfo, gPointTInfo, bitmapSize, bitmapSize)
				e.Graphics.DrawImage(GetImage, myRect, 0, 0, GetImage.Width, GetImage.Height, GraphicsUnit.Pixel)
			End If
			gPointFInfo = gPointFInfo + bitmapSize + 4
			gPointTInfo = e.Bounds.Y + 1
			myFont = New Font("Verdana", 8)
			Dim myFont2 As Font
			myFont2 = New Font("Verdana", 7, FontStyle.Italic)
			myBrush = New SolidBrush(myColor)
			If myItemInfo.XtraInfo <> "" Then
				gPointTInfo = e.Bounds.Y + 2
				ImageText = myItemInfo.UserID
				e.Graphics.DrawString(ImageText, myFont, myBrush, gPointFInfo, gPointTInfo)
				gPointTInfo = e.Bounds.Y + 18
				ImageText = myItemInfo.XtraInfo
				e.Graphics.DrawString(ImageText, myFont2, myBrush, gPointFInfo, gPointTInfo)
			Else
				gPointTInfo = e.Bounds.Y + 10
				ImageText = myItemInfo.UserID
				e.Graphics.DrawString(ImageText, myFont, myBrush, gPointFInfo, gPointTInfo)
			End If
			myFont.Dispose()
			myFont2.Dispose()
			myBrush.Dispose()
		End If
		If myItemChecked Then e.DrawFocusRectangle()
	End Sub
	
	Private Sub ListBox1_MeasureItem(ByVal sender As Object, ByVal e As System.Windows.Forms.MeasureItemEventArgs) Handles ListBox1.MeasureItem
		' The 36-px default fits the 32-px bitmap below its 1-px top margin; group headers need
		' only one text line.
		e.ItemHeight = 36
		
		Dim myItemInfo As ListObjectInfo
		Dim myObject As Object
		
		myItemInfo = ListBox1.Items.Item(e.Index)
		myObject = myItemInfo.GetObject()
		
		If TypeOf myObject Is LMHypKernelWrp6.CLMObject Then
			If myObject.IsGroup Then
				e.ItemHeight = 18
			End If
		End If
	End Sub
	
	Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
		Dim myDoc As FormDocument
		Dim kernel As LMHypKernelWrp6.CLMKernel
		Dim i As Integer
		Dim j As Integer
		Dim indMax As Integer
		Dim myItem As ListObjectInfo
		Dim CompObject As Object
		Dim ArrayNameList() As String
		Dim myObjArray() As Object
		Dim myObject As Object
		
		' The handler does nothing without an active document that has both a project and a
		' kernel.
		If m_app.ActiveMdiChild Is Nothing Then Exit Sub
		myDoc = m_app.ActiveMdiChild
		If myDoc.m_project Is Nothing Then Exit Sub
		
		kernel = myDoc.m_kernel
		If kernel Is Nothing Then Exit Sub
		
		'Gestion de l'objet page par defaut
		If InProcess Then Exit Sub
		' SetSelected below raises this event again. InProcess is cleared just before each
		' SetSelected call, so the nested call handles the corrected selection in full while this
		' call exits.
		InProcess = True
		
		j = 0
		indMax = ListBox1.Items.Count
		For i = 0 To indMax - 1
			If (ListBox1.GetSelected(i)) Then j = j + 1
		Next i
		'Ne pas autoriser la selection de la page par defaut avec les autres objets...
		If j > 1 Then
			' The last item, called the default page in the comments, may not be selected together
			' with other rows, so it is deselected and the re-raised event does the rest.
			If (ListBox1.GetSelected(indMax - 1)) Then
				InProcess = False
				ListBox1.SetSelected(indMax - 1, False)
				Exit Sub
			End If
		End If
		
		'Traitement objet ou Liste d'objets
		Try
			j = 0
			' Skips the last item. ArrayNameList stays Nothing when no kernel object is selected,
			' and that case picks the Else branch further down.
			For i = 0 To indMax - 2
				If ListBox1.GetSelected(i) Then
					myItem = ListBox1.Items.Item(i)
					myObject = myItem.GetObject()
					If TypeOf myObject Is LMHypKernelWrp6.CLMObject Then
						' A locked object whose name is not "Page", or any object in a locked
						' group, cannot be selected; its row is deselected and the nested event
						' rebuilds the list.
						If (myObject.IsLock And Not myObject.ObjectName = "Page") Or myObject.IsGroupLock Then
							InProcess = False
							ListBox1.SetSelected(i, False)
							Exit Sub
						End If
						ReDim Preserve ArrayNameList(j)
						ArrayNameList(j) = myItem.UserID
						j = j + 1
					End If
				End If
			Next 
			' The kernel is given the selection, which may be Nothing, before the grid asks it for
			' properties.
			kernel.SetListNameSelect(ArrayNameList)
			If Not ArrayNameList Is Nothing Then
				ReDim myObjArray(UBound(ArrayNameList))
				For i = 0 To UBound(ArrayNameList)
					' Each name is resolved to a properties object tied to the kernel and the
					' grid, and all of them go to the grid together so they can be edited at once.
					kernel.GetObjectPropertiesFromName(ArrayNameList(i), CompObject)
					CompObject.Init(kernel, PropertyGrid)
					myObjArray(i) = CompObject
				Next 
				PropertyGrid.SelectedObjects = myObjArray
			Else
				' When no kernel object is selected, the grid shows the last item's own class if
				' that item is selected; otherwise the grid is cleared.
				myItem = ListBox1.Items.Item(indMax - 1)
				If ListBox1.GetSelected(indMax - 1) Then
					PropertyGrid.SelectedObject = myItem.GetNetComClass(PropertyGrid)
				Else
					PropertyGrid.SelectedObjects = Nothing
				End If
			End If
		Catch 
			' Any failure leaves the grid empty, and InProcess is still reset after the block.
			PropertyGrid.SelectedObjects = Nothing
		End Try
		InProcess = False
	End Sub
	
	Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
		' The wait cursor covers the time spent in the application's properties command.
		Cursor = System.Windows.Forms.Cursors.WaitCursor
		m_app.PropertiesItem_Click(Nothing, Nothing)
		Cursor = System.Windows.Forms.Cursors.Default
	End Sub
End Class
