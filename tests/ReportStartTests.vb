''' <summary>
''' Starts copies of the built program with report switches and watches its windows, then drives the
''' report window, its argument log and the unhandled-exception handlers in process. Tests that wait
''' on windows kill the copy in Finally, so a failed wait leaves no process behind. The {dir} token
''' in an argument line is replaced by the copy's folder, where def.xml has already been written.
''' </summary>
Public Class ReportStartTests
    <Theory>
    <InlineData("-S demo a+b%2Bc 10.1.2.3 bob")>
    <InlineData("-R demo sales daily%2Bweekly 10.1.2.3 7000 bob pw")>
    <InlineData("-r {dir}/def.xml")>
    Public Sub ReportSwitchesOpenTheReportWindow(ByVal args As String)
        Dim dir As String = CopyProgram()
        File.WriteAllText(dir & "/def.xml", "<args><cat value='sales' /></args>")
        Dim p As Process = StartProgram(dir, args.Replace("{dir}", dir))
        Try
            Assert.True(WaitFor(Function() WindowNames().Contains("Report")))
        Finally
            Kill(p)
        End Try
        ' The window must vanish after the kill, showing it belonged to the killed process.
        Assert.True(WaitFor(Function() Not WindowNames().Contains("Report")))
    End Sub

    <Theory>
    <InlineData("-S demo sales 10.1.2.3")>
    <InlineData("-R demo sales daily 10.1.2.3 7000 bob")>
    <InlineData("-r")>
    <InlineData("-s demo sales 10.1.2.3 bob")>
    <InlineData("-x")>
    Public Sub TooFewArgumentsOrAnUnknownSwitchEndAtOnce(ByVal args As String)
        ' Each line is one argument short of a working call, -s is given the count that -S
        ' accepts, and -x is unknown; all must end with exit code 0 within 20 seconds.
        Dim p As Process = StartProgram(CopyProgram(), args)
        Assert.True(p.WaitForExit(20000))
        Assert.Equal(0, p.ExitCode)
    End Sub

    <Fact>
    Public Sub MalformedDefinitionFileWarnsAndEnds()
        Dim dir As String = CopyProgram()
        File.WriteAllText(dir & "/def.xml", "<args><cat>")
        Dim p As Process = StartProgram(dir, "-r", dir & "/def.xml")
        Try
            Assert.True(WaitFor(Function() WindowNames().Contains("galroro")))
            ' Enter dismisses the warning, after which the process must end on its own.
            XDoTool("search --onlyvisible --name galroro key --window %1 Return")
            Assert.True(p.WaitForExit(10000))
        Finally
            Kill(p)
        End Try
    End Sub

    <Fact>
    Public Sub ReportWindowLogsItsArgumentsButNeverThePassword()
        Dim doc As Xml.XmlDocument = NewXmlDoc("args")
        For Each pair As String In {"ip=10.1.2.3", "cat=a+b", "user=bob", "xxdwp=s3cret"}
            Dim el As Xml.XmlElement = doc.CreateElement(pair.Split("="c)(0))
            el.SetAttribute("value", pair.Split("="c)(1))
            doc.DocumentElement.AppendChild(el)
        Next
        Dim frm As New RFrm
        frm.argDoc = doc
        frm.argFile = "demo"
        frm.Show()
        Dim text As String = frm.TxtLog.Text
        frm.Dispose()
        Application.DoEvents()
        ' argFile comes first, then each element in document order as name=value, with the xxdwp
        ' value masked.
        Assert.Equal("argFile=demo|ip=10.1.2.3|cat=a+b|user=bob|xxdwp=******|", text.Replace(vbCrLf, "|"))
    End Sub

    <Fact>
    Public Sub UnhandledExceptionsAreLoggedAndTheThreadOneWarns()
        AppPath = NewDir()
        LogFileReady = True
        ' Called directly with IsTerminating False; LogFileReady is set first so the message
        ' reaches the log file under AppPath.
        UnhandledExceptHandler(Nothing, New UnhandledExceptionEventArgs(New InvalidOperationException("domain fault"), False))
        Dim warned As Boolean = False
        OnModal(Sub(f As Form)
                    warned = True
                    f.Close()
                End Sub)
        UnhandledThreadExceptHandler(Nothing, New Threading.ThreadExceptionEventArgs(New InvalidOperationException("thread fault")))
        Dim log As String = File.ReadAllText(AppPath & "/galroro.log")
        Assert.Contains("domain fault", log)
        Assert.Contains("thread fault", log)
        Assert.True(warned)
    End Sub
End Class
