' Stand-in for the native engine's message object (LMHypMessageWRP6.CLMMessage, kind LMMSG): message, speed, target
' and animation type are the base bag's; the engine played the message in the browser, the stand-in plays nothing.
Public Enum CLM_MESSAGE_ANIMATION_TYPE
    LMMSG_ANI_PLAIN_TEXT = 0
    LMMSG_ANI_BOUNCING = 1
    LMMSG_ANI_FLASHING = 2
    LMMSG_ANI_MARQUEE = 3
    LMMSG_ANI_RTL_SLIDE = 4
    LMMSG_ANI_LTR_TYPING = 5
End Enum

Public Enum CLM_MESSAGE_TARGET
    LMMSG_TARGET_STATUS_BAR = 0
    LMMSG_TARGET_TITLE_BAR = 1
    LMMSG_TARGET_MSG_BOX = 2
End Enum

Public Class CLMMessage
    Inherits CLMObject

    Public Sub New()
        Kind = "LMMSG"
    End Sub
End Class
