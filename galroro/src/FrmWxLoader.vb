' Lists the loader's projects, taken from the keys of HshWxFiles, in sorted order and shows the
' selected project's name and code attributes and its inner text. Init must run first: it keeps
' the given document, fills the list and selects the first entry.
Imports System.Windows.Forms.MessageBox

Partial Public Class FrmWxLoader

    '定义SplashForm变量
    Private splashForm As FrmSplash2

    Private doc0 As Xml.XmlDocument


    ''' <summary>
    ''' Lists the loader's projects (HshWxFiles) and selects the first; False when there is none.
    ''' </summary>
    Public Function Init(ByVal doc As Xml.XmlDocument) As Boolean
        doc0 = doc
        ' With no projects the list stays empty and nothing is selected, so the selection handler
        ' never runs.
        If HshWxFiles.Count = 0 Then Return False
        Dim names As New ArrayList(HshWxFiles.Keys)
        names.Sort()
        LstProj.Items.AddRange(names.ToArray())
        ' Selecting index 0 raises SelectedIndexChanged, which fills the text boxes for the first
        ' name.
        LstProj.SelectedIndex = 0
        Return True
    End Function

    Private Sub LstProj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LstProj.SelectedIndexChanged
        Dim proj As Xml.XmlElement = HshWxFiles(LstProj.SelectedItem)
        txtProjName.Text = proj.GetAttribute("name")
        txtProjCode.Text = proj.GetAttribute("code")
        txtIntro.Text = proj.InnerText
    End Sub

    Private Sub BtnTryLogin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        End
    End Sub

    Private Sub BtnSetting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RemoveDefaultItemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


End Class
