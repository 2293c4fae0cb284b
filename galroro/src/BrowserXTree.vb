''' <summary>
''' The tree panel of the web tree (webTree.BrowserTree1).
''' </summary>
Public Class BrowserXTree
    Inherits BaseXTree
End Class
