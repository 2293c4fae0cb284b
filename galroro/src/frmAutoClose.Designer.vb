Partial Class FrmAutoClose
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Timer1 = New System.Timers.Timer
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1: 显示后自动关闭
        '
        Me.Timer1.Interval = 3000
        Me.Timer1.AutoReset = False
        Me.Timer1.Enabled = False
        Me.Timer1.SynchronizingObject = Me
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Text = "正在启动，请稍候……"
        '
        'FrmAutoClose
        '
        Me.ClientSize = New System.Drawing.Size(320, 120)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.Name = "FrmAutoClose"
        Me.ResumeLayout(False)
    End Sub

End Class
