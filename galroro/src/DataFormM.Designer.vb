#Region " Windows 窗体设计器生成的代码 "

Partial Class DataFormM
    Inherits System.Windows.Forms.UserControl

    Public Sub New()
        '
        ' Windows 窗体设计器支持所必需的
        '
        InitializeComponent()

    End Sub

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    'DataFormM 重写 Dispose，以清理组件列表。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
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

    '该调用是 Windows 窗体设计器所必需的。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ContMenu = New System.Windows.Forms.ContextMenu()
        Me.MenuItemDelLine = New System.Windows.Forms.MenuItem()
        Me.MenuItemSave = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatus = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusNew = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusModify = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusDelete = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusManage = New System.Windows.Forms.MenuItem()
        Me.MenuItemStatusNewChild = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeek = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSelect = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekNow = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekReset = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSwitch = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekRefresh = New System.Windows.Forms.MenuItem()
        Me.MenuItemCancelOne = New System.Windows.Forms.MenuItem()
        Me.MenuItemCancelAll = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekStat = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekTableStyle = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekSort = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekDetail = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekUpdate = New System.Windows.Forms.MenuItem()
        Me.MenuItemIO = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutput = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOInputPipe = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOStat = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOStat2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOPrint = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOPrint2 = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutputText = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOOutputPipe = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOInput = New System.Windows.Forms.MenuItem()
        Me.MenuItemIOImportFile = New System.Windows.Forms.MenuItem()
        Me.MenuItemEdit = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditCut = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditCopy = New System.Windows.Forms.MenuItem()
        Me.MenuItemCopyRows = New System.Windows.Forms.MenuItem()
        Me.MenuItemCopyRowsAppend = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditPaste = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditBatch = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditDel = New System.Windows.Forms.MenuItem()
        Me.MenuItemEditSChr = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekHidCol = New System.Windows.Forms.MenuItem()
        Me.MenuItemSeekPipeServe = New System.Windows.Forms.MenuItem()
        Me.LblIntro = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Splitter1 = New System.Windows.Forms.Splitter()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        '
        'ContMenu
        '
        Me.ContMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemDelLine, Me.MenuItemSave, Me.MenuItemStatus, Me.MenuItemSeek, Me.MenuItemCancelOne, Me.MenuItemCancelAll, Me.MenuItemSeekStat, Me.MenuItemSeekTableStyle, Me.MenuItemSeekSort, Me.MenuItemSeekDetail, Me.MenuItemSeekUpdate, Me.MenuItemIO, Me.MenuItemEdit, Me.MenuItemEditBatch, Me.MenuItemEditDel, Me.MenuItemEditSChr, Me.MenuItemSeekHidCol, Me.MenuItemSeekPipeServe})
        '
        'MenuItemDelLine
        '
        Me.MenuItemDelLine.Index = 0
        Me.MenuItemDelLine.Text = "删除此行(&D)"
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Enabled = False
        Me.MenuItemSave.Index = 1
        Me.MenuItemSave.Text = "保存修改(&S)"
        '
        'MenuItemStatus
        '
        Me.MenuItemStatus.Index = 2
        Me.MenuItemStatus.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStatusNew, Me.MenuItemStatusModify, Me.MenuItemStatusDelete, Me.MenuItemStatusManage, Me.MenuItemStatusNewChild})
        Me.MenuItemStatus.Text = "窗体状态切换(&F)"
        '
        'MenuItemStatusNew
        '
        Me.MenuItemStatusNew.Index = 0
        Me.MenuItemStatusNew.Text = "添加状态"
        '
        'MenuItemStatusModify
        '
        Me.MenuItemStatusModify.Index = 1
        Me.MenuItemStatusModify.Text = "修改状态"
        '
        'MenuItemStatusDelete
        '
        Me.MenuItemStatusDelete.Index = 2
        Me.MenuItemStatusDelete.Text = "删除状态"
        '
        'MenuItemStatusManage
        '
        Me.MenuItemStatusManage.Index = 3
        Me.MenuItemStatusManage.Text = "管理状态"
        '
        'MenuItemStatusNewChild
        '
        Me.MenuItemStatusNewChild.Index = 4
        Me.MenuItemStatusNewChild.Text = "立即添加关联"
        '
        'MenuItemSeek
        '
        Me.MenuItemSeek.Index = 3
        Me.MenuItemSeek.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSeekSelect, Me.MenuItemSeekNow, Me.MenuItemSeekReset})
        Me.MenuItemSeek.Text = "条件查找(&Q)"
        '
        'MenuItemSeekSelect
        '
        Me.MenuItemSeekSelect.Index = 0
        Me.MenuItemSeekSelect.Text = "查找器"
        '
        'MenuItemSeekNow
        '
        Me.MenuItemSeekNow.Index = 1
        Me.MenuItemSeekNow.Text = "现在查找(&S)"
        '
        'MenuItemSeekReset
        '
        Me.MenuItemSeekReset.Index = 2
        Me.MenuItemSeekReset.Text = "重置查找条件"
        '
        'MenuItemSeekSwitch
        '
        Me.MenuItemSeekSwitch.Text = "封面/表格"
        '
        'MenuItemSeekRefresh
        '
        Me.MenuItemSeekRefresh.Index = 4
        Me.MenuItemSeekRefresh.Text = "刷新数据"
        '
        'MenuItemCancelOne
        '
        Me.MenuItemCancelOne.Enabled = False
        Me.MenuItemCancelOne.Index = 5
        Me.MenuItemCancelOne.Text = "取消更改本记录(&C)"
        '
        'MenuItemCancelAll
        '
        Me.MenuItemCancelAll.Text = "取消更改全部(&C)"
        '
        'MenuItemSeekStat
        '
        Me.MenuItemSeekStat.Index = 6
        Me.MenuItemSeekStat.Text = "统计查找(&T)..."
        '
        'MenuItemSeekTableStyle
        '
        Me.MenuItemSeekTableStyle.Index = 7
        Me.MenuItemSeekTableStyle.Text = "表格风格设置"
        '
        'MenuItemSeekSort
        '
        Me.MenuItemSeekSort.Text = "排序"
        '
        'MenuItemSeekDetail
        '
        Me.MenuItemSeekDetail.Text = "查看详情"
        '
        'MenuItemSeekUpdate
        '
        Me.MenuItemSeekUpdate.Text = "窗体更新"
        '
        'MenuItemIO
        '
        Me.MenuItemIO.Index = 8
        Me.MenuItemIO.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemIOOutput, Me.MenuItemIOInputPipe, Me.MenuItemIOStat, Me.MenuItemIOStat2, Me.MenuItemIOPrint, Me.MenuItemIOPrint2, Me.MenuItemIOOutputText, Me.MenuItemIOOutputPipe, Me.MenuItemIOInput, Me.MenuItemIOImportFile})
        Me.MenuItemIO.Text = "输出输入(&I,&O)"
        '
        'MenuItemIOOutput
        '
        Me.MenuItemIOOutput.Index = 0
        Me.MenuItemIOOutput.Text = "打印报表 01(&S)"
        '
        'MenuItemIOInputPipe
        '
        Me.MenuItemIOInputPipe.Index = 1
        Me.MenuItemIOInputPipe.Text = "人工管道"
        '
        'MenuItemIOStat
        '
        Me.MenuItemIOStat.Index = 2
        Me.MenuItemIOStat.Text = "打印满意汇总表2(&T)"
        '
        'MenuItemIOStat2
        '
        Me.MenuItemIOStat2.Index = 3
        Me.MenuItemIOStat2.Text = "打印满意汇总表3(&T)"
        '
        'MenuItemIOPrint
        '
        Me.MenuItemIOPrint.Index = 4
        Me.MenuItemIOPrint.Text = "打印预览(&P)"
        '
        'MenuItemIOPrint2
        '
        Me.MenuItemIOPrint2.Index = 5
        Me.MenuItemIOPrint2.Text = "打印预览2(&P)"
        '
        'MenuItemIOOutputText
        '
        Me.MenuItemIOOutputText.Index = 6
        Me.MenuItemIOOutputText.Text = "输出文本文档(&O)"
        '
        'MenuItemIOOutputPipe
        '
        Me.MenuItemIOOutputPipe.Index = 7
        Me.MenuItemIOOutputPipe.Text = "导出管道"
        '
        'MenuItemIOInput
        '
        Me.MenuItemIOInput.Index = 8
        Me.MenuItemIOInput.Text = "导入管道"
        '
        'MenuItemIOImportFile
        '
        Me.MenuItemIOImportFile.Index = 9
        Me.MenuItemIOImportFile.Text = "导入文件(&I)"
        '
        'MenuItemEdit
        '
        Me.MenuItemEdit.Index = 9
        Me.MenuItemEdit.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemEditCut, Me.MenuItemEditCopy, Me.MenuItemCopyRows, Me.MenuItemCopyRowsAppend, Me.MenuItemEditPaste})
        Me.MenuItemEdit.Text = "编辑(&E)"
        '
        'MenuItemEditCut
        '
        Me.MenuItemEditCut.Index = 0
        Me.MenuItemEditCut.Text = "剪切(&X)"
        '
        'MenuItemEditCopy
        '
        Me.MenuItemEditCopy.Index = 1
        Me.MenuItemEditCopy.Text = "复制(&C)"
        '
        'MenuItemCopyRows
        '
        Me.MenuItemCopyRows.Index = 2
        Me.MenuItemCopyRows.Text = "复制所选行"
        '
        'MenuItemCopyRowsAppend
        '
        Me.MenuItemCopyRowsAppend.Index = 3
        Me.MenuItemCopyRowsAppend.Text = "追加复制所选行"
        '
        'MenuItemEditPaste
        '
        Me.MenuItemEditPaste.Index = 4
        Me.MenuItemEditPaste.Text = "粘贴(&V)"
        '
        'MenuItemEditBatch
        '
        Me.MenuItemEditBatch.Enabled = False
        Me.MenuItemEditBatch.Text = "批量替换(&B)..."
        '
        'MenuItemEditDel
        '
        Me.MenuItemEditDel.Index = 11
        Me.MenuItemEditDel.Text = "删除"
        '
        'MenuItemEditSChr
        '
        Me.MenuItemEditSChr.Text = "半角转全角"
        '
        'MenuItemSeekHidCol
        '
        Me.MenuItemSeekHidCol.Index = 12
        Me.MenuItemSeekHidCol.Text = "隐藏列(&K)..."
        '
        'MenuItemSeekPipeServe
        '
        Me.MenuItemSeekPipeServe.Index = 13
        Me.MenuItemSeekPipeServe.Text = "人工管道进程"
        '
        'LblIntro
        '
        Me.LblIntro.Font = New System.Drawing.Font("宋体", 10.5!)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(552, 5)
        Me.Panel1.TabIndex = 0
        Me.Panel1.TabStop = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 432)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(552, 5)
        Me.Panel2.TabIndex = 0
        Me.Panel2.TabStop = True
        '
        'Splitter1
        '
        Me.Splitter1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Splitter1.Location = New System.Drawing.Point(0, 5)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.Size = New System.Drawing.Size(5, 427)
        Me.Splitter1.TabIndex = 16
        Me.Splitter1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.AllowDrop = True
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(0, 432)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(552, 0)
        Me.Panel3.TabIndex = 17
        Me.Panel3.TabStop = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "TableInfo.chm"
        '
        'DataFormM
        '
        Me.ContextMenu = Me.ContMenu
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Splitter1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "DataFormM"
        Me.Size = New System.Drawing.Size(552, 437)

    End Sub

End Class
#End Region
