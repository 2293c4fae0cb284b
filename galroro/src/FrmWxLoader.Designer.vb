<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWxLoader
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents BtnTryLogin As System.Windows.Forms.Button
    Friend WithEvents txtProjName As System.Windows.Forms.TextBox
    Friend WithEvents lblProjName As System.Windows.Forms.Label
    Friend WithEvents txtProjCode As System.Windows.Forms.TextBox
    Friend WithEvents lblProjCode As System.Windows.Forms.Label
    Friend WithEvents txtIntro As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents BtnEnter As System.Windows.Forms.Button
    Friend WithEvents BtnSetting As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents LstProj As System.Windows.Forms.ListBox
    Friend WithEvents CMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveDefaultItemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LstProj = New System.Windows.Forms.ListBox()
        Me.CMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveDefaultItemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblProjName = New System.Windows.Forms.Label()
        Me.txtProjName = New System.Windows.Forms.TextBox()
        Me.lblProjCode = New System.Windows.Forms.Label()
        Me.txtProjCode = New System.Windows.Forms.TextBox()
        Me.BtnTryLogin = New System.Windows.Forms.Button()
        Me.txtIntro = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.BtnEnter = New System.Windows.Forms.Button()
        Me.BtnSetting = New System.Windows.Forms.Button()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Panel1: 项目列表
        '
        Me.RemoveDefaultItemToolStripMenuItem.Text = "取消默认项"
        Me.CMenu.Items.Add(Me.RemoveDefaultItemToolStripMenuItem)
        Me.LstProj.ContextMenuStrip = Me.CMenu
        Me.LstProj.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Controls.Add(Me.LstProj)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel1.Width = 180
        '
        'Panel2: 项目信息
        '
        Me.lblProjName.Text = "项目名称"
        Me.lblProjName.SetBounds(8, 12, 70, 20)
        Me.txtProjName.ReadOnly = True
        Me.txtProjName.SetBounds(80, 10, 200, 20)
        Me.lblProjCode.Text = "项目代码"
        Me.lblProjCode.SetBounds(8, 40, 70, 20)
        Me.txtProjCode.ReadOnly = True
        Me.txtProjCode.SetBounds(80, 38, 200, 20)
        Me.BtnTryLogin.Text = "试登录"
        Me.BtnTryLogin.SetBounds(288, 37, 70, 23)
        Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblProjName, Me.txtProjName, Me.lblProjCode, Me.txtProjCode, Me.BtnTryLogin})
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Height = 68
        Me.txtIntro.Multiline = True
        Me.txtIntro.ReadOnly = True
        Me.txtIntro.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Controls.Add(Me.txtIntro)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Panel4: 按钮
        '
        Me.BtnEnter.Text = "进入"
        Me.BtnEnter.SetBounds(8, 8, 80, 25)
        Me.BtnSetting.Text = "设置"
        Me.BtnSetting.SetBounds(94, 8, 80, 25)
        Me.BtnClose.Text = "退出"
        Me.BtnClose.SetBounds(180, 8, 80, 25)
        Me.Panel5.Controls.AddRange(New System.Windows.Forms.Control() {Me.BtnEnter, Me.BtnSetting, Me.BtnClose})
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel5.Width = 268
        Me.Panel4.Controls.Add(Me.Panel5)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Height = 41
        '
        'FrmWxLoader
        '
        Me.ClientSize = New System.Drawing.Size(560, 300)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "FrmWxLoader"
        Me.Text = "项目选择"
        Me.ResumeLayout(False)
    End Sub
End Class
