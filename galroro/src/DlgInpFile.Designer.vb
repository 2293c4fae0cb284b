Partial Class DlgInpFile
    Inherits System.Windows.Forms.Form

#Region " Windows 窗体设计器生成的代码 "

    '窗体重写 dispose 以清理组件列表。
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

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbEncode As System.Windows.Forms.ComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents CmbDeliter As System.Windows.Forms.ComboBox
    Friend WithEvents RdoTable2 As System.Windows.Forms.RadioButton
    Friend WithEvents RdoTable1 As System.Windows.Forms.RadioButton
    Friend WithEvents TxtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents BtnFilePath As System.Windows.Forms.Button
    Friend WithEvents CmbQuot As System.Windows.Forms.ComboBox
    Friend WithEvents ChkClearQuot As System.Windows.Forms.CheckBox
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents ChkSaveSettings As System.Windows.Forms.CheckBox
    Friend WithEvents TxtNewTitle As System.Windows.Forms.TextBox
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents LbxSrcCols As System.Windows.Forms.ListBox
    Friend WithEvents LstvDestCols As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MenuItemRemoveMapCol As System.Windows.Forms.MenuItem
    Friend WithEvents CmbTitle As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents ChkWithHeader As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtFilePath = New System.Windows.Forms.TextBox
        Me.BtnFilePath = New System.Windows.Forms.Button
        Me.RdoTable1 = New System.Windows.Forms.RadioButton
        Me.RdoTable2 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CmbEncode = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.CmbDeliter = New System.Windows.Forms.ComboBox
        Me.CmbQuot = New System.Windows.Forms.ComboBox
        Me.ChkClearQuot = New System.Windows.Forms.CheckBox
        Me.ChkWithHeader = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LbxSrcCols = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LstvDestCols = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.TxtNewTitle = New System.Windows.Forms.TextBox
        Me.CmbTitle = New System.Windows.Forms.ComboBox
        Me.BtnDelete = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.ChkSaveSettings = New System.Windows.Forms.CheckBox
        Me.BtnConfirm = New System.Windows.Forms.Button
        Me.BtnReset = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.MenuItemRemoveMapCol = New System.Windows.Forms.MenuItem
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'GroupBox1: 数据源
        '
        Me.GroupBox1.Text = "数据源"
        Me.GroupBox1.SetBounds(8, 8, 560, 80)
        Me.Label1.Text = "文件路径"
        Me.Label1.SetBounds(8, 22, 70, 20)
        Me.TxtFilePath.SetBounds(80, 20, 430, 20)
        Me.BtnFilePath.Text = "..."
        Me.BtnFilePath.SetBounds(516, 19, 32, 22)
        Me.RdoTable1.Text = "文本文件"
        Me.RdoTable1.Checked = True
        Me.RdoTable1.SetBounds(80, 48, 100, 22)
        Me.RdoTable2.Text = "数据库表"
        Me.RdoTable2.SetBounds(190, 48, 100, 22)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtFilePath, Me.BtnFilePath, Me.RdoTable1, Me.RdoTable2})
        '
        'GroupBox4: 格式
        '
        Me.GroupBox4.Text = "格式"
        Me.GroupBox4.SetBounds(8, 94, 560, 80)
        Me.Label2.Text = "编码"
        Me.Label2.SetBounds(8, 22, 40, 20)
        Me.CmbEncode.SetBounds(50, 20, 110, 21)
        Me.Label5.Text = "分隔符"
        Me.Label5.SetBounds(170, 22, 50, 20)
        Me.CmbDeliter.SetBounds(222, 20, 80, 21)
        Me.CmbQuot.SetBounds(312, 20, 60, 21)
        Me.ChkClearQuot.Text = "清除引号"
        Me.ChkClearQuot.SetBounds(380, 20, 100, 22)
        Me.ChkWithHeader.Text = "首行为标题"
        Me.ChkWithHeader.SetBounds(50, 48, 120, 22)
        Me.GroupBox4.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.CmbEncode, Me.Label5, Me.CmbDeliter, Me.CmbQuot, Me.ChkClearQuot, Me.ChkWithHeader})
        '
        'GroupBox2: 源字段
        '
        Me.GroupBox2.Text = "源字段"
        Me.GroupBox2.SetBounds(8, 180, 180, 200)
        Me.LbxSrcCols.SetBounds(8, 20, 164, 170)
        Me.GroupBox2.Controls.Add(Me.LbxSrcCols)
        '
        'GroupBox3: 目标字段
        '
        Me.GroupBox3.Text = "目标字段"
        Me.GroupBox3.SetBounds(196, 180, 372, 200)
        Me.ColumnHeader1.Text = "源字段"
        Me.ColumnHeader1.Width = 110
        Me.ColumnHeader2.Text = "目标字段"
        Me.ColumnHeader2.Width = 110
        Me.ColumnHeader3.Text = "标题"
        Me.ColumnHeader3.Width = 110
        Me.LstvDestCols.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LstvDestCols.View = System.Windows.Forms.View.Details
        Me.LstvDestCols.FullRowSelect = True
        Me.LstvDestCols.ContextMenu = Me.ContextMenu1
        Me.LstvDestCols.SetBounds(8, 20, 356, 140)
        Me.TxtNewTitle.SetBounds(8, 168, 160, 20)
        Me.CmbTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTitle.Items.AddRange(New Object() {"不变", "大写", "小写"})
        Me.CmbTitle.SetBounds(176, 168, 100, 21)
        Me.BtnDelete.Text = "删除"
        Me.BtnDelete.SetBounds(284, 167, 80, 23)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.LstvDestCols, Me.TxtNewTitle, Me.CmbTitle, Me.BtnDelete})
        '
        'GroupBox5: 预览
        '
        Me.GroupBox5.Text = "预览"
        Me.GroupBox5.SetBounds(8, 386, 560, 150)
        Me.DataGrid1.DataMember = ""
        Me.DataGrid1.SetBounds(8, 20, 544, 122)
        Me.GroupBox5.Controls.Add(Me.DataGrid1)
        '
        'ContextMenu1
        '
        Me.MenuItemRemoveMapCol.Text = "移除映射"
        Me.ContextMenu1.MenuItems.Add(Me.MenuItemRemoveMapCol)
        '
        'DlgInpFile
        '
        Me.ChkSaveSettings.Text = "保存设置"
        Me.ChkSaveSettings.SetBounds(8, 546, 120, 22)
        Me.BtnConfirm.Text = "确定"
        Me.BtnConfirm.SetBounds(316, 544, 80, 25)
        Me.BtnReset.Text = "重置"
        Me.BtnReset.SetBounds(402, 544, 80, 25)
        Me.BtnCancel.Text = "取消"
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.SetBounds(488, 544, 80, 25)
        Me.AcceptButton = Me.BtnConfirm
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(576, 578)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox4, Me.GroupBox2, Me.GroupBox3, Me.GroupBox5, Me.ChkSaveSettings, Me.BtnConfirm, Me.BtnReset, Me.BtnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DlgInpFile"
        Me.Text = "导入文件"
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
