Partial Public Class webTree
    Inherits XmlTree

    ''' <summary>
    ''' Has no Handles clause, so it runs only once attached with AddHandler.
    ''' </summary>
    Private Sub ReloadIndex(ByVal sender As Object, ByVal e As System.EventArgs)
        GetXmlIndex()
    End Sub

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub
End Class
