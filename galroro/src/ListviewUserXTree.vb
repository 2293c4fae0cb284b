''' <summary>
''' Holds PwdName as a Friend field, visible only inside this assembly.
''' </summary>
Public Class ListviewUserXTree

    Friend PwdName As String

End Class
