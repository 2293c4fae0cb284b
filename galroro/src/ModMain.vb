' Holds the program's process-wide state as module fields: strings, flags, counters, hashtables,
' XML documents, datasets, threads and queues that other code reads and overwrites. Because a VB
' module's members are implicitly shared, each field has one copy for the whole program, and every
' reference-typed field stays Nothing until some code assigns it, so it must be set before use.
' The module has no start-up logic of its own, and its two procedures have empty bodies.
Imports WjDataGrid
Imports WJGS
Imports sys = System.Math
Imports System.Net.Mail
Imports com.dotnet.df
Imports System.Text.RegularExpressions
Imports System.IO
Imports Microsoft.Win32
Imports System.Reflection
Imports System.Text

Module ModMain
#Region "---Startup"
    ''' <summary>
    ''' Integer fields start at 0, and VB checks integer overflow by default, so incrementing one
    ''' past 2,147,483,647 throws OverflowException instead of wrapping.
    ''' </summary>
    Public Number1 As Integer
    Public Text1 As String
    ''' <summary>
    ''' Declaring a form field creates no window, so each form field stays Nothing until an instance
    ''' is assigned.
    ''' </summary>
    Friend LoginForm As FrmLogin
    Friend LoginSimpleForm As FrmLoginSimple
    Friend MainForm As MFrm
    Friend RForm As RFrm
    Public Text2 As String
    Public Text3 As String
    ''' <summary>
    ''' Encoding fields are Nothing until assigned, so code reading text with them must set them
    ''' first.
    ''' </summary>
    Public Encoding1 As System.Text.Encoding
    Public Encoding2 As System.Text.Encoding
    Public ProgressForm As FrmProgress
    Public Number2 As Integer
    Public Flag1 As Boolean
    ''' <summary>
    ''' An XmlElement belongs to the XmlDocument that created it, so moving one into a different
    ''' document needs ImportNode first, or AppendChild throws ArgumentException.
    ''' </summary>
    Public XmlDoc1 As System.Xml.XmlDocument
    Public XmlRoot1 As System.Xml.XmlElement
    ''' <summary>
    ''' A Hashtable field is Nothing until a New Hashtable is assigned; Add with an existing key
    ''' throws ArgumentException while indexer assignment overwrites it, and reading a missing key
    ''' returns Nothing.
    ''' </summary>
    Public Table1 As Hashtable
    Public Text4 As String
    Public Flag2 As Boolean
    Public Text5 As String
    Public XmlDoc2 As System.Xml.XmlDocument
    Public XmlRoot2 As System.Xml.XmlElement
    Public Flag3 As Boolean
    Public XmlDoc3 As System.Xml.XmlDocument
    Public XmlRoot3 As System.Xml.XmlElement
    Public Flag4 As Boolean
    Public Text6 As String
    Public XmlDoc4 As System.Xml.XmlDocument
    Public XmlRoot4 As System.Xml.XmlElement
    Public Flag5 As Boolean

    Public Text7 As String
    Public XmlRoot5 As System.Xml.XmlElement
    Public Flag6 As Boolean

    Public Text8 As String
    Public Flag7 As Boolean
    Public Table2 As Hashtable

    Public Number3 As Integer
    Public Text9 As String
    Public Text10 As String
    Public Text11 As String
    Public Flag8 As Boolean
    Public Flag9 As Boolean
    Public Table3 As Hashtable

    Public Flag10 As Boolean
    Public Flag11 As Boolean
    Friend Text12 As String
    Public Text13 As String
    Public Text14 As String
    Public Text15 As String
    Public Text16 As String
    Public Text17 As String
    Public Text18 As String
    Public Text19 As String
    Public Text20 As String
    Public Text21 As String
    Public Text22 As String
    Public Text23 As String
    Public Number4 As Integer
    Public Number5 As Integer
    Public Text24 As String
    Public Text25 As String
    Public Number6 As Integer
    Public Table4 As Hashtable
    Public Text26 As String
    ''' <summary>
    ''' Date fields default to Date.MinValue (1/1/0001 00:00), which can be compared against to tell
    ''' whether a time was ever set.
    ''' </summary>
    Public Time1 As Date
    Public Text27 As String
    Public Flag12 As Boolean
    Public Number7 As Integer
    Public Flag13 As Boolean
    ''' <summary>
    ''' Once assigned, the FileStream holds an open file handle that keeps the file open under its
    ''' FileShare mode until Close or Dispose is called.
    ''' </summary>
    Public Stream1 As System.IO.FileStream
    Public Number8 As Integer
    Public Text28 As String
    Public Text29 As String
    Public Text30 As String
    Public Text31 As String
    Public Flag14 As Boolean
    Public Text32 As String
    Public Text33 As String
    Public Text34 As String
    Public Text35 As String

    Public Text36 As String
    Public Text37 As String
    Public i As String
    Public Text38 As String
    Public Text39 As String
    Public Text40 As String
    Public Text41 As String
    Public Text42 As String
    Public Text43 As String
    Public Flag15 As Boolean
    Public Text44 As String

    Public Text45 As String
    Public Text46 As String
    Public Text47 As String
    Public Table5 As Hashtable
    Public Text48 As String
    Friend Text49 As String
    Public Text50 As String

    Public Text51 As String

    Friend Flag16 As Boolean
    Friend Flag17 As Boolean
    Friend Flag18 As Boolean
    Friend Number9 As Integer
    Friend Time2 As Date

    Friend Text52 As String

    ''' <summary>
    ''' TextList is Nothing until assigned or ReDim'd, so reading its Length first throws
    ''' NullReferenceException.
    ''' </summary>
    Friend TextList() As String

    Public Number10 As Integer
    Public Flag19 As Boolean
    Public Number11 As Integer
    Public Number12 As Integer
    Public Flag20 As Boolean
    Public Flag21 As Boolean
    Public Text53 As String
    Public Text54 As String
    Public Text55 As String
    Public Text56 As String
    Public Table6 As Hashtable
    Public Number13 As Integer
    Public Number14 As Integer
    Public Number15 As Integer
    Public Text57 As String
    Public Flag22 As Boolean
    Public Flag23 As Boolean
    ''' <summary>
    ''' Char1 defaults to ChrW(0), not a space.
    ''' </summary>
    Public Char1 As Char
    Public Flag24 As Boolean
    Public Flag25 As Boolean
    Public Text58 As String
    Public GridStyle As DataGridStyle
    Public Time3 As Date
    Public Number16 As Integer
    Public Flag26 As Boolean
    Public Flag27 As Boolean
    Public Flag28 As Boolean
    Public Flag29 As Boolean
    Public Flag30 As Boolean

    Public Flag31 As Boolean
    Public Text59 As String
    Public Flag32 As Boolean

    Public Number17 As Integer
    Public Number18 As Integer
    Public Number19 As Integer
    Public XmlDoc5 As Xml.XmlDocument
    Public XmlRoot6 As Xml.XmlElement
    Public Time4 As Date
    Public Flag33 As Boolean
    Public j As Integer
    Public Flag34 As Boolean
    Public Flag35 As Boolean
    Public Flag36 As Boolean

    Friend Text60 As String

    Friend Text61 As String
    Public Flag37 As Boolean
    Friend Text62 As String

    ''' <summary>
    ''' Storing a Thread here neither starts nor stops it; a started foreground thread keeps the
    ''' process running until it ends, whatever this field holds.
    ''' </summary>
    Public Thread1 As System.Threading.Thread
    Public Thread2 As System.Threading.Thread
    Public Thread3 As System.Threading.Thread
    Friend Thread4 As System.Threading.Thread

    ''' <summary>
    ''' The non-generic Queue is not thread-safe, so when the threads above share a queue, Enqueue
    ''' and Dequeue need SyncLock or a Queue.Synchronized wrapper; Dequeue on an empty queue throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend Queue1 As Queue
    Friend Thread5 As System.Threading.Thread
    Friend TreeRefresher As RowTreeRefreshing

    Friend Number20 As Integer

    ''' <summary>
    ''' Until assigned, Priority1 holds ThreadPriority.Lowest, the enum member with value 0, not
    ''' Normal.
    ''' </summary>
    Public Priority1 As System.Threading.ThreadPriority
    ''' <summary>
    ''' A Regex instance is immutable, so one shared object can be used for matching from several
    ''' threads.
    ''' </summary>
    Public Pattern1 As System.Text.RegularExpressions.Regex
    Public Text63 As String


    Friend Flag38 As Boolean

    ''' <summary>
    ''' Long fields are 64-bit and start at 0, reaching 9,223,372,036,854,775,807 before overflow
    ''' checking throws.
    ''' </summary>
    Friend Long1 As Long
    Friend Number21 As Integer
    Friend Number22 As Integer
    Friend Number23 As Integer
    Friend Number24 As Integer
    Friend Number25 As Integer

    Friend Flag39 As Boolean

    Friend Number26 As Integer

    Friend Number27 As Integer
    Friend Long2 As Long
    Friend Long3 As Long
    Friend Number28 As Integer


    Friend Long4 As Long
    Friend Long5 As Long
    Friend Flag40 As Boolean

    Friend Number29 As Integer

    Friend Long6 As Long
    Friend Long7 As Long

    Friend Number30 As Integer
    Friend Number31 As Integer

    Friend Flag41 As Boolean

    Friend Queue2 As Queue
    Friend Queue3 As Queue

    Friend Number32 As Integer
    Friend Number33 As Integer
    Friend Text64 As String
    Friend Flag42 As Boolean
    Friend Text65 As String
    Friend Text66 As String

    Friend ServerSelector As RidSvrSelector
    Friend Text67 As String

    Friend Flag43 As Boolean


    Friend Flag44 As Boolean
    Friend Text68 As String
    Friend Number34 As Integer

    Friend Flag45 As Boolean
    Friend Text69 As String
    Friend Flag46 As Boolean

    Friend Text70 As String
    Friend Table7 As Hashtable
    Friend Flag47 As Boolean

    Friend Flag48 As Boolean
    Friend Table8 As Hashtable

    Friend Flag49 As Boolean
    Friend Text71 As String
    Friend Text72 As String
    Friend Flag50 As Boolean


    Public Text73 As String
    Public Text74 As String
    Public Text75 As String
    Public Text76 As String
    Public Text77 As String
    Public Text78 As String
    Public Text79 As String
    Public Text80 As String
    Friend Dataset1 As WJGS.GSDataset
    Friend Dataset2 As WJGS.GSDataset
    Friend Dataset3 As WJGS.GSDataset
    Friend Dataset4 As WJGS.GSDataset

    Friend Number35 As Integer
    Friend XmlDoc6 As Xml.XmlDocument
    Friend Text81 As String
    Friend Flag51 As Boolean

    Friend Table9 As Hashtable
    Friend Number36 As Integer
    Friend Number37 As Integer

    Public Table10 As Hashtable
    Public OwnerForm As Form
    Public Table11 As Hashtable
    Public Flag52 As Boolean
    Public Flag53 As Boolean

    ''' <summary>
    ''' The signature matches System.EventHandler, so AddHandler can attach it to any event of that
    ''' type; its empty body makes such a handler do nothing.
    ''' </summary>
    Friend Sub HandleEvent(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Takes no arguments and does nothing, so callers can invoke it at any time without effect.
    ''' </summary>
    Friend Sub DoIdle()
    End Sub

    ' Globals that ModEntry sets at start-up.
    Friend AppPath, LogBuffer, FieldSeparator, CommentChar, ListSeparator, UpdateDir, LocalVersion As String
    Friend XmlDir, DynaIpRegKey, UpdateCgi, SpecialChars, ChildSignal, SvrIpLogFile, LastFile As String
    Friend AppTitle, AppDeveloper, AppVersion, AppCopyright, AppWebsite, AppComment, AppTerm, AppSn As String
    Friend AppLanguage, NumFmtPrefix, RptNumFmtPrefix, TxtNumFmtPrefix, SingleFmt, DoubleFmt, DecimalFmt, DateTimeFmt As String
    Friend PageHeader, PageFooter, ClientNetId As String
    ''' <summary>
    ''' Every name on these two lines is an Integer starting at 0.
    ''' </summary>
    Friend SplashState, LockFlno, SessionCount, DynaIpCount, PageNo, UpdateCount As Integer
    Friend DefaultRowLimit, RetryCount, RetryNo, ReconnectCount, LoaderMode As Integer
    ''' <summary>
    ''' Every name on these two lines is a Boolean starting at False.
    ''' </summary>
    Friend AppClosing, SaveOnExit, HasLock, LogFileReady, UpdateChecked, UpdatePending, UpdateRunning As Boolean
    Friend ChildMode, AutoReconnect, ShowGridLines, ShowToolbar, LowcaseColNames, UseWxLoader As Boolean
    ''' <summary>
    ''' Each of these Hashtables is Nothing until created.
    ''' </summary>
    Friend HshDynaIp, HshCatalogs, HshDomains, HshSessions, HshReports, HshRowsets, HshPrnSettings, HshWxFiles As Hashtable
    ''' <summary>
    ''' These are typed Object, so code must cast them, or rely on late binding, to reach members of
    ''' the stored value.
    ''' </summary>
    Friend ActiveSession, ActiveReport As Object
    Friend LastUpdateCheck, StartTime As Date
    Friend AppEncoding As System.Text.Encoding
    Friend GsCtx As WJGS.GSContext
    Friend InvalidXmlChars As Regex

#End Region

End Module
