Imports System.Collections
Imports WJGS
Imports System.Data.OleDb
''' <summary>
''' The Form base class and the control fields are declared in the designer partial, and its Dispose
''' frees the components container.
''' </summary>
Public Class DlgInpFile

#Region " Windows 窗体设计器生成的代码 "

    ''' <summary>
    ''' InitializeComponent must run before any control is touched, because it creates every control
    ''' the designer file declares.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()

    End Sub

#End Region
#Region " Variables "
    Private mTableName2Imp As String '导入的表（如果导入的是Oracle数据库文件）
    Private mImpCols As DataTable '导入文件或者数据库中选中的字段
    Private mExpCols As DataTable '导出字段
    Private mImpTable As DataTable '选中的单一表字段
    Private mGridColsStyle As DataGridTableStyle '列宽样式
    Private mImpColsStyle As DataGridTableStyle '列宽样式
    Private mExpTableStyle As DataGridTableStyle '列宽样式
    Private miPath As String '源路径
    Private mConTxt As String '源连接字符串
    Private mExpDoc As Xml.XmlDocument '确定一个结点，新的一组设置将加在它后面
    Private mSnaps() As String
    Private mSnapTable As DataTable
    Private mSnapName As String
    Friend SnapFolderPath As String
    Private alIDAndItemNum As Hashtable '记录每个项目名称和项目个数
    Private alIDAndKey As Hashtable '记录每个项目名称和最大的key
    Private alItemName As Hashtable
    Private mNode As Xml.XmlElement
    Private bShowed As Boolean
    Private setnode As Xml.XmlElement
    Private chkOrCanIsEnabled As Boolean
#End Region

#Region " Event Handlers "
    '选择字符编码
    Private Sub ChangeCom(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    '选择分隔符
    Private Sub CmbDeliter_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    '选择或者输入数据源
    Private Sub TxtFilePath_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Double-clicking the path box hands path selection to SelectFilePath.
        Call SelectFilePath()
    End Sub
    '转换导出的列名的大小写
    Private Sub CmbTitle_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A new case choice applies at once through ChangeNewTitleCaption.
        Call ChangeNewTitleCaption()
    End Sub
    '是否清除引号
    Private Sub ChkClearQuot_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
    '是否将设置保存到标准配置文件DtsOptions.Xml
    Private Sub ChkSaveSettings_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub
#End Region

    ''' <summary>
    ''' Lets the user pick the source file and puts its path in the path box.
    ''' </summary>
    Private Sub SelectFilePath()
        If OpenFileDialog1.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        miPath = OpenFileDialog1.FileName
        TxtFilePath.Text = miPath
    End Sub

    ''' <summary>
    ''' Changes the case of the new column title as CmbTitle chooses: unchanged, upper or lower.
    ''' </summary>
    Private Sub ChangeNewTitleCaption()
        Select Case CmbTitle.SelectedIndex
            Case 1
                TxtNewTitle.Text = UCase(TxtNewTitle.Text)
            Case 2
                TxtNewTitle.Text = LCase(TxtNewTitle.Text)
        End Select
    End Sub
End Class
