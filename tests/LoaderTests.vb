''' <summary>
''' Exercises the project loader: CheckLoader's start mode (0 with no projects, the project count up
''' to two, 3 when one is marked default) and FrmWxLoader.Init filling its list from shared state.
''' The constructor points XmlDir at a fresh folder and replaces HshWxFiles, so no test sees
''' another's projects.
''' </summary>
Public Class LoaderTests
    Public Sub New()
        XmlDir = NewDir()
        HshWxFiles = New Hashtable
    End Sub

    Private Sub WriteLoader(ByVal projects As String)
        File.WriteAllText(XmlDir & "/wxloader.xml", "<projects>" & projects & "</projects>")
    End Sub

    <Theory>
    <InlineData(Nothing, 0)>
    <InlineData("", 0)>
    <InlineData("<project name='Sales' code='s' />", 1)>
    <InlineData("<project name='Sales' code='s' /><project name='Stock' code='t' />", 2)>
    <InlineData("<project name='Sales' code='s' /><project name='Stock' code='t' default='true' />", 3)>
    Public Sub CheckLoader_GivesTheStartMode(ByVal projects As String, ByVal mode As Integer)
        If projects IsNot Nothing Then WriteLoader(projects)
        Dim ret As String = ""
        Assert.Equal(mode, New ClsWxLoader().CheckLoader(ret))
        ' A message comes back in ret only for mode 0, which covers both a missing file and an
        ' empty project list.
        Assert.Equal(mode = 0, ret <> "")
    End Sub

    <Fact>
    Public Sub Init_ListsTheProjectsOrFailsWithNone()
        WriteLoader("<project name='Stock' code='t'>Stock intro</project><project name='Sales' code='s'>Sales intro</project>")
        ' Run only for the shared state that Init reads; clearing HshWxFiles below makes the next
        ' Init return False.
        Call New ClsWxLoader().CheckLoader("")
        Using frm As New FrmWxLoader
            Assert.True(frm.Init(Nothing))
            ' Listed by name, so Sales comes first although Stock was written first.
            Assert.Equal({"Sales", "Stock"}, frm.LstProj.Items.Cast(Of String)())
            Assert.Equal({"Sales", "s", "Sales intro"}, {frm.txtProjName.Text, frm.txtProjCode.Text, frm.txtIntro.Text})
            frm.LstProj.SelectedIndex = 1
            Assert.Equal("t", frm.txtProjCode.Text)
        End Using
        HshWxFiles.Clear()
        Using frm As New FrmWxLoader
            Assert.False(frm.Init(Nothing))
        End Using
    End Sub
End Class
