Imports System
Imports galroro.Common

Module ModPrnSettings
    Friend Prndlg As String
End Module
