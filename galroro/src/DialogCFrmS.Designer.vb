Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class DialogCFrmS
#Region "Windows Form Designer generated code "
	Public Sub New()
		MyBase.New()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogCFrmS))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.MainMenu = New System.Windows.Forms.MainMenu(Me.components)
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItemSeek = New System.Windows.Forms.MenuItem
        Me.MenuItemSeekReset = New System.Windows.Forms.MenuItem
        Me.MenuItemCancel = New System.Windows.Forms.MenuItem
        Me.MenuItemCancelOne = New System.Windows.Forms.MenuItem
        Me.MenuItemSelectAll = New System.Windows.Forms.MenuItem
        Me.MenuItemCancelAll = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItemStatus = New System.Windows.Forms.MenuItem
        Me.MenuItemStatusNew = New System.Windows.Forms.MenuItem
        Me.MenuItemStatusModify = New System.Windows.Forms.MenuItem
        Me.MenuItemStatusDelete = New System.Windows.Forms.MenuItem
        Me.MenuItemStatusManage = New System.Windows.Forms.MenuItem
        Me.MenuItemSave = New System.Windows.Forms.MenuItem
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.BtnReset = New System.Windows.Forms.Button
        Me.BtnHelp = New System.Windows.Forms.Button
        Me.BtnConfirm = New System.Windows.Forms.Button
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.LblIntro = New System.Windows.Forms.Label
        Me.LabelPrompt = New System.Windows.Forms.Label
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(5, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(442, 33)
        Me.Panel1.TabIndex = 27
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem2})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemSeek, Me.MenuItemSeekReset, Me.MenuItemCancel, Me.MenuItemSelectAll, Me.MenuItemCancelAll})
        Me.MenuItem1.Text = "选择操作"
        '
        'MenuItemSeek
        '
        Me.MenuItemSeek.Index = 0
        Me.MenuItemSeek.Text = "快速定位"
        '
        'MenuItemSeekReset
        '
        Me.MenuItemSeekReset.Index = 1
        Me.MenuItemSeekReset.Text = "定位重置"
        '
        'MenuItemCancel
        '
        Me.MenuItemCancel.Index = 2
        Me.MenuItemCancel.Text = "取消选择"
        '
        'MenuItemCancelOne
        '
        Me.MenuItemCancelOne.Index = -1
        Me.MenuItemCancelOne.Text = ""
        '
        'MenuItemSelectAll
        '
        Me.MenuItemSelectAll.Index = 3
        Me.MenuItemSelectAll.Text = "筛选全选"
        '
        'MenuItemCancelAll
        '
        Me.MenuItemCancelAll.Index = 4
        Me.MenuItemCancelAll.Text = "筛选解选"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 1
        Me.MenuItem2.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItemStatus, Me.MenuItemStatusNew, Me.MenuItemStatusModify, Me.MenuItemStatusDelete, Me.MenuItemStatusManage, Me.MenuItemSave})
        Me.MenuItem2.Text = "记录操作"
        '
        'MenuItemStatus
        '
        Me.MenuItemStatus.Index = 0
        Me.MenuItemStatus.Text = "记录状态"
        '
        'MenuItemStatusNew
        '
        Me.MenuItemStatusNew.Index = 1
        Me.MenuItemStatusNew.Text = "新增状态"
        '
        'MenuItemStatusModify
        '
        Me.MenuItemStatusModify.Index = 2
        Me.MenuItemStatusModify.Text = "修改状态"
        '
        'MenuItemStatusDelete
        '
        Me.MenuItemStatusDelete.Index = 3
        Me.MenuItemStatusDelete.Text = "删除状态"
        '
        'MenuItemStatusManage
        '
        Me.MenuItemStatusManage.Index = 4
        Me.MenuItemStatusManage.Text = "菜单管理"
        '
        'MenuItemSave
        '
        Me.MenuItemSave.Index = 5
        Me.MenuItemSave.Shortcut = System.Windows.Forms.Shortcut.CtrlZ
        Me.MenuItemSave.Text = "暂存记录"
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(5, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(442, 0)
        Me.Panel2.TabIndex = 26
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.BtnReset)
        Me.Panel3.Controls.Add(Me.BtnHelp)
        Me.Panel3.Controls.Add(Me.BtnConfirm)
        Me.Panel3.Controls.Add(Me.BtnCancel)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(5, 33)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(442, 37)
        Me.Panel3.TabIndex = 25
        '
        'BtnReset
        '
        Me.BtnReset.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnReset.Location = New System.Drawing.Point(221, 0)
        Me.BtnReset.Name = "BtnReset"
        Me.BtnReset.Size = New System.Drawing.Size(34, 37)
        Me.BtnReset.TabIndex = 24
        Me.BtnReset.Text = "重置"
        '
        'BtnHelp
        '
        Me.BtnHelp.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnHelp.Location = New System.Drawing.Point(255, 0)
        Me.BtnHelp.Name = "BtnHelp"
        Me.BtnHelp.Size = New System.Drawing.Size(47, 37)
        Me.BtnHelp.TabIndex = 18
        Me.BtnHelp.Text = "帮助"
        '
        'BtnConfirm
        '
        Me.BtnConfirm.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnConfirm.Location = New System.Drawing.Point(302, 0)
        Me.BtnConfirm.Name = "BtnConfirm"
        Me.BtnConfirm.Size = New System.Drawing.Size(70, 37)
        Me.BtnConfirm.TabIndex = 14
        Me.BtnConfirm.Text = "确定"
        '
        'BtnCancel
        '
        Me.BtnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.BtnCancel.Location = New System.Drawing.Point(372, 0)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(70, 37)
        Me.BtnCancel.TabIndex = 23
        Me.BtnCancel.Text = "取消"
        '
        'LblIntro
        '
        Me.LblIntro.BackColor = System.Drawing.SystemColors.Control
        Me.LblIntro.Dock = System.Windows.Forms.DockStyle.Left
        Me.LblIntro.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LblIntro.Location = New System.Drawing.Point(5, 0)
        Me.LblIntro.Name = "LblIntro"
        Me.LblIntro.Size = New System.Drawing.Size(200, 70)
        Me.LblIntro.TabIndex = 31
        Me.LblIntro.Text = "数据表选择"
        Me.LblIntro.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LabelPrompt
        '
        Me.LabelPrompt.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPrompt.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.LabelPrompt.Location = New System.Drawing.Point(102, 22)
        Me.LabelPrompt.Name = "LabelPrompt"
        Me.LabelPrompt.Size = New System.Drawing.Size(80, 21)
        Me.LabelPrompt.TabIndex = 33
        '
        'DialogCFrmS
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ClientSize = New System.Drawing.Size(447, 70)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.MainMenu
        Me.Name = "DialogCFrmS"
        Me.Text = "数据表选择"
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents MenuItemStatus As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusNew As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusModify As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusManage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelOne As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelAll As System.Windows.Forms.MenuItem
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents MenuItemSeek As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekReset As System.Windows.Forms.MenuItem
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents MenuItemSelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents LabelPrompt As System.Windows.Forms.Label
#End Region

End Class
