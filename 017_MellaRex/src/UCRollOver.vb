' A drop-down form, hosted by a Windows Forms editor service, lets the user check objects from the
' kernel's full object list and confirm or cancel. Init must run before either button is clicked,
' since it stores the service that both click handlers close. Init fills lbRollOver in reverse
' index order and pre-checks names found in ListSelectedNames.
Partial Public Class UCRollOver
    Inherits Form

    Public m_service As System.Windows.Forms.Design.IWindowsFormsEditorService

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ButOk_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButOk.Click
        Me.DialogResult = DialogResult.OK
        m_service.CloseDropDown()
    End Sub

    Private Sub ButCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButCancel.Click
        Me.DialogResult = DialogResult.Cancel
        m_service.CloseDropDown()
    End Sub

    Public Function Init(ByVal service As System.Windows.Forms.Design.IWindowsFormsEditorService, ByVal kernel As LMHypKernelWrp6.CLMKernel, ByVal ListSelectedNames() As String) As Object
        m_service = service
        Dim hieghtitem As Object = lbRollOver.ItemHeight - 2
        'test
        Dim objlist As New ListBox
        Dim objParser As New LMScriptParserPrj.CLMScriptParser
        'object
        Dim objListName() As String
        'posX
        Dim objPosx() As Integer
        'posY
        Dim objPosY() As Integer
        Dim tempArray() As Integer
        ' The list's item height less 2 is passed for both of the last two arguments; tempArray
        ' supplies the value given to each Add call.
        kernel.GetListObjectNameFull(objListName, objPosx, objPosY, tempArray, hieghtitem, hieghtitem)
        ' With no names returned the list stays unchanged, and Init, never assigning its result,
        ' returns Nothing.
        If Not objListName Is Nothing Then
            lbRollOver.BeginUpdate()
            Dim i As Integer
            ' Counting down to 1 skips index 0 and reverses order: with UBound 3, names 3, 2, 1
            ' land at list positions 0, 1, 2.
            For i = UBound(objListName) To 1 Step -1
                Dim desc As String = ""
                Dim MyObj As LMHypKernelWrp6.CLMObject
                kernel.GetObjectFromName(objListName(i), MyObj)
                ' Names the kernel cannot resolve get an empty description.
                If Not MyObj Is Nothing Then desc = MyObj.Info
                lbRollOver.Add(objListName(i), desc, 0, tempArray(i))
            Next

            If ListSelectedNames Is Nothing = False Then
                For j As Integer = 0 To UBound(ListSelectedNames)
                    For i = 1 To UBound(objListName)
                        If ListSelectedNames(j) = objListName(i) Then
                            ' Maps name index back to list position, so with UBound 3, i = 1
                            ' checks position 2; a repeated selected name just checks the same
                            ' item again.
                            lbRollOver.SetItemChecked(UBound(objListName) - i, True)
                        End If
                    Next
                Next
            End If
            lbRollOver.EndUpdate()
        End If
    End Function
End Class
