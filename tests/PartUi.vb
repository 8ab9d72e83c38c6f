Imports System.Linq
Imports System.ComponentModel
Imports System.Reflection
Imports System.Windows.Forms
Imports System.Windows.Forms.Design
Imports LMHypKernelWrp6
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Test plumbing shared by the parts' tests: reach a form's Friend controls and private handlers, and drive a modal
' dialog (opened the way the engine opens it) from a timer in its own message loop, closing anything left after 10 s.
Friend Module PartUi
    Private Const Flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic

    Public Function Ctl(Of T)(ByVal o As Object, ByVal name As String) As T
        Dim ty As Type = o.GetType()
        While ty IsNot Nothing
            Dim p As PropertyInfo = ty.GetProperty(name, Flags Or BindingFlags.DeclaredOnly)
            If p IsNot Nothing Then Return CType(p.GetValue(o, Nothing), T)
            Dim f As FieldInfo = ty.GetField(name, Flags Or BindingFlags.DeclaredOnly)
            If f IsNot Nothing Then Return CType(f.GetValue(o), T)
            ty = ty.BaseType
        End While
        Throw New MissingMemberException(name)
    End Function

    Public Function Run(ByVal o As Object, ByVal name As String, ParamArray ByVal args As Object()) As Object
        Dim ty As Type = o.GetType()
        While ty IsNot Nothing
            Dim m As MethodInfo = ty.GetMethod(name, Flags Or BindingFlags.DeclaredOnly)
            If m IsNot Nothing Then Return m.Invoke(o, args)
            ty = ty.BaseType
        End While
        Throw New MissingMethodException(name)
    End Function

    ' The first open, visible form whose class has this name.
    Public Function OpenForm(ByVal typeName As String) As Form
        For Each f As Form In Application.OpenForms
            If f.Visible AndAlso f.GetType().Name = typeName Then Return f
        Next
        Return Nothing
    End Function

    ' Each step waits for its form to be open, then acts on it (a step that opens another modal dialog posts that
    ' with BeginInvoke so that the timer goes on ticking). open() shows the first dialog modally.
    Public Sub Drive(ByVal open As Action, ParamArray ByVal stepList As Object())
        Dim steps As Object() = If(TypeOf stepList(0) Is Object(), Array.ConvertAll(stepList, Function(x) CType(x, Object())).SelectMany(Function(x) x).ToArray(), stepList)
        Dim timer As New Timer With {.Interval = 30}
        Dim i As Integer = 0, ticks As Integer = 0, waits As Integer = 0
        Dim err As Exception = Nothing
        AddHandler timer.Tick, Sub()
                                   ticks += 1
                                   If ticks > 330 Then
                                       timer.Stop()
                                       For Each f As Form In New ArrayList(Application.OpenForms) : f.Close() : Next
                                       Return
                                   End If
                                   If i >= steps.Length \ 2 Then Return
                                   Dim f0 As Form = OpenForm(CStr(steps(2 * i)))
                                   If f0 Is Nothing Then Return
                                   If Form.ActiveForm IsNot f0 Then
                                       ' without a window manager (bare Xvfb) no form is ever activated: do what it would do
                                       If waits < 3 Then waits += 1 : f0.Activate() : Return
                                       Run(f0, "OnActivated", EventArgs.Empty)
                                   End If
                                   waits = 0
                                   Dim act As Action(Of Form) = CType(steps(2 * i + 1), Action(Of Form))
                                   i += 1
                                   Try
                                       act(f0)
                                   Catch ex As Exception
                                       If err Is Nothing Then err = ex
                                       f0.Close()
                                   End Try
                               End Sub
        timer.Start()
        Try
            open()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        If err IsNot Nothing Then Throw New Exception("dialog step failed", err)
        Assert.True(i = steps.Length \ 2, "dialog steps left undone: " & (steps.Length \ 2 - i))
    End Sub

    Public Function [Step](ByVal formType As String, ByVal act As Action(Of Form)) As Object()
        Return New Object() {formType, act}
    End Function

    ' The property grid's host of a drop-down editor: context, service provider and editor service in one.
    Public Class GridHost
        Implements ITypeDescriptorContext, IWindowsFormsEditorService
        Public Inst As Object
        Public OnShow As Func(Of Form, DialogResult)
        Public ReadOnly Property Container() As IContainer Implements ITypeDescriptorContext.Container
            Get
                Return Nothing
            End Get
        End Property
        Public ReadOnly Property Instance() As Object Implements ITypeDescriptorContext.Instance
            Get
                Return Inst
            End Get
        End Property
        Public ReadOnly Property PropertyDescriptor() As PropertyDescriptor Implements ITypeDescriptorContext.PropertyDescriptor
            Get
                Return Nothing
            End Get
        End Property
        Public Function OnComponentChanging() As Boolean Implements ITypeDescriptorContext.OnComponentChanging
            Return True
        End Function
        Public Sub OnComponentChanged() Implements ITypeDescriptorContext.OnComponentChanged
        End Sub
        Public Function GetService(ByVal t As Type) As Object Implements IServiceProvider.GetService
            Return If(t Is GetType(IWindowsFormsEditorService), Me, Nothing)
        End Function
        Public Sub CloseDropDown() Implements IWindowsFormsEditorService.CloseDropDown
        End Sub
        Public Sub DropDownControl(ByVal c As Control) Implements IWindowsFormsEditorService.DropDownControl
        End Sub
        Public Function ShowDialog(ByVal dlg As Form) As DialogResult Implements IWindowsFormsEditorService.ShowDialog
            Return OnShow(dlg)
        End Function
    End Class

    ' An object of the kind made by the engine stand-in, with its personality as the program's grid gets it.
    Public Function NewEdited(ByVal k As CLMKernel, ByVal kind As String) As Object
        Dim p As Object = Nothing
        k.GetObjectPropertiesFromName(k.AddObject(kind), p)
        p.Init(k, New PropertyGrid())
        Return p
    End Function

    ' Mono shows a common dialog (OpenFileDialog, ColorDialog) as a form of type "DialogForm": choose the file (a path)
    ' or the colour in it and press its OK/Open button.
    Public Sub PickInDialog(ByVal f As Form, ByVal choice As Object)
        Dim owner As Object = Ctl(Of Object)(f, "owner")
        If TypeOf owner Is ColorDialog Then
            CType(owner, ColorDialog).Color = CType(choice, Drawing.Color)
        Else
            ' Mono's dialog opens in the folder last used (kept per user); when that folder is gone it refuses every file:
            ' then it is shown the file's own folder
            Dim dir As String = IO.Path.GetDirectoryName(CStr(choice))
            Dim view As Object = Ctl(Of Object)(owner, "mwfFileView")
            If Not IO.Directory.Exists(Ctl(Of String)(view, "currentRealFolder")) AndAlso IO.Directory.Exists(dir) Then
                view.GetType().GetMethod("ChangeDirectory", New Type() {GetType(Object), GetType(String)}).Invoke(view, New Object() {Nothing, dir})
            End If
            Ctl(Of ComboBox)(owner, "fileNameComboBox").Text = CStr(choice)
        End If
        For Each c As Control In f.Controls
            If TypeOf c Is Button AndAlso (c.Text = "OK" OrElse c.Text = "Open" OrElse c.Text = "Save") Then CType(c, Button).PerformClick() : Return
        Next
    End Sub
End Module
