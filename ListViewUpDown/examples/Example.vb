' Hosts the ListViewUpDown control in a window and fills it from a text file:
' one row per line, four fields separated by tabs.
Module Example
    Sub Main(ByVal args() As String)
        Dim frm As New Form
        Dim ctl As New ListViewUpDown.ListViewUpDown
        ctl.Dock = DockStyle.Fill
        For Each line As String In IO.File.ReadAllLines(args(0))
            Dim fields() As String = (line & vbTab & vbTab & vbTab).Split(vbTab)
            ctl.LstMain.Items.Add(New ListViewItem(New String() {fields(0), fields(1), fields(2), fields(3)}))
        Next
        frm.Text = "ListViewUpDown"
        frm.ClientSize = ctl.Size
        frm.Controls.Add(ctl)
        Application.Run(frm)
    End Sub
End Module
