' Base form for the XML tree windows: holds paths, help settings and an updating flag, and
' declares four overridable hooks whose base bodies do nothing.
Imports WjDataGrid
Imports WJGS
Imports sys = System.Math
Imports System.Net.Mail
Imports com.dotnet.df
Imports Microsoft.Win32

Partial Public Class XmlTree
    Inherits Form

    Protected IsUpdating As Boolean

    Friend MenuPath As String
    Friend SnapFolderPath As String
    Friend HelpFile As String
    Friend HelpKeyWord As String
    Protected Overridable Sub SetupXTree()
    End Sub
    ''' <summary>
    ''' The document is passed ByRef, so an override may replace the caller's variable with a
    ''' different document.
    ''' </summary>
    Protected Overridable Sub ResetTree(ByRef doc As Xml.XmlDocument)
    End Sub
    Protected Overridable Sub DisableMenu()
    End Sub
    Protected Overridable Sub EnableMenu()
    End Sub
End Class
