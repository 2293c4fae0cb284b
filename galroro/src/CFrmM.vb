' Defines a Windows Forms form that holds a GsData dataset and the state for two grids, such as
' filters, sort strings, column tables and edit flags. Menu handlers hand off to private routines.
' Save calls AcceptChanges on GsData. Delete removes the current row of the table named by Tbn1
' through the form's binding context. The shared constructor runs InterfaceMTC.Startup before the
' form is first created.
Option Strict Off
Option Explicit On

Imports WJGS
Imports System.Xml
Imports System.Web
Imports System.Windows.Forms

Public Class CFrmM
    Dim MainFrm As MFrm
    Friend CanEdit As Boolean
    Friend MenuPath As String
    ''' <summary>
    ''' Data source for both saving and row deletion, so it must be assigned before either menu
    ''' action runs.
    ''' </summary>
    Dim GsData As WJGS.GSDataset
    Dim GsData1 As WJGS.GSDataset
    Dim GsData2 As WJGS.GSDataset
    Public HshCols1, HshColTexts1 As Hashtable
    Dim ColCount1, RowCount1 As Integer
    Dim IsTextChanged1 As Boolean
    Public IsTextTrueChanged1 As Boolean
    Public HshCols2, HshColTexts2 As Hashtable
    Dim ColCount2, RowCount2 As Integer
    Dim IsTextChanged2 As Boolean
    Public IsTextTrueChanged2 As Boolean

    Dim ActiveGridNo As Integer

    Public RelationStr As String
    Public Bkfilter1, Bkfilter2, BaseFilter1, BaseFilter2, RecentFilter1, RecentFilter2 As String
    Public ReservPos1, ReservPos2 As Integer
    Public InSeeking1, InSeeking2 As Boolean
    Dim OldRowPos As Integer
    Public PushDownLine As Integer '下压行数
    Dim MouseX, MouseY As Integer

    Friend DirectQuit As Boolean

    Dim ChangeCount As Integer
    Dim LastSeekText As String


    Dim KeyColumn1 As DataColumn
    Dim KeyColumn2 As DataColumn
    Public BkFormTitle As String
    Public BkSigChild1 As String
    Public BkSigChild2 As String
    Friend FlgChgStatus As String
    Public NoStrict As Boolean
    ''' <summary>
    ''' Used as the data member name when DelLine looks up the binding for GsData.
    ''' </summary>
    Friend Tbn1 As String
    Friend Tbn2 As String
    Public HshDlgSel As Hashtable
    Public HshListDv1 As Hashtable
    Public HshListDv2 As Hashtable

    Dim CurrentColIndex As Integer
    Dim SortStr1 As String
    Dim SortStr2 As String
    Dim LastFilter As String
    Dim IsLoading, IsClosing, IsSaving As Boolean
    Dim SplitPos1, SplitPos2 As Integer
    Dim IsInitialized As Boolean
    Friend IsFirstPrint As Boolean
    Friend IsUpdating As Boolean
    Public ReportUrl As String
    Public DlgPipeIn As DlgPipeIn
    Public HshDvFilter1, HshDvFilter2 As Hashtable
    Dim BkDataSet As DataSet
    Friend AllListsHidden As Boolean
    Friend ColTextChanged1 As Boolean
    Friend ColTextChanged2 As Boolean
    Public ForbidClose As Boolean
    Public HelpFile As String
    Friend HelpKeyWord As String
    Dim DefaultTitle As String
    Public ExtraParam As String
    Public Horizontal As Boolean
    Dim LastKeyCode As Integer
    Dim IsMouseDown As Boolean
    Dim HitType1, HitType2 As DataGrid.HitTestType
    Dim IsDragging1 As Boolean
    Dim IsDragging2 As Boolean
    Public OptionFlag1 As Boolean
    Public OptionFlag2 As Boolean
    Public OptionFlag3 As Boolean
    Public OptionFlag4 As Boolean
    Friend ConfigElement As XmlElement
    Friend SnapFolderPath As String
    Dim SnapFileName As String

    Public HshDefVal As Hashtable
    Friend HelpText As String

    Private Sub MenuItemSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemSave.Click

        SaveChange()

    End Sub

    Private Sub MenuItemDelLine_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MenuItemDelLine.Click

        DelLine()

    End Sub

    ''' <summary>
    ''' Without an As clause this returns Object under Option Strict Off, and the base form always
    ''' returns an empty string. Derived forms may override it.
    ''' </summary>
    Protected Overridable Function GetDealMethod()
        GetDealMethod = ""
    End Function


    Private Sub MenuItemIOPrint_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

        StartDLGPrint()

    End Sub

    ''' <summary>
    ''' Commits the edits made in the form's data.
    ''' </summary>
    Private Sub SaveChange()
        GsData.AcceptChanges()
    End Sub

    ''' <summary>
    ''' Deletes the current row of the base table.
    ''' </summary>
    Private Sub DelLine()
        ' The CurrencyManager for this data source and member tracks the bound current row. Its
        ' Position is -1 when the list has no current row, and the guard below skips removal in
        ' that case.
        Dim cm As CurrencyManager = BindingContext(GsData, Tbn1)
        ' For example, with three rows and the current position at 1, RemoveAt(1) removes the
        ' second row.
        If cm.Position >= 0 Then cm.RemoveAt(cm.Position)
    End Sub

    Private Sub StartDLGPrint()
        ' The form passes itself, so whatever PrintView produces is built from this instance.
        PrintView(Me)
    End Sub

    Private Sub MenuItemSeekUpdate_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)

    End Sub
    Sub New()

        MyBase.New()

        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()


    End Sub

    Shared Sub New()
        ' A shared constructor runs once, before the first instance is created or a shared member
        ' is used, so Startup runs ahead of every New.
        InterfaceMTC.Startup()
    End Sub
End Class
