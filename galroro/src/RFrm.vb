' Form that writes the inputs it was handed to its log box the first time it appears. The caller
' must set argFile and argDoc before showing the form, because the Shown handler reads both.
Imports System.Threading
Public Class RFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Needs a root element by the time Shown fires, or the loop over DocumentElement throws.
    ''' </summary>
    Friend argDoc As System.Xml.XmlDocument
    Friend argFile As String

    Private AppPath As String
    Private TmpltPath As String
    Private TmpltName As String
    Private OldPlanName As String
    Private CheckID As String
    Private RptID As String
    Private IsModel As Boolean
    Private FromDT As String
    Private ToDT As String
    Private IsInsight As Boolean
    Private Ds As DataSet
    Private DtStart As String
    Private DtStop As String
    Private Remark As String
    Private IsTransfer As Boolean
    Private HsItems As Hashtable
    Private HsParams As Hashtable
    Private HsResults As Hashtable
    Private Msg As SMSG
    Private WorkThread As Thread
    Private CfgDoc As System.Xml.XmlDocument
    Private CfgNode As System.Xml.XmlElement
    Private LogText As String
    Private IsStopped As Boolean
    Private IsBusy As Boolean

    ''' <summary>
    ''' Logs what the run was given: argFile and each element of argDoc with its value; the value
    ''' of xxdwp, the password, is never shown.
    ''' </summary>
    Private Sub RFrm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TxtLog.AppendText("argFile=" & argFile & vbCrLf)
        ' SelectNodes("*") matches only the root's direct child elements, so nested elements and
        ' the root's own attributes are not logged.
        For Each el As System.Xml.XmlElement In argDoc.DocumentElement.SelectNodes("*")
            If el.Name = "xxdwp" Then
                TxtLog.AppendText(el.Name & "=******" & vbCrLf)
            Else
                ' An element without a value attribute is logged as its name followed by a bare
                ' equals sign.
                TxtLog.AppendText(el.Name & "=" & el.GetAttribute("value") & vbCrLf)
            End If
        Next
    End Sub


End Class
