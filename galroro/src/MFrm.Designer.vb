Partial Class MFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Private components As System.ComponentModel.IContainer

    Public WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents StatusBarPanelDB As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBarPanelWhoLogin As System.Windows.Forms.StatusBarPanel
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents ToolBarButton5 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton11 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ToolBarButton19 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSave As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonExport As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonPrnwin As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonPrntmplt As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSearch As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonTxtbox As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSelect As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonStat As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHidecol As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSort As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonBatedit As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonHelp As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonCancel As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonNew As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonModify As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonNew2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSwitch As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonDelline As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonSyn As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButtonLockscr As System.Windows.Forms.ToolBarButton
    Public WithEvents Mainmenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton3 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton4 As System.Windows.Forms.ToolBarButton
    Friend WithEvents StatusBarPanelNotify As System.Windows.Forms.StatusBarPanel

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Mainmenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.ToolBarButtonNew = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonNew2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonModify = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonDelline = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSave = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonCancel = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSearch = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSelect = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSort = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHidecol = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonBatedit = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonTxtbox = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonStat = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonExport = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonPrnwin = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonPrntmplt = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton3 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSwitch = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonSyn = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonLockscr = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton4 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton5 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton11 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButton19 = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonHelp = New System.Windows.Forms.ToolBarButton
        Me.ToolBarButtonNew.Text = "新增"
        Me.ToolBarButtonNew2.Text = "新增子项"
        Me.ToolBarButtonModify.Text = "修改"
        Me.ToolBarButtonDelline.Text = "删行"
        Me.ToolBarButtonSave.Text = "保存"
        Me.ToolBarButtonCancel.Text = "取消"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonSearch.Text = "查找"
        Me.ToolBarButtonSelect.Text = "筛选"
        Me.ToolBarButtonSort.Text = "排序"
        Me.ToolBarButtonHidecol.Text = "隐藏列"
        Me.ToolBarButtonBatedit.Text = "批改"
        Me.ToolBarButtonTxtbox.Text = "文本"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonStat.Text = "统计"
        Me.ToolBarButtonExport.Text = "导出"
        Me.ToolBarButtonPrnwin.Text = "打印"
        Me.ToolBarButtonPrntmplt.Text = "模板打印"
        Me.ToolBarButton3.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonSwitch.Text = "切换"
        Me.ToolBarButtonSyn.Text = "同步"
        Me.ToolBarButtonLockscr.Text = "锁屏"
        Me.ToolBarButton4.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton5.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton11.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton19.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButtonHelp.Text = "帮助"
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanelDB = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanelWhoLogin = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanelNotify = New System.Windows.Forms.StatusBarPanel
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(56, 36)
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.ToolBarButtonNew, Me.ToolBarButtonNew2, Me.ToolBarButtonModify, Me.ToolBarButtonDelline, Me.ToolBarButtonSave, Me.ToolBarButtonCancel, Me.ToolBarButton1, Me.ToolBarButtonSearch, Me.ToolBarButtonSelect, Me.ToolBarButtonSort, Me.ToolBarButtonHidecol, Me.ToolBarButton2, Me.ToolBarButtonBatedit, Me.ToolBarButtonTxtbox, Me.ToolBarButton3, Me.ToolBarButtonStat, Me.ToolBarButtonExport, Me.ToolBarButton4, Me.ToolBarButtonPrnwin, Me.ToolBarButtonPrntmplt, Me.ToolBarButton5, Me.ToolBarButtonSwitch, Me.ToolBarButtonSyn, Me.ToolBarButton11, Me.ToolBarButtonLockscr, Me.ToolBarButton19, Me.ToolBarButtonHelp})
        Me.ToolBar1.ImageList = Me.ImageList1
        Me.ToolBar1.Name = "ToolBar1"
        '
        'StatusBar1
        '
        Me.StatusBarPanelDB.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Contents
        Me.StatusBarPanelDB.MinWidth = 160
        Me.StatusBarPanelWhoLogin.MinWidth = 120
        Me.StatusBarPanelWhoLogin.Text = "未登录"
        Me.StatusBarPanelNotify.AutoSize = System.Windows.Forms.StatusBarPanelAutoSize.Spring
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanelDB, Me.StatusBarPanelWhoLogin, Me.StatusBarPanelNotify})
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Name = "StatusBar1"
        '
        'MFrm
        '
        Me.ClientSize = New System.Drawing.Size(800, 560)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.StatusBar1)
        Me.IsMdiContainer = True
        Me.Menu = Me.Mainmenu1
        Me.Name = "MFrm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

End Class
