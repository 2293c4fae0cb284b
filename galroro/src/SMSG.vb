''' <summary>
''' A server message (RFrm.Msg).
''' </summary>
Public Class SMSG
End Class
