''' <summary>
''' Windows Forms dialog whose constructor builds its controls through InitializeComponent and which
''' exposes public fields for the form folder path, the import form XML node, the import field list
''' with its grid captions, and a DataSet.
''' </summary>
Public Class DlgPipeIn

#Region " Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#End Region
#Region " Variables "
    Public FormPath As String   '包含表单所在目录的完整路径
    Public ImpFormNode As Xml.XmlElement  '导入表单结点
    Public ArrItems As ArrayList  '导入字段
    Public ArrCap As ArrayList  '数据栅格标题，和导入字段是对应的
    Public DS As DataSet
#End Region
#Region " Event Handlers "
    Private Sub BtnConfirm_OnClick(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

#End Region

End Class
