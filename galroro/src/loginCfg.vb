''' <summary>
''' Edits a login configuration kept as attributes of one XML element. Confirming runs SaveSettings,
''' which overwrites the element's server, account and option attributes with the current control
''' values, the port as the numeric box's value text and the two check boxes as True or False, then
''' sets DialogResult to OK. Cancelling sets DialogResult to Cancel and writes nothing. The element
''' must be assigned before confirming, since saving writes through it.
''' </summary>
Public Class loginCfg
    Private docx As Xml.XmlElement
    Private funcName As String
    Private projname As String

    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveSettings()
    End Sub

    ''' <summary>
    ''' Writes the dialog's settings into its config element and closes with OK.
    ''' </summary>
    Private Sub SaveSettings()
        docx.SetAttribute("domain", CmbServerDom.Text)
        docx.SetAttribute("catalog", CmbServerCat.Text)
        docx.SetAttribute("server", TxtServerUrl.Text)
        docx.SetAttribute("port", NumUpDownPort.Value.ToString)
        docx.SetAttribute("account", TxtAccount.Text)
        docx.SetAttribute("rid", TxtRid.Text)
        docx.SetAttribute("dynacol", ChkDynaCol.Checked.ToString)
        docx.SetAttribute("cache", ChkCache.Checked.ToString)
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub CmbServerCat_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CmbServerDom_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
