''' <summary>
''' A form holding a BaseXTree and a mode number. Its confirm button sets DialogResult to OK, which
''' closes the form when it is shown modally.
''' </summary>
Public Class inputForm
    Inherits System.Windows.Forms.Form
    Friend Ctn As BaseXTree
    Friend Mode As Integer
    Private Sub BtnConfirm_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles BtnConfirm.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
