Partial Class CFrmM
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents ContMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents MenuItemDelLine As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatus As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeek As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekNow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekReset As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelOne As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIO As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputText As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusNew As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusModify As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusManage As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusNewChild As System.Windows.Forms.MenuItem
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSelect As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOStat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOPrint2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditCut As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditCopy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditPaste As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekHidCol As System.Windows.Forms.MenuItem
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents MenuItemEditDel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSwitch As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSort As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekDetail As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditBatch As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOStat2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekStat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekTableStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOInput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOInputPipe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputPipe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekPipeServe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOImportFile As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCopyRows As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCopyRowsAppend As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditSChr As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CFrmM))
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.ContMenu = New System.Windows.Forms.ContextMenu()
        Me.LblIntro = New System.Windows.Forms.Label()
        Me.MenuItemDelLine = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatus = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeek = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekNow = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekReset = New System.Windows.Forms.MenuItem()
        Me.MenuItemCancelOne = New System.Windows.Forms.MenuItem()
        Me.MenuItemCancelAll = New System.Windows.Forms.MenuItem()
        Me.MenuItemIO = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutput = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutputText = New System.Windows.Forms.MenuItem()
        Me.MenuItem6 = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusNew = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusModify = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusManage = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusNewChild = New System.Windows.Forms.MenuItem()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSelect = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOStat = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOPrint2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemEdit = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditCut = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditCopy = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditPaste = New System.Windows.Forms.MenuItem()
        Me.MenuItem4 = New System.Windows.Forms.MenuItem()
        Me.MenuItem5 = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekRefresh = New System.Windows.Forms.MenuItem()
        Me.MenuItem7 = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekHidCol = New System.Windows.Forms.MenuItem()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.MenuItemEditDel = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSwitch = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSort = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekDetail = New System.Windows.Forms.MenuItem()
        Me.MenuItem8 = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditBatch = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekUpdate = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOStat2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekStat = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekTableStyle = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOInput = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOInputPipe = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutputPipe = New System.Windows.Forms.MenuItem()
        Me.MenuItem9 = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekPipeServe = New System.Windows.Forms.MenuItem()
        Me.MenuItem10 = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOImportFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemCopyRows = New System.Windows.Forms.MenuItem()
        Me.MenuItemCopyRowsAppend = New System.Windows.Forms.MenuItem()
        Me.MenuItem11 = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditSChr = New System.Windows.Forms.MenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "doc/WenjianHunhe.htm"
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(-8, -8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1035, 381)
        Me.Panel1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1016, 368)
        Me.Panel2.TabIndex = 0
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 8
        Me.MenuItem1.Text = "-"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(-8, -8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1022, 368)
        Me.Panel3.TabIndex = 6
        Me.Panel3.Visible = False
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Index = 0
        Me.MenuItemSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.MenuItemSave.Text = "保存"
        '
        'MainMenu
        '
        '
        'ContMenu
        '
        '
        'LblIntro
        '
        Me.LblIntro.BackColor = System.Drawing.Color.Khaki
        Me.LblIntro.Location = New System.Drawing.Point(0, 0)
        Me.LblIntro.Name = "LblIntro"
        Me.LblIntro.Size = New System.Drawing.Size(280, 15)
        Me.LblIntro.TabIndex = 0
        Me.LblIntro.Text = "说明文字"
        '
        'MenuItemDelLine
        '
        Me.MenuItemDelLine.Index = 3
        Me.MenuItemDelLine.Text = "删除行"
        '
        'MenuItemStatus
        '
        Me.MenuItemStatus.Index = 9
        Me.MenuItemStatus.MergeOrder = 2
        Me.MenuItemStatus.Text = "状态"
        Me.MenuItemStatus.Visible = False
        '
        'MenuItemStatusDelete
        '
        Me.MenuItemStatusDelete.Index = 1
        Me.MenuItemStatusDelete.Text = "删除"
        '
        'MenuItemSeek
        '
        Me.MenuItemSeek.Index = 10
        Me.MenuItemSeek.MergeOrder = 3
        Me.MenuItemSeek.Text = "搜索"
        '
        'MenuItemSeekNow
        '
        Me.MenuItemSeekNow.Index = 0
        Me.MenuItemSeekNow.Shortcut = System.Windows.Forms.Shortcut.CtrlG
        Me.MenuItemSeekNow.Text = "查询/全部"
        '
        'MenuItemSeekReset
        '
        Me.MenuItemSeekReset.Index = 2
        Me.MenuItemSeekReset.Text = "重置查询"
        Me.MenuItemSeekReset.Visible = False
        '
        'MenuItemCancelOne
        '
        Me.MenuItemCancelOne.Index = 6
        Me.MenuItemCancelOne.Text = "撤消一步"
        '
        'MenuItemCancelAll
        '
        Me.MenuItemCancelAll.Index = 7
        Me.MenuItemCancelAll.Text = "全部撤消"
        '
        'MenuItemIO
        '
        Me.MenuItemIO.Index = 12
        Me.MenuItemIO.MergeOrder = 4
        Me.MenuItemIO.Text = "输入输出"
        '
        'MenuItemIOOutput
        '
        Me.MenuItemIOOutput.Index = 2
        Me.MenuItemIOOutput.Text = "导出"
        '
        'MenuItemIOOutputText
        '
        Me.MenuItemIOOutputText.Index = 14
        Me.MenuItemIOOutputText.Text = "导到文本"
        '
        'MenuItem6
        '
        Me.MenuItem6.Index = 7
        Me.MenuItem6.Text = "-"
        '
        'MenuItemIOPrint
        '
        Me.MenuItemIOPrint.Index = 8
        Me.MenuItemIOPrint.Text = "打印"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 13
        Me.MenuItem2.Text = "-"
        '
        'MenuItemStatusNew
        '
        Me.MenuItemStatusNew.Index = 3
        Me.MenuItemStatusNew.Text = "新增"
        '
        'MenuItemStatusModify
        '
        Me.MenuItemStatusModify.Index = 0
        Me.MenuItemStatusModify.Text = "修改"
        '
        'MenuItemStatusManage
        '
        Me.MenuItemStatusManage.Index = 2
        Me.MenuItemStatusManage.Text = "管理用户可见性"
        Me.MenuItemStatusManage.Visible = False
        '
        'MenuItemStatusNewChild
        '
        Me.MenuItemStatusNewChild.Index = 4
        Me.MenuItemStatusNewChild.Text = "新增下级"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Yellow
        Me.Button1.Location = New System.Drawing.Point(336, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(113, 41)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "确定"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(568, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(113, 41)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "放弃"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 11
        Me.MenuItem3.Text = "-"
        '
        'MenuItemSeekSelect
        '
        Me.MenuItemSeekSelect.Index = 6
        Me.MenuItemSeekSelect.Text = "查询条件"
        '
        'MenuItemIOStat
        '
        Me.MenuItemIOStat.Index = 15
        Me.MenuItemIOStat.Text = "统计"
        '
        'MenuItemIOPrint2
        '
        Me.MenuItemIOPrint2.Index = 13
        Me.MenuItemIOPrint2.Text = "用DMP模板打印"
        '
        'MenuItemEdit
        '
        Me.MenuItemEdit.Index = 0
        Me.MenuItemEdit.MergeOrder = 1
        Me.MenuItemEdit.Text = "编辑"
        '
        'MenuItemEditCut
        '
        Me.MenuItemEditCut.Index = 1
        Me.MenuItemEditCut.Text = "剪切"
        Me.MenuItemEditCut.Visible = False
        '
        'MenuItemEditCopy
        '
        Me.MenuItemEditCopy.Index = 0
        Me.MenuItemEditCopy.Text = "复制(&C)"
        '
        'MenuItemEditPaste
        '
        Me.MenuItemEditPaste.Index = 3
        Me.MenuItemEditPaste.Text = "粘贴(&P)"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = 11
        Me.MenuItem5.Text = "-"
        '
        'MenuItemSeekRefresh
        '
        Me.MenuItemSeekRefresh.Index = 8
        Me.MenuItemSeekRefresh.Shortcut = System.Windows.Forms.Shortcut.F5
        Me.MenuItemSeekRefresh.Text = "刷新"
        '
        'MenuItem7
        '
        Me.MenuItem7.Index = 10
        Me.MenuItem7.Text = "-"
        '
        'MenuItemSeekHidCol
        '
        Me.MenuItemSeekHidCol.Index = 9
        Me.MenuItemSeekHidCol.Text = "显示隐藏的列"
        '
        'Splitter1
        '
        Me.Splitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Splitter1.Enabled = False
        Me.Splitter1.Location = New System.Drawing.Point(0, 0)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(3, 385)
        Me.Splitter1.TabIndex = 4
        Me.Splitter1.TabStop = False
        '
        'MenuItemEditDel
        '
        Me.MenuItemEditDel.Index = 4
        Me.MenuItemEditDel.Visible = False
        '
        'MenuItemSeekSwitch
        '
        Me.MenuItemSeekSwitch.Index = 5
        Me.MenuItemSeekSwitch.Text = "切换查询"
        '
        'MenuItemSeekSort
        '
        Me.MenuItemSeekSort.Index = 4
        Me.MenuItemSeekSort.Text = "排序"
        '
        'MenuItemSeekDetail
        '
        Me.MenuItemSeekDetail.Index = 3
        Me.MenuItemSeekDetail.Text = "明细表"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 6
        Me.MenuItem8.Text = "-"
        '
        'MenuItemEditBatch
        '
        Me.MenuItemEditBatch.Index = 5
        Me.MenuItemEditBatch.Text = "批量更新"
        '
        'MenuItemSeekUpdate
        '
        Me.MenuItemSeekUpdate.Checked = True
        Me.MenuItemSeekUpdate.Index = 6
        Me.MenuItemSeekUpdate.Text = "随动刷新"
        '
        'MenuItemIOStat2
        '
        Me.MenuItemIOStat2.Index = 14
        Me.MenuItemIOStat2.Text = "数理统计"
        Me.MenuItemIOStat2.Visible = False
        '
        'MenuItemSeekStat
        '
        Me.MenuItemSeekStat.Index = 7
        Me.MenuItemSeekStat.Text = "计算栏"
        Me.MenuItemSeekStat.Visible = False
        '
        'MenuItemSeekTableStyle
        '
        Me.MenuItemSeekTableStyle.Index = 11
        Me.MenuItemSeekTableStyle.Text = "列表样式设置"
        '
        'MenuItemIOInput
        '
        Me.MenuItemIOInput.Index = 1
        Me.MenuItemIOInput.Text = "导入"
        '
        'MenuItemIOInputPipe
        '
        Me.MenuItemIOInputPipe.Index = 4
        Me.MenuItemIOInputPipe.Text = "导入管道"
        '
        'MenuItemIOOutputPipe
        '
        Me.MenuItemIOOutputPipe.Index = 11
        Me.MenuItemIOOutputPipe.Text = "导出管道"
        '
        'MenuItem9
        '
        Me.MenuItem9.Index = 2
        Me.MenuItem9.Text = "-"
        '
        'MenuItemSeekPipeServe
        '
        Me.MenuItemSeekPipeServe.Index = 12
        Me.MenuItemSeekPipeServe.Text = "管道服务"
        '
        'MenuItem10
        '
        Me.MenuItem10.Index = 5
        Me.MenuItem10.Text = "-"
        '
        'MenuItemIOImportFile
        '
        Me.MenuItemIOImportFile.Index = 0
        Me.MenuItemIOImportFile.Text = "导入文本"
        '
        'MenuItemCopyRows
        '
        Me.MenuItemCopyRows.Index = 9
        Me.MenuItemCopyRows.Shortcut = System.Windows.Forms.Shortcut.CtrlShiftC
        Me.MenuItemCopyRows.Text = "复制行"
        '
        'MenuItemCopyRowsAppend
        '
        Me.MenuItemCopyRowsAppend.Index = 10
        Me.MenuItemCopyRowsAppend.Text = "加复制行"
        Me.MenuItemCopyRowsAppend.Visible = False
        '
        'MenuItem11
        '
        Me.MenuItem11.Index = 13
        Me.MenuItem11.Text = "-"
        '
        'MenuItemEditSChr
        '
        Me.MenuItemEditSChr.Index = 12
        Me.MenuItemEditSChr.Text = "详细内容"
        '
        'Timer1
        '
        '
        'CFrmM
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.ClientSize = New System.Drawing.Size(1024, 393)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.HelpProvider1.SetHelpString(Me, "doc/WenjianHunhe.htm")
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "CFrmM"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "窗体通用(箭头上下移动,退出前自动保存)"
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
