''' <summary>
''' Has only a shared constructor, which runs InterfaceMTC.Startup once before the form class is
''' first used.
''' </summary>
Public Class FrmDataWBrowser

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

End Class
