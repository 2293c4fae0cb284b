' Report viewer around a hosted web browser control, with a start address, saved and modified
' flags, and a snapshot folder that the caller sets. Print prints the control's page and close
' closes the form. OnActivated skips the base call, so Activated is never raised.
Partial Public Class rptBrowser
    Inherits System.Windows.Forms.Form
    Public StartUrl As String
    Public RegSaved As Boolean
    Public RegModified As Boolean


    Friend SnapFolderPath As String

    Private Sub BtnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Print()
    End Sub

    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
    End Sub


    Private Sub Print()
        AxWebBrowser1.Print()
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Close()
    End Sub

End Class
