Imports System.Web
Imports WJGS
''' <summary>
''' Declares no members of its own, only the imports of System.Web and WJGS.
''' </summary>
Public Class StatUrlDecode

End Class
