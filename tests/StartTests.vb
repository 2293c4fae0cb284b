''' <summary>
''' Checks program start-up: a real launch of a copied build, and the start procedures called in
''' process against a copy's shipped settings, config and print files. UseCopy repoints the shared
''' AppPath and XmlDir and replaces the domain and catalog tables, so tests that call it begin from
''' the copy's files rather than state left by an earlier test.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Points the program's folders at a copy of its build output.
    ''' </summary>
    Private Function UseCopy() As String
        Dim dir As String = CopyProgram()
        AppPath = dir
        XmlDir = dir & "\xml"
        HshDomains = New Hashtable
        HshCatalogs = New Hashtable
        Return dir
    End Function

    <Fact>
    Public Sub PlainStart_ShowsTheMainWindowLogsAndHoldsTheLock()
        Dim dir As String = CopyProgram()
        Directory.CreateDirectory(Path.Combine(dir, "cust"))
        Dim p As Process = StartProgram(dir)
        Try
            Dim log As String = Path.Combine(dir, "galroro.log")
            Assert.True(WaitFor(Function() WindowNames().Contains("galroro 数据浏览器")))
            ' The first log line starts with a timestamp and carries a version after a comma.
            Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d .+, V\d", File.ReadAllText(log))
            ' 0 while the running copy holds the lock; after the kill the same call gives 1.
            Assert.Equal(0, OpenLock())
            ' Unlike the config warning, the main window stays up on Enter.
            XDoTool("search --onlyvisible --name galroro key --window %1 Return")
            Assert.False(p.WaitForExit(2000))
        Finally
            Kill(p)
        End Try
        Assert.Equal(1, OpenLock())
    End Sub

    <Fact>
    Public Sub StartProcedures_ReadTheShippedFiles()
        Dim dir As String = UseCopy()
        LoadSettings()
        Assert.Equal("utf-8", AppEncoding.WebName)
        Assert.Equal("yyyy-MM-dd HH:mm:ss", DateTimeFmt)
        Assert.False(UseWxLoader)
        Assert.True(LoadConfig())
        Assert.Equal("demo", HshCatalogs("stock"))
        Assert.IsType(Of Xml.XmlElement)(HshDomains("demo"))
        Assert.Equal("galroro 数据浏览器", _T("$app_title"))
        LogFileReady = False
        WriteLogFile("kept")
        LogFileReady = CheckLogFile()
        WriteLogFile("written")
        ' The line written before CheckLogFile is held and then written first, so the file is
        ' exactly these two lines in order.
        Assert.Matches("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d kept\r\n.* written\r\n$", File.ReadAllText(dir & "/galroro.log"))
        InitPrintSettings()
        Dim hsh As New Hashtable
        LoadPrintSettings(hsh)
        Assert.Equal("40", hsh("margin-top"))
    End Sub

    <Fact>
    Public Sub MainForm_GetsTitleToolbarAndConfigInTheStatusBar()
        UseCopy()
        AppTitle = "Title"
        ShowToolbar = False
        ' Both globals are set before InitMainForm, which the assertions show it reads; the status
        ' bar text comes from the copy's config.
        LoadConfig()
        MainForm = New MFrm
        InitMainForm()
        Assert.Equal("Title", MainForm.Text)
        Assert.False(MainForm.ToolBar1.Visible)
        Assert.Equal("demo / sales", MainForm.StatusBarPanelDB.Text)
        MainForm.Dispose()
    End Sub

    <Fact>
    Public Sub MissingSettingsKeepTheirDefaults()
        Dim dir As String = UseCopy()
        File.WriteAllText(dir & "/xml/settings.xml", "<settings><SingleFmt>#.0</SingleFmt><LastFile /><UseWxLoader>True</UseWxLoader></settings>")
        LoadSettings()
        ' A file holding only some settings changes those and leaves the rest, including the empty
        ' LastFile, at their defaults.
        Assert.Equal("#.0", SingleFmt)
        Assert.Equal("0.0000", DoubleFmt)
        Assert.True(UseWxLoader)
        Assert.NotEmpty(LastFile)
        File.Delete(dir & "/xml/settings.xml")
        LoadSettings()
        ' With the file gone SingleFmt is back to 0.00, so LoadSettings resets values rather than
        ' keeping those of the previous load.
        Assert.Equal("0.00", SingleFmt)
        Assert.False(UseWxLoader)
    End Sub

    <Fact>
    Public Sub MissingOrBrokenConfigWarnsAndFails()
        Dim dir As String = UseCopy()
        Dim warned As Integer = 0
        For Each content As String In {Nothing, "<config><domain>"}
            If content Is Nothing Then File.Delete(dir & "/xml/config.xml") Else File.WriteAllText(dir & "/xml/config.xml", content)
            ' Registered anew on each pass, since each failed LoadConfig shows one warning; the
            ' count of 2 checks that both cases warned.
            OnModal(Sub(f As Form)
                        warned += 1
                        f.Close()
                    End Sub)
            Assert.False(LoadConfig())
        Next
        Assert.Equal(2, warned)
    End Sub

    <Fact>
    Public Sub UnknownTextKeyReturnsItself()
        Assert.Equal("$no_such_key", _T("$no_such_key"))
    End Sub

    <Fact>
    Public Sub MissingConfigEndsThePlainStart()
        Dim dir As String = CopyProgram()
        File.Delete(Path.Combine(dir, "xml", "config.xml"))
        Dim p As Process = StartProgram(dir)
        Try
            Assert.True(WaitFor(Function() WindowNames().Contains("galroro 数据浏览器")))
            ' Here the warning for the missing config ends the program on Enter, unlike the main
            ' window in the plain start.
            XDoTool("search --onlyvisible --name galroro key --window %1 Return")
            Assert.True(p.WaitForExit(10000))
        Finally
            Kill(p)
        End Try
    End Sub
End Class
