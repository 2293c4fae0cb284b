Partial Class DlgSort
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBoxUpDown1 As ListViewUpDown.ListViewUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ListBoxUpDown2 As ListViewUpDown.ListViewUpDown
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnClose As System.Windows.Forms.Button
    Friend WithEvents Chkdesc1 As System.Windows.Forms.CheckBox
    Friend WithEvents Chkdesc2 As System.Windows.Forms.CheckBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents ChkFixed2 As System.Windows.Forms.CheckBox
    Friend WithEvents ChkFixed1 As System.Windows.Forms.CheckBox
End Class
