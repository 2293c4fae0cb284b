''' <summary>
''' Dialog form holding two grid and table-style pairs with their column counts, column and format
''' hash tables, plus a config element and dataset that the caller supplies. Of its button handlers,
''' only cancel has a body. Setting DialogResult to Cancel closes the form when it was opened with
''' ShowDialog.
''' </summary>
Public Class output
    Inherits System.Windows.Forms.Form

    Public TS1, TS2 As DataGridTableStyle
    Public Grid1, Grid2 As DataGrid
    Public Gc1, Gc2 As Integer
    Private HsCol1, HsCol2 As Hashtable
    Public EXT As String
    Public OwnerRL As String
    Public IsCFrmR As Boolean
    Public HsFmt1, HsFmt2 As Hashtable
    Friend FormCfgNode As System.Xml.XmlElement
    Friend DS As WJGS.GSDataset

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, _
                 ByVal e As System.EventArgs)
        DialogResult = DialogResult.Cancel
    End Sub

    Private Sub BtnFilePath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As Object, _
         ByVal e As System.EventArgs)
    End Sub

    Private Sub BtnPrintSetUp_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
