' Wraps a native key-value store in fdba.dll. vbfdb_open writes a handle into idbh, and every
' later call takes that handle. Keys and values go in as a byte address plus a length. Lookups and
' key walks return a datum, a pointer and size pair in native memory, which vbfdb_bufcopy pairs
' with a managed buffer. vbfdb_nextkey takes only the handle, so the walk started by
' vbfdb_firstkey keeps its place on the native side for that handle.
Option Strict On
Option Explicit On
Imports System.IO
Imports System.Runtime.InteropServices
Public Class vbfdb

    Private handlef As Int32
    Private fDB As String
    Private aF As String
    Private dbMode As Int32
    Private flags As Int32
    Private perms As Int32

    Private Declare Function vbfdb_version Lib "fdba.dll" () As Int32
    Private Declare Function vbfdb_open Lib "fdba.dll" (ByVal path As String, ByVal flags As Int32, ByVal mode As Int32, ByVal iDbtype As Int32, ByVal iBnodesize As Int32, ByRef idbh As Int32, ByVal sMsg As String) As Int32
    ''' <summary>
    ''' Returns the datum by value; its dptr points into native memory, so the bytes must be copied
    ''' out before the next store call.
    ''' </summary>
    Private Declare Function vbfdb_fetch Lib "fdba.dll" (ByVal dbh As Int32, ByRef kstr As Byte, ByVal ln As Int32) As datum
    Private Declare Function vbfdb_fetch2 Lib "fdba.dll" (ByVal dbh As Int32, ByRef key As datum) As datum
    Private Declare Function vbfdb_store Lib "fdba.dll" (ByVal dbh As Int32, ByRef key0 As Byte, ByVal keyln As Int32, ByRef val0 As Byte, ByVal valn As Int32) As Int32
    Private Declare Function vbfdb_close Lib "fdba.dll" (ByVal dbh As Int32) As Int32
    Private Declare Function vbfdb_delete Lib "fdba.dll" (ByVal dbh As Int32, ByRef key As Byte, ByVal ln As Int32) As Int32
    Private Declare Function vbfdb_firstkey Lib "fdba.dll" (ByVal dbh As Int32) As datum
    Private Declare Function vbfdb_nextkey Lib "fdba.dll" (ByVal dbh As Int32) As datum
    Private Declare Sub vbfdb_sync Lib "fdba.dll" (ByVal dbh As Int32)
    Private Declare Function vbfdb_exists Lib "fdba.dll" (ByVal dbh As Int32, ByRef key0 As Byte, ByVal keyln As Int32) As Int32
    'int vbfdb_bufcopy(unsigned char * buf, datum * dt);
    Private Declare Function vbfdb_bufcopy Lib "fdba.dll" (ByRef buf As Byte, ByRef dt As datum) As Int32

#Region " datum "

    ''' <summary>
    ''' Sequential layout keeps dptr before dsize, in declared order, so the record matches the
    ''' two-field value the native calls return.
    ''' </summary>
    <StructLayout(LayoutKind.Sequential)> _
    Private Structure datum
        Public dptr As Int32
        Public dsize As Int32
    End Structure

#End Region


End Class
