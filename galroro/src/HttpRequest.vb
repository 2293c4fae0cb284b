Option Strict Off

Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System.Net.Sockets

''' <summary>
''' With no members declared, the class offers only its implicit parameterless constructor and the
''' members inherited from Object.
''' </summary>
Public Class HttpRequest
	
	
End Class
