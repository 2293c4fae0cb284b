Imports galroro.Common
Module ModDataUpdate

End Module

''' <summary>
''' Keeps references to a CFrmM and a CFrmS alongside two flags and header and data strings;
''' packdesc alone is private.
''' </summary>
Public Class SockUpdateData
    Friend MyCfrmM As CFrmM
    Friend MyCfrmS As CFrmS

    Friend IsSync As Boolean
    Friend Silence As Boolean
    Friend strHeader As String
    Friend strData As String
    Private packdesc As String

End Class
