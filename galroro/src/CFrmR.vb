' Declares the state of a Windows form that works with two parallel data views. For each view it
' holds a dataset, entry and addition hashtables, filter strings, a current row, line numbers and
' change flags, alongside permission flags, help text and an XML configuration node. A shared
' constructor runs InterfaceMTC.Startup once, before the class is first used. Two menu commands
' send control out of the form: seek-select opens a modal DialogCFrmS owned by this form, and
' print passes the form itself to PrintView. Option Strict Off permits late binding and implicit
' narrowing conversions throughout the class.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.FileSystem
Imports System.Collections
Imports System.Data.SqlClient
Imports System.Xml
Imports System.Data
Partial Public Class CFrmR
	
	Inherits System.Windows.Forms.Form
	
    Private MainFrm As MFrm
	Friend CanEdit As Boolean
	Friend MenuPath As String


    'DtSet定义为WJGS.GSDataset，以便调用更多方法
    Private DtSet As WJGS.GSDataset


    Private DtSet1 As WJGS.GSDataset
    Private DtSet2 As WJGS.GSDataset
	
	''' <summary>
	''' Fields ending in 1 and 2 form matching sets with the same names and types, one set for each
	''' of the two views.
	''' </summary>
	Public HshList1 As Hashtable
	Public HshLstAdd1 As Hashtable
	Public IsReset1 As Boolean
    Private MaxLineNo1 As Integer '记录最大行号
    Private NewLineNo1 As Integer '在删除添加编号后记录新行号
	''' <summary>
	''' At class level Dim declares a Private field, so this flag is hidden while its
	''' IsTextTrueChanged1 counterpart is public.
	''' </summary>
	Dim IsTextChanged1 As Boolean
	Public IsTextTrueChanged1 As Boolean
	
	Public HshList2 As Hashtable
	Public HshLstAdd2 As Hashtable
	Public IsReset2 As Boolean
	Private MaxLineNo2 As Integer
	Private NewLineNo2 As Integer
	Private IsTextChanged2 As Boolean
	Public IsTextTrueChanged2 As Boolean
	''' <summary>
	''' This field is also declared with Dim, which makes it Private.
	''' </summary>
	Dim ActiveGridNo As Integer
	Public RelationStr As String
	
	Public Bkfilter1 As String
	Public Bkfilter2 As String
	Public BaseFilter1 As String
	Public BaseFilter2 As String
	Public RecentFilter1 As String
	Public RecentFilter2 As String
	Public CurrentRow1 As Integer
	Public CurrentRow2 As Integer
	Public IsFiltered1 As Boolean
	Public IsFiltered2 As Boolean
	Private PullUpLine As Integer
	Public PushDownLine As Integer
	
	'默认新节点父节点及兄节点编号
	Private DefaultParentNo As Integer
	Private DefaultBrotherNo As Integer
	Friend DirectQuit As Boolean
	'兄弟下拉菜单的行号
	Private BrotherMenuRow As Integer
	Private BrotherMenuText As String
	Public SelectedNodePath As String
	
	
	Public KeyColumn1 As System.Data.DataColumn
	Public KeyColumn2 As System.Data.DataColumn
	Public BkFormTitle As String
	Public BkSigChild1 As String
	Public BkSigChild2 As String
	Private BkStatusText As String
	Public NoStrict As Boolean
	Public Tbn1 As String
	Public Tbn2 As String
    Public HshColumns As System.Collections.Hashtable
	Public IsFirstPrint As Boolean
	Private TempStr1 As String
    Private TempStr2 As String
	Private TempStr3 As String
	Private StateFlag1 As Boolean
	Private StateFlag2 As Boolean
	Private StateFlag3 As Boolean
	
    Private SavedPos1 As Integer
    Private SavedPos2 As Integer

    Public HshStyle1 As System.Collections.Hashtable
    Public HshStyle2 As System.Collections.Hashtable
	
	Friend AllListsHidden As Boolean
	Friend List1Hidden As Boolean
	Friend List2Hidden As Boolean
	Public HelpFile As String
	Friend HelpKeyWord As String
	
	Public CanNew As Boolean
	Public CanModify As Boolean
	Public CanDelete As Boolean
	Public CanManage As Boolean
	
	Friend ConfigNode As XmlElement
	Friend SnapFolderPath As String
	Friend HelpText As String
    Private HelpStr As String

    ''' <summary>
    ''' Holds designer-created components so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A shared constructor runs once per application domain, before the first instance is created
    ''' or any shared member is accessed, so Startup finishes before any form of this type exists.
    ''' </summary>
    Shared Sub New()
        InterfaceMTC.Startup()
    End Sub

	Public Sub DataGrid1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

	End Sub
	Public Sub Handler1(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub
	Public Sub Handler2(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub
	Public Sub Handler3(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub

	Public Sub Handler4(ByVal sender As Object, ByVal e As System.EventArgs)

	End Sub


	Public Sub ReservedSub()


	End Sub
	
	
	
    ''' <summary>
    ''' Handles binds this method to the menu item's Click event, and the sender and event arguments
    ''' are not used.
    ''' </summary>
    Private Sub MenuItemSeekSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemSeekSelect.Click
        StartDlgSel()
    End Sub

    Private Sub MenuItemIOPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItemIOPrint.Click
        StartDLGPrint()
    End Sub
	
    ''' <summary>
    ''' Opens the data table selection dialog.
    ''' </summary>
    Private Sub StartDlgSel()
        ' ShowDialog(Me) blocks until the dialog closes and makes this form its owner, so the
        ' dialog stays above it; the returned DialogResult is ignored.
        Dim dlg As New DialogCFrmS
        dlg.ShowDialog(Me)
    End Sub

    Private Sub StartDLGPrint()
        ' Hands the form instance itself to PrintView rather than a single view or dataset.
        PrintView(Me)
    End Sub

    Private Sub Handler5(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Handler6(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
