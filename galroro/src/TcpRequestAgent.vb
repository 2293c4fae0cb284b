' Holds a TcpClient, remote address and port, a text encoding and a byte buffer with its length.
' Declares events carrying received bytes or an error message.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Net
Imports System.Text
Imports System.Net.Sockets
Imports WJGS.GSEngine

Public Class TcpRequestAgent
	
	Public Event DataReceived(ByVal rst As Byte())
	Public Event TcpError(ByVal emsg As String)
	Private tcpc As TcpClient
	Private remIP As IPAddress
	Private remPort As Integer
	Private tenc As System.Text.Encoding
	Private Buffer() As Byte
	Private buflen As Integer
	
	
End Class
