Module ModInI
    ''' <summary>
    ''' lpReturnedString must be filled in advance with nSize characters, e.g. Space(256) with nSize
    ''' 256. The result is the number of characters copied.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Int32, ByVal lpFileName As String) As Int32
    ''' <summary>
    ''' Nothing as lpString deletes the key; Nothing as lpKeyName deletes the whole section.
    ''' </summary>
    Friend Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Int32

    ''' <summary>
    ''' The text of the settings element name, or dflt when the file or the entry is missing.
    ''' </summary>
    Private Function Setting(ByVal doc As Xml.XmlDocument, ByVal name As String, ByVal dflt As String) As String
        Dim node As Xml.XmlNode = doc.SelectSingleNode("/settings/" & name)
        If node Is Nothing OrElse node.InnerText = "" Then Return dflt
        Return node.InnerText
    End Function

    ''' <summary>
    ''' Reads the settings file under XmlDir into the globals that start-up reads after it.
    ''' </summary>
    Friend Sub LoadSettings()
        Dim doc As New Xml.XmlDocument
        Try
            doc.Load(XmlDir & "\settings.xml")
        Catch ex As Exception
        End Try
        AppEncoding = System.Text.Encoding.GetEncoding(Setting(doc, "AppEncoding", "utf-8"))
        AppLanguage = Setting(doc, "AppLanguage", "zh-CN")
        LowcaseColNames = CBool(Setting(doc, "LowcaseColNames", "False"))
        NumFmtPrefix = Setting(doc, "NumFmtPrefix", "")
        RptNumFmtPrefix = Setting(doc, "RptNumFmtPrefix", "#,##")
        TxtNumFmtPrefix = Setting(doc, "TxtNumFmtPrefix", "")
        SingleFmt = Setting(doc, "SingleFmt", "0.00")
        DoubleFmt = Setting(doc, "DoubleFmt", "0.0000")
        DecimalFmt = Setting(doc, "DecimalFmt", "0.00")
        DateTimeFmt = Setting(doc, "DateTimeFmt", "yyyy-MM-dd HH:mm:ss")
        UseWxLoader = CBool(Setting(doc, "UseWxLoader", "False"))
        LastFile = Setting(doc, "LastFile", AppPath & "\last.xml")
    End Sub

    ''' <summary>
    ''' Reads the config file under XmlDir: its domains into HshDomains and their catalogs into
    ''' HshCatalogs (catalog name to domain name); the first domain and its first catalog become the
    ''' requests' own. Warns and returns False when the file is missing or unreadable.
    ''' </summary>
    Friend Function LoadConfig() As Boolean
        Dim file As String = XmlDir & "\config.xml"
        Dim doc As New Xml.XmlDocument
        Try
            doc.Load(file)
        Catch ex As Exception
            Warn(_T("$err_readfile_1") & file & _T("$err_readfile_2"))
            Return False
        End Try
        For Each dom As Xml.XmlElement In doc.SelectNodes("/config/domain")
            HshDomains(dom.GetAttribute("name")) = dom
            If GDBSTPRequest.Domain = "" Then GDBSTPRequest.Domain = dom.GetAttribute("name")
            For Each cat As Xml.XmlElement In dom.SelectNodes("catalog")
                HshCatalogs(cat.GetAttribute("name")) = dom.GetAttribute("name")
                If GDBSTPRequest.Catalog = "" Then GDBSTPRequest.Catalog = cat.GetAttribute("name")
            Next
        Next
        Return True
    End Function

End Module
