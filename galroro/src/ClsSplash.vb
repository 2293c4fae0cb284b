Imports System.Windows.Forms
Public Class ClsSplash
    Friend mode As Int32
    ''' <summary>
    ''' Mono's drawing is not safe on two threads at once, so the main thread waits for the splash
    ''' to be drawn before it goes on, and for the splash to be closed when it goes.
    ''' </summary>
    Friend Shared Drawn As New System.Threading.ManualResetEvent(True)
    Friend Shared Closed As New System.Threading.ManualResetEvent(True)

    Public Sub New()
        Drawn.Reset()
        Closed.Reset()
    End Sub

    ''' <summary>
    ''' Runs on its own thread: shows the splash until start-up sets SplashState to 0.
    ''' </summary>
    Public Sub ShowSplash()
        Dim frm As New FrmSplash2
        frm.Show()
        frm.Timer1.Stop()
        Application.DoEvents()
        Drawn.Set()
        Do While SplashState > 0
            System.Threading.Thread.Sleep(50)
        Loop
        frm.Close()
        Closed.Set()
    End Sub

End Class
