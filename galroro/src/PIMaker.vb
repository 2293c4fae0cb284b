Imports System.Xml
Public Class PIMaker
	''' <summary>
	''' No constructor assigns these fields, so PageSize and Port start at 0 and RowsetDef starts as
	''' Nothing.
	''' </summary>
	Private PageSize As Int32
	Private Port As Int32
	Private RowsetDef As XmlDocument
End Class
