''' <summary>
''' A dialog form that keeps filtering and locating state for a target data view and sets its
''' buttons according to a mode code. InitDg shows or hides the confirm, help and reset buttons from
''' Subclass and OnlyDisplay. Menu handlers either pass key constants to KB.Send or call small
''' helpers that share RecentFilter1, BaseFilter1, SeekMark and IsSelected1. ResetSel copies the
''' base filter into RecentFilter1, and QuickSeek later applies it to TarDV, so a reset takes
''' visible effect only after the next seek. The shared constructor runs InterfaceMTC.Startup once,
''' before the type is first used.
''' </summary>
Public Class DialogCFrmS
    Inherits System.Windows.Forms.Form
    Dim MainFrm As MFrm
    Dim GsData As WJGS.GSDataset '监引
    Public CanEdit As Boolean '可变
    Public HshList1 As Hashtable '字段对于容器值目
    Public IsReset1 As Boolean '充值筛选

    Dim SeekMark As Integer '是否定位 定位标识，0：未定位：页条增定位，1：已定位：防御页条增定位；
    Dim StepMark As Integer

    Public IsSelected1 As Boolean '窗体筛选过还是选行
    Public IsTextTrueChanged1 As Boolean '字形值中sp事件
    Public RelationStr As String '关联左筛选
    Public Bkfilter1 As String '因子条件1
    Public BaseFilter1 As String '传递基层筛选
    Public RecentFilter1 As String
    Public ReservPos1 As Integer '中介手控定位
    Public InSeeking1 As Boolean '自跟踪定位
    Public PushDownLine As Integer '增窗行数
    Dim PushDownState As Integer '增窗动工
    Public SigColName As String '标目名称

    Dim MaskState As Integer '已隐显码 0:未处理；1：已控掩码；2：已解控掩码

    Public NoStrict As Boolean '不严查检

    Public Tbn1 As String '始容表名
    Dim InitTableName As String '许始容
    Dim InitColName As String '许始内目名

    Dim CarryTableName As String '带表名
    Dim TempStr1, TempStr2 As String
    Public BkFormTitle As String '标题

    Friend BkSigChild1 As String
    Dim IsLocating As Boolean '定位中
    '被关联窗体互动 参数
    Public TarDTN As String '对向对象表名
    ''' <summary>
    ''' QuickSeek writes this view's RowFilter, so a caller must assign it before a seek runs; while
    ''' it is Nothing, the seek throws a NullReferenceException.
    ''' </summary>
    Public TarDV As DataView '对应双容
    Public TarCLN As String '对向列名
    Public TarRow As DataRow '对向行
    Public TarRelStr As String '对向筛选
    Public HshTarCol As Hashtable '对向容

    Public Intro As String '文字描述
    Public PCL As Integer '件数
    Public Addfilter As String '增筛选
    Public ForbidAddfilter As Boolean '加限帽
    Public AllInstead As Boolean '可多选
    Public HshDvFilter1 As Hashtable '带筛选的视
    Public OnlyAddNew As Boolean '仅增新
    ''' <summary>
    ''' InitDg compares this against the five mode constants below; any value outside 1 to 5 falls
    ''' to Case Else and leaves every button as designed.
    ''' </summary>
    Public Subclass As Integer '子模式
    ''' <summary>
    ''' These mode codes run from 1 to 5 and are matched only in InitDg.
    ''' </summary>
    Private Const 即采集模式 As Integer = 1
    Private Const 分析模式 As Integer = 2
    Private Const 定位模式 As Integer = 3
    Private Const 条件模式 As Integer = 4
    Private Const 中介反馈模式 As Integer = 5
    Public Condition As String '关联变化的条件值
    Public Context As String '关联变化的字形值
    Public ByKeyCol As String '按照此字段
    Public OnlyDisplay As Boolean '三层中间辅助而设的参数

    Friend SnapFolderPath As String '快照

    Public Sub CtxSs_ListValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub MFrm_ThisDraged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AfterDrag()
    End Sub

    Public Sub DialogCFrmS_ContextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub WebBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.NavigateEventArgs)
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs)
    End Sub

    Private Sub WebBrowser1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub InitDg()
        ' This local is never assigned here, so it keeps the Integer default of 0, and each nested
        ' Select takes its Case 0 branch, which hides and disables the help button.
        Dim olevel As Integer

        Select Case Subclass
            Case 即采集模式
                BtnHelp.Visible = False
                BtnReset.Enabled = True ' B1是顾及默认值时
            ' For example, Subclass = 2 hides and disables confirm, then olevel 0 hides help, and
            ' reset is left as designed.
            Case 分析模式
                BtnConfirm.Enabled = False
                BtnConfirm.Visible = False
                Select Case olevel
                    Case 0
                        BtnHelp.Enabled = False
                        BtnHelp.Visible = False
                    Case 1

                End Select
            Case 定位模式
                BtnHelp.Enabled = False
                BtnHelp.Visible = False
            Case 条件模式
                BtnReset.Enabled = True
                Select Case olevel
                    Case 0
                        BtnHelp.Enabled = False
                        BtnHelp.Visible = False
                    Case 1

                End Select
            Case 中介反馈模式
                BtnReset.Enabled = True
                Select Case olevel
                    Case 0
                        BtnHelp.Enabled = False
                        BtnHelp.Visible = False
                    Case 1

                End Select
            Case Else

        End Select
        ' This check comes after the mode switch, so it hides confirm in every mode, including
        ' analysis mode, where it is already hidden.
        If OnlyDisplay = True Then
            Me.BtnConfirm.Visible = False
        End If



    End Sub
    Private Sub AfterDrag()
        On Error Resume Next

    End Sub

    Private Sub InitGrid()


    End Sub

    Private Sub DtGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub RadioButtonName_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub LoadChkListBox(ByVal Olst As CheckedListBox)
        On Error Resume Next

    End Sub


    ''' <summary>
    ''' There is no Handles clause, so this runs only if it is attached with AddHandler; it then
    ''' delegates all closing work to By_MFrm.
    ''' </summary>
    Private Sub DialogCFrmS_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        By_MFrm()
    End Sub

    Private Sub By_MFrm()


    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)


    End Sub


    Private Sub Webbrowser1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub
    Private Sub Webbrowser1_MOUSEDOWN(ByVal sender As Object, ByVal e As System.Windows.Forms.HelpEventArgs)


    End Sub

    Private Sub Control_Enter(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub DOReachEndRoll(ByVal objDv As DataView, ByVal OstColName As String)

    End Sub


    Public Sub DG_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Public Sub DO_DisposeCtl(ByVal Oppo1 As Panel)

    End Sub


    ''' <summary>
    ''' Each status menu item passes a different key constant to KB.Send instead of acting on the
    ''' grid directly.
    ''' </summary>
    Private Sub MenuItemStatus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KB.Send(VK_F6)
    End Sub

    Private Sub MenuItemCancelOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuItemStatusNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KB.Send(VK_F11)
    End Sub

    Private Sub MenuItemStatusModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KB.Send(VK_F12)
    End Sub

    Private Sub MenuItemStatusDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KB.Send(VK_F2)
    End Sub

    ''' <summary>
    ''' This applies whatever RecentFilter1 holds at click time, including the base filter restored
    ''' by a prior reset.
    ''' </summary>
    Private Sub Seek_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        QuickSeek()
    End Sub

    Private Sub HelpKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KB.Send(112)
    End Sub

    ''' <summary>
    ''' Applies the recent filter to the target view and marks it as located.
    ''' </summary>
    Private Sub QuickSeek()
        ' RecentFilter1 is applied as given, so it must be valid DataView filter syntax, or
        ' setting RowFilter raises an exception.
        TarDV.RowFilter = RecentFilter1
        ' This is set only after the filter assignment succeeds, so a failed seek leaves SeekMark
        ' unchanged.
        SeekMark = 1
    End Sub

    Private Sub SelectAll()
        ' This is a public flag read outside this class; the select-all item sets it, the
        ' cancel-all item clears it, and no other shown code changes it.
        IsSelected1 = True
    End Sub

    Private Sub UndoSelect()
        IsSelected1 = False
    End Sub

    Private Sub ResetSel()
        ' This only stores the base filter, and TarDV keeps its current RowFilter until QuickSeek
        ' next runs; for example, after a reset, a seek applies BaseFilter1 and sets SeekMark to
        ' 1.
        RecentFilter1 = BaseFilter1
    End Sub

    Private Sub MenuItemStatusManage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuItemCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub MenuItemSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SelectAll()
    End Sub

    Private Sub MenuItemCancelAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UndoSelect()
    End Sub

    ''' <summary>
    ''' The reset item changes no view by itself; the user must seek again to see the base rows.
    ''' </summary>
    Private Sub MenuItemSeekReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ResetSel()
    End Sub

    ''' <summary>
    ''' As a shared constructor, the runtime calls this once, before the first instance is created
    ''' or any shared member is used, so InterfaceMTC.Startup has run before any dialog is
    ''' initialized.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

End Class
