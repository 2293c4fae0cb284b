''' <summary>
''' Edits the four texts of the selected row of LV; OK writes them back, Cancel leaves the row.
''' </summary>
Public Class dialog
    Public LV As ListView

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim tmpItem As ListViewItem = LV.SelectedItems(0)
        tmpItem.SubItems(0).Text = TxtColName.Text
        tmpItem.SubItems(1).Text = TxtShowName.Text
        tmpItem.SubItems(2).Text = CmbExp.Text
        tmpItem.SubItems(3).Text = TxtTotleName.Text
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
