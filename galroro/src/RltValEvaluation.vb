' Abstract base for evaluating rows: it keeps the current row and caches of parsed nodes, whose
' keys each subclass supplies through GetHashKey.
Imports System.Data
Imports System.Collections
Imports System.Security
Public MustInherit Class RltValEvaluation
    Protected currentRow As DataRow
    Protected phash As Hashtable        '保存已经被解析了的父节点的哈希表
    Protected chash As Hashtable        '保存已经被解析了的子节点的哈希表
    Protected MustOverride Function GetHashKey(ByVal mycase As String) As String

End Class
