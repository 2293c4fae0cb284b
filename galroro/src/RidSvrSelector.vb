' Holds a server address, port and list, plus a time string shared by all instances.
Imports System.Net.Sockets
Imports System.Windows.Forms

Public Class RidSvrSelector
    Dim svrport As Int32
    Dim arsvr As ArrayList
    Dim svraddr As String
    Friend Shared svrtm As String

End Class
