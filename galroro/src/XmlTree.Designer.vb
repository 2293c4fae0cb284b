Partial Class XmlTree
    Inherits Form

    'Windows Form 설계자에 필요합니다.
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
