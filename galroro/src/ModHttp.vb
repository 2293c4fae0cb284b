Option Explicit On 
Imports System.Net.Sockets
Imports System.Security.Cryptography
Imports System.Web
Imports System.Data.SqlClient
Imports galroro.Common

''' <summary>
''' The module declares no members; Option Explicit On makes every variable in this file need a
''' declaration.
''' </summary>
Module ModHttp

End Module
