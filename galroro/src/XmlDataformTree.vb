' Extends XmlTree, keeping a DataformXtree and handlers for notify and help-request events.
Imports System.Data.OleDb

Partial Public Class XmlDataformTree
    Inherits XmlTree
    Dim dataformTree As DataformXtree
    Private Sub HandleNotify(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub HandleHelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs)
    End Sub

    ''' <summary>
    ''' Calls InterfaceMTC.Startup once, before this type is first used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub
End Class
