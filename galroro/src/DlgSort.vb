' Builds sort-column lists. Picking an entry in ListBox1 or ListBox2 appends a row to
' ListBoxUpDown1 or ListBoxUpDown2, since both handlers call ListBoxSelChanged with the list
' number. The shared constructor runs InterfaceMTC.Startup before first use.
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

    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ListBoxSelChanged(1)

    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged

        ListBoxSelChanged(2)

    End Sub

    ''' <summary>
    ''' Adds the column chosen in list n to the sort columns of that list.
    ''' </summary>
    Private Sub ListBoxSelChanged(ByVal n As Integer)
        ' IIf returns Object, and any n other than 1 selects the second list.
        Dim lst As ListBox = IIf(n = 1, ListBox1, ListBox2)
        Dim sortCols As ListViewUpDown.ListViewUpDown = IIf(n = 1, ListBoxUpDown1, ListBoxUpDown2)
        ' Clearing the selection also raises the event, so nothing is added then.
        If lst.SelectedItem Is Nothing Then Exit Sub
        ' Reselecting a column adds a duplicate row, with text only in the first of four cells.
        sortCols.LstMain.Items.Add(New ListViewItem(New String() {lst.SelectedItem.ToString, "", "", ""}))
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)



    End Sub

End Class
