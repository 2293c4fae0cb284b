''' <summary>
''' LOGINACTION is private to the module, since Dim in a Module means Private.
''' </summary>
Module ModLogin
    Dim LOGINACTION As String

End Module
