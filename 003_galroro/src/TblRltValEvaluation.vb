Imports System.Data
Imports System.Security
Imports galroro.Common
''' <summary>
''' As a subclass of RltValEvaluation it must implement GetHashKey.
''' </summary>
Public Class TblRltValEvaluation
    Inherits RltValEvaluation

    Dim rowset As DataTable
    Dim srckey As String
#Region " evaluate a table with specified expression string "

#End Region

End Class
