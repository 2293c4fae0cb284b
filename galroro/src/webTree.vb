Partial Public Class webTree
    Inherits XmlTree

    ''' <summary>
    ''' Has no Handles clause, so it runs only once attached with AddHandler.
    ''' </summary>
    Private Sub ReloadIndex(ByVal sender As Object, ByVal e As System.EventArgs)
        GetXmlIndex()
    End Sub

    ''' <summary>
    ''' Loads the index file of the tree's menu folder and rebuilds the tree from it.
    ''' </summary>
    Private Sub GetXmlIndex()
        Dim doc As New Xml.XmlDocument
        doc.Load(MenuPath & "\index.xml")
        ResetTree(doc)
    End Sub

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub
End Class
