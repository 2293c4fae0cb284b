Partial Class DlgPipeIn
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents TxtPipeName As System.Windows.Forms.TextBox
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtCopyPath As System.Windows.Forms.TextBox
    Friend WithEvents CboComputer As System.Windows.Forms.ComboBox
    Friend WithEvents CboImpItem As System.Windows.Forms.ComboBox
    Friend WithEvents TxtDest As System.Windows.Forms.TextBox
    Friend WithEvents ChkSaveCopy As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtPipeName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.CboComputer = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CboImpItem = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtDest = New System.Windows.Forms.TextBox
        Me.ChkSaveCopy = New System.Windows.Forms.CheckBox
        Me.TxtCopyPath = New System.Windows.Forms.TextBox
        Me.BtnConfirm = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.SuspendLayout()
        '
        'GroupBox1: 管道
        '
        Me.GroupBox1.Text = "管道"
        Me.GroupBox1.SetBounds(8, 8, 400, 110)
        Me.Label1.Text = "管道名"
        Me.Label1.SetBounds(8, 24, 80, 20)
        Me.TxtPipeName.SetBounds(90, 22, 300, 20)
        Me.Label2.Text = "计算机"
        Me.Label2.SetBounds(8, 52, 80, 20)
        Me.CboComputer.SetBounds(90, 50, 300, 21)
        Me.Label3.Text = "导入项目"
        Me.Label3.SetBounds(8, 80, 80, 20)
        Me.CboImpItem.SetBounds(90, 78, 300, 21)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtPipeName, Me.Label2, Me.CboComputer, Me.Label3, Me.CboImpItem})
        '
        'GroupBox2: 目标
        '
        Me.GroupBox2.Text = "目标"
        Me.GroupBox2.SetBounds(8, 124, 400, 84)
        Me.Label4.Text = "目标表"
        Me.Label4.SetBounds(8, 24, 80, 20)
        Me.TxtDest.SetBounds(90, 22, 300, 20)
        Me.ChkSaveCopy.Text = "保存副本"
        Me.ChkSaveCopy.SetBounds(8, 50, 80, 22)
        Me.TxtCopyPath.SetBounds(90, 50, 300, 20)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.TxtDest, Me.ChkSaveCopy, Me.TxtCopyPath})
        '
        'DlgPipeIn
        '
        Me.BtnConfirm.Text = "确定"
        Me.BtnConfirm.SetBounds(242, 216, 80, 25)
        Me.BtnCancel.Text = "取消"
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.SetBounds(328, 216, 80, 25)
        Me.AcceptButton = Me.BtnConfirm
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(416, 250)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.GroupBox2, Me.BtnConfirm, Me.BtnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DlgPipeIn"
        Me.Text = "管道导入"
        Me.ResumeLayout(False)
    End Sub

#End Region

End Class
