' Specializes XmlGdbsTree with a menu list view, its text and a change flag.
Imports WJGS

Partial Public Class XmlMenuTree
    Inherits XmlGdbsTree

    Private menuListView As ListviewMenuXTree
    Private menuText As String
    Private menuChanged As Boolean
End Class
