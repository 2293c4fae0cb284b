Imports System.Text
''' <summary>
''' Encoding is abstract, so this class must override GetBytes, GetChars, GetByteCount,
''' GetCharCount, GetMaxByteCount and GetMaxCharCount.
''' </summary>
Public Class specenc
    Inherits Encoding
    Public SpecHashCode As Integer
    Public BaseEnc As Encoding
    Dim hs As Integer

End Class
