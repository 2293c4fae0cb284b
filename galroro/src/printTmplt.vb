Imports System.Windows.Forms

Partial Public Class printTmplt
    Inherits System.Windows.Forms.Form
    Public ObjectsSet1 As String 'GetObjectsSet
    Public ObjectsSet2 As String 'GetObjectsSet
    Friend TemplateName As String 'Template Name
    Public BkMenuText As String 'BkMenuText
    'used to gen childstr
    Public ChildElement As Xml.XmlElement
    Public Grid1 As DataGrid 'in contxt for familarized w/other variables
    Public Grid2 As DataGrid
    Public RelatedTerms As String 'used for tidy Related Terms in fltr1 , west
    Public CanFillBack As Boolean 'used whether can fill in grid  a back btn

    Public IsReset As Boolean 'when select 'reset btn', retrieve row

    'exist var that may be  child!!!
    Private ChildKey As String 'to rebuild child hashtable
    Private ChildNode1 As Xml.XmlElement
    Private HshChild1 As Hashtable
    Private ChildNode2 As Xml.XmlElement
    Private HshChild2 As Hashtable

    'newly add for ds t/f-----------
    Private TmpView As DataView
    Private TmpIndex As Integer
    Private SrcElement As Xml.XmlElement
    Private DestElement As Xml.XmlElement
    Private TmpName As String
    Private TmpDoc As Xml.XmlDocument
    Private RootElement As Xml.XmlElement
    Friend TemplateIndex As Integer
    Private OldTitleName As String 'record older titlename of template eg, backlink TblName
    Friend TemplateDoc As Xml.XmlDocument
    Private Culture As Globalization.CultureInfo
    Private HshItems As Hashtable
    Private CurText As String
    Friend IFrameUrl As String 'used to push per page to a IFrame contrl


    Private InLoading As Boolean
    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ' On a form shown with ShowDialog this closes it and returns Cancel to the caller.
        DialogResult = DialogResult.Cancel
    End Sub

    Private GsDataset As WJGS.GSDataset
    Private Sub BtnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnHelp.Click
        ' 112 is the Windows virtual-key code for F1, so the help button sends F1 rather than
        ' opening help itself.
        Call KB.Send(112)
    End Sub
End Class
