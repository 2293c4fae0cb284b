''' <summary>
''' A dialog form holding references to several possible owner form types, a stop flag and a
''' snapshot folder path; its Cancel button closes it with a Cancel result.
''' </summary>
Public Class CFrmMDialog
    Public HshCLN As Hashtable
    Friend OwnerIsDataFormM As DataFormM
    Friend OwnerIsCFrmM As CFrmM
    Friend OwnerIsDialog As DialogCFrmM
    Friend OwnerIsCFrmR As CFrmR
    Public StopSig As Boolean       '指示是否停止正在进行的网络性能测试
    Friend SnapFolderPath As String     '快照所在文件夹名

    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' On a form shown with ShowDialog, setting DialogResult closes the form and makes
        ' ShowDialog return Cancel.
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHelp.Click

    End Sub


    Shared Sub New()
        ' Being in a shared constructor, this startup call runs once, before the first instance or
        ' shared member of this class is used.
        InterfaceMTC.Startup()
    End Sub

End Class
