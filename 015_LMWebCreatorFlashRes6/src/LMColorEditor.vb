' A modal property-grid editor for a color held as an "r, g, b" string. It parses the current
' string into three components and opens MellaRex.Util.ChooseColor with that color, using the
' first selected object's kernel and form. If a color is picked, it formats it back into the same
' string form. It then passes the string to SetValue for each selected object, between the
' kernel's undo begin and end marks, and raises the object-modified event. SetValue is Overridable
' with an empty body, so a derived class must override it for the value to be stored.
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel
Imports LMHypKernelWrp6
Imports LMHypFlashWRP6
Imports MellaRex

Public Class LMColorEditor
    Inherits System.Drawing.Design.UITypeEditor

    Public Overrides Function GetEditStyle(ByVal context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        Return System.Drawing.Design.UITypeEditorEditStyle.Modal
    End Function

    Public Overrides Function EditValue(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal provider As System.IServiceProvider, ByVal value As Object) As Object
        Dim util As MellaRex.Util
        Dim cl_rgb As String
        Dim r As Integer
        Dim g As Integer
        Dim b As Integer
        Dim list() As String
        Dim tabrgb As System.Array
        Dim CurrentColor As Drawing.Color
        Dim NewColor As Drawing.Color
        Dim tab As System.Array
        Dim i As Object, j As Object
        Dim CurrentObject As NETComClass
        Dim Ret As Boolean

        ' Suivant la nature de l'objet sélectionné dans le PropertyGrid
        If (TypeOf context.Instance Is System.Array) Then
            tab = CType(context.Instance, System.Array)
            CurrentObject = tab(0)
            ' In the array case Nothing becomes an empty string, which later yields black.
            If (value Is Nothing) Then
                cl_rgb = ""
            Else
                cl_rgb = CType(value, String)
            End If
        Else
            CurrentObject = CType(context.Instance, NETComClass)
            ' A Nothing value here also compares equal to "" in VB, so it too starts from black.
            cl_rgb = CType(value, String)
        End If

        r = 0
        g = 0
        b = 0

        ' Expects at least three comma-separated integers: "12, 200, 7" gives "12", " 200", " 7",
        ' and CInt accepts the leading spaces, so r=12, g=200, b=7.
        If (cl_rgb <> "") Then
            list = Split(cl_rgb, ",")
            r = CInt(list(0))
            g = CInt(list(1))
            b = CInt(list(2))
        End If

        util = New MellaRex.Util
        Ret = util.ChooseColor(CurrentObject.m_kernel _
                                , CurrentObject.m_propertygrid.ParentForm _
                                , System.Drawing.Color.FromArgb(r, g, b) _
                                , CurrentColor)
        ' A False result from the chooser returns the old value with no undo mark and no
        ' modification event.
        If (Ret = False) Then
            Return value
        End If

        r = CurrentColor.R
        g = CurrentColor.G
        b = CurrentColor.B
        ' Only R, G and B are kept, so alpha is dropped; R=255, G=0, B=128 gives "255, 0, 128",
        ' the form parsed above.
        cl_rgb = CStr(r) + ", " + CStr(g) + ", " + CStr(b)

        ' The begin and end marks bracket every SetValue call, so a multi-object change is grouped
        ' between one pair.
        CurrentObject.m_kernel.UndoPropertyMarkBegin()
        If (TypeOf context.Instance Is System.Array) Then
            tabrgb = CType(context.Instance, System.Array)
            For j = 0 To tabrgb.Length - 1
                SetValue(tabrgb(j), cl_rgb)
            Next
        Else
            SetValue(CurrentObject, cl_rgb)
        End If

        CurrentObject.m_kernel.UndoPropertyMarkEnd()

        CurrentObject.m_kernel.ForceEventObjectModified()
        Return value
    End Function

    ''' <summary>
    ''' Called once per selected object with the formatted string; this body does nothing.
    ''' </summary>
    Public Overridable Sub SetValue(ByVal objet As Object, ByVal str As String)
    End Sub
End Class
