Imports System.Threading
''' <summary>
''' Log window for a background report run. The run's settings, state flags and worker thread sit in
''' the private fields below.
''' </summary>
Public Class RFrm
    Inherits System.Windows.Forms.Form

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
    ''' <summary>
    ''' Controls such as TxtLog may be touched only on the UI thread, so code running on WorkThread
    ''' must marshal to it through Invoke.
    ''' </summary>
    Private WorkThread As Thread
    Private CfgDoc As System.Xml.XmlDocument
    Private CfgNode As System.Xml.XmlElement
    Private LogText As String
    Private IsStopped As Boolean
    Private IsBusy As Boolean


End Class
