Imports System
Imports System.Windows.Forms

''' <summary>
''' Exposes TarKey and TarVal as public fields for any caller to set or read.
''' </summary>
Public Class DialogCFrmS3

    Public TarKey As String
    Public TarVal As String

End Class
