Imports System
Imports galroro.Common

Module ModPrnSettings
    Friend Prndlg As String

    ''' <summary>
    ''' Names the file that keeps the print settings between runs.
    ''' </summary>
    Friend Sub InitPrintSettings()
        Prndlg = AppPath & "\xml\prnsettings.xml"
    End Sub

    ''' <summary>
    ''' Loads the kept print settings into hsh under the keys of TablePage.SetPrintOptions
    ''' (margin-top, landscape, paper-name, copies, ...); a missing file leaves hsh as it is.
    ''' </summary>
    Friend Sub LoadPrintSettings(ByVal hsh As Hashtable)
        If Not IO.File.Exists(Prndlg) Then Exit Sub
        Dim doc As New Xml.XmlDocument
        doc.Load(Prndlg)
        For Each attr As Xml.XmlAttribute In doc.DocumentElement.Attributes
            hsh(attr.Name) = attr.Value
        Next
    End Sub
End Module
