''' <summary>
''' Declares a class with no members, so it can only be created through its implicit parameterless
''' constructor.
''' </summary>
Public Class JSExtDataBridge
End Class
