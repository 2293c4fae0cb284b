Imports System.Text
''' <summary>
''' Encoding is abstract, so this class must override GetBytes, GetChars, GetByteCount,
''' GetCharCount, GetMaxByteCount and GetMaxCharCount.
''' </summary>
Public Class specenc
    Inherits Encoding
    Public SpecHashCode As Integer
    ''' <summary>
    ''' Every override below hands its work to BaseEnc, so it must be set before any call; while it
    ''' is Nothing, each call throws NullReferenceException.
    ''' </summary>
    Public BaseEnc As Encoding
    Dim hs As Integer

    ''' <summary>
    ''' The count comes straight from BaseEnc, so a buffer sized from it matches what GetBytes
    ''' writes.
    ''' </summary>
    Public Overrides Function GetByteCount(ByVal chars() As Char, ByVal index As Integer, ByVal count As Integer) As Integer
        Return BaseEnc.GetByteCount(chars, index, count)
    End Function

    ''' <summary>
    ''' Writes bytes from byteIndex onward and returns the number written, just as BaseEnc does.
    ''' </summary>
    Public Overrides Function GetBytes(ByVal chars() As Char, ByVal charIndex As Integer, ByVal charCount As Integer, ByVal bytes() As Byte, ByVal byteIndex As Integer) As Integer
        Return BaseEnc.GetBytes(chars, charIndex, charCount, bytes, byteIndex)
    End Function

    ''' <summary>
    ''' Both char methods decode through BaseEnc, so text decodes exactly as the base encoding
    ''' would.
    ''' </summary>
    Public Overrides Function GetCharCount(ByVal bytes() As Byte, ByVal index As Integer, ByVal count As Integer) As Integer
        Return BaseEnc.GetCharCount(bytes, index, count)
    End Function

    Public Overrides Function GetChars(ByVal bytes() As Byte, ByVal byteIndex As Integer, ByVal byteCount As Integer, ByVal chars() As Char, ByVal charIndex As Integer) As Integer
        Return BaseEnc.GetChars(bytes, byteIndex, byteCount, chars, charIndex)
    End Function

    ''' <summary>
    ''' The worst-case sizes also come from BaseEnc, so buffers sized from them fit the base
    ''' encoding's output.
    ''' </summary>
    Public Overrides Function GetMaxByteCount(ByVal charCount As Integer) As Integer
        Return BaseEnc.GetMaxByteCount(charCount)
    End Function

    Public Overrides Function GetMaxCharCount(ByVal byteCount As Integer) As Integer
        Return BaseEnc.GetMaxCharCount(byteCount)
    End Function

End Class
