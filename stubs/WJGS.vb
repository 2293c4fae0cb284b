' Stand-in for the maker's WJGS data library, which can't be had: only the members the program uses.
Namespace WJGS

    ''' <summary>The maker's data set, a DataSet with more methods; none of them is called.</summary>
    Public Class GSDataset
        Inherits System.Data.DataSet
    End Class

    ''' <summary>The maker's data loader; no member is called.</summary>
    Public Class GSDataLoader
    End Class

    ''' <summary>The run's context: encoding, language, column-name case and three format tables.</summary>
    Public Class GSContext
        Public Enc As System.Text.Encoding
        Public Lang As String
        Public ForceLowcaseColName As Boolean
        Public HshFmt As Hashtable
        Public HshFmtInRpt As Hashtable
        Public HshFmtInTxt As Hashtable
    End Class

End Namespace
