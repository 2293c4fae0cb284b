Imports System
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Module ModCommon
    Dim tmStart As Int64
    ''' <summary>
    ''' These Regex fields are shared by every caller of the module.
    ''' </summary>
    Dim regex1 As Regex
    Dim regex2 As Regex
    Dim regex3 As Regex
    Dim regex4 As Regex
    Dim regex5 As Regex
    ''' <summary>
    ''' Stays open for the program's life: the single-instance lock is held on it.
    ''' </summary>
    Dim lockStream As IO.FileStream

    ''' <summary>
    ''' Takes this machine's single-instance lock. Returns 1 when held, 0 when another running
    ''' instance holds it.
    ''' </summary>
    Friend Function OpenLock() As Integer
        lockStream = New IO.FileStream(IO.Path.Combine(IO.Path.GetTempPath(), "galroro.lock"), IO.FileMode.OpenOrCreate, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite)
        Try
            lockStream.Lock(0, 1)
            Return 1
        Catch ex As IO.IOException
            lockStream.Close()
            Return 0
        End Try
    End Function

    Private Function LogFile() As String
        Return AppPath & "\galroro.log"
    End Function

    ''' <summary>
    ''' True when the log file can be written.
    ''' </summary>
    Friend Function CheckLogFile() As Boolean
        Try
            IO.File.AppendAllText(LogFile(), "")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Appends one timestamped line to the log file; while the file is not ready the lines wait in
    ''' LogBuffer and go out with the next line written.
    ''' </summary>
    Friend Sub WriteLogFile(ByVal text As String)
        LogBuffer &= Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & text & vbCrLf
        If LogFileReady Then
            IO.File.AppendAllText(LogFile(), LogBuffer)
            LogBuffer = ""
        End If
    End Sub

    Friend Function GetLocalVersion() As String
        Return System.Reflection.Assembly.GetExecutingAssembly().GetName().Version.ToString()
    End Function

    ''' <summary>
    ''' Gives the context its number and date format tables for the grid, reports and text.
    ''' </summary>
    Friend Sub InitContext(ByVal ctx As WJGS.GSContext)
        ctx.HshFmt = New Hashtable
        ctx.HshFmtInRpt = New Hashtable
        ctx.HshFmtInTxt = New Hashtable
    End Sub

    ''' <summary>
    ''' The text kept in the program's resources under key; an unknown key returns itself.
    ''' </summary>
    Friend Function _T(ByVal key As String) As String
        Dim text As String = My.Resources.ResourceManager.GetString(key, My.Resources.Culture)
        If text Is Nothing Then Return key
        Return text
    End Function

    Friend Sub Warn(ByVal text As String)
        MessageBox.Show(text, AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    Friend Function NewXmlDoc(ByVal rootName As String) As Xml.XmlDocument
        Dim doc As New Xml.XmlDocument
        doc.AppendChild(doc.CreateElement(rootName))
        Return doc
    End Function

    ''' <summary>
    ''' Applies the title, the toolbar setting and the config's domain and catalog to MainForm.
    ''' </summary>
    Friend Sub InitMainForm()
        MainForm.Text = AppTitle
        MainForm.ToolBar1.Visible = ShowToolbar
        MainForm.StatusBarPanelDB.Text = GDBSTPRequest.Domain & " / " & GDBSTPRequest.Catalog
    End Sub

    ''' <summary>
    ''' The first idle of the main window's loop ends the splash.
    ''' </summary>
    Friend Sub AppIdle(ByVal sender As Object, ByVal e As EventArgs)
        RemoveHandler Application.Idle, AddressOf AppIdle
        SplashState = 0
        ClsSplash.Closed.WaitOne()
    End Sub

    Friend Sub UnhandledExceptHandler(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        WriteLogFile(e.ExceptionObject.ToString())
    End Sub

    Friend Sub UnhandledThreadExceptHandler(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        WriteLogFile(e.Exception.ToString())
        Warn(e.Exception.Message)
    End Sub

    ''' <summary>
    ''' Shows the print dialog and prints a picture of the form or panel on one page.
    ''' </summary>
    Friend Sub PrintView(ByVal ctl As Control)
        Dim doc As New Drawing.Printing.PrintDocument
        Dim dlg As New PrintDialog
        dlg.Document = doc
        If dlg.ShowDialog() <> DialogResult.OK Then Exit Sub
        AddHandler doc.PrintPage, Sub(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
                                      Using bmp As New Bitmap(ctl.Width, ctl.Height)
                                          ctl.DrawToBitmap(bmp, New Rectangle(0, 0, ctl.Width, ctl.Height))
                                          e.Graphics.DrawImage(bmp, e.MarginBounds.Location)
                                      End Using
                                  End Sub
        doc.Print()
    End Sub


    End Module
