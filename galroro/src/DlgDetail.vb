' Detail dialog. Before showing it, the caller fills in the control list, original cell values,
' owner references, edit flag, row number and table style. Cancelling closes it with a Cancel
' result.
#Region "类:DlgDetail"
Public Class DlgDetail
    Inherits System.Windows.Forms.Form

#Region "窗体属性"
    Public HshCLN As Hashtable    '控件列表
    Public HshOCV As Hashtable    '原始单元格的值列表
    Friend OwnerIsCFrmS As CFrmS
    Friend OwnerIsCFrmM As CFrmM
    Friend OwnerIsCFrmR As CFrmR
    Friend OwnerIsDataFormS As Object
    Friend OwnerIsDataFormM As DataFormM
    Public OwnerCanEdit As Boolean    '所有者是否可以编辑
    Public RowNo As Integer    '行号（针对当前所有者）
    Public TS As System.Windows.Forms.DataGridTableStyle
    Public HasUnion As Boolean
    Friend SnapFolderPath As String
#End Region

#Region " 事件程序 "

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' For a form shown with ShowDialog, setting DialogResult hides the form and returns Cancel
        ' to the caller.
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub Panel2_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

#End Region

    'MTC+
    Shared Sub New()
        ' Runs once per type, before the first instance or shared access.
        InterfaceMTC.Startup()
    End Sub
    'MTC+

End Class
#End Region
