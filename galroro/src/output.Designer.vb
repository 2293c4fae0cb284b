<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class output
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents BtnFilePath As System.Windows.Forms.Button
    Friend WithEvents TxtFilePath As System.Windows.Forms.TextBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents RdoR1Grid2 As System.Windows.Forms.RadioButton
    Friend WithEvents RdoGrid2 As System.Windows.Forms.RadioButton
    Friend WithEvents RdoGrid1 As System.Windows.Forms.RadioButton
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
End Class
