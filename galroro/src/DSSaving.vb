' Keeps an XML data document, a computed key and a corporation string, plus one fixed key
' constant.
Imports System
Imports System.Xml
Imports System.Security.Cryptography
Public Class DSSaving
#Region " declarations "

    Private xdoc As XmlDataDocument
    Private calcedkey As String
    Private thiscorp As String

#End Region

#Region " APIs "

    Public Const strkey As String = "CHANGEME"

#End Region

End Class
