Public Class FrmAutoClose

    ''' <summary>
    ''' Runs once, before the first FrmAutoClose is created or a shared member used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

End Class
