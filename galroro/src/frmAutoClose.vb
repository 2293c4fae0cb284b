Public Class FrmAutoClose

    ''' <summary>
    ''' Runs once, before the first FrmAutoClose is created or a shared member used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    Private Sub FrmAutoClose_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' The form closes by itself once Timer1 has run out.
    ''' </summary>
    Private Sub Timer1_Elapsed(ByVal sender As Object, ByVal e As System.Timers.ElapsedEventArgs) Handles Timer1.Elapsed
        Close()
    End Sub

End Class
