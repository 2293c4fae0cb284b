' Provides ReSplit, which splits src with Regex.Split on ptn. The pattern comes first, the reverse
' of Regex.Split's own argument order.
Imports System.io
Imports System.Windows.Forms
Imports WJGS.GSException
Imports WJGS.GSEngine
Imports WjDataGrid.GridRangeCollection
Imports System.String
Imports System.Text.RegularExpressions
Imports System.Drawing.Printing
Imports System.Web.HttpUtility


Module ModRptMaking
   Friend Function ReSplit(ByVal ptn As String, ByVal src As String)
		Return Regex.Split(src, ptn)
   End Function
End Module
