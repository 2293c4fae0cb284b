Imports System
Imports System.Data

''' <summary>
''' Adds a DataView and four strings to the fields inherited from CTskBase; Dim makes each one
''' private to this class.
''' </summary>
Public Class CTskDataUpload
    Inherits CTskBase

    Dim dv As DataView
    Dim logonline As String
    Dim strHeader As String
    Dim strData As String
    Dim appkey As String

End Class
