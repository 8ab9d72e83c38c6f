' Supplies a property-grid drop-down for choosing one of nine text positions, and paints the
' current position as a small image in the grid cell. EditValue shows a UCPositionEditor through
' the grid's editor service, placed on screen by PositionDlgInPropertygrid. On OK it writes the
' chosen code to each selected object through the overridable SetValue, then notifies the kernel.
' GetKernel, GetPropertygrid and SetValue do nothing in this base class, so a derived editor has
' to supply the storage, the grid and the kernel. CPositionConverter turns every value into an
' empty string, so the cell shows no text.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Design
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports LMUtilRes6
Imports LMHypKernelWrp6


Public Class CPositionEditor
	Inherits UITypeEditor

    ''' <summary>
    ''' The codes are not in grid order: top-left is 5 and center-center is 0. PaintValue therefore
    ''' maps each code to its image one case at a time.
    ''' </summary>
    Const POS_TOP_LEFT     As Integer = 5
    Const POS_TOP_CENTER   As Integer = 2
    Const POS_TOP_RIGHT    As Integer = 6
    Const POS_CENTER_RIGHT As Integer = 3
    Const POS_CENTER_CENTER As Integer = 0
    Const POS_CENTER_LEFT  As Integer = 1
    Const POS_BOTTOM_LEFT    As Integer = 7
    Const POS_BOTTOM_CENTER  As Integer = 4
    Const POS_BOTTOM_RIGTH   As Integer = 8

	sub new()
		MyBase.New()
	End sub

    ''' <summary>
    ''' Called once per edited object with the chosen code as a string, such as "5" for top-left;
    ''' the base version stores nothing.
    ''' </summary>
    Overridable Sub SetValue(ByVal objet as Object, ByVal str As String) 
    End Sub

    Overrides Function GetEditStyle(ByVal context As ITypeDescriptorContext) As UITypeEditorEditStyle
        'return the value tha tindicate how to display the element when the click on the button
        Return UITypeEditorEditStyle.DropDown
    End Function

    ''' <summary>
    ''' Returning Nothing here skips the undo-mark and modified-event calls at the end of EditValue.
    ''' </summary>
    Overridable Function GetKernel(ByVal objet as Object) As CLMKernel
        return nothing
    End Function

    ''' <summary>
    ''' PositionDlgInPropertygrid.Position measures the grid returned here to place the drop-down.
    ''' </summary>
    Overridable Function GetPropertygrid(ByVal objet as Object) As PropertyGrid
        return nothing
    End Function
    


    Overrides Function EditValue(ByVal context As ITypeDescriptorContext, _
                                        ByVal provider As IServiceProvider, _
                                        ByVal value As Object) As Object
	
	'is called when somebody clicks on the "..." button to edit the value at runtime

		Dim item as object
		Dim i as object
		Dim kernel as CLMKernel
        Dim arrayObj As Array
        Dim arrayitem As Array
		
		' When several objects are selected the instance is an array, and its first element stands
		' for the whole selection when the grid is looked up.
		If TypeOf context.Instance Is Array Then
			arrayObj=CType(context.Instance, array)
            item = arrayObj(0)
		Else
			item = context.Instance
		End If
				
        Dim _service As IWindowsFormsEditorService = CType(provider.GetService(GetType(IWindowsFormsEditorService)), IWindowsFormsEditorService)
        Dim TextPos As New UCPositionEditor()

        ' An unset value is treated as center-center (0), and that is also what comes back if the
        ' edit is cancelled.
        If value Is Nothing     Then
            value = POS_CENTER_CENTER
        End If

        TextPos.TextPos.Position = CType(value, integer)
        TextPos.m_service = _service
		
        Dim PosDlg As New PositionDlgInPropertygrid()
		PosDlg.Position(GetPropertygrid(item), TextPos )

		' ShowDialog blocks until the control closes, and the outcome is read from the control's
		' own DialogResult.
		_service.ShowDialog(TextPos)

		If TextPos.DialogResult <> DialogResult.OK then
			TextPos.Dispose()
			Return value
		end if

		' Every selected object receives the same code. After the loop, item is the last element,
		' so the kernel is taken from that object.
		If TypeOf context.Instance Is Array Then
            arrayitem = CType(context.Instance, Array)
			For i = 0 to arrayitem.length - 1
				item = arrayitem(i)
				Call SetValue(item, CType(TextPos.TextPos.Position,string))
            Next i
		Else
			Call SetValue(item, CType(TextPos.TextPos.Position,string))
		End if
		TextPos.Dispose()

		' These kernel calls run once, after all objects are updated, so a multi-object edit gives
		' one pair of calls rather than one per object.
		kernel = GetKernel(item)
		if not kernel is nothing then
			kernel.UndoPropertyMarkEnd()
			kernel.ForceEventObjectModified()
		End if	

		' This returns the value passed in (or 0 if it was Nothing); the new position reaches the
		' objects only through SetValue.
		return value


	End Function

    Public Overrides Function GetPaintValueSupported(ByVal context As System.ComponentModel.ITypeDescriptorContext) As Boolean
        Return True
    End Function

    Public Overrides Sub PaintValue(ByVal e As System.Drawing.Design.PaintValueEventArgs)
        Dim iIndex As Integer
        Dim val As Object
        Dim LMTextPosTool As LMTextPos

        If e.Value Is Nothing Then
            val = POS_CENTER_CENTER
        Else
            val = e.Value
        End If

        ' Each code maps to an odd image index from 1 to 17 in reading order, from top-left (1) to
        ' bottom-right (17). For example, a stored 3 (POS_CENTER_RIGHT) draws image 11. A value
        ' matching none of the nine codes leaves iIndex at 0.
        Select Case val
        Case POS_TOP_LEFT    ' VBX_TP_LEFT:
            iIndex = 1
        Case POS_TOP_CENTER   'VBX_TP_CENTER
            iIndex = 3
        Case POS_TOP_RIGHT    'VBX_TP_RIGHT
            iIndex = 5
        Case POS_CENTER_LEFT  'VBX_TP_MIDDLE_LEFT
            iIndex = 7
        Case POS_CENTER_CENTER 'VBX_TP_MIDDLE_CENTER
            iIndex = 9
        Case POS_CENTER_RIGHT 'VBX_TP_MIDDLE_RIGHT
            iIndex = 11
        Case POS_BOTTOM_LEFT  'VBX_TP_BOTTOM_LEFT
            iIndex = 13
        Case POS_BOTTOM_CENTER 'VBX_TP_BOTTOM_CENTER
            iIndex = 15
        Case POS_BOTTOM_RIGTH    'VBX_TP_BOTTOM_RIGHT
            iIndex = 17
        End Select

		' A new LMTextPos is created on each paint only to reach its image list, and the picture
		' is scaled to the cell bounds.
		LMTextPosTool = new LMTextPos()
        e.Graphics.DrawImage(LMTextPosTool.propImageList.Images.Item(iIndex), e.Bounds)

    End Sub


