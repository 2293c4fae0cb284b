' Holds a name, paths, a column list and several GSDataset references. CurrentDS gets or replaces
' the current rowset, GetNewDS returns NewRowset, and DSName reads mDSName, which has no setter.
Imports WJGS
Imports System.String

Public Class AuxDSHelper
   Private mDSName As String
	Private DataDirPath As String
	Friend CustDir As String
  Private OpRowsetGrid, NewRowset As GSDataset
   Private Rowset As GSDataset
   Private OpDL As GSDataLoader
  Private CurrentWorkTable As String
	Friend CurrentCols As String
   Public Function GetNewDS() As GSDataset
      Return NewRowset
   End Function

	Public Property CurrentDS() As GSDataset
		Get
			Return Rowset
		End Get
		Set(ByVal NewDS As GSDataset)
			Rowset = NewDS
		End Set
	End Property
	
Public ReadOnly Property DSName() As String
	Get
		Return mDSName
	End Get
End Property
Public ReadOnly Property DataDir As String

End Class
