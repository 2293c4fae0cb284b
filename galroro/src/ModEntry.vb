' Starts the application. It records the startup folder, may show a splash, takes the instance
' lock, opens the log, sets global defaults and loaded settings, builds the shared data context
' with its format tables, and may run a loader check. The command-line arguments then pick what
' runs: with none, the main window opens. With -S or -R, connection values are packed into an args
' XML document; with -r, a report definition file is loaded as that document. In each of those
' three cases a report form then runs. A failed step ends the process with End.
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Web
Imports System.Text.RegularExpressions
Module ModEntry
    <STAThread()> _
    Sub Main()
        AppPath = Application.StartupPath
        ' Element 0 is the program path, so a length of 1 means no arguments were given. The same
        ' test picks both the splash and the main-window branch below.
        Dim sargs() As String = Environment.GetCommandLineArgs()
        ' SplashState is set to 10 here, 6 after the contexts are built, 0 before any loader
        ' dialog or loader exit, and 4 just before the main window runs.
        SplashState = 10
        ' The splash appears only for a plain launch with a cust folder under the startup path;
        ' command-line runs never show it.
        If sargs.Length = 1 And System.IO.Directory.Exists(AppPath & "\cust") Then
            Dim splash As New ClsSplash
            Dim splashThread As New System.Threading.Thread(AddressOf splash.ShowSplash)
            splashThread.Start()
            ' Mono's drawing is not safe on two threads at once: the splash is drawn first.
            ClsSplash.Drawn.WaitOne()
        End If
        LogBuffer = ""
        AppClosing = False
        SaveOnExit = False
        InitPrintSettings()
        HasLock = False
        ' Any OpenLock result above zero counts as holding the instance lock.
        LockFlno = OpenLock()
        If LockFlno > 0 Then
            HasLock = True
        Else
            HasLock = False
        End If
        LogBuffer = ""
        ' The log check runs before the first WriteLogFile, so LogFileReady is set by the time the
        ' version line is written.
        LogFileReady = CheckLogFile()
        WriteLogFile("Cynodex Data Explorer, V" & Application.ProductVersion)
        ActiveSession = Nothing
        SessionCount = 0
        ' From here to SvrIpLogFile the globals get fixed start values. All are assigned before
        ' LoadSettings, so any value that call assigns replaces these.
        FieldSeparator = ","
        CommentChar = "#"
        ListSeparator = ";"
        LastUpdateCheck = Nothing
        UpdateDir = AppPath & "\update"
        LocalVersion = GetLocalVersion()
        XmlDir = AppPath & "\xml"
        DynaIpRegKey = "SOFTWARE\Cynodex\GALRORO\DynaIpCache"
        HshDynaIp = New Collections.Hashtable
        DynaIpCount = 0
        HshCatalogs = New Collections.Hashtable
        HshDomains = New Collections.Hashtable
        HshSessions = New Collections.Hashtable
        HshReports = New Collections.Hashtable
        HshRowsets = New Collections.Hashtable
        PageNo = 1
        HshPrnSettings = New Collections.Hashtable
        UpdateCount = 0
        UpdateCgi = "update.cgi"
        UpdateChecked = False
        UpdatePending = False
        UpdateRunning = False
        SpecialChars = "%^~+][)(}{"
        ChildSignal = "sig_child"
        ChildMode = False
        DefaultRowLimit = 400
        RetryCount = 3
        RetryNo = 0
        AutoReconnect = True
        ReconnectCount = 0
        ShowGridLines = True
        ShowToolbar = True
        ActiveReport = Nothing
        SvrIpLogFile = AppPath & "\SvrIpLog.ini"
        LoadSettings()
        ' The context is built after LoadSettings, so AppEncoding, AppLanguage, LowcaseColNames
        ' and the format strings are read as they stand after that call.
        GsCtx = New WJGS.GSContext
        GsCtx.Enc = AppEncoding
        GsCtx.Lang = AppLanguage
        GsCtx.ForceLowcaseColName = LowcaseColNames
        ' InitContext runs before the format tables are filled, so the entries stored below take
        ' the place of any it made under the same keys.
        InitContext(GsCtx)
        ' HshFmt, HshFmtInRpt and HshFmtInTxt each get four entries. Single, double and decimal
        ' join that table's own prefix to the shared pattern, while datetime uses DateTimeFmt
        ' unchanged in all three.
        GsCtx.HshFmt.Item("single") = NumFmtPrefix & SingleFmt
        GsCtx.HshFmt.Item("double") = NumFmtPrefix & DoubleFmt
        GsCtx.HshFmt.Item("decimal") = NumFmtPrefix & DecimalFmt
        GsCtx.HshFmt.Item("datetime") = DateTimeFmt
        GsCtx.HshFmtInRpt.Item("single") = RptNumFmtPrefix & SingleFmt
        GsCtx.HshFmtInRpt.Item("double") = RptNumFmtPrefix & DoubleFmt
        GsCtx.HshFmtInRpt.Item("decimal") = RptNumFmtPrefix & DecimalFmt
        GsCtx.HshFmtInRpt.Item("datetime") = DateTimeFmt
        GsCtx.HshFmtInTxt.Item("single") = TxtNumFmtPrefix & SingleFmt
        GsCtx.HshFmtInTxt.Item("double") = TxtNumFmtPrefix & DoubleFmt
        GsCtx.HshFmtInTxt.Item("decimal") = TxtNumFmtPrefix & DecimalFmt
        GsCtx.HshFmtInTxt.Item("datetime") = DateTimeFmt
        StartTime = System.DateTime.Now
        AppTitle = _T("$app_title")
        AppDeveloper = _T("$app_developer")
        AppVersion = Application.ProductVersion
        AppCopyright = _T("$app_copyright_1") & " " & AppDeveloper & " " & _T("$app_copyright_2")
        AppWebsite = _T("$app_developer_website")
        AppComment = _T("$app_comment")
        AppTerm = _T("$app_term")
        AppSn = _T("$app_sn")
        ' Built once here so later code reuses one compiled pattern. It matches any character
        ' outside the ranges in the class, and a surrogate that is not part of a pair.
        InvalidXmlChars = New Regex("[^\x09\x0A\x0D\x20-\uD7FF\uE000-\uFFFD\uD800-\uDFFF]|[\uD800-\uDBFF](?![\uDC00-\uDFFF])|(?<![\uD800-\uDBFF])[\uDC00-\uDFFF]")
        PageHeader = _T("$page_header")
        PageFooter = _T("$page_footer")
        SplashState = 6
        ' CheckLoader returns a mode and fills ret through its ByRef argument. A mode of 3 or more
        ' skips every branch, and start-up continues.
        If UseWxLoader Then
            WriteLogFile("UseWxLoader=true")
            LoaderMode = 1
            HshWxFiles = New Collections.Hashtable
            Dim ret As String = ""
            Dim wxloader As New ClsWxLoader
            Dim wxMode As Integer = wxloader.CheckLoader(ret)
            If wxMode < 3 Then
                ' At mode 0 or below, ret is logged, the thread waits 300 ms, ret is logged again,
                ' and the process ends.
                If wxMode <= 0 Then
                    SplashState = 0
                    WriteLogFile(ret)
                    System.Threading.Thread.Sleep(300)
                    WriteLogFile(ret)
                    End
                ElseIf wxMode = 2 Then
                    Dim wxf As New FrmWxLoader
                    SplashState = 0
                    If Not wxf.Init(Nothing) Then
                        End
                    End If
                    wxf.ShowDialog()
                ElseIf wxMode = 1 Then
                    ' At mode 1, FrmSplash2 is shown modally and blocks start-up until it closes.
                    Dim sf As New FrmSplash2
                    SplashState = 0
                    sf.ShowDialog()
                End If
            End If
        End If
        If sargs.Length = 1 Then
            ' A failed LoadConfig ends the process at once, before any window exists.
            If Not LoadConfig() Then
                End
            End If
            ' A remembered LastFile whose full path no longer exists is cleared to Nothing before
            ' the main form is made.
            If Not System.IO.File.Exists(IO.Path.GetFullPath(LastFile)) Then
                LastFile = Nothing
            End If
            ' MainForm is created before LoadPrintSettings and InitMainForm run. Application.Run
            ' then blocks until that form closes, after which Main returns.
            MainForm = New MFrm
            LoadPrintSettings(HshPrnSettings)
            InitMainForm()
            AddHandler Application.Idle, AddressOf AppIdle
            SplashState = 4
            Application.Run(MainForm)
            Exit Sub
        Else
            ' -R and -r are separate cases with different argument layouts; any other first
            ' argument ends the process with no message.
            Select Case sargs(1)
                Case "-S"
                    ' At least six entries are needed: program, flag, domain, catalog, server IP
                    ' and database user. A seventh is the password and an eighth the port; each is
                    ' left unassigned when absent.
                    If sargs.Length < 6 Then
                        End '-S indicated required parameters count
                    End If
                    If sargs.Length >= 6 Then
                        Dim dmn As String = sargs(2)
                        ' UrlDecode reads %XX escapes as UTF-8 and turns + into a space, so
                        ' "a+b%2Fc" becomes "a b/c". Only the catalog and password are decoded;
                        ' IP, user and domain are taken as given.
                        Dim cat As String = HttpUtility.UrlDecode(sargs(3), System.Text.Encoding.UTF8)
                        Dim svrip As String = sargs(4)
                        Dim dbuser As String = sargs(5)
                        Dim dbpwd As String
                        Dim svrport As String
                        Dim reportlist As String
                        If sargs.Length > 6 Then
                            dbpwd = HttpUtility.UrlDecode(sargs(6), System.Text.Encoding.UTF8)
                        End If
                        If sargs.Length > 7 Then
                            svrport = sargs(7)
                        End If

                        ' Each value goes into its own child of the args root as a value
                        ' attribute, in the order ip, port, cat, domain, reports, user, xxdwp. The
                        ' -R branch builds the same shape.
                        Dim argDoc As XmlDocument = NewXmlDoc("args")
                        Dim argDocE As XmlElement = argDoc.DocumentElement
                        Dim svripElem As XmlElement = argDoc.CreateElement("ip")
                        svripElem.SetAttribute("value", svrip)
                        argDocE.AppendChild(svripElem)
                        Dim portElem As XmlElement = argDoc.CreateElement("port")
                        portElem.SetAttribute("value", svrport)
                        argDocE.AppendChild(portElem)
                        Dim catElem As XmlElement = argDoc.CreateElement("cat")
                        catElem.SetAttribute("value", cat)
                        argDocE.AppendChild(catElem)
                        Dim domainElem As XmlElement = argDoc.CreateElement("domain")
                        domainElem.SetAttribute("value", dmn)
                        argDocE.AppendChild(domainElem)
                        Dim reportListElem As XmlElement = argDoc.CreateElement("reports")
                        reportListElem.SetAttribute("value", reportlist)
                        argDocE.AppendChild(reportListElem)
                        Dim userElem As XmlElement = argDoc.CreateElement("user")
                        userElem.SetAttribute("value", dbuser)
                        argDocE.AppendChild(userElem)
                        Dim kwElem As XmlElement = argDoc.CreateElement("xxdwp")
                        kwElem.SetAttribute("value", dbpwd)
                        argDocE.AppendChild(kwElem)
                        ' LoadConfig runs after the argument document is built, and its failure
                        ' ends the process before the report form exists.
                        If Not LoadConfig() Then
                            End
                        End If
                        ' RForm gets the argument document, and argFile gets sargs(2), which in
                        ' this branch is the domain.
                        RForm = New RFrm
                        RForm.argDoc = argDoc
                        RForm.argFile = sargs(2)
                        ' Both unhandled-exception handlers are attached on the report-form paths
                        ' but not on the main-window path. They are added before Application.Run,
                        ' so they cover the form's whole run.
                        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptHandler
                        AddHandler Application.ThreadException, AddressOf UnhandledThreadExceptHandler
                        Application.Run(RForm)
                        Exit Sub
                    End If
                Case "-R"
                    ' All nine entries are required: after the flag come domain, catalog, report
                    ' list, IP, port, user and password. With exactly nine, sargs(4) is the report
                    ' list and sargs(8) the password.
                    If sargs.Length < 9 Then
                        End
                    End If
                    If sargs.Length >= 9 Then
                        Dim dmn As String = sargs(2)
                        Dim cat As String = HttpUtility.UrlDecode(sargs(3), System.Text.Encoding.UTF8)
                        Dim reports As String = HttpUtility.UrlDecode(sargs(4), System.Text.Encoding.UTF8)
                        Dim svrip As String = sargs(5)
                        Dim svrport As String = sargs(6)
                        Dim dbuser As String = sargs(7)
                        Dim dbpwd As String = HttpUtility.UrlDecode(sargs(8), System.Text.Encoding.UTF8)
                        Dim argDoc As XmlDocument = NewXmlDoc("args")
                        Dim argDocE As XmlElement = argDoc.DocumentElement
                        Dim svripElem As XmlElement = argDoc.CreateElement("ip")
                        svripElem.SetAttribute("value", svrip)
                        argDocE.AppendChild(svripElem)
                        Dim portElem As XmlElement = argDoc.CreateElement("port")
                        portElem.SetAttribute("value", svrport)
                        argDocE.AppendChild(portElem)
                        Dim catElem As XmlElement = argDoc.CreateElement("cat")
                        catElem.SetAttribute("value", cat)
                        argDocE.AppendChild(catElem)
                        Dim domainElem As XmlElement = argDoc.CreateElement("domain")
                        domainElem.SetAttribute("value", dmn)
                        argDocE.AppendChild(domainElem)
                        Dim reportListElem As XmlElement = argDoc.CreateElement("reports")
                        reportListElem.SetAttribute("value", reports)
                        argDocE.AppendChild(reportListElem)
                        Dim userElem As XmlElement = argDoc.CreateElement("user")
                        userElem.SetAttribute("value", dbuser)
                        argDocE.AppendChild(userElem)
                        Dim kwElem As XmlElement = argDoc.CreateElement("xxdwp")
                        kwElem.SetAttribute("value", dbpwd)
                        argDocE.AppendChild(kwElem)
                        If Not LoadConfig() Then
                            End
                        End If
                        ' The hand-off matches -S, and argFile is again sargs(2), the domain.
                        RForm = New RFrm
                        RForm.argDoc = argDoc
                        RForm.argFile = sargs(2)
                        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptHandler
                        AddHandler Application.ThreadException, AddressOf UnhandledThreadExceptHandler
                        Application.Run(RForm)
                        Exit Sub
                    End If
                Case "-r"
                    'args(2) rptdef file
                    If sargs.Length <= 2 Then
                        End
                    End If
                    ' Here the document is read from the file named by sargs(2) instead of being
                    ' built, and argFile is that same path.
                    Dim argDoc As New XmlDocument
                    Try
                        argDoc.Load(sargs(2))
                    Catch ex As Exception
                        ' If the file cannot be read or parsed, Warn reports it, SaveOnExit is
                        ' cleared and the process ends before LoadConfig.
                        Warn(_T("$err_readfile_1") & sargs(2) & _T("$err_readfile_2"))
                        SaveOnExit = False
                        End
                    End Try
                    If Not LoadConfig() Then
                        End
                    End If
                    RForm = New RFrm
                    RForm.argDoc = argDoc
                    RForm.argFile = sargs(2)
                    AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf UnhandledExceptHandler
                    AddHandler Application.ThreadException, AddressOf UnhandledThreadExceptHandler
                    Application.Run(RForm)

                    Exit Sub
                Case Else
                    End
            End Select
        End If
    End Sub

End Module
