''' <summary>
''' Holds only a path string, HtmlPath, visible within this assembly.
''' </summary>
Public Class htmlReport
    Friend HtmlPath As String

End Class
