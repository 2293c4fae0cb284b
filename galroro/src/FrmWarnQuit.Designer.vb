Partial Class FrmWarnQuit
    Inherits FrmAutoClose

    Private components As System.ComponentModel.IContainer
End Class
