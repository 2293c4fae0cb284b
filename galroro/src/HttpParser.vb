' Holds parsed HTTP reply parts: raw header text, a header table, content and body bytes, MIME
' type, charset and an error number. Of these, only the error number can be set from outside,
' through ErrNo.
Imports System
Public Class HttpParser
	Dim httphead As String
	Dim hh As Collections.Hashtable
	Dim c() As Byte
	Dim bodybytes() As Byte
	Dim eno As Integer
	Dim mimeType As String
	Dim charSet As String
	Public Function HttpHeaders() As Collections.Hashtable
		Return hh
	End Function
	Public Function Content() As Byte()
		Return c
	End Function
	Public Function HeadText() As String
		Return httphead
	End Function
	Friend Property ErrNo() As Integer
		Get
			Return eno
		End Get
		Set(ByVal Value As Integer)
			eno = Value
		End Set
	End Property
End Class
