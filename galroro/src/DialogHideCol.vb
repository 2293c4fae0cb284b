' Dialog form with two grids, their table styles and two XML elements as public fields for a
' caller to fill in. Its close button ends it with a Cancel result, and its help button passes a
' fixed code to KB.Send.
Imports System.Xml

Public Class DialogHideCol
    Inherits System.Windows.Forms.Form

    Public TS1 As System.Windows.Forms.DataGridTableStyle
    Public TS2 As System.Windows.Forms.DataGridTableStyle
    Public Grid1 As System.Windows.Forms.DataGrid
    Public Grid2 As System.Windows.Forms.DataGrid
    Public HcNode1 As XmlElement
    Public HcNode2 As XmlElement
    Friend SnapFolderPath As String

#Region "事件程序"

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHelp.Click
        KB.Send(112)
    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    'MTC+
    Shared Sub New()
        ' This runs once per type, before first use, so InterfaceMTC.Startup has already completed
        ' when any instance is created.
        InterfaceMTC.Startup()
    End Sub
    'MTC+

End Class
