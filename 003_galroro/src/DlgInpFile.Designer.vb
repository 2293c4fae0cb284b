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

#End Region

End Class
