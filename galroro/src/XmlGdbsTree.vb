' Adds fields to XmlTree, including a Shared AdminLevel that every instance sees, and an
' overridable CheckMenu hook whose body here does nothing.
Imports System.Xml
Imports WJGS
Imports Microsoft.Win32

Partial Public Class XmlGdbsTree
    Inherits XmlTree

    Private currentValue As String
    Friend Shared AdminLevel As String
    Protected upDown As String
    Protected cgi As String
    Protected data As String

    Protected newXmlDoc As XmlDocument

    Protected Overridable Sub CheckMenu()

    End Sub

End Class
