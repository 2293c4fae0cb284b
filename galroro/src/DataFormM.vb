' A Windows Forms user control whose buttons route to small routines acting on a main dataset:
' save commits pending row changes, delete removes the selected row of the base table, print hands
' the control to PrintView, and hide sets a flag for the lists. Most fields hold per-list state
' for two parallel lists, suffixed 1 and 2, covering filters, positions, sorting and change flags.
' Save and delete both depend on MainDs, and delete also depends on Tbn1 naming a table inside it,
' so both must be assigned before these routines run.
Imports System.Data
Imports WJGS.GlobalVars
Imports WJGS.GSServices
Imports WJGS.GSConst
Imports WJGS.GSServUse
Imports System.Web.UI.WebControls
Imports System.Data.OleDb
Imports System.Xml
Imports System.Web.HttpUtility
Imports WJGS.GSDataset
Imports System.Windows.Forms.UserControl

Public Class DataFormM

    Inherits System.Windows.Forms.UserControl

    Friend Owner As System.Windows.Forms.Form
    Friend CanEdit As Boolean
    Friend MenuPath As String

    ''' <summary>
    ''' The dataset that SaveChange commits and DelLine deletes from; DelLine pairs it with Tbn1 to
    ''' find the current row.
    ''' </summary>
    Private MainDs As WJGS.GSDataset   '主控方
    Private Ds1 As WJGS.GSDataset
    Private Ds2 As WJGS.GSDataset
    Public HshList1 As Hashtable
    Public HshLstAdd1 As Hashtable
    Private Pos1 As Integer
    Private PrevPos1 As Integer
    Private IsListChanged1 As Boolean
    Public IsTextTrueChanged1 As Boolean
    Public HshList2 As Hashtable
    Public HshLstAdd2 As Hashtable
    Private Pos2 As Integer
    Private PrevPos2 As Integer
    Private IsListChanged2 As Boolean
    Public IsTextTrueChanged2 As Boolean

    Private AddColBaseCount As Integer             '生成加列底板用 05＃0305DR
    Public RelationStr As String    '父表主键导出关系式
    Public Bkfilter1 As String      '过滤器背景备份
    Public Bkfilter2 As String      '过滤器背景备份
    Public BaseFilter1 As String    '不可修改的基本过滤器, 上级表定位方式
    Public BaseFilter2 As String    '不可修改的基本过滤器, 上级表定位方式
    Public RecentFilter1 As String      '准备在查询时应用的过滤器
    Public RecentFilter2 As String      '准备在查询时应用的过滤器
    Public ReservPos1 As Integer           '记忆当前基表查找位置
    Public ReservPos2 As Integer           '记忆当前基表查找位置

    Public InSeeking1 As Boolean     '处于查询状态
    Public InSeeking2 As Boolean     '处于查询状态
    Private CellPosOffset As Integer       'Cell位置修正
    Public PushDownLine As Integer
    Private ClickRow As Integer
    Private ClickCol As Integer
    Friend DirectQuit As Boolean
    Private HshListAddIndex As Integer              'HshListAdd索引

    Private LastColName As String

    Private CurColumn1 As DataColumn
    Private CurColumn2 As DataColumn
    Public BkFormTitle As String         '表单原始头
    Public BkSigChild1 As String         '默认不接收子信息1
    Public BkSigChild2 As String         '默认不接收子信息2
    Friend FlgChgStatus As String        '辅助状态转化

    Public NoStrict As Boolean              '特殊情况下需要取消过滤项必须为有效值的限制

    ''' <summary>
    ''' DelLine uses this name as the data member for its CurrencyManager, so changing it redirects
    ''' deletion to another table of MainDs.
    ''' </summary>
    Friend Tbn1 As String              '基表表名, 可以变换用于横向流程的不同名的表
    Friend Tbn2 As String              '从表表名, 可以变换用于横向流程的不同名的表

    Public HshDlgSel As Hashtable          '记录对话框选择历史

    Public HshListDv1 As Hashtable
    Public HshListDv2 As Hashtable

    Public Event UpdateTask(ByVal frmnames As String)
    Private TaskIndex As Integer
    Private TaskName As String
    Private TaskParam As String
    Private TaskFormNames As String
    Private InLoading As Boolean
    Private InClosing As Boolean
    Private InRefreshing As Boolean
    Private PrintPage As Integer
    Private PrintCount As Integer
    Private PrintPending As Boolean
    Friend IsFirstPrint As Boolean
    Friend IsUpdating As Boolean
    Public ReportUrl As String
    Public DlgPipeIn As DlgPipeIn        '用于记录管道执行时的对话框名
    Public HshDvFilter1 As Hashtable        'DataView, 用于特殊显示过滤
    Public HshDvFilter2 As Hashtable
    Private VirtualDs As DataSet        'Virtual Dataset
    Friend AllListsHidden As Boolean        '列表缺省转载是否隐藏
    Friend ColTextChanged1 As Boolean       '有列文本改变时为True
    Friend ColTextChanged2 As Boolean

    Public ForbidClose As Boolean

    Public HelpFile As String
    Friend HelpKeyWord As String

    Private UploadFile As String
    Public OnUploadAction As String   '上传后执行的过程
    Public Horizontal As Boolean

    Private MouseDownRow As Integer
    Private MouseDown1 As Boolean
    Private HitType1 As System.Windows.Forms.DataGrid.HitTestType
    Private HitType2 As System.Windows.Forms.DataGrid.HitTestType
    Private InSorting1 As Boolean
    Private InSorting2 As Boolean
    Public SortingFixed1 As Boolean
    Public SortingFixed2 As Boolean
    Public AllowSorting1 As Boolean
    Public AllowSorting2 As Boolean

    Friend FormCfgNode As XmlElement
    Friend SnapFolderPath As String
    Private TempSnapName As String                      '临时存放快照名
    Public HshDefVal As Hashtable           '缺省值的处理 05/6/24
    Friend IsWebServer As Boolean           '为综合评价服务器使用
    Friend HelpText As String               '为综合评价服务器使用的帮助

    ''' <summary>
    ''' The shared constructor runs InterfaceMTC.Startup once per application domain, before the
    ''' first instance is created or any shared member is used, so every DataFormM starts after that
    ''' call has finished.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    ''' <summary>
    ''' 保存更改
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As EventArgs)
        SaveChange()
    End Sub

    ''' <summary>
    ''' 删除行（行保护按钮调用本过程）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub BtnDelLine_Click(ByVal sender As Object, ByVal e As EventArgs)
        DelLine()
    End Sub

    ''' <summary>
    ''' Commits the edits made in the form's data.
    ''' </summary>
    Private Sub SaveChange()
        ' AcceptChanges marks added and modified rows as unchanged and drops rows marked deleted,
        ' so afterwards RowState no longer shows which edits were pending; nothing here writes to
        ' a database.
        MainDs.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Deletes the current row of the base table.
    ''' </summary>
    Private Sub DelLine()
        ' BindingContext returns the CurrencyManager that controls bound to the same source and
        ' member share, so Position is the row the user has selected there.
        Dim cm As CurrencyManager = BindingContext(MainDs, Tbn1)
        ' Position is -1 when the list is empty, and the guard then skips the removal; with three
        ' rows and Position 1, the second row is removed, and an existing row stays in the table
        ' as deleted until SaveChange accepts changes.
        If cm.Position >= 0 Then cm.RemoveAt(cm.Position)
    End Sub

    Private Sub StartDLGPrint()
        ' The whole control is passed, so PrintView works from the control itself rather than from
        ' a chosen table.
        PrintView(Me)
    End Sub

    Public Sub AllLists_Hide()
        ' Only the flag changes here; any hiding of lists depends on code that reads
        ' AllListsHidden.
        AllListsHidden = True
    End Sub

    Friend Sub ResetFlagUpdating()
        IsUpdating = False
    End Sub

    Private Sub DebugTrace(ByVal text1 As String, ByVal text2 As String, Optional ByVal showIt As Boolean = False)
        '此空过程是为了在频繁调用的地方不至于受到版本兼容的影响。
    End Sub

    ''' <summary>
    ''' Without an As clause the return type is Object; this base version returns an empty string,
    ''' and derived controls can override it.
    ''' </summary>
    Overridable Protected Function GetDealMethod()
        Return ""
    End Function

    ''' <summary>
    ''' The print button goes through StartDLGPrint, so every print request from this control
    ''' reaches PrintView by the same path.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As EventArgs)
        StartDLGPrint()
    End Sub

    Private Sub OnPageLoad(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub BtnHideLists_Click(ByVal sender As Object, ByVal e As EventArgs)
        AllLists_Hide()
    End Sub


End Class
