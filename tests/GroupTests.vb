Imports System.ComponentModel
Imports System.Windows.Forms
Imports LMHypKernelWrp6
Imports LMHypGrpWRP6
Imports Xunit

Public Class GroupTests
    ' A page of Text1..Text3, Group1 holding Text3, and Group2 (the edited group) holding Text1.
    Private Shared Function NewPage(ByVal k As CLMKernel) As CLMGroup
        For i As Integer = 1 To 3 : k.AddObject("LMTXT") : Next
        ' The group added first is named Group1 and takes Text3. The one added second is returned
        ' as the edited group and is named Group2, as the first test asserts.
        Dim g2 As CLMGroup = k.GetObjectFromName(k.AddObject("LMGRP"))
        Dim g As CLMGroup = k.GetObjectFromName(k.AddObject("LMGRP"))
        g2.AddObject("Text3")
        g.AddObject("Text1")
        Return g
    End Function

    ''' <summary>
    ''' Joins the name of every item in lbElements, each followed by "|", so two items read
    ''' "Text2|Text1|" and an empty list gives "".
    ''' </summary>
    Private Shared Function Listed(ByVal f As Form) As String
        Dim lb As MellaRex.LMCheckedListBox = Ctl(Of MellaRex.LMCheckedListBox)(f, "lbElements")
        Dim s As String = ""
        For i As Integer = 0 To lb.Items.Count - 1 : s &= lb.GetNameItem(i) & "|" : Next
        Return s
    End Function

    <Fact>
    Public Sub Dialog_ShowsTheGroupAndOkRenamesAndAppliesTheList()
        Dim k As New CLMKernel()
        Dim g As CLMGroup = NewPage(k)
        Assert.Equal("Group2", g.ObjectName)
        Dim modified As Boolean = False
        AddHandler k.OnElementModified, Sub() modified = True
        ' Selecting the group by name first makes ElementsModifyClick open the group dialog on it.
        k.SetListNameSelect(New String() {g.ObjectName})
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormGroup", Sub(f)
                                      Dim lb As MellaRex.LMCheckedListBox = Ctl(Of MellaRex.LMCheckedListBox)(f, "lbElements")
                                      Assert.Equal("Group2", Ctl(Of TextBox)(f, "txtName").Text)
                                      Assert.True(Ctl(Of CheckBox)(f, "chkDisplayAppear").Checked)
                                      ' By default the list holds only ungrouped objects and this
                                      ' group's own members. Text3, which is in Group1, is left
                                      ' out, and only Text1 is ticked.
                                      Assert.Equal("Text2|Text1|", Listed(f))
                                      Assert.Equal(1, lb.CheckedItemsCount())
                                      Ctl(Of RadioButton)(f, "RadioShowAll").Checked = True
                                      ' Showing all objects adds Text3, with its group in
                                      ' brackets, at the top.
                                      Assert.Equal("Text3  (Group1)|Text2|Text1|", Listed(f))
                                      Assert.Equal("Text1", lb.GetCheckedItem(0))
                                      ' Back on the unused view the order is again Text2, Text1,
                                      ' so the two calls below tick Text2 and untick Text1.
                                      Ctl(Of RadioButton)(f, "RadioShowNotUse").Checked = True
                                      lb.SetItemChecked(0, True)
                                      lb.SetItemChecked(1, False)
                                      Ctl(Of CheckBox)(f, "chkDisplayAppear").Checked = False
                                      Dim t As TextBox = Ctl(Of TextBox)(f, "txtName")
                                      t.Text = "Menu_Top"
                                      ' The new name is taken through the validation handler,
                                      ' which also puts it into the caption.
                                      Run(f, "txtName_Validating", t, New CancelEventArgs())
                                      Assert.Contains("(Menu_Top)", f.Text)
                                      Ctl(Of Button)(f, "ButOk").PerformClick()
                                  End Sub))
        ' OK applies everything at once: Text1 leaves the group, Text2 joins it under the new
        ' name, and Text3 stays in Group1.
        Assert.True(modified)
        Assert.Equal("Menu_Top", g.ObjectName)
        Assert.False(g.IsInitialyVisible)
        Dim names() As String
        g.GetListObjects(names)
        Assert.Equal(New String() {"Text2"}, names)
        Assert.Equal("", k.GetObjectFromName("Text1").GroupName)
        Assert.Equal("Menu_Top", k.GetObjectFromName("Text2").GroupName)
        Assert.Equal("Group1", k.GetObjectFromName("Text3").GroupName)
    End Sub

    <Fact>
    Public Sub Dialog_CancelKeepsTheMembers()
        Dim k As New CLMKernel()
        Dim g As CLMGroup = NewPage(k)
        k.SetListNameSelect(New String() {g.ObjectName})
        Drive(Sub() k.ElementsModifyClick(),
              [Step]("FormGroup", Sub(f)
                                      ' Index 0 is Text2; ticking it and then cancelling must
                                      ' leave both memberships as they were.
                                      Ctl(Of MellaRex.LMCheckedListBox)(f, "lbElements").SetItemChecked(0, True)
                                      Ctl(Of Button)(f, "ButCancel").PerformClick()
                                  End Sub))
        Assert.Equal("Group2", k.GetObjectFromName("Text1").GroupName)
        Assert.Equal("", k.GetObjectFromName("Text2").GroupName)
    End Sub

    <Fact>
    Public Sub Grid_ElementsRowEditsTheMembersWithUndo()
        Dim k As New CLMKernel()
        Dim g As CLMGroup = NewPage(k)
        Dim p As Object = Nothing
        ' p is late bound, so Init and the grid calls resolve at run time on the object the kernel
        ' returns.
        k.GetObjectPropertiesFromName(g.ObjectName, p)
        p.Init(k, New PropertyGrid())
        ' Only browsable properties are listed, which hides X and shows the Elements row under
        ' Group.
        Dim props As PropertyDescriptorCollection = TypeDescriptor.GetProperties(p, New Attribute() {BrowsableAttribute.Yes})
        Dim row As PropertyDescriptor = props("Elements")
        Assert.Equal("Group", row.Category)
        Assert.Null(props("X"))
        Assert.Equal("Text1", row.GetValue(p))
        Dim shown As String = ""
        Dim host As New GridHost With {.Inst = p}
        ' The callback is handed the editor's dialog. It records each item, with "*" when ticked,
        ' then ticks Text2 and runs the OK handler so the dialog's result is returned.
        host.OnShow = Function(f)
                          Dim lb As CheckedListBox = Ctl(Of CheckedListBox)(f, "lbElements")
                          For i As Integer = 0 To lb.Items.Count - 1 : shown &= CStr(lb.Items(i)) & If(lb.GetItemChecked(i), "*", "") & "|" : Next
                          lb.SetItemChecked(0, True)
                          Run(f, "butOK_Click", Nothing, EventArgs.Empty)
                          Return f.DialogResult
                      End Function
        Dim v As Object = CType(row.GetEditor(GetType(Drawing.Design.UITypeEditor)), Drawing.Design.UITypeEditor).EditValue(host, host, row.GetValue(p))
        Assert.Equal("Text2|Text1*|", shown)
        ' The edited value keeps the list order, while reading it back after SetValue gives the
        ' group's own order, with the new member Text2 after Text1.
        Assert.Equal("Text2, Text1", v)
        row.SetValue(p, v)
        Assert.Equal("Group2", k.GetObjectFromName("Text2").GroupName)
        Assert.Equal("Text1, Text2", row.GetValue(p))
        ' One undo reverts the whole member change made by SetValue.
        k.UndoClick()
        Assert.Equal("Text1", row.GetValue(p))
        Assert.Equal("", k.GetObjectFromName("Text2").GroupName)
    End Sub
End Class
