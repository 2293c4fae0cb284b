''' <summary>
''' Holds a JSExtDataBridge field and runs InterfaceMTC.Startup once before the class is first used.
''' </summary>
Public Class DlgWBrowImp
    Private m_JsBridge As JSExtDataBridge

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

End Class
