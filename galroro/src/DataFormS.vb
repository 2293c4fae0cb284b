' A data-editing user control: it holds the form's state in fields and routes menu and button
' clicks through small wrappers to the real work. The hide-list handlers go through AllLists_Hide
' to HideLists, which sets a flag. Save and delete act on MainDs, with delete targeting the table
' named by Tbn1, so both need MainDs set before they run. Printing hands the whole control to
' PrintView.
Option Explicit On

Partial Public Class DataFormS
    Inherits System.Windows.Forms.UserControl

    Public Event UpdateTask As UpdateTaskEventHandler

    '窗体名称
    Friend Owner As Form
    Friend CanEdit As Boolean
    Friend BkFormTitle As String
    Friend MenuPath As String
    Private MainDs As WJGS.GSDataset
    Private AuxDs As WJGS.GSDataset
    Public HshList1 As Hashtable
    Public HshLstAdd1 As Hashtable
    Public IsReset1 As Boolean
    ' 添加下压相关字段
    Private PushDownRow1, PushDownRow2 As Integer
    Private PushDownFlag As Boolean
    Public IsTextTrueChanged1 As Boolean
    Public RelationStr As String
    Public Bkfilter1 As String
    Public BaseFilter1 As String
    Public RecentFilter1 As String
    Public ReservPos1 As Integer
    Public InSeeking1 As Boolean
    Public PushDownLine As Integer
    Private PushDownRow3 As Integer
    '可以直接跳出
    Friend DirectQuit As Boolean '为解决脱节错误或其他什么错误造成死循环，准备必要时取消for循环的标志 2007-03-15
    '全局修改
    Private GlobalModify As Integer
    '修改后处理
    Private AfterModify As String
    '修改状态
    Friend FlgChgStatus As String '0=初始
    Public NoStrict As Boolean
    Public Tbn1 As String
    Private SelIndex As Integer
    Public ReportUrl As String
    Private TempStr1 As String
    Private TempStr2 As String
    Private TempStr3 As String
    Public BkSigChild1 As String
    '对话框查询条件
    Private DlgQuery As Boolean
    Private DlgQueryCount As Integer
    Public HshDlgSel As Hashtable
    '显示位刷新
    Friend IsUpdating As Boolean
    ' 管道传入时，将这个窗体的父管道服务窗体存入
    Public DlgPipeIn As DlgPipeIn
    Public HshDvFilter1 As Hashtable
    Private TempDataSet As DataSet
    Friend AllListsHidden As Boolean
    Friend ColTextChanged1 As Boolean
    Friend IsFirstPrint As Boolean
    Public ForbidClose As Boolean
    Public HelpFile As String
    Friend HelpKeyWord As String
    '内部筛选
    Private InnerFilter As String
    '上传后动作
    Public OnUploadAction As String
    Private TempInt As Integer
    ' 标志是否刚开始编辑字段型
    Private StartEditField As Boolean
    ' HitTestType - an enumeration from the Systen.Window.Forms.DataGrid control
    ' HitTestType represents values that specify parts of the System.Windows.Forms.DataGrid control.
    Private LastHitType As System.Windows.Forms.DataGrid.HitTestType
    Private MouseFlag As Boolean
    Public SortingFixed1 As Boolean
    '整理表格时允许排序
    Public AllowSorting1 As Boolean
    ' 表单配置信息
    Friend FormCfgNode As System.Xml.XmlElement
    Friend SnapFolderPath As String '快照所在文件夹绝对路径
    Private TempString As String
    Friend IsWebServer As Boolean
    Friend HelpText As String

    ''' <summary>
    ''' Runs once, before the first instance is built or a shared member is used, so
    ''' InterfaceMTC.Startup has completed before any DataFormS code runs.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    Public Sub AllLists_Hide()
        HideLists()
    End Sub

    Private Sub SaveChange_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        SaveChange()
    End Sub

    Private Sub AllListsHide_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AllLists_Hide()
    End Sub

    ''' <summary>
    ''' Does the same as AllListsHide_Click, so two controls can share one action.
    ''' </summary>
    Private Sub AllListsHide2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        AllLists_Hide()
    End Sub

    Private Sub HideLists()
        ' Only records the state in AllListsHidden; no control is changed here.
        AllListsHidden = True
    End Sub

    ''' <summary>
    ''' Commits the edits made in the form's data.
    ''' </summary>
    Private Sub SaveChange()
        ' AcceptChanges works only in memory: each added or modified row becomes Unchanged and
        ' deleted rows are removed, so later checks for pending changes find none.
        MainDs.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Deletes the current row of the base table.
    ''' </summary>
    Private Sub DelLine()
        ' The binding context returns the CurrencyManager shared by every control bound to table
        ' Tbn1 of MainDs, so its Position is the row the grid shows as current.
        Dim cm As CurrencyManager = BindingContext(MainDs, Tbn1)
        ' An empty list gives Position -1 and nothing is removed; with three rows and Position 1,
        ' the second row is deleted and the position moves to a neighbouring row.
        If cm.Position >= 0 Then cm.RemoveAt(cm.Position)
    End Sub

    Private Sub PrintReport2()
        ' Passes the control itself, so PrintView can read its fields and bound data.
        PrintView(Me)
    End Sub

    Private Sub SetItem(ByVal key As String, ByVal value As String, Optional ByVal flag As Boolean = False)
    End Sub

    Friend Sub MenuItemIOPrint2_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        PrintReport2()
    End Sub

    Private Sub DelLine_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        DelLine()
    End Sub

End Class

''' <summary>
''' The handler of DataFormS.UpdateTask, with the signature of DataFormM's UpdateTask.
''' </summary>
Public Delegate Sub UpdateTaskEventHandler(ByVal frmnames As String)
