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

    ''' <summary>
    ''' The key under which a case of this table's source is kept in phash and chash.
    ''' </summary>
    Protected Overrides Function GetHashKey(ByVal mycase As String) As String
        Return srckey & "." & mycase
    End Function

End Class
