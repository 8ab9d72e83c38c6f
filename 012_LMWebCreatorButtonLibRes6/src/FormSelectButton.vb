''' <summary>
''' Picks a button from the program's library: the "Buttons" entries of Lib\*.lml (read by MellaRex.FormSelectLib).
''' An entry's file describes the button, one block per state present: "Raise {", "Press {" or "Over {", the state's
''' file (or "Value:n"), an optional "MASKS {" block of "color file" lines closed by "}", then "}". Paths are relative
''' to the application folder. "New..." makes a new library button with FormLibButton instead.
''' </summary>
Public Class FormSelectButton
    Inherits MellaRex.FormSelectLib

    Private m_button As LibButton
    Private WithEvents butNew As New Button

    Public Sub New(ByVal kernel As LMHypKernelWrp6.CLMKernel)
        MyBase.New(kernel, "Buttons")
        butNew.SetBounds(8, 8, 75, 23)
        butNew.Name = "butNew"
        butNew.Text = "New..."
        Controls("PanelBottom").Controls.Add(butNew)
    End Sub

    Public ReadOnly Property ButtonSelect() As LibButton
        Get
            Return m_button
        End Get
    End Property

    Protected Overrides Function Pick(ByVal entry As LibEntry) As LibEntry
        m_button = ReadButton(entry)
        If m_button Is Nothing Then Return Nothing
        Return entry
    End Function

    Private Function ReadButton(ByVal entry As LibEntry) As LibButton
        Dim util As New LMUtilCOM6.CLMUtil
        Dim b As New LibButton, s As SrcMask = Nothing, inMasks As Boolean
        b.Description = entry.Description
        b.Thumbnail = entry.Thumbnail
        Try
            For Each l As String In System.IO.File.ReadAllLines(entry.Filename)
                l = l.Trim
                If l = "" Then Continue For
                If inMasks Then
                    If l = "}" Then
                        inMasks = False
                    Else
                        Dim m As New Mask
                        m.Color = Microsoft.VisualBasic.Left(l, InStr(l, " ") - 1)
                        m.Filename = Mid(l, InStr(l, " ") + 1)
                        If Not m.Filename.StartsWith("Value:") Then m.Filename = util.FileToAbsolutePath(apppath, m.Filename)
                        s.Masks.Add(m)
                    End If
                ElseIf l = "Raise {" Or l = "Press {" Or l = "Over {" Then
                    s = New SrcMask
                    If l = "Raise {" Then b.Raise = s Else If l = "Press {" Then b.Press = s Else b.Over = s
                ElseIf l = "MASKS {" Then
                    inMasks = True
                ElseIf l = "}" Then
                    s = Nothing
                ElseIf s IsNot Nothing Then
                    s.Filename = If(l.StartsWith("Value:"), l, util.FileToAbsolutePath(apppath, l))
                End If
            Next
        Catch
            Return Nothing
        End Try
        Return b
    End Function

    Private Sub butNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butNew.Click
        Dim f As New FormLibButton(m_kernel, apppath)
        If f.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        m_button = f.Bouton
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
