' Wraps a link for the animation property grid and exposes the underlying animation's loop count
' as an editable string, with an undo entry and error messages.
Imports System.ComponentModel
''' <summary>
''' ExpandableObjectConverter lets the grid show this object's properties as an expandable node.
''' </summary>
<TypeConverter(GetType(ExpandableObjectConverter))> _
Public Class CLinkLoop
    Inherits MellaRex.CLink

    Public m_ResMan As System.Resources.ResourceManager
    Public Sub New()

        MyBase.New()
        ' Message strings for the warnings below are looked up through this manager, keyed by this
        ' type.
        m_ResMan = New System.Resources.ResourceManager(GetType(CLinkLoop))
    End Sub


#Region "Loop property management"
    ' ----------------------------------------------
    ' loop property management
    '
    ' ----------------------------------------------
    Public Property NLoop() As String
        Get
            Return m_object.NLoop
        End Get
        Set(ByVal Value As String)
            Dim l_ComClass As LMHypAnimWRP6.CLMAnim

            l_ComClass = CType(m_object, LMHypAnimWRP6.CLMAnim)
            ' When looping is off, a warning is shown, but the setter carries on and still records
            ' undo and assigns the count.
            If l_ComClass.Loop = False Then
                MsgBox(m_ResMan.GetString("RES_LOOP_MUST_BE_TRUE"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End If
            m_kernel.PushUndoPropertyDouble(m_object.ObjectName, _
                    "NLoop", m_object.NLoop)
            Try
                ' Text such as "3" converts to 3. Text that cannot convert to Integer throws, the
                ' catch shows a message and NLoop keeps its old value, although the undo entry was
                ' already pushed.
                m_object.NLoop = CType(Value, Integer)
            Catch
                MsgBox(m_ResMan.GetString("RES_SOUND_BAD_NB_LOOPS"), MsgBoxStyle.Exclamation, m_ResMan.GetString("RES_ERROR"))
            End Try
        End Set
    End Property
#End Region

End Class
