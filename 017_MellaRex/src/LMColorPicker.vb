''' <summary>
''' Shows a FormDYK_Pipette built from m_kernel unless its DontShow is set, then runs the standard
''' colour dialog while publishing itself in ColorPickerState. HookProc hides the title-bar help
''' button when the dialog initialises, and SetColor applies a colour only once m_kernel has been
''' assigned.
''' </summary>
Public Class LMColorPicker
    Inherits System.Windows.Forms.ColorDialog

    Private Declare Function SetDlgItemText Lib "user32" Alias "SetDlgItemTextA" (ByVal hDlg As IntPtr, ByVal nIDDlgItem As Integer, ByVal lpString As String) As Integer
    Private Declare Function SetWindowText Lib "user32" Alias "SetWindowTextA" (ByVal hwnd As IntPtr, ByVal lpString As String) As Integer
    Private Declare Function GetWindowLong Lib "user32" Alias "GetWindowLongA" (ByVal hwnd As IntPtr, ByVal nIndex As Integer) As Integer
    Private Declare Function SetWindowLong Lib "user32" Alias "SetWindowLongA" (ByVal hwnd As IntPtr, ByVal nIndex As Integer, ByVal dwNewLong As Integer) As Integer

    Const WM_INITDIALOG = &H110
    Const GWL_EXSTYLE = (-20)

    Const ID_RED = 706
    Const ID_GREEN = 707
    Const ID_BLUE = 708

    Const WS_EX_CONTEXTHELP = &H400&

    Public m_kernel As LMHypKernelWrp6.CLMKernel = Nothing

    Dim m_hwnd As IntPtr

    Public Sub New()
    End Sub

    Public Sub SetColor(ByVal col As Color)

        If m_kernel Is Nothing Then Exit Sub

        'Set current color
        Me.Color = col
    End Sub

    Protected Overrides Function HookProc(ByVal hWnd As System.IntPtr, ByVal msg As Integer, ByVal wparam As System.IntPtr, ByVal lparam As System.IntPtr) As System.IntPtr
        Select Case msg
            Case WM_INITDIALOG
                ' The handle is kept. Hiding the help button removes it from the title bar.
                m_hwnd = hWnd

                ' TryCast leaves dlg as Nothing when the handle does not belong to a Form, and the
                ' button is then left as it is.
                Dim dlg As Form = TryCast(Control.FromHandle(m_hwnd), Form)
                If dlg IsNot Nothing Then dlg.HelpButton = False
        End Select

        Return (MyBase.HookProc(hWnd, msg, wparam, lparam))
    End Function

    Public Overrides Sub Reset()
        MyBase.Reset()

    End Sub

    Protected Overrides Function RunDialog(ByVal hwndOwner As System.IntPtr) As Boolean
        Dim form As New FormDYK_Pipette(m_kernel)

        If Not form.DontShow Then
            form.ShowDialog()
        End If
        form.Dispose()

        ' ColorPickerState points at this dialog and Open is True only while the base dialog runs;
        ' both are reset when it returns.
        ColorPickerState.ColorPickerDlg = Me
        ColorPickerState.Open = True
        RunDialog = MyBase.RunDialog(hwndOwner)
        ColorPickerState.Open = False
        ColorPickerState.ColorPickerDlg = Nothing
    End Function

End Class

Public Module ColorPickerState
    Public ColorPickerDlg As LMColorPicker
    Public Open As Boolean = False
End Module
