Imports System.Web
Imports WJGS
''' <summary>
''' Declares no members; it only imports System.Web and WJGS.
''' </summary>
Public Class StatTransformer
End Class
