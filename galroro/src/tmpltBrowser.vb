''' <summary>
''' Report browser that adds a print-setup element and an update flag, and keeps activation
''' suppressed.
''' </summary>
Public Class tmpltBrowser
    Inherits rptBrowser

    Public PrintSetUpNode As System.Xml.XmlElement
    Dim dUpdated As Boolean

    Protected Overrides Sub OnActivated(ByVal e As EventArgs)
    End Sub

End Class