End Class
	
    '----------------------------------------------------------------------------------------'
    'Converteur qui transforme le widget en text                                            
    '----------------------------------------------------------------------------------------'
	Public Class CPositionConverter
	    Inherits StringConverter

		Public Overloads Overrides Function GetStandardValuesSupported( ByVal context As  ITypeDescriptorContext) As Boolean
			Return False
		End Function

		Public Overloads Overrides Function GetStandardValuesExclusive( ByVal context As  ITypeDescriptorContext) As Boolean
			Return True
		End Function

		''' <summary>
		''' The result is an empty string whatever the value or destination type, so the numeric
		''' code never appears as cell text.
		''' </summary>
		Public Overloads Overrides Function ConvertTo( _
								ByVal context As ITypeDescriptorContext, _
								ByVal culture As System.Globalization.CultureInfo, _
								ByVal value As object, _
								ByVal destinationType As Type) As Object
			'No name. Click to edit
			Return ""
		End Function
		
	End Class

Public Class PositionDlgInPropertygrid

	''' <summary>
	''' Places dlg just below the grid's context-menu point, shifted right, then keeps it inside the
	''' grid's right edge and inside the working area of the screen that holds that point.
	''' </summary>
	Public sub Position(ByVal	propertygrid as PropertyGrid,ByVal dlg as Form)

		Dim screenIndex As Integer
		Dim WorkArea As Rectangle
		Dim pt As Point
		Dim x
		Dim y

		pt = new system.drawing.point()
		x = propertygrid.ContextMenuDefaultLocation.X
		y = propertygrid.ContextMenuDefaultLocation.Y

		Dim pg_pts As New Point()
		pg_pts.X = 0
		pg_pts.Y = 0

		pg_pts = propertygrid.PointToScreen(pg_pts)

		Dim rb_pts As New Point()
		rb_pts.X = propertygrid.Width
		rb_pts.Y = propertygrid.Height

		rb_pts = propertygrid.PointToScreen(rb_pts)

		' This doubles the point's distance from the grid's left edge. With the grid at screen X
		' 100 and the menu point at 250, pt.X is 100 + 2 × 150 = 400.
		pt.X = pg_pts.X + (2*(x - pg_pts.X))
		' The offset is half the default font height plus 2.5. With a 13-pixel font that is 6.5 +
		' 0.5 + 2 = 9, so pt.Y is y + 9.
		pt.Y = y + (Control.DefaultFont.Height / 2 + 0.5) + 2

		If (pt.X + dlg.Size.Width) > rb_pts.X Then
			pt.X = rb_pts.X -dlg.Size.Width
		End If

		' The first screen whose working area contains the menu point is chosen. If none contains
		' it, WorkArea keeps the last screen's area.
		For screenIndex = 0 To Screen.AllScreens.Length - 1
			WorkArea = Screen.AllScreens(screenIndex).WorkingArea
			If (x >= WorkArea.X And x <= WorkArea.Right And y >= WorkArea.Y And y <= WorkArea.Bottom) Then
				Exit For
			End If
		Next

		If pt.X < WorkArea.X Then
			pt.X = WorkArea.X
		Else
			If pt.X + dlg.Size.Width > WorkArea.Right Then
				pt.X = WorkArea.Right - dlg.Size.Width
			End If
		End If
		If pt.Y < WorkArea.Y Then
			pt.Y = WorkArea.Y
		Else
			' When the dialog would run past the bottom, it flips above the menu point, offset by
			' its own height plus the same font-based gap, instead of being pushed up to the
			' bottom edge.
			If pt.Y + dlg.Size.Height > WorkArea.Bottom Then

				pt.Y = y - dlg.Size.Height - (Control.DefaultFont.Height / 2 + 0.5) - 2

			End If
		End If
		dlg.Location = pt
	End Sub

End Class
