''' <summary>
''' Four COM-registered classes each wrap one modal Windows Forms dialog behind a ModifyDialog
''' function, which COM callers use to edit values they pass in. Each call builds the form with the
''' caller's language string, copies the arguments into the form's fields, shows it modally, maps
''' the DialogResult to a return code and then disposes the form. The return codes differ from class
''' to class, so a caller must test each one by its own scheme. The three GUID constants in each
''' class supply the fixed class, interface and event identities that COM registration uses.
''' </summary>
<ComClass(ComHighLight.ClassId, ComHighLight.InterfaceId, ComHighLight.EventsId)> _
Public Class ComHighLight
    Public Const ClassId As String = "72E54E18-5FDA-4741-9D8C-C3FF7C4FEF7B"
    Public Const InterfaceId As String = "BE2A787B-8AE2-4177-A8E8-26D269A861F4"
    Public Const EventsId As String = "2962AC9C-D13B-44CE-BB67-0ED38F9373C3"

    Public Sub New()
        MyBase.New()
    End Sub
    ''' <summary>
    ''' The colour bytes are passed ByRef and are written back only when the user presses OK, which
    ''' then returns -1. Inv enters as a Boolean where any nonzero byte means True, and it comes
    ''' back as 0 or 1, so an Inv of 5 returns as 1.
    ''' </summary>
    Public Function ModifyDialog(ByRef kernelparam As Object, ByRef R As Byte, ByRef G As Byte, ByRef B As Byte, ByRef Inv As Byte, ByVal lang As String) As Long
        Dim mFormHighLight As FormHighLight = New FormHighLight(lang)

        mFormHighLight.m_kernel = kernelparam

        mFormHighLight.R = R
        mFormHighLight.G = G
        mFormHighLight.B = B
        If Inv = 0 Then
            mFormHighLight.Inv = False
        Else
            mFormHighLight.Inv = True
        End If
        ' This default of 0 is the result for Cancel or closing the window, and in that case the
        ' caller's bytes stay as they were.
        ModifyDialog = 0

        If mFormHighLight.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            R = mFormHighLight.R
            G = mFormHighLight.G
            B = mFormHighLight.B
            If mFormHighLight.Inv = False Then
                Inv = 0
            Else
                Inv = 1
            End If
            ModifyDialog = -1
        End If
        ' ShowDialog does not dispose a form, so the form is disposed here once its values have
        ' been read.
        mFormHighLight.Dispose()
        mFormHighLight = Nothing
    End Function
End Class

<ComClass(ComTxtBranch.ClassId, ComTxtBranch.InterfaceId, ComTxtBranch.EventsId)> _
Public Class ComTxtBranch
    Public Const ClassId As String = "946C4070-D5CD-4EC6-A044-3C13CF9E21F0"
    Public Const InterfaceId As String = "822731BE-DFC2-4DF6-84A1-E23166D2C599"
    Public Const EventsId As String = "E49ACCF2-1F73-45D8-B776-E1E4F3153ED2"

    Public Sub New()
        MyBase.New()
    End Sub
    Public Function ModifyDialog(ByRef txtparam As Object, ByRef txtbranchparam As Object, ByRef branchparam As Object, ByRef tooltipparam As Object, ByVal curname As String, ByVal lang As String) As Long
        Dim mFormTxtBranch As FormTxtBranch = New FormTxtBranch(lang)

        ' The language string is split by position, so a five-character value like "en-US" gives
        ' "en" here and "US" on the next line.
        mFormTxtBranch.m_lang = Mid(lang, 1, 2)
        mFormTxtBranch.m_slang = Mid(lang, 4, 2)
        mFormTxtBranch.m_txt = txtparam
        mFormTxtBranch.m_txtbranch = txtbranchparam
        mFormTxtBranch.m_currentname = curname
        mFormTxtBranch.m_branch = branchparam
        mFormTxtBranch.m_tooltip = tooltipparam

        ' Any result other than OK returns -1. OK returns 1 if the form set m_IsDoingSometing, and
        ' 0 if it did not.
        ModifyDialog = -1

        If mFormTxtBranch.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If mFormTxtBranch.m_IsDoingSometing = True Then
                ModifyDialog = 1
            Else
                ModifyDialog = 0
            End If
        End If
        mFormTxtBranch.Dispose()
        mFormTxtBranch = Nothing
    End Function
End Class

<ComClass(ComTab.ClassId, ComTab.InterfaceId, ComTab.EventsId)> _
Public Class ComTab
    Public Const ClassId As String = "DCBE9B9C-F394-4A6B-95DD-975401E724F1"
    Public Const InterfaceId As String = "8F537D82-209F-4AA3-9C12-2DABA2CBD528"
    Public Const EventsId As String = "7E6D8F17-A20D-4581-9C86-714884A5ABFE"

    Public Sub New()
        MyBase.New()
    End Sub
    Public Function ModifyDialog(ByRef txtparam As Object, ByVal lang As String) As Boolean
        Dim mFormTab As FormTab = New FormTab(lang)

        mFormTab.txt = txtparam

        ' True is returned only when the dialog closes with OK.
        ModifyDialog = False

        If mFormTab.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            ModifyDialog = True
        End If

        mFormTab.Dispose()
        mFormTab = Nothing
    End Function
End Class

' Paragraph
<ComClass(ComParagraph.ClassId, ComParagraph.InterfaceId, ComParagraph.EventsId)> _
Public Class ComParagraph
    Public Const ClassId As String = "49F2A626-5F36-4058-94D4-955D24AF9A15"
    Public Const InterfaceId As String = "6DB3F58A-33E7-44B7-9ADE-4B5D2692D031"
    Public Const EventsId As String = "6C7A38B2-1B8B-4514-AEC6-47EC34BC6567"

    Public Sub New()
        MyBase.New()
    End Sub
    Public Function ModifyDialog(ByRef txtparam As Object, ByVal lang As String) As Long
        Dim mFormParagraph As FormParagraph = New FormParagraph(lang)
        Dim mReturn As Object

        mFormParagraph.txt = txtparam

        ModifyDialog = 0

        ' The result is stored once so that both comparisons test the same dialog outcome. Because
        ' mReturn is an Object, those comparisons are late-bound.
        mReturn = mFormParagraph.ShowDialog()
        If mReturn = System.Windows.Forms.DialogResult.OK Then
            ' OK gives 1 and Yes gives 2, and any other result keeps the 0 set above.
            ModifyDialog = 1
        ElseIf mReturn = System.Windows.Forms.DialogResult.Yes Then
            ModifyDialog = 2
        End If

        mFormParagraph.Dispose()
        mFormParagraph = Nothing
    End Function
End Class
