''' <summary>
''' Form that takes a control table, an owner form reference and a grid table style through its
''' fields. Its cancel button closes it with a Cancel result.
''' </summary>
Public Class DlgBatModify
    Inherits System.Windows.Forms.Form

    Public HshCLN As Hashtable
    Friend OwnerCFrmS As CFrmS
    Friend OwnerCFrmM As CFrmM
    Friend OwnerCFrmR As CFrmR
    Friend OwnerDataFormS As DataFormS
    Friend OwnerDataFormM As DataFormM
    Public TS As DataGridTableStyle
    Friend HasUnion As Boolean
    Friend SnapFolderPath As String

#Region "事件程序"

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnHelp.Click

    End Sub
#End Region

    'MTC+
    Shared Sub New()
        ' Runs once, before the class is first used.
        InterfaceMTC.Startup()
    End Sub
    'MTC+

End Class
