Imports System.Windows.Forms
Imports System.Security.Cryptography

Public Class ClsWxLoader

    Private mdlpath As String
    Private nspace As String
    Private HashCode As String
    Private centercode As String
    Private servcode As String
    Private skeycode As String
    Private macaddr As String

    ''' <summary>
    ''' Reads the projects that the loader offers (wxloader.xml beside the settings) into
    ''' HshWxFiles, keyed by name. Returns 0, with ret saying why, when there is no file or no
    ''' project; 3 when a project is the default; 1 for a single project; 2 for more than one.
    ''' </summary>
    Public Function CheckLoader(ByRef ret As String) As Integer
        Dim file As String = XmlDir & "\wxloader.xml"
        Dim doc As New Xml.XmlDocument
        Dim hasDefault As Boolean = False
        Try
            doc.Load(file)
        Catch ex As Exception
            ret = "No project list: " & file & ", " & ex.Message
            Return 0
        End Try
        For Each proj As Xml.XmlElement In doc.SelectNodes("/projects/project")
            HshWxFiles(proj.GetAttribute("name")) = proj
            If proj.GetAttribute("default") = "true" Then hasDefault = True
        Next
        If HshWxFiles.Count = 0 Then
            ret = "No project in " & file
            Return 0
        ElseIf hasDefault Then
            Return 3
        ElseIf HshWxFiles.Count = 1 Then
            Return 1
        End If
        Return 2
    End Function

End Class
