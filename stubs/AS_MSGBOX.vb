' Stand-in for the outside message-box library AS_MSGBOX: a real message box, only the members this program calls.
Public Module AS_MSG_BOX
    Public Function AS_MSG(ByVal prompt As String, ByVal buttons As MsgBoxStyle, ByVal title As String, ByVal owner As Object) As MsgBoxResult
        Return MsgBox(prompt, buttons, title)
    End Function
End Module

Namespace Global.AS_MSGBOX.MsgBox
    Friend Module MsgBoxNamespace
    End Module
End Namespace

Namespace Global.AS_MSGBOX.MsgBox_jp
    Friend Module MsgBoxJpNamespace
    End Module
End Namespace
