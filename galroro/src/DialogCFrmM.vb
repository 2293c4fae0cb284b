Imports System.Windows.Forms
Imports System.Data
Imports WJGS.ControlList
Imports WJGS.OleUtils
Imports WJGS.DataView

Partial Public Class DialogCFrmM
    Inherits System.Windows.Forms.Form
    Private OwnerForm As MFrm
    Private GsDataset As WJGS.GSDataset
    Friend CanEdit As Boolean
#Region " FormEdit "
    ''' <summary>
    ''' Fields ending in 1 go with List1 and ColText1, and those ending in 2 go with List2 and
    ''' ColText2; change both sets together.
    ''' </summary>
    Public HshList1 As Hashtable
    Public IsReset1 As Boolean
    Private SelStart1 As Integer
    Private SelLength1 As Integer
    Private IsTextSame1 As Boolean 'CompareText( myText, selText)
    Public IsTextTrueChanged1 As Boolean
    Public HshList2 As Hashtable
    Public IsReset2 As Boolean
    Private SelStart2 As Integer
    Private SelLength2 As Integer
    Private IsTextSame2 As Boolean 'CompareText( myText, selText)
    Public IsTextTrueChanged2 As Boolean
#End Region
    Private EditState As Integer
    Public RelationStr As String
    Public Bkfilter1 As String
    Public Bkfilter2 As String
    Public BaseFilter1 As String
    Public BaseFilter2 As String
    Public RecentFilter1 As String
    Public RecentFilter2 As String
    Public ReservPos1 As Integer
    Public ReservPos2 As Integer

    Public InSeeking1 As Boolean
    Public InSeeking2 As Boolean
    Private LineOffset As Integer
    Public PushDownLine As Integer
    Private LineHeight As Integer ' per line height
    Private ReservedValue As Integer 'if(0) meanless
    Public SigColName As String ' SigColumnName
    Private GroupBoxStartX As Integer 'lbupdate groupbox start x
    Private ChildStr As String
    Private SigColumn1 As DataColumn
    Private SigColumn2 As DataColumn

    Public BkFormTitle As String

    Friend BkSigChild1 As String
    Friend BkSigChild2 As String

    Dim ChildListStr As String
    Public NoStrict As Boolean
    Friend Tbn1 As String
    Friend Tbn2 As String
    Dim SingleChild As String 'only one child case
    Dim PullDownText As String 'used to pull down button
    Dim UnchangedText As String 'nchanged
    Dim InLoading As Boolean
    Dim InResetting As Boolean
    Dim TmpDvFilter1 As Boolean 'tmp for dvfilter1
#Region " TarProp "
    Public TarDTN1 As String
    Public TarDTN2 As String
    Public TarDV1 As DataView
    Public TarDV2 As DataView
    Public TarRow1 As DataRow
    Public TarRow2 As DataRow
    Public TarRelStr As String
    Public HshTarCol1 As Hashtable
    Public HshTarCol2 As Hashtable
#End Region
    '-------------------------
    Public Intro1 As String
    Public Intro2 As String
    Public OnlyAddNew As Boolean 'used for tbn2, W/O modify
    Public Condition As String 'used for,split display
    Public Context As String 'used for,either
    Public AllInstead As Boolean 'used for,cover all
    Public HshDvFilter1 As Hashtable 'diff f/BaseFilter1, FilterCondi
    Public HshDvFilter2 As Hashtable 'diff f/BaseFilter2, FilterCondi
    Public OnlyDisplay As Boolean
    Friend SnapFolderPath As String

    ''' <summary>
    ''' With no Handles clause this runs only if attached with AddHandler, and its empty body leaves
    ''' painting to the panel's default.
    ''' </summary>
    Private Sub Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' These public handlers have no Handles clause and empty bodies, so clicks and text changes do
    ''' nothing unless other code attaches handlers.
    ''' </summary>
    Public Sub List1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
    End Sub
    Public Sub ColText1_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Panel2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Public Sub List2_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Public Sub ColText2_Changed(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub Panel3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    ''' <summary>
    ''' Publicly callable; ResetSel is the only step taken, so other edit state stays as it is.
    ''' </summary>
    ''' <summary>
    ''' Puts the filters about to be applied back to the base filters.
    ''' </summary>
    Private Sub ResetSel()
        RecentFilter1 = BaseFilter1
        RecentFilter2 = BaseFilter2
    End Sub

    Public Sub CancelEdit()
        'just reset whole select sel list
        ResetSel()
    End Sub

    ''' <summary>
    ''' Empty body with no Handles clause: any menu click routed here does nothing.
    ''' </summary>
    Private Sub Menu_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

End Class
