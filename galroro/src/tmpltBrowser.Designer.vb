<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tmpltBrowser
    Inherits rptBrowser

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
