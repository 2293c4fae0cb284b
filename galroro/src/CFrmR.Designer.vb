Option Strict Off
Option Explicit On
Partial Class CFrmR
	Inherits System.Windows.Forms.Form
	
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancel As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents ContMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents MenuItemStatus As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusNew As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusModify As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusManage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeek As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekNow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekReset As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelOne As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIO As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputText As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOInput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusNewChild As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents DataGrid1 As WjDataGrid.WjDataGrid
    Friend WithEvents MenuItemIOPrint2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOstat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSwitch As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekHidCol As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSort As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekDetail As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOStat2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekTableStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekPipeServe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputPipe As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSelect As System.Windows.Forms.MenuItem
End Class
