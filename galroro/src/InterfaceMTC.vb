''' <summary>
''' The once-per-class start hook that the shared constructor of every form calls. The program has
''' nothing for it to set up.
''' </summary>
Module InterfaceMTC
    Friend Sub Startup()
    End Sub
End Module
