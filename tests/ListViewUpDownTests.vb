''' <summary>
''' Drives a ListViewUpDown control on a shown form through its buttons and a simulated
''' double-click, checking row order, which row stays selected, and how the edit dialog reads and
''' writes a row. The constructor loads three rows of four sub-items each, and the button tests read
''' their results back through Rows and Selected. The dialog tests install an OnModal callback
''' before the double-click, because the dialog opens inside that call and the callback is what
''' fills it in and closes it.
''' </summary>
Public Class ListViewUpDownTests
    Implements IDisposable

    Private ReadOnly host As New Form
    Private ReadOnly ctl As New ListViewUpDown.ListViewUpDown

    Public Sub New()
        ' Splitting on | gives four sub-items per row; "b|B||" yields empty third and fourth
        ' sub-items, which the empty-total test relies on.
        For Each row As String In {"a|A|sum|Total A", "b|B||", "c|C|count|Total C"}
            ctl.LstMain.Items.Add(New ListViewItem(row.Split("|"c)))
        Next
        host.Controls.Add(ctl)
        host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        host.Dispose()
    End Sub

    Private Function Rows() As String
        ' Joins the first and fourth sub-item of each row with commas, so the initial list reads
        ' "aTotal A,b,cTotal C"; row b contributes only its key.
        Return String.Join(",", ctl.LstMain.Items.Cast(Of ListViewItem).Select(Function(it) it.SubItems(0).Text & it.SubItems(3).Text))
    End Function

    Private Function Selected() As Integer
        ' Throws if nothing is selected, so each test selects a row before asking.
        Return ctl.LstMain.SelectedIndices(0)
    End Function

    Private Sub DoubleClickRow(ByVal index As Integer)
        ctl.LstMain.Items(index).Selected = True
        ' OnDoubleClick is protected on Control, so reflection is how the list's DoubleClick
        ' handlers are raised from outside the control.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctl.LstMain, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Up_MovesTheSelectedRowUpAndTheSelectionFollows()
        ctl.LstMain.Items(2).Selected = True
        ctl.BtnUp.PerformClick()
        Assert.Equal("aTotal A,cTotal C,b", Rows())
        Assert.Equal(1, Selected())
    End Sub

    <Fact>
    Public Sub Down_MovesTheSelectedRowDownAndTheSelectionFollows()
        ctl.LstMain.Items(0).Selected = True
        ctl.BtnDown.PerformClick()
        Assert.Equal("b,aTotal A,cTotal C", Rows())
        Assert.Equal(1, Selected())
    End Sub

    <Fact>
    Public Sub UpOnTheTopRowDownOnTheLastRowAndNoSelectionChangeNothing()
        Dim before As String = Rows()
        ctl.BtnUp.PerformClick()
        ctl.BtnDown.PerformClick()
        ctl.LstMain.Items(0).Selected = True
        ctl.BtnUp.PerformClick()
        Assert.Equal(0, Selected())
        ctl.LstMain.Items(2).Selected = True
        ctl.BtnDown.PerformClick()
        Assert.Equal(2, Selected())
        Assert.Equal(before, Rows())
    End Sub

    <Fact>
    Public Sub DoubleClick_OpensTheFilledDialogAndOkWritesTheRowBack()
        Dim texts As String = Nothing
        OnModal(Sub(f As Form)
                    Dim dlg As ListViewUpDown.dialog = DirectCast(f, ListViewUpDown.dialog)
                    texts = String.Join("|", dlg.TxtColName.Text, dlg.TxtShowName.Text, dlg.CmbExp.Text, dlg.TxtTotleName.Text)
                    dlg.TxtShowName.Text = "Amount"
                    dlg.TxtTotleName.Text = "Grand total"
                    dlg.BtnOK.PerformClick()
                End Sub)
        DoubleClickRow(2)
        Assert.Equal("c|C|count|Total C", texts)
        Dim row As ListViewItem = ctl.LstMain.Items(2)
        Assert.Equal("c|Amount|count|Grand total", String.Join("|", row.SubItems(0).Text, row.SubItems(1).Text, row.SubItems(2).Text, row.SubItems(3).Text))
    End Sub

    <Fact>
    Public Sub EmptyTotalHidesTheTotalFieldAndCancelLeavesTheRow()
        Dim hidden As Boolean = False
        OnModal(Sub(f As Form)
                    Dim dlg As ListViewUpDown.dialog = DirectCast(f, ListViewUpDown.dialog)
                    ' Not binds tighter than And, so this is True only when both the total box and
                    ' the prompt label are hidden.
                    hidden = Not dlg.TxtTotleName.Visible And Not dlg.LblPrompt.Visible
                    dlg.TxtShowName.Text = "changed"
                    dlg.BtnCancel.PerformClick()
                End Sub)
        DoubleClickRow(1)
        Assert.True(hidden)
        Assert.Equal("B", ctl.LstMain.Items(1).SubItems(1).Text)
    End Sub
End Class
