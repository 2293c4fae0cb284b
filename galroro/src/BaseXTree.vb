''' <summary>
''' The common base of the tree panels (ListviewXtree, DataformXtree, BrowserXTree).
''' </summary>
Public Class BaseXTree
    Inherits System.Windows.Forms.UserControl
End Class
