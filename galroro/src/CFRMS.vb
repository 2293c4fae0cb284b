' Holds the state of a form that edits a master, detail and sub-detail dataset, along with kept
' filter strings, edit, print and close flags, and help settings. Its handlers only forward work:
' PrintHandler goes through StartDLGPrint to PrintView, and SaveChangeHandler goes to SaveChange.
' AllLists_Hide only raises the AllListsHidden flag. Several event handlers have empty bodies. A
' shared constructor calls InterfaceMTC.Startup once, before the class is first used.
Partial Public Class CFrmS
    Inherits System.Windows.Forms.Form

#Region "vars"

    Private mMainFrm As MFrm

    Friend CanEdit As Boolean
    Friend BkFormTitle As String
    Friend MenuPath As String

    '表格的数据集，注意主、细、更下属细的顺序
    Friend DsMaster As WJGS.GSDataset
    Friend DsDetail As WJGS.GSDataset
    Friend DsSubDetail As WJGS.GSDataset

    Public OOOOlO10 As Hashtable
    Public OOO0l0lll0 As Hashtable

    Public IsReset1 As Boolean
    Dim mIndex1 As Integer
    Dim mIndex2 As Integer
    Private mFlag1 As Boolean
    Public IsTextTrueChanged1 As Boolean

    Public RelationStr As String
    '维持/还原 搜索条件
    Public Bkfilter1 As String
    Public BaseFilter1 As String
    Public RecentFilter1 As String

    Public ReservPos1 As Integer
    '外部设置其为True表示正在用其他办法设置当前行，以便变动事件不触发
    Public InSeeking1 As Boolean

    Public PushDownLine As Integer
    Dim mIndex3 As Integer

    Friend DirectQuit As Boolean
    Dim mCancelCountdown As Integer 'cancel coutdown
    Dim mText1 As String

    Friend FlgChgStatus As String

    Public NoStrict As Boolean

    Public Tbn1 As String  '选定的表名
    '/////////////维持/还原 搜索条件/////////////////////
    Dim mSeekPos As Integer
    Public OlOlOllO0 As String '记录filter1语句的变量，用来撤销漫游筛选
    Dim mFilterText1 As String
    Dim mFilterText2 As String
    Dim mFilterText3 As String

    Public BkSigChild1 As String

    Dim mFlag2 As Boolean
    Dim mIndex4 As Integer

    Public HshDlgSel As Hashtable
    Friend IsUpdating As Boolean

    Public DlgPipeIn As DlgPipeIn

    Public HshDvFilter1 As Hashtable

    Dim mDataSet As DataSet
    Friend AllListsHidden As Boolean

    Friend ColTextChanged1 As Boolean

    '打印（主要用于dg打印标题）
    Friend IsFirstPrint As Boolean

    Public ForbidClose As Boolean

    '帮助文件，HelpKeyWord为在桌面CFrmSh上类击帮助菜单时弹出的帮助菜单的候选条目，
    '如：录入、搜索、清除等的帮助
    Public HelpFile As String
    Friend HelpKeyWord As String

    Dim mText2 As String
    '外部修改，标记当前的定制端所编辑的子项
    Public O111l0OO0l0Oll As String

    Dim mIndex5 As Integer

    '鼠标移动后双击时或有mousewheel活动时才
    Dim mMouseActive As Boolean

    Dim mHitType As DataGrid.HitTestType
    Dim mFlag3 As Boolean

    '标记输入有错，需要再回退一格输入,
    '当listview显示时，调用输入
    '设为共有，因为有时在外部需改成false,如滚动或流水线扫描时 updatechanged1
    Public OOll1lOlO011O As Boolean
    '为了共享搜索及结果表有时共享filter，即回到结果表，条件不必再缩小
    Public Oll0ll1ll1lOl As Boolean
    Friend FormCfgNode As Xml.XmlElement
    Friend SnapFolderPath As String
    Friend HelpText As String
    Dim mText3 As String

#End Region

    ''' <summary>
    ''' Delegates to O1l1100l11O10, which only sets AllListsHidden to True; no control is hidden by
    ''' the code shown, so any hiding depends on code reading that flag.
    ''' </summary>
    Public Sub AllLists_Hide()

        O1l1100l11O10()

    End Sub


    ''' <summary>
    ''' Wraps SaveChange in an EventHandler signature so it can be attached to any such event;
    ''' sender and e are ignored.
    ''' </summary>
    Private Sub SaveChangeHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveChange()
    End Sub

    Private Sub O1l1100l11O10()
        AllListsHidden = True
    End Sub

    ''' <summary>
    ''' Commits the edits made in the form's data.
    ''' </summary>
    Private Sub SaveChange()
        ' Only DsMaster is committed here, and DsDetail and DsSubDetail are not touched; if
        ' DsMaster is Nothing this line throws NullReferenceException.
        DsMaster.AcceptChanges()
    End Sub

    Private Sub StartDLGPrint()
        ' Hands this form instance itself to PrintView.
        PrintView(Me)
    End Sub

    Private Sub EmptyProc()

    End Sub

    ''' <summary>
    ''' Overridable hook that derived forms can replace; the base version returns an empty String
    ''' boxed as Object.
    ''' </summary>
    Protected Overridable Function O0l011O0O1lOO() As Object

        Return ""

    End Function

    Private Sub EmptyHandler1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler3(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PrintHandler(ByVal sender As System.Object, ByVal e As System.EventArgs)

        StartDLGPrint()

    End Sub

    Private Sub EmptyHandler4(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub EmptyHandler5(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub EmptyCancelHandler(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub

    ''' <summary>
    ''' Overrides without calling MyBase.OnMaximumSizeChanged, so the MaximumSizeChanged event is
    ''' not raised to subscribers.
    ''' </summary>
    Protected Overrides Sub OnMaximumSizeChanged(ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Runs once, before the first instance is created or any shared member is used, so
    ''' InterfaceMTC.Startup has already run before any CFrmS code executes.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

End Class
