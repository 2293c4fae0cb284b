<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class XmlGdbsTree
    Inherits XmlTree

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer
End Class
