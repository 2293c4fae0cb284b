' Dialog form whose public fields let a caller record which kind of owner opened it; its cancel
' button closes it with a Cancel result.
#Region "类:CFrmSDialog"
Public Class CFrmSDialog
    Inherits System.Windows.Forms.Form

    Public HshCLN As Hashtable
    Public OwnerIsCFrmS As CFrmS
    Public OwnerIsDialog As DialogCFrmS
    Public OwnerIsDialogM As DialogCFrmM
    Public OwnerIsDataFormS As DataFormS
    Public StopSig As Boolean
    Friend SnapFolderPath As String

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    'MTC+
    Shared Sub New()
        ' A shared constructor runs once, before the type is first used, so InterfaceMTC.Startup
        ' comes before any instance exists.
        InterfaceMTC.Startup()
    End Sub
    'MTC+

End Class
#End Region
