' Holds the state of the MFrm form: name and number strings, schedule flags and times, hashtables,
' public DataView lookup fields, panel sizes and a login form. The shared constructor calls
' InterfaceMTC.Startup once, before the class is first used. The one method has an empty body.
Imports WJGS.Organization
Imports WJGS.Organization.Urgency
Imports WJGS.Organization.Office
Imports WJGS.Organization.Personnel
Imports WJGS.Organization.Archives
Imports WJGS.Organization.Affair
Imports WJGS.Organization.Information
Imports WJGS.Organization.Resetpasswords
Imports WJGS.JC
Imports WJGS.GS
Imports WJGS.GX
Imports System.Threading.Thread


Public Class MFrm

    '*************************************************************
    '银行代码、银行代码描述变量定义
    '*************************************************************
    Private MEMNO As WJGS.GSDataset
    Dim GsCname As String
    Dim GsEname As String
    Dim BankNo As String
    ''' <summary>
    ''' Long is 64-bit in Visual Basic, so these values are not limited to the Integer range.
    ''' </summary>
    Dim CardScreen As Long
    Dim Scheduled_Time0 As Long
    Dim bScheduled As Boolean

    Dim t0num As Hashtable
    Dim t0cname As Hashtable
    Dim t0dataaccesstime As Hashtable


    Dim formsview As Boolean
    Dim isdialogok As Boolean

    Friend HelpFile As String
    Friend bCondition As Boolean
    '************************************************************
    Private tNewWork As Threading.Thread
    Dim taskTime As Long
    Dim TaskNumber As String
    Dim byupdateRecord As Boolean
    Dim byDeleteRecord As Boolean

    ''' <summary>
    ''' In Visual Basic a single As clause types every name in the list, so all eight fields here
    ''' are DataView.
    ''' </summary>
    Public Factory, Material, Standard, Dimension, Spec1, Spec2, GoodsType, GoodsClass As DataView
    Public ComFriend, ComSupplier, ComRelative, ComCustomer, ComTransport, ComWorks, ComWarehouse, ComOthers As DataView

    '为实现六联单管理，增加有关六联单的变量
    Public HshSqlAdapter As Hashtable
    Public HshNoNull_contract As Hashtable
    Public HshGCRange As Hashtable
    Public HshGCDv As Hashtable
    Public HshGCHead As Hashtable '按格式保存六联单各联“第联”后面的文字，形如：“第 X 联 ”
    Public SpecNoNull As Hashtable

    Friend HelpText As String
    Public HshDialogOk As Hashtable

    '*************************************************************
    '显示系统面板定义
    '*************************************************************
    Private SysPanels As Hashtable
    Private dblWidth As Double
    Private dblHeight As Double
    '***********定义自定义用户信息，UserId参加cn_cpxx\CnZDJL赋值*************
    Private FrmLogin As FrmLoginSimple

    ''' <summary>
    ''' The runtime runs a shared constructor at most once, before the first instance or shared
    ''' member of MFrm is used.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

    ''' <summary>
    ''' Its body is empty, and it has no Handles clause.
    ''' </summary>
    Private Sub MenuItemBlank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
