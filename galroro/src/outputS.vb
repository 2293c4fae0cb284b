''' <summary>
''' Single-grid counterpart of output, with one table style, grid, column count and column hash
''' table. Its cancel handler sets DialogResult to Cancel, which closes a modally shown form.
''' </summary>
Public Class outputS
    Inherits System.Windows.Forms.Form

    Public TS1 As DataGridTableStyle
    Public Grid1 As DataGrid
    Public Gc1 As Integer
    Private HsCol1 As Hashtable
    Public EXT As String
    Friend FormCfgNode As System.Xml.XmlElement

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    Private Sub BtnCancel_Click(ByVal sender As System.Object, _
     ByVal e As System.EventArgs)
        DialogResult = DialogResult.Cancel
    End Sub

End Class
