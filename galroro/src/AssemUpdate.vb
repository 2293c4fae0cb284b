' Declares a class whose parameterless constructor sets no state.
Imports System.IO.Compression

Public Class AssemUpdate

    Public Sub New()
    End Sub

End Class
