<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    ''' <summary>
    ''' A new empty folder under the temp folder.
    ''' </summary>
    Function NewDir() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Return dir
    End Function

    ''' <summary>
    ''' A copy of the program's build output (with its xml folder) in a new folder, so that each
    ''' start has its own settings, config and log.
    ''' </summary>
    Function CopyProgram() As String
        Dim src As String = AppDomain.CurrentDomain.BaseDirectory
        Dim dir As String = NewDir()
        Directory.CreateDirectory(Path.Combine(dir, "xml"))
        For Each f As String In Directory.GetFiles(src).Concat(Directory.GetFiles(Path.Combine(src, "xml")))
            File.Copy(f, f.Replace(src.TrimEnd("/"c), dir))
        Next
        Return dir
    End Function

    ''' <summary>
    ''' Starts galroro.exe from dir with mono, as the README does.
    ''' </summary>
    Function StartProgram(ByVal dir As String, ByVal ParamArray args() As String) As Process
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(dir, "galroro.exe") & """ " & String.Join(" ", args))
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(psi)
    End Function

    ''' <summary>
    ''' Runs xdotool on the display and returns what it prints.
    ''' </summary>
    Function XDoTool(ByVal args As String) As String
        Dim psi As New ProcessStartInfo("xdotool", args)
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Dim p As Process = Process.Start(psi)
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output
    End Function

    ''' <summary>
    ''' The titles of the windows on screen.
    ''' </summary>
    Function WindowNames() As String
        Return XDoTool("search --onlyvisible --name . getwindowname %@")
    End Function

    ''' <summary>
    ''' Waits up to 30 s for test to hold.
    ''' </summary>
    Function WaitFor(ByVal test As Func(Of Boolean)) As Boolean
        Dim sw As Stopwatch = Stopwatch.StartNew()
        Do Until test()
            If sw.Elapsed.TotalSeconds > 30 Then Return False
            Threading.Thread.Sleep(200)
        Loop
        Return True
    End Function

    Sub Kill(ByVal p As Process)
        If Not p.HasExited Then p.Kill()
        p.WaitForExit()
    End Sub

    ''' <summary>
    ''' Runs handle on the first modal window (dialog or message box) that the next call opens,
    ''' from that window's own loop; handle closes it.
    ''' </summary>
    Sub OnModal(ByVal handle As Action(Of Form))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender As Object, e As EventArgs)
                      For Each f As Form In Application.OpenForms
                          If f.Modal Then
                              RemoveHandler Application.Idle, handler
                              handle(f)
                              Exit For
                          End If
                      Next
                  End Sub
        AddHandler Application.Idle, handler
    End Sub
End Module
