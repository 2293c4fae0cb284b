' Holds a named pipe's handle and name, with its open mode and reply size.
Imports System

Public Class CPipe

#Region "Declarations"
    Public HPipe As Int32
    Public PipeName As String
    Dim dwOpenMode As Int32
    Public RespSize

#End Region

End Class
