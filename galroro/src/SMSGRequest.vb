' Extends GDBSTPRequest with a CGI name and an action, exposing the name read-only within the
' assembly.
Option Strict Off
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Net.Sockets

Public Class SMSGRequest
   Inherits GDBSTPRequest
	
   Private strCGI As String
   Private cgiAction As String
	
   Friend ReadOnly Property CGI() As String
      Get
         Return strCGI
      End Get
   End Property
	
End Class
