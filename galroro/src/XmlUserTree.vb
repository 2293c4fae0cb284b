' Specializes XmlGdbsTree with a user list view, its text, a key, a change flag and help text.
Imports WJGS

Partial Public Class XmlUserTree
    Inherits XmlGdbsTree

    Private userListView As ListviewUserXTree
    Private userText As String
    Private userChanged As Boolean

    Friend HelpText As String
    Private userKey As String
End Class
