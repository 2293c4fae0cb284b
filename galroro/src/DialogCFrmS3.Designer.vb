Partial Class DialogCFrmS3
    Inherits DialogCFrmS

    Private components As System.ComponentModel.IContainer

End Class
