<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dialog
    Inherits System.Windows.Forms.Form

    Public WithEvents TxtColName As System.Windows.Forms.TextBox
    Public WithEvents TxtShowName As System.Windows.Forms.TextBox
    Public WithEvents CmbExp As System.Windows.Forms.ComboBox
    Public WithEvents TxtTotleName As System.Windows.Forms.TextBox
    Public WithEvents LblPrompt As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents BtnOK As System.Windows.Forms.Button
    Public WithEvents BtnCancel As System.Windows.Forms.Button

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtColName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtShowName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CmbExp = New System.Windows.Forms.ComboBox
        Me.LblPrompt = New System.Windows.Forms.Label
        Me.TxtTotleName = New System.Windows.Forms.TextBox
        Me.BtnOK = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        Me.Label1.Text = "列名"
        Me.Label1.SetBounds(12, 15, 80, 20)
        Me.TxtColName.SetBounds(100, 12, 200, 20)
        Me.Label2.Text = "显示名"
        Me.Label2.SetBounds(12, 45, 80, 20)
        Me.TxtShowName.SetBounds(100, 42, 200, 20)
        Me.Label3.Text = "统计"
        Me.Label3.SetBounds(12, 75, 80, 20)
        Me.CmbExp.SetBounds(100, 72, 200, 20)
        Me.LblPrompt.Text = "合计名称"
        Me.LblPrompt.SetBounds(12, 105, 80, 20)
        Me.TxtTotleName.SetBounds(100, 102, 200, 20)
        Me.BtnOK.Text = "确定"
        Me.BtnOK.SetBounds(140, 140, 75, 25)
        Me.BtnCancel.Text = "取消"
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.SetBounds(225, 140, 75, 25)
        Me.AcceptButton = Me.BtnOK
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(315, 180)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtColName, Me.Label2, Me.TxtShowName, Me.Label3, Me.CmbExp, Me.LblPrompt, Me.TxtTotleName, Me.BtnOK, Me.BtnCancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "编辑"
        Me.ResumeLayout(False)
    End Sub

End Class
