''' <summary>
''' Form whose only code runs InterfaceMTC.Startup once, before first use.
''' </summary>
Public Class DlgDataFormS
    Inherits System.Windows.Forms.Form

    'MTC+
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub
    'MTC+

End Class
