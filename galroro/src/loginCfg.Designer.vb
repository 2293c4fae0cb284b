Partial Class loginCfg
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents BtnConfirm As System.Windows.Forms.Button
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ChkDynaCol As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCache As System.Windows.Forms.CheckBox
    Friend WithEvents NumUpDownPort As System.Windows.Forms.NumericUpDown
    Friend WithEvents CmbServerCat As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtAccount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtServerUrl As System.Windows.Forms.TextBox
    Friend WithEvents LblRid As System.Windows.Forms.Label
    Friend WithEvents TxtRid As System.Windows.Forms.TextBox
    Friend WithEvents BtnHelp As System.Windows.Forms.Button
    Friend WithEvents CmbServerDom As System.Windows.Forms.ComboBox
    Friend WithEvents LblDomain As System.Windows.Forms.Label
End Class
