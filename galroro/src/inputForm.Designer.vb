Partial Class inputForm
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblPrompt As System.Windows.Forms.Label
    Friend WithEvents TxtDefaut As System.Windows.Forms.TextBox
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents TxtSecond As System.Windows.Forms.TextBox

End Class
