' Declares private native calls into gsclb.dll and zlib's crc32, three fixed reference dates, and
' two cached strings used within the module.
Imports System

Public Module Secu
    Private Const Date1970 As Date = #1/1/1970#
    Private Const Date2012 As Date = #1/1/2012#
    Private Const Date2020 As Date = #1/1/2020#
    Private cached1 As String
    Private cached2 As String

    Private Declare Function getmac Lib "gsclb.dll" (ByRef tick As Byte) As Integer
    Private Declare Function crypt Lib "gsclb.dll" (ByRef src As Byte, ByRef key As Byte, ByRef dst As Byte) As Integer

    Private Declare Function crc32 Lib "zlibwapi.dll" (ByVal crc As Int32, ByRef buf As Byte, ByVal Lens As Int32) As Int32

End Module
