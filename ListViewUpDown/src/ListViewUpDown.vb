''' <summary>
''' Shifts the selected rows of LstMain up or down one place and opens a dialog to edit a
''' double-clicked row. Rows are never removed or reinserted: each move swaps the subitem texts of a
''' row with those of its neighbour, then moves the selection flag to the neighbour so the highlight
''' follows the data.
''' </summary>
Public Class ListViewUpDown

    Private Sub BtnUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUp.Click
        If Me.LstMain.Items.Count < 1 Then Exit Sub
        Dim inarr As ListView.SelectedIndexCollection = Me.LstMain.SelectedIndices
        If inarr Is Nothing Then Exit Sub
        If inarr.Count < 1 Then Exit Sub
        ' Only the first selected index is checked, so if it is row 0 the whole move is refused.
        If inarr(0) = 0 Then Exit Sub
        Dim i, n As Integer
        For n = 0 To inarr.Count - 1
            i = inarr(n)
            Dim o As Integer = i - 1
            ' Clones keep both original texts, because the first assignment below overwrites row
            ' o; with rows A,B and index 1 selected, row 0 becomes B and row 1 becomes A.
            Dim tmpItem As ListViewItem = Me.LstMain.Items.Item(i).Clone
            Dim pre As ListViewItem = Me.LstMain.Items.Item(o).Clone()
            ' The loop runs over row i's subitem count, so row o needs at least as many subitems.
            For j = 0 To tmpItem.SubItems.Count - 1
                Me.LstMain.Items.Item(o).SubItems(j).Text = tmpItem.SubItems(j).Text
                Me.LstMain.Items.Item(i).SubItems(j).Text = pre.SubItems(j).Text
            Next
            Me.LstMain.Items(i).Selected = False
            Me.LstMain.Items(o).Selected = True
        Next
    End Sub

    Private Sub BtnDown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDown.Click
        If Me.LstMain.Items.Count < 1 Then Exit Sub
        Dim inarr As ListView.SelectedIndexCollection = Me.LstMain.SelectedIndices
        If inarr Is Nothing Or inarr.Count < 1 Then Exit Sub
        ' This mirrors the up guard: nothing moves when the first selected index is already the
        ' last row.
        If inarr(0) = (Me.LstMain.Items.Count - 1) Then Exit Sub
        Dim i, n As Integer
        For n = 0 To inarr.Count - 1
            i = inarr(n)
            Dim o As Integer = i + 1

            Dim tmpItem As ListViewItem = Me.LstMain.Items.Item(i).Clone
            Dim pre As ListViewItem = Me.LstMain.Items.Item(o).Clone()
            For j = 0 To tmpItem.SubItems.Count - 1
                Me.LstMain.Items.Item(o).SubItems(j).Text = tmpItem.SubItems(j).Text
                Me.LstMain.Items.Item(i).SubItems(j).Text = pre.SubItems(j).Text
            Next
            Me.LstMain.Items(i).Selected = False
            Me.LstMain.Items(o).Selected = True
        Next
    End Sub

    Private Sub LstMain_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstMain.DoubleClick
        If Me.LstMain.SelectedItems Is Nothing OrElse Me.LstMain.SelectedItems.Count < 1 Then Exit Sub
        Dim tmpItem As ListViewItem = Me.LstMain.SelectedItems(0)
        Dim diaNew As New dialog
        diaNew.TxtColName.Text = tmpItem.SubItems(0).Text
        diaNew.TxtShowName.Text = tmpItem.SubItems(1).Text
        diaNew.CmbExp.Text = tmpItem.SubItems(2).Text
        ' In Visual Basic, comparing a string to Nothing is also true for an empty string, so a
        ' blank fourth column hides the total-name field and its prompt.
        If tmpItem.SubItems(3).Text = Nothing Then
            diaNew.TxtTotleName.Visible = False
            diaNew.LblPrompt.Visible = False
        Else
            diaNew.TxtTotleName.Text = tmpItem.SubItems(3).Text
        End If
        ' The dialog receives the ListView object itself, not copies of its texts.
        diaNew.LV = Me.LstMain
        diaNew.ShowDialog()
        diaNew.Dispose()
    End Sub
End Class
