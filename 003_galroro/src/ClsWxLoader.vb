Imports System.Windows.Forms
Imports System.Security.Cryptography

Public Class ClsWxLoader

    Private mdlpath As String
    Private nspace As String
    Private HashCode As String
    Private centercode As String
    Private servcode As String
    Private skeycode As String
    Private macaddr As String

End Class
