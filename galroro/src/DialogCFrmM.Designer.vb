Partial Public Class DialogCFrmM

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancel As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents LblIntro As System.Windows.Forms.Label
    Friend WithEvents MenuItemStatus As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemStatusDelete As System.Windows.Forms.MenuItem
    Friend WithEvents DataGrid2 As WjDataGrid.WjDataGrid
    Friend WithEvents MenuItemSeek As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelOne As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemCancelAll As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusNew As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusModify As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusManage As System.Windows.Forms.MenuItem
    Public WithEvents MenuItemStatusNewChild As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSeekReset As System.Windows.Forms.MenuItem
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnReset As System.Windows.Forms.Button
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button

End Class
