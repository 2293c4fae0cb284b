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

End Class
