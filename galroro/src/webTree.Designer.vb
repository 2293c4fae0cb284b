Partial Class webTree
    Inherits XmlTree

    Private components As System.ComponentModel.IContainer

    Friend BrowserTree1 As BrowserXTree
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPreview As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem_ As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSave As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemReload As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemPage As System.Windows.Forms.MenuItem
End Class
