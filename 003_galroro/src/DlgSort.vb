Imports System.Windows.Forms

Public Class DlgSort
    Public TS1 As DataGridTableStyle
    Public TS2 As DataGridTableStyle
    Public Grid1 As DataGrid
    Public Grid2 As DataGrid
    Public FormName As String
    Public HshCol1 As Hashtable
    Public HshCol2 As Hashtable
    Public MaxSortCol As Integer

    Friend SnapFolderPath As String
    Public List2Disable As Boolean

    ''' <summary>
    ''' Runs once, before the first DlgSort is created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' The argument tells ListBoxSelChanged which list raised the event; ListBox2 passes 2.
        ListBoxSelChanged(1)

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

        ListBoxSelChanged(2)

    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

End Class
