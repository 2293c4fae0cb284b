<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DataFormS
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelHeader As System.Windows.Forms.Panel
    Friend WithEvents PanelFooter As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents PanelMain As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents ContMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents MenuItemStatus As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusNew As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusModify As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusDelete As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusManage As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelOne As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeek As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekNow As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekReset As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIO As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOIntput As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputText As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSelect As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekStat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOPrint2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEdit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditCut As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditCopy As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditPaste As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditSChr As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekSort As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOStat As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemEditBatch As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekDetail As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekUpdate As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekHidCol As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOStat2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekTableStyle As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOOutputPipe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekPipeServe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOInputPipe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemIOImportFile As System.Windows.Forms.MenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents MenuItemDelLine As System.Windows.Forms.MenuItem
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
