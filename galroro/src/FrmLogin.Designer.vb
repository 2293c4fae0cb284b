Partial Class FrmLogin
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LblAccount As System.Windows.Forms.Label
    Friend WithEvents LblPassword As System.Windows.Forms.Label
    Friend WithEvents TxtAccount As System.Windows.Forms.TextBox
    Friend WithEvents TxtPassword As System.Windows.Forms.TextBox
    Friend WithEvents BtnLogin As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents CmbServerCat As System.Windows.Forms.ComboBox
    Friend WithEvents LblServerUrl As System.Windows.Forms.Label
    Friend WithEvents TxtServerUrl As System.Windows.Forms.TextBox
    Friend WithEvents LblLoginCfg As System.Windows.Forms.Label
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents LblProcess As System.Windows.Forms.Label
    Friend WithEvents LblServerDom As System.Windows.Forms.Label
    Friend WithEvents CmbServerDom As System.Windows.Forms.ComboBox
    Private WithEvents LblServerCat As System.Windows.Forms.Label
End Class
