Imports System
''' <summary>
''' Carries Friend fields only, so code in the same assembly reads and sets them directly;
''' CTskDataUpload inherits them all.
''' </summary>
Public Class CTskBase

    Friend name As String
    Friend TimeInterval As Int32
    Friend Count As Int32
    Friend LastSuccessTime As Int32
    Friend ApplyingTime As Int32
    Friend FailedCount As Int32
    Friend Err As String

End Class
